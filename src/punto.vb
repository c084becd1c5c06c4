''' <summary>
''' A point in field units (metres, Y up). It is a class, so copies share one instance and an
''' unfilled slot stays Nothing.
''' </summary>
Public Class punto

    Public x As Double
    Public y As Double

End Class
