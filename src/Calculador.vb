Public Class Calculador

    ''' <summary>
    ''' ISO 9613-1 atmospheric absorption at 101.325 kPa over distancia metres, returned negative
    ''' because callers add it to the level in dB. frecuencia in Hz, temperatura in °C, humedad in
    ''' % relative humidity. 1 kHz, 20 °C, 70 % gives about -4.9 dB per km.
    ''' </summary>
    Public Shared Function atenuacion_por_aire(ByVal frecuencia As Double, ByVal temperatura As Double, ByVal humedad As Double, ByVal distancia As Double) As Double
        If frecuencia <= 0 Or distancia <= 0 Then Return 0
        Dim t As Double = temperatura + 273.15
        Dim tr As Double = t / 293.15
        ' Molar concentration of water vapour in %, from the saturation pressure over 273.16 K.
        Dim h As Double = humedad * 10 ^ (-6.8346 * (273.16 / t) ^ 1.261 + 4.6151)
        ' Relaxation frequencies of oxygen and nitrogen.
        Dim fro As Double = 24 + 40400 * h * (0.02 + h) / (0.391 + h)
        Dim frn As Double = tr ^ (-0.5) * (9 + 280 * h * Math.Exp(-4.17 * (tr ^ (-1 / 3) - 1)))
        Dim f2 As Double = frecuencia * frecuencia
        Dim alfa As Double = 8.686 * f2 * (0.0000000000184 * tr ^ 0.5 + tr ^ (-2.5) * (0.01275 * Math.Exp(-2239.1 / t) / (fro + f2 / fro) + 0.1068 * Math.Exp(-3352 / t) / (frn + f2 / frn)))
        Return -alfa * distancia
    End Function

End Class
