''' <summary>
''' Declares no fields, methods or event handlers; the class body is empty.
''' </summary>
Public Class help

End Class
