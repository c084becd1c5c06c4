''' <summary>
''' Cabinet editor window.
''' </summary>
Public Class crearcaja

End Class
