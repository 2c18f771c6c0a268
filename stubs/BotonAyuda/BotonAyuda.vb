' Stand-in for the maker's help button: a click opens the page WebAyuda with the system's browser
' (through xdg-open: Mono's shell execute does not open addresses).
Public Class BotonAyuda
    Inherits System.Windows.Forms.Button

    Public Property WebAyuda As String

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        Process.Start("xdg-open", """" & WebAyuda & """")
    End Sub

End Class
