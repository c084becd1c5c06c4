Public Class FiltrosTests

    ' Butterworth: -3.01 dB at the cut-off, -10·log10(1 + 4^n) one octave out on the slope.
    ' Linkwitz-Riley (a squared Butterworth of half the order): -6.02 dB at the cut-off,
    ' -20·log10(1 + 2^n) one octave out. SPEAKER is the high-pass, SUBBAJO the low-pass.
    <Theory>
    <InlineData(Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_12dB_OCT, Cross_over.SPEAKER, 80, 40, -12.304)>
    <InlineData(Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO, 90, 180, -24.099)>
    <InlineData(Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER, 90, 45, -24.609)>
    <InlineData(Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO, 90, 180, -24.609)>
    Public Sub Cada_filtro_da_su_nivel_en_el_corte_y_una_octava_en_la_pendiente(tipo As Integer, pendiente As Integer, radiador As Integer, corte As Double, octava As Double, nivelOctava As Double)
        Dim filtro As New Cross_over
        filtro.inicializar(corte, tipo, pendiente, radiador)
        Assert.Equal(If(tipo = Cross_over.TYPE_BUTTERWORTH, -3.01, -6.02), filtro.Attenuation(corte), 2)
        Assert.Equal(nivelOctava, filtro.Attenuation(octava), 2)
    End Sub

    <Fact>
    Public Sub El_aire_absorbe_mas_con_la_frecuencia_y_la_distancia()
        Dim anterior = 0.0
        For Each hz In {125, 500, 2000, 8000}
            Dim a = Calculador.atenuacion_por_aire(hz, 25, 60, 100)
            Assert.True(a < anterior)
            Assert.Equal(2 * a, Calculador.atenuacion_por_aire(hz, 25, 60, 200), 6)
            anterior = a
        Next
        ' ISO 9613-1 (tabulated in ISO 9613-2, table 2): 1 kHz, 20 °C, 70 % RH -> 5.0 dB/km.
        Assert.Equal(-5.0, Calculador.atenuacion_por_aire(1000, 20, 70, 1000), 1)
    End Sub

End Class
