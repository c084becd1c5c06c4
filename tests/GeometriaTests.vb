''' <summary>
''' These tests check how the array's outlines are placed on the field. Each expected point is
''' rebuilt with Girar, a clockwise turn of a model-relative vertex added to the box's ubicacion,
''' and compared with Igual to three decimals. Boxes form a chain: each box's ubicacion must equal
''' p(2) of the box above, in both the field and installation outlines. Each box's rotation is
''' rotaciontotal plus the openings of the boxes down to it, and box 1 starts below the array's
''' stacked subs. A drawn surface must be sampled every 5 m at listening height, in whichever
''' direction it was entered.
''' </summary>
Public Class GeometriaTests

    ' Clockwise turn by grados in a Y-up field, the rule every outline follows.
    Private Shared Function Girar(v As PointF, grados As Double) As PointF
        Dim t = grados * Math.PI / 180
        ' For example, (1, 0) turned by 90° gives (0, −1), which points down in a Y-up field, so
        ' the turn is clockwise.
        Return New PointF(CSng(v.X * Math.Cos(t) + v.Y * Math.Sin(t)), CSng(-v.X * Math.Sin(t) + v.Y * Math.Cos(t)))
    End Function

    Private Shared Sub Igual(esperado As PointF, real As PointF)
        ' Three decimals is enough to absorb the Single rounding of PointF coordinates.
        Assert.Equal(esperado.X, real.X, 3)
        Assert.Equal(esperado.Y, real.Y, 3)
    End Sub

    <Fact>
    Public Sub Cada_caja_cuelga_de_la_de_arriba_y_las_aperturas_se_suman()
        Dim f = Programa.Abrir()
        Try
            f.rotaciontotal.Value = -4
            f.rotaciones(2).SelectedIndex = 1
            f.rotaciones(3).SelectedIndex = 3
            Dim a2 = Val(f.rotaciones(2).Text), a3 = Val(f.rotaciones(3).Text)
            ' Both openings must be positive so that the expected rotations actually change from
            ' box to box.
            Assert.True(a2 > 0 And a3 > 0)
            Dim s = f.line_array.speaker
            ' Index 0 is padding. Box 1 has no opening and each later box adds its own. Because
            ' boxes 4 to 6 keep their default and add nothing, the rotation stays at −4 + a2 + a3
            ' from box 3 on.
            Dim esperado = {0, -4, -4 + a2, -4 + a2 + a3, -4 + a2 + a3, -4 + a2 + a3, -4 + a2 + a3}
            For i = 1 To 6
                Assert.Equal(esperado(i), s(i).imagen.rotacion, 6)
                Assert.Equal(esperado(i), s(i).imagen_instalacion.rotacion, 6)
                Dim abajo = Girar(s(i).imagen.vertice(2), esperado(i))
                Igual(New PointF(s(i).imagen.ubicacion.X + abajo.X, s(i).imagen.ubicacion.Y + abajo.Y), s(i).imagen.p(2))
                If i > 1 Then
                    ' The chain rule must hold for the field outline and for the installation
                    ' outline alike.
                    Igual(s(i - 1).imagen.p(2), s(i).imagen.ubicacion)
                    Igual(s(i - 1).imagen_instalacion.p(2), s(i).imagen_instalacion.ubicacion)
                End If
            Next
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory>
    <InlineData(0)>
    <InlineData(1)>
    <InlineData(2)>
    Public Sub La_primera_caja_cuelga_bajo_los_subs_del_array(subs As Integer)
        Dim f = Programa.Abrir()
        Try
            f.rotaciontotal.Value = 10
            f.ComboSubPropio.SelectedIndex = subs
            Dim alto = f.line_array.modelSub.alto
            Dim u = f.line_array.ubicacion
            ' The stacked subs are subs × alto tall and move box 1 straight down in the array's
            ' frame before the 10° turn. With subs = 0, box 1 sits exactly at ubicacion.
            Dim d = Girar(New PointF(0, CSng(-subs * alto)), 10)
            Igual(New PointF(u.X + d.X, u.Y + d.Y), f.line_array.speaker(1).imagen.ubicacion)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Cada_vertice_se_coloca_girado_en_sentido_horario_desde_la_ubicacion()
        Dim f = Programa.Abrir()
        Try
            f.rotaciontotal.Value = 20
            Dim im = f.line_array.speaker(1).imagen
            For k = 0 To im.numero_de_puntos
                Dim r = Girar(im.vertice(k), 20)
                Igual(New PointF(im.ubicacion.X + r.X, im.ubicacion.Y + r.Y), im.p(k))
            Next
            Dim ultima = im.par_de_puntos(im.numero_de_lineas)
            Dim a = im.p(ultima.numero_1), b = im.p(ultima.numero_2)
            ' Measured in a Y-up field, a 20° clockwise tilt makes the outline's last line run at
            ' −20°.
            Dim rayo = Math.Atan2(b.Y - a.Y, b.X - a.X) * 180 / Math.PI
            Assert.Equal(-20, rayo, 3)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    ' Drawn either way, the samples run from the first point toward the second.
    <Theory>
    <InlineData(2, 0, 25, 2.3)>
    <InlineData(25, 2.3, 2, 0)>
    Public Sub Una_superficie_se_muestrea_cada_5_m_a_la_altura_del_publico(x1 As Double, y1 As Double, x2 As Double, y2 As Double)
        Dim f = Programa.Abrir()
        Try
            f.lineas.PerformClick()
            f.x1_superficie.Value = CDec(x1)
            f.y1_superficie.Value = CDec(y1)
            f.x2_superficie.Value = CDec(x2)
            f.y2_superficie.Value = CDec(y2)
            f.Button3.PerformClick()
            Dim s = f.piso(f.numerodesuperficies)
            Assert.True(s.estado)
            Assert.Equal(4, s.numero_de_pasos)
            For i = 0 To 4
                ' Math.Sign makes the steps follow the drawing direction: 2 to 25 gives 2, 7, 12,
                ' 17, 22, and 25 to 2 gives 25, 20, 15, 10, 5.
                Dim x = x1 + 5 * i * Math.Sign(x2 - x1)
                Assert.Equal(x, s.punto(i).x, 4)
                ' The ground rises 2.3 m over 23 m, a slope of 0.1, and listening height is 1.6 m
                ' above it. At x = 12 this gives 0.1 × 10 + 1.6 = 2.6.
                Assert.Equal(0.1 * (x - 2) + 1.6, s.punto(i).y, 4)
            Next
            ' The final point is not on the 5 m grid and sits exactly on the second end, raised by
            ' 1.6 m.
            Assert.Equal(x2, s.punto_final.x, 4)
            Assert.Equal(y2 + 1.6, s.punto_final.y, 4)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
