''' <summary>
''' Holds one segment's end coordinates, a Boolean estado and a distancia value.
''' </summary>
Public Class linea

#Region "Variables"

    Public x1 As Double
    Public x2 As Double
    Public y1 As Double
    Public y2 As Double
    Public estado As Boolean
    Public distancia As Double

#End Region

#Region "Métodos"

#End Region

End Class
