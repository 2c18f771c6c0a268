' Stand-in for the maker's utilities library: fits the host's forms to its screen and opens the help.
Public Class Redimensionar

    ' The size the host fits its forms to: the primary screen's working area.
    Public Sub ObtenerDimensiones(ByRef ancho As Integer, ByRef alto As Integer)
        ancho = Screen.PrimaryScreen.WorkingArea.Width
        alto = Screen.PrimaryScreen.WorkingArea.Height
    End Sub

    ' Scales the form and its controls from ancho x alto to fit x x y.
    Public Sub CambiarTamaño(ByVal formulario As Form, ByVal ancho As Integer, ByVal alto As Integer, ByVal x As Integer, ByVal y As Integer, ByVal proporcional As Boolean)
        Dim factor As New SizeF(CSng(x / ancho), CSng(y / alto))
        If proporcional Then factor = New SizeF(Math.Min(factor.Width, factor.Height), Math.Min(factor.Width, factor.Height))
        formulario.Scale(factor)
    End Sub

    ' Opens the html help file ruta, at its section pagina when one is given, with the system's browser
    ' (through xdg-open: Mono's shell execute does not open addresses).
    Public Sub AbrirAyuda(ByVal pagina As String, ByVal ruta As String)
        Dim direccion As String = New Uri(ruta & ".html").AbsoluteUri
        If pagina <> "" Then direccion &= "#" & pagina
        Process.Start("xdg-open", """" & direccion & """")
    End Sub

End Class
