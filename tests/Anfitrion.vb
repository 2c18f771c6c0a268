Imports Utilidades

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Does the host's part for the tests: a new SQLite database with the schemas that ship with the library.
Module Anfitrion

    Public Function NuevaBase() As ConexionBD
        ConfRegional.Conexion = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.GetTempFileName())
        Dim base As New ConexionBD(ConfRegional.Conexion)
        base.GrabacionBD(IO.File.ReadAllText("Emails.sql") & IO.File.ReadAllText("Utilidades.sql"))
        Return base
    End Function

    ' Creates the dialog as the host does, and shows it.
    Public Function Abrir(Optional ByVal idioma As String = "ES") As frmConfigEmail
        Dim formulario As New frmConfigEmail(Nothing, "", "", New Redimensionar, idioma, True)
        formulario.Show()
        Return formulario
    End Function

End Module
