' Stand-in for the maker's utilities library: the text colour saved for each form.
Public Class Colorear

    Private colorLetra As Color

    Public Sub New(ByVal _conexion As IDbConnection, ByVal _disco As String, ByVal _proc As String, ByVal nombre As String)
        Dim tabla As DataTable = New ConexionBD(_conexion).LecturaBD("SELECT COLOR_LETRA FROM tbColores WHERE FORMULARIO = ?", nombre)
        If tabla.Rows.Count > 0 Then colorLetra = Color.FromArgb(CInt(tabla.Rows(0)(0)))
    End Sub

    ' Paints the saved colour on the form's controls; with none saved, the form keeps its own.
    Public Sub ColorearFormulario(ByVal control As Control)
        If colorLetra.IsEmpty Then Exit Sub
        control.ForeColor = colorLetra
        For Each hijo As Control In control.Controls
            ColorearFormulario(hijo)
        Next
    End Sub

    Public Function Obtenercolorletra() As Color
        Return colorLetra
    End Function

End Class
