' Stand-in for the maker's utilities library: the texts of a form translated into IdiomaTrad.
Public Class Idiomas

    Public Sub TraducirFormulario(ByVal _conexion As IDbConnection, ByVal formulario As Form)
        Dim traducciones As New Dictionary(Of String, String)
        For Each fila As DataRow In New ConexionBD(_conexion).LecturaBD("SELECT TEXTO, TRADUCCION FROM tbTraducciones WHERE IDIOMA = ?", IdiomaTrad).Rows
            traducciones(fila(0).ToString) = fila(1).ToString
        Next
        Traducir(formulario, traducciones)
    End Sub

    Private Sub Traducir(ByVal control As Control, ByVal traducciones As Dictionary(Of String, String))
        If traducciones.ContainsKey(control.Text) Then control.Text = traducciones(control.Text)
        For Each hijo As Control In control.Controls
            Traducir(hijo, traducciones)
        Next
    End Sub

End Class
