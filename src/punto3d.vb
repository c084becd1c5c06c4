''' <summary>
''' A point in the aerial view: x and z are plan coordinates and y is the listening height.
''' </summary>
Public Class punto3d

    Public x As Double
    Public y As Double
    Public z As Double

End Class
