''' <summary>
''' Drawing tools window. numerodelineas shows how many lines are drawn on the sound field.
''' </summary>
Public Class dibuja

End Class
