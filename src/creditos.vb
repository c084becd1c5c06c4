''' <summary>
''' About window, opened from the main form's credits button.
''' </summary>
Public Class creditos

End Class
