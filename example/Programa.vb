Imports Utilidades

' Does the host's part: opens the database named by the first argument and the dialog on it,
' in the language of the second.
Module Programa

    Sub Main(ByVal args() As String)
        Dim carpeta As String = AppDomain.CurrentDomain.BaseDirectory
        Dim archivo As String = If(args.Length > 0, args(0), IO.Path.Combine(carpeta, "Emails.db"))
        Dim nueva As Boolean = Not IO.File.Exists(archivo)
        Conexion = New Mono.Data.Sqlite.SqliteConnection("Data Source=" & archivo)
        If nueva Then
            Dim base As New ConexionBD(Conexion)
            base.GrabacionBD(IO.File.ReadAllText(IO.Path.Combine(carpeta, "Emails.sql")) & IO.File.ReadAllText(IO.Path.Combine(carpeta, "Utilidades.sql")))
        End If

        ' The OleDbConnection parameter gets Nothing: Mono can't create one, and the constructor does not read it.
        Dim formulario As New Emails.frmConfigEmail(Nothing, "", "", New Redimensionar, If(args.Length > 1, args(1), "ES"), True)
        Console.WriteLine(formulario.ShowDialog().ToString)
    End Sub

End Module
