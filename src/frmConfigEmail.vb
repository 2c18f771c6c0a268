Imports Utilidades.ConfRegional

Partial Public Class frmConfigEmail

    ''' <summary>
    ''' Set from the constructor's optional argument; when True, a successful save returns
    ''' DialogResult.OK to the caller.
    ''' </summary>
    Private lanzadoDesdeCuadroDialogo As Boolean = False
    Private Utiles As Utilidades.Utilidades1
    Private enviarEMail As Boolean = False
    Public servidor As String

    ''' <summary>
    ''' Built from the shared Conexion value when the form is created; every read and write of the
    ''' mail settings goes through this object.
    ''' </summary>
    Private objConectar As New Utilidades.ConexionBD(Conexion)

    ''' <summary>
    ''' Filled only after a successful save, so a caller can read the saved user, password and
    ''' server once the form has closed.
    ''' </summary>
    Friend usuarioDeCorreo As String
    Friend contraseñaDeCorreo As String
    Friend servidorEnviarCorreos As String


    '   Constuctor
    Public Sub New(ByVal _conexion As OleDb.OleDbConnection, _
                  ByVal _disco As String, ByVal _proc As String, _
                  ByVal tamaño As Utilidades.Redimensionar, ByVal _idiomaTrad As String, Optional ByVal _cuadroDialogo As Boolean = False)
        lanzadoDesdeCuadroDialogo = _cuadroDialogo
        Disco = _disco
        Proc = _proc
        ' Colours are looked up by the assembly name joined to this form's type name, for example
        ' "MyApp.MyApp.frmConfigEmail".
        Colores = New Utilidades.Colorear(Conexion, Disco, Proc, _
                                          System.Reflection.Assembly.GetExecutingAssembly.GetName.Name & "." & Me.GetType.ToString)
        Rede = tamaño
        IdiomaTrad = _idiomaTrad
        ' The database location is the drive and path strings joined with no separator, so "C:\"
        ' and "App\" give "C:\App\".
        ibdL = Disco & Proc

        'aquí la llamada
        lanzarPrincipal()

        ' The handlers are attached after lanzarPrincipal has built the controls, so the saved
        ' settings are loaded into existing text boxes.
        AddHandler Me.Load, AddressOf frmConfigEmail_Load
        AddHandler Me.txtUsuario.TextChanged, AddressOf txtUsuario_TextChanged
    End Sub
    Sub lanzarPrincipal()
        InitializeComponent()

        Colores.ColorearFormulario(Me)
        ' x and y first receive the reference size from Rede; after the proportional resize they
        ' hold the form's new size.
        Rede.ObtenerDimensiones(x, y)
        Rede.CambiarTamaño(Me, Me.Width, Me.Height, x, y, True) 'Valores para ajuste proporcional
        x = Me.Width
        y = Me.Height

        TraducirFormulario()

        ColorAlIniciar = Colores.Obtenercolorletra
        ColBorde = cmdSalir.FlatAppearance.BorderColor
    End Sub

    Private Sub TraducirFormulario()
        ' The form is designed in Spanish, so translation runs only for other languages.
        If IdiomaTrad <> "ES" Then
            Trad = New Utilidades.Idiomas
            Trad.TraducirFormulario(Conexion, Me)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' User and password are always required; a server is required only when the public option
        ' is not checked.
        If Me.txtUsuario.Text.Length > 0 And Me.txtContraseña.Text.Length > 0 And (Me.txtServidor.Text.Length > 0 Or Me.optPublico.Checked) Then
            Dim esOutlook As Boolean = Me.optPublico.Checked


            ' Deleting before inserting leaves one row in the table, which is the row the Load
            ' handler reads back as Rows(0).
            objConectar.GrabacionBD("DELETE FROM " & tbConfiguracion)
            ' Single quotes are doubled so names such as O'Neil stay inside the SQL literal; the
            ' type column stores 1 for public and 0 for private.
            objConectar.GrabacionBD("INSERT INTO " & _
                        tbConfiguracion & " (" & _
                            CONF_USUARIO_CORREO & ", " & _
                            CONF_CONTRASEÑA_CORREO & ", " & _
                            CONF_TIPO & ")" & _
                            "VALUES ('" & _
                            Replace(Me.txtUsuario.Text, "'", "''") & "', '" & _
                            Replace(Me.txtContraseña.Text, "'", "''") & "', " & _
                            IIf(esOutlook, 1, 0) & ")")


            usuarioDeCorreo = Me.txtUsuario.Text
            contraseñaDeCorreo = Me.txtContraseña.Text

            'GRABACIÓN SERVIDOR SMTP
            objConectar.GrabacionBD("DELETE FROM " & tbConfiguracionServidor)
            ' The server row is rewritten even when the public option is checked, so an empty
            ' server text is stored as an empty string.
            objConectar.GrabacionBD("INSERT INTO " & tbConfiguracionServidor & _
                                                             "(" & CONFS_SERVIDOR & ") VALUES ('" & Replace(Me.txtServidor.Text, "'", "''") & "')")

            servidorEnviarCorreos = Me.txtServidor.Text

            Button1.Visible = False

            tmrInfoGuardado.Enabled = True
            ' DialogResult is set before Close so a caller using ShowDialog sees OK only for a
            ' completed save.
            If lanzadoDesdeCuadroDialogo Then Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    Private Sub cmdSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSalir.Click
        ' The first press only hides the warnings panel and shows the save button again; a press
        ' with the panel hidden cancels and closes.
        If Me.frAdvertencias.Visible Then
            Me.frAdvertencias.Visible = False
            Me.Button1.Visible = True

        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub cmdAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAyuda.Click
        Me.TopMost = False
        Dim aux As String = ""

        ' The help topic stays empty unless Idioma equals "SeleccionarIdioma".
        If Idioma = "SeleccionarIdioma" Then aux = "Instrucciones-Googl"

        Rede.AbrirAyuda(aux, IO.Path.Combine(Application.StartupPath, "FicheroAyudaEmail")) 'cuando html
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The save button stays hidden while the warnings are shown; checking chkCondiciones shows
        ' it again.
        Me.frAdvertencias.Visible = True
        Me.Button1.Visible = False
    End Sub

    Private Sub chkCondiciones_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCondiciones.CheckedChanged
        If Me.chkCondiciones.Checked Then
            Me.Button1.Visible = True
        End If
    End Sub

    Private Sub tmrInfoGuardado_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrInfoGuardado.Tick
        Me.lblInfoGuardado.Visible = False
    End Sub

    Private Sub optPublico_CheckedChanged(sender As Object, e As EventArgs) Handles optPublico.CheckedChanged
        Me.Label3.Visible = False
        Me.txtServidor.Visible = False
    End Sub

    Private Sub txtServidor_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtServidor.VisibleChanged
        ' Label10 follows the server box, so the option handlers that show or hide the box also
        ' show or hide this label.
        Me.Label10.Visible = Me.txtServidor.Visible
    End Sub

    Private Sub optPrivado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optPrivado.CheckedChanged
        Me.Label3.Visible = True
        Me.txtServidor.Visible = True
    End Sub

    Private Sub frmConfigEmail_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim cuenta As DataTable = objConectar.LecturaBD("SELECT " & CONF_USUARIO_CORREO & ", " & CONF_CONTRASEÑA_CORREO & ", " & CONF_TIPO & " FROM " & tbConfiguracion)
        If cuenta.Rows.Count > 0 Then
            Me.txtUsuario.Text = cuenta.Rows(0)(CONF_USUARIO_CORREO).ToString
            Me.txtContraseña.Text = cuenta.Rows(0)(CONF_CONTRASEÑA_CORREO).ToString
            ' A stored type of 1 selects the public option and any other number selects private;
            ' the value must convert with CInt.
            If CInt(cuenta.Rows(0)(CONF_TIPO)) = 1 Then Me.optPublico.Checked = True Else Me.optPrivado.Checked = True
        End If

        Dim servidores As DataTable = objConectar.LecturaBD("SELECT " & CONFS_SERVIDOR & " FROM " & tbConfiguracionServidor)
        If servidores.Rows.Count > 0 Then Me.txtServidor.Text = servidores.Rows(0)(CONFS_SERVIDOR).ToString
    End Sub

    Private Sub txtUsuario_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The label shows the user name as it is typed.
        Me.lblCorreo.Text = Me.txtUsuario.Text
    End Sub

End Class
