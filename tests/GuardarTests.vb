Public Class GuardarTests

    <Fact>
    Public Sub GuardarGrabaLaCuentaYCierraConOK()
        Dim base = NuevaBase()
        Dim formulario As New frmConfigEmail(Nothing, "", "", New Utilidades.Redimensionar, "ES", True)
        AddHandler formulario.Shown, Sub()
                                         formulario.txtUsuario.Text = "ana@empresa.com"
                                         formulario.txtContraseña.Text = "cl'ave"
                                         formulario.optPrivado.Checked = True
                                         formulario.txtServidor.Text = "smtp.empresa.com"
                                         formulario.Button1.PerformClick()
                                     End Sub

        Assert.Equal(DialogResult.OK, formulario.ShowDialog())
        Dim cuenta = base.LecturaBD("SELECT * FROM tbConfiguracion").Rows
        Assert.Equal(1, cuenta.Count)
        Assert.Equal({"ana@empresa.com", "cl'ave", "0"}, cuenta(0).ItemArray.Select(Function(v) v.ToString))
        Assert.Equal("smtp.empresa.com", base.LecturaBD("SELECT * FROM tbConfiguracionServidor").Rows(0)(0))
    End Sub

End Class
