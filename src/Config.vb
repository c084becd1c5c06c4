''' <summary>
''' Air settings; the starting values match jAirAttenuation (unchecked), jTempCelcius (25 °C)
''' and jHumedad (60 %) in the designer.
''' </summary>
Public Class Config

    Public Shared atenuacionDelAire As Boolean = False
    Public Shared temperatura As Single = 25
    Public Shared humedad As Single = 60

End Class
