''' <summary>
''' State of the whole array. numeromaximodealtavoces is the number of cabinet slots and the
''' length of the flag strings in project files, so it must stay 16.
''' </summary>
Public Class arreglo

    Public numeromaximodealtavoces As Integer = 16
    Public numerodealtavoces As Integer
    Public estado As Boolean
    Public rotaciontotal As Double
    Public x As Double
    Public y As Double

End Class
