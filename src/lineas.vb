''' <summary>
''' Holds two Point arrays and an integer; construction sets p(2).X to 7.
''' </summary>
Public Class lineas


#Region "Variables"
    Public p(2) As Point
    Public punto(2) As Point
    Public hola As Integer = 6
#End Region

#Region "lineas"

    Public Sub New()

        For i = 1 To 2
        Next

        p(2).X = 7
    End Sub
#End Region

End Class
