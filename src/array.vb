''' <summary>
''' Small window that auto_ajuste closes before its long computation.
''' </summary>
Public Class array

End Class
