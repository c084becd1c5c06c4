''' <summary>
''' Directivity table: reduccion(1, band, k) in dB (0 at the peak, below it negative) at
''' frecuencia(band) and 5·k degrees off axis. k runs to 73 because an angle of exactly 360
''' reads indicepolar 72 and 72 + 1.
''' </summary>
Public Class reductor_polar

    Public reduccion(1, 31, 73) As Double
    Public frecuencia(31) As Double
    Public numero_de_frecuencias As Integer
    Public correccion_guia_de_onda As Boolean

End Class
