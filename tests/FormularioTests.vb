''' <summary>
''' Tests of frmConfigEmail, each driven the way the host drives it. Each test calls NuevaBase for a
''' new SQLite file and gets rows in with LecturaBD, which runs an INSERT like a query and returns
''' an empty table. It then opens the dialog with Abrir and checks its controls. NuevaBase replaces
''' the shared ConfRegional.Conexion, so the tests rely on the assembly attribute in Anfitrion that
''' turns off parallel runs. Using disposes each dialog.
''' </summary>
Public Class FormularioTests

    <Theory>
    <InlineData(1)>
    <InlineData(0)>
    Public Sub AbrirMuestraLaCuentaGuardadaYSuColor(ByVal tipo As Integer)
        Dim base = NuevaBase()
        base.LecturaBD("INSERT INTO tbConfiguracion VALUES (?, ?, ?)", "ana@empresa.com", "clave", tipo)
        base.LecturaBD("INSERT INTO tbConfiguracionServidor VALUES (?)", "smtp.empresa.com")
        ' The colour is found by the form's full name and kept as an ARGB integer, which Colorear
        ' turns back with Color.FromArgb.
        base.LecturaBD("INSERT INTO tbColores VALUES (?, ?)", "Emails.Emails.frmConfigEmail", Drawing.Color.Red.ToArgb)

        Using formulario = Abrir()
            Assert.Equal("ana@empresa.com", formulario.txtUsuario.Text)
            Assert.Equal("clave", formulario.txtContraseña.Text)
            ' With tipo 1 the option optPublico is expected to be checked, and with 0 the option
            ' optPrivado; the server field shows only for 0.
            Assert.Equal(tipo = 1, formulario.optPublico.Checked)
            Assert.Equal(tipo = 0, formulario.optPrivado.Checked)
            Assert.Equal(tipo = 0, formulario.txtServidor.Visible)
            Assert.Equal("smtp.empresa.com", formulario.txtServidor.Text)
            ' The check compares ToArgb values because a colour from FromArgb is not Equal to the
            ' named Color.Red, even with the same ARGB value.
            Assert.Equal(Drawing.Color.Red.ToArgb, formulario.Label1.ForeColor.ToArgb)
        End Using
    End Sub

    <Fact>
    Public Sub SalirCierraConCancelOOcultaLasAdvertencias()
        NuevaBase()
        Using formulario = Abrir()
            ' Button2 opens the warnings frame, so the first Salir only closes that frame and puts
            ' Guardar back, and the second Salir closes the dialog.
            formulario.Button2.PerformClick()
            formulario.cmdSalir.PerformClick()
            Assert.False(formulario.frAdvertencias.Visible)
            Assert.True(formulario.Button1.Visible)
            Assert.True(formulario.Visible)

            formulario.cmdSalir.PerformClick()
            Assert.Equal(DialogResult.Cancel, formulario.DialogResult)
            Assert.False(formulario.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AdvertenciasOcultanGuardarYAceptarLasLoDevuelve()
        NuevaBase()
        Using formulario = Abrir()
            formulario.Button2.PerformClick()
            Assert.True(formulario.frAdvertencias.Visible)
            Assert.False(formulario.Button1.Visible)
            ' Guardar stays hidden while the warnings show until chkCondiciones is checked.
            formulario.chkCondiciones.Checked = True
            Assert.True(formulario.Button1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClienteMuestraElServidorYServidorLoOculta()
        NuevaBase()
        Using formulario = Abrir()
            formulario.optPrivado.Checked = True
            Assert.True(formulario.txtServidor.Visible And formulario.Label3.Visible And formulario.Label10.Visible)
            formulario.optPublico.Checked = True
            Assert.False(formulario.txtServidor.Visible Or formulario.Label3.Visible Or formulario.Label10.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub LaDireccionEscritaSeVeEnLasAdvertencias()
        NuevaBase()
        Using formulario = Abrir()
            formulario.txtUsuario.Text = "ana@empresa.com"
            Assert.Equal("ana@empresa.com", formulario.lblCorreo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OtroIdiomaTraduceYESDejaLosTextos()
        NuevaBase().LecturaBD("INSERT INTO tbTraducciones VALUES (?, ?, ?)", "EN", "Guardar", "Save")
        Using formulario = Abrir("EN")
            Assert.Equal("Save", formulario.Button1.Text)
            Assert.Equal("Salir", formulario.cmdSalir.Text)
        End Using
        Using formulario = Abrir("ES")
            Assert.Equal("Guardar", formulario.Button1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LaAyudaAbreSuDireccionEnElNavegador()
        ' A fake xdg-open is put first on PATH and appends each argument it gets to registro.
        ' BotonAyuda and AbrirAyuda both start xdg-open, so each click logs one address. The PATH
        ' change lasts for the rest of the process.
        Dim carpeta = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim registro = IO.Path.Combine(carpeta, "abiertas")
        IO.File.WriteAllText(IO.Path.Combine(carpeta, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> " & registro & vbLf)
        Process.Start("chmod", "+x " & IO.Path.Combine(carpeta, "xdg-open")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", carpeta & ":" & Environment.GetEnvironmentVariable("PATH"))
        NuevaBase()
        Utilidades.ConfRegional.Idioma = "SeleccionarIdioma"

        Dim web As String
        Using formulario = Abrir()
            web = formulario.BotonAyuda1.WebAyuda
            formulario.BotonAyuda1.PerformClick()
            ' PerformClick does nothing on a hidden button, so cmdAyuda is made visible first.
            formulario.cmdAyuda.Visible = True
            formulario.cmdAyuda.PerformClick()
        End Using

        ' The second address is what AbrirAyuda builds: the help file in the start-up folder, plus
        ' .html, plus # and the section.
        Dim esperadas = {web,
                         New Uri(IO.Path.Combine(Application.StartupPath, "FicheroAyudaEmail.html")).AbsoluteUri & "#Instrucciones-Googl"}
        ' Process.Start does not wait for the script, so the test polls for the two lines, up to
        ' 50 × 100 ms = 5 s.
        For intento = 1 To 50
            If IO.File.Exists(registro) AndAlso IO.File.ReadAllLines(registro).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Both lists are sorted because the two scripts may finish in either order.
        Assert.Equal(esperadas.OrderBy(Function(d) d), IO.File.ReadAllLines(registro).OrderBy(Function(d) d))
    End Sub

End Class
