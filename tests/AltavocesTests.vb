Imports System.Reflection

Public Class AltavocesTests

    ' Puts microphone i's diaphragm at (x, y): microfono.actualizarp draws it 0.743 m left of
    ' and 1.604 m above the stand point the boxes hold.
    Private Shared Sub PonerMic(f As obvobex, i As Integer, x As Double, y As Double)
        ' Each offset undoes the one actualizarp applies, so the diaphragm lands exactly on (x,
        ' y). For example, x = 10 and y = 2 store 10.743 and 0.396.
        f.mxx(i).Value = CDec(x + 0.743)
        f.myy(i).Value = CDec(y - 1.604)
        f.check_mic(i).Checked = True
    End Sub

    ' Point at distancia metres from cabinet 1's acoustic centre, grados off its axis (positive up).
    Private Shared Function Frente(f As obvobex, grados As Double, distancia As Double) As PointF
        Dim c = f.line_array.speaker(1).imagen
        ' Subtracting the cabinet's rotacion turns an off-axis angle into a field angle. With
        ' inclinacion 10 and grados −30, t is −40° expressed in radians.
        Dim t = (grados - c.rotacion) * Math.PI / 180
        Return New PointF(CSng(c.p(0).X + distancia * Math.Cos(t)), CSng(c.p(0).Y + distancia * Math.Sin(t)))
    End Function

    ' Rests the pointer on the response chart at the pixel nearest hz, so that
    ' GENERADOR_Nps_inmediato writes each microphone's level into nps_inmediato.
    Private Shared Sub Pasar(f As obvobex, hz As Double)
        ' This is the number of raiz_n_de_2 steps from the chart's left edge up to hz, rounded to
        ' the nearest whole pixel column.
        Dim x = CInt(Math.Round(Math.Log(hz / f.frecuencia_izquierda) / Math.Log(f.raiz_n_de_2)))
        ' OnMouseMove is protected on Control, so reflection is used to raise the chart's
        ' MouseMove at column x without a real pointer.
        GetType(Control).GetMethod("OnMouseMove", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f.respfrecuencia, {New MouseEventArgs(MouseButtons.None, 0, x, 70, 0)})
    End Sub

    Private Shared Function Nivel(f As obvobex, i As Integer) As Integer
        ' CInt throws on a blank or non-numeric box, so a missing reading fails the test rather
        ' than counting as zero.
        Return CInt(f.nps_inmediato(i).Text)
    End Function

    <Fact>
    Public Sub Load_da_a_cada_caja_el_contorno_el_filtro_y_la_tabla_del_modelo()
        Dim f = Programa.Abrir()
        Try
            ' The model is whichever prototype's name matches box 1. Single throws if no prototype
            ' or several prototypes share that name.
            Dim m = {f.la212n, f.la212a, f.la112a, f.la108a, f.la_twin, f.evo212, f.la205, f.st112, f.la115p, f.la208ad}.Single(Function(x) x.name = f.line_array.speaker(1).name)
            ' All 16 slots are checked, not only the boxes in use, so every slot must hold a copy
            ' of the model.
            For i = 1 To 16
                Dim s = f.line_array.speaker(i)
                Assert.Equal(m.imagen.numero_de_puntos, s.imagen.numero_de_puntos)
                ' vertice is indexed from 0 to numero_de_puntos inclusive, while par_de_puntos
                ' runs from 1 to numero_de_lineas.
                For k = 0 To m.imagen.numero_de_puntos
                    Assert.Equal(m.imagen.vertice(k), s.imagen.vertice(k))
                Next
                For k = 1 To m.imagen.numero_de_lineas
                    Assert.Equal(m.imagen.par_de_puntos(k), s.imagen.par_de_puntos(k))
                Next
                ' Each box needs its own filter object with the same settings, so editing one
                ' box's filter leaves the model untouched. The directivity table below, by
                ' contrast, must be one shared instance.
                Assert.NotSame(m.hpf, s.hpf)
                Assert.Equal(m.hpf.getFreq_de_corte, s.hpf.getFreq_de_corte)
                Assert.Equal(m.hpf.getTipoDeFiltro, s.hpf.getTipoDeFiltro)
                Assert.Equal(m.hpf.getOrden, s.hpf.getOrden)
                ' Comparing the attenuation at 100 Hz checks the filter's real response as well as
                ' its stored parameters.
                Assert.Equal(m.hpf.Attenuation(100), s.hpf.Attenuation(100))
                Assert.Same(m.reductor, s.reductor)
                Assert.Equal(m.max_spl, s.max_spl)
            Next
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory>
    <InlineData(0, 30)>
    <InlineData(10, -30)>
    Public Sub El_nivel_cae_fuera_del_eje_como_dice_la_tabla(inclinacion As Integer, grados As Integer)
        Dim f = Programa.Abrir()
        Try
            ' With a single box, the level difference between the two mics comes only from cabinet
            ' 1's directivity.
            f.numerodeclusters.Value = 1
            f.rotaciontotal.Value = inclinacion
            ' Both mics are 10 m from the same point, so distance loss cancels and only the angle
            ' separates their levels.
            Dim eje = Frente(f, 0, 10)
            Dim lado = Frente(f, grados, 10)
            PonerMic(f, 1, eje.X, eje.Y)
            PonerMic(f, 2, lado.X, lado.Y)
            Pasar(f, 4000)
            Dim r = f.line_array.speaker(1).reductor
            ' IndexOf returns −1 when 4000 is not an exact band frequency, and reduccion would
            ' then throw.
            Dim b = System.Array.IndexOf(r.frecuencia, 4000.0)
            ' For grados −30 the off-axis column is 30 \ 5 = 6, so caida is the on-axis value
            ' minus the 30° value, a positive drop in dB.
            Dim caida = r.reduccion(1, b, 0) - r.reduccion(1, b, Math.Abs(grados) \ 5)
            ' Each level is read as a whole number, so the 1.2 dB window allows for the rounding
            ' of both readings.
            Assert.InRange(Nivel(f, 1) - Nivel(f, 2), caida - 1.2, caida + 1.2)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
