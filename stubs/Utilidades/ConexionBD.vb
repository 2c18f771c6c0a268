' Stand-in for the maker's utilities library: statements run on the host's database connection.
Public Class ConexionBD

    Private conexion As IDbConnection

    Public Sub New(ByVal _conexion As IDbConnection)
        conexion = _conexion
    End Sub

    ' Runs the statement and returns the rows affected.
    Public Function GrabacionBD(ByVal sql As String) As Integer
        Return Comando(sql).ExecuteNonQuery()
    End Function

    ' Reads the rows of the query; each ? takes the next of valores.
    Public Function LecturaBD(ByVal sql As String, ByVal ParamArray valores() As Object) As DataTable
        Dim tabla As New DataTable
        Using lector As IDataReader = Comando(sql, valores).ExecuteReader()
            tabla.Load(lector)
        End Using
        Return tabla
    End Function

    Private Function Comando(ByVal sql As String, ByVal ParamArray valores() As Object) As IDbCommand
        If conexion.State = ConnectionState.Closed Then conexion.Open()
        Dim cmd As IDbCommand = conexion.CreateCommand()
        cmd.CommandText = sql
        For Each valor As Object In valores
            Dim parametro As IDbDataParameter = cmd.CreateParameter()
            parametro.Value = valor
            cmd.Parameters.Add(parametro)
        Next
        Return cmd
    End Function

End Class
