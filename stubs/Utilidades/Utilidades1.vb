' Stand-in for the maker's utilities library: forms declare one and call nothing on it.
Public Class Utilidades1
End Class
