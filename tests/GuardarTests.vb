''' <summary>
''' Tests of Guardar (Button1) and the rule that no field may be empty. They show that a save
''' replaces the stored account instead of adding a row, and that a blocked save writes nothing and
''' leaves the dialog open.
''' </summary>
Public Class GuardarTests

    <Fact>
    Public Sub GuardarGrabaLaCuentaYCierraConOK()
        Dim base = NuevaBase()
        base.LecturaBD("INSERT INTO tbConfiguracion VALUES (?, ?, ?)", "antigua@empresa.com", "vieja", 1)
        base.LecturaBD("INSERT INTO tbConfiguracionServidor VALUES (?)", "smtp.antiguo.com")
        ' The dialog is built directly so that ShowDialog can be used. The Shown handler fills the
        ' fields and clicks Guardar inside the modal loop, and ShowDialog returns once the dialog
        ' closes.
        Dim formulario As New frmConfigEmail(Nothing, "", "", New Utilidades.Redimensionar, "ES", True)
        AddHandler formulario.Shown, Sub()
                                         formulario.txtUsuario.Text = "ana@empresa.com"
                                         ' The apostrophe checks that the quote is stored as
                                         ' typed.
                                         formulario.txtContraseña.Text = "cl'ave"
                                         formulario.optPrivado.Checked = True
                                         formulario.txtServidor.Text = "smtp.empresa.com"
                                         formulario.Button1.PerformClick()
                                     End Sub

        Assert.Equal(DialogResult.OK, formulario.ShowDialog())
        Dim cuenta = base.LecturaBD("SELECT * FROM tbConfiguracion").Rows
        ' There is still only one row, so the old account seeded above was replaced.
        Assert.Equal(1, cuenta.Count)
        ' optPrivado is stored as CONF_TIPO 0, and ToString makes the check independent of the
        ' column's stored type.
        Assert.Equal({"ana@empresa.com", "cl'ave", "0"}, cuenta(0).ItemArray.Select(Function(v) v.ToString))
        Dim servidores = base.LecturaBD("SELECT * FROM tbConfiguracionServidor").Rows
        Assert.Equal(1, servidores.Count)
        Assert.Equal("smtp.empresa.com", servidores(0)(0))
    End Sub

    <Fact>
    Public Sub ConUnCampoVacioNoGrabaNiCierraSalvoElServidorSiEsServidor()
        Dim base = NuevaBase()
        Using formulario = Abrir()
            formulario.optPrivado.Checked = True
            Dim campos = {formulario.txtUsuario, formulario.txtContraseña, formulario.txtServidor}
            ' Each field in turn is left empty while the other two hold "dato". Each click must
            ' leave the dialog open, and nothing may be written.
            For Each vacio In campos
                For Each campo In campos
                    campo.Text = If(campo Is vacio, "", "dato")
                Next
                formulario.Button1.PerformClick()
                Assert.True(formulario.Visible)
            Next
            Assert.Equal(0, base.LecturaBD("SELECT * FROM tbConfiguracion").Rows.Count)
            Assert.Equal(0, base.LecturaBD("SELECT * FROM tbConfiguracionServidor").Rows.Count)

            ' Servidor hides the server field, so it is not asked for.
            formulario.optPublico.Checked = True
            ' The last pass of the loop left txtServidor empty, so this save succeeds only because
            ' Servidor drops that field.
            formulario.Button1.PerformClick()
            Assert.False(formulario.Visible)
        End Using
        ' The save under optPublico is stored with CONF_TIPO 1.
        Assert.Equal(1, base.LecturaBD("SELECT * FROM tbConfiguracion WHERE CONF_TIPO = 1").Rows.Count)
    End Sub

End Class
