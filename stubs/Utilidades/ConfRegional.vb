' Stand-in for the maker's utilities library: the shared state that the host and its forms read and write.
Public Module ConfRegional
    ' The host's database connection, set by the host before it creates a form.
    Public Conexion As IDbConnection
    Public Disco As String
    Public Proc As String
    Public ibdL As String
    Public IdiomaTrad As String
    Public Idioma As String
    Public Colores As Colorear
    Public Rede As Redimensionar
    Public Trad As Idiomas
    Public x As Integer
    Public y As Integer
    Public ColorAlIniciar As Color
    Public ColBorde As Color
End Module
