' Draws the layers of the plan view (microphones, the measuring line, drawn lines, a fixed grid
' and surfaces) onto a caller's Graphics, and keeps the ten microphones in step with their buttons
' and X/Y spinners. Each drawing function turns plan coordinates into pixels with ordenada for x
' and absisa for y, draws, disposes the pens and fonts it made, and hands back the same Graphics
' as an untyped result. The drawing functions share mouse state (xapreta, yapreta, xahora, yahora,
' linea_utilitaria) and the erase-mode flags. The microphone handlers write into mic(1..10), call
' actualizarp, and end by calling variacion_respuesta_frecuencia.
Imports System.Math
Imports System.Timers
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes a new Bitmap copy of bodega.memoriavisual.Image to cambia_imagen for PictureBox1,
    ''' then works in two passes. The first pass converts every microphone's geometry to pixels, and
    ''' the second draws only the active microphones. Index 0 of each array is never filled, because
    ''' both loops run from 1 to 10.
    ''' </summary>
    Private Function dibujamicrofonos(ByVal campo As Graphics)
        Dim imagen As Image = bodega.memoriavisual.Image
        Dim test As New Bitmap(imagen)
        cambia_imagen(PictureBox1, test)

        Dim pmic(10, 7) As Point
        Dim circulo1(10) As Point
        Dim punto1_elipse1(10) As Point
        Dim rectangulo1(10) As Rectangle
        Dim circulo2(10) As Point
        Dim punto1_elipse2(10) As Point
        Dim rectangulo2(10) As Rectangle
        Dim diafragma(10) As Point
        Dim colorblanco As Color
        Dim x As Integer
        Dim fuente As Font
        Dim pluma As Pen

        ' With a width of 0, GDI+ draws a line one pixel wide at any zoom.
        pluma = New Pen(colorMics, 0)
        For x = 1 To 10
            ' ordenada maps plan x and absisa maps plan y. Each result is rounded and stored as
            ' Integer pixels.
            pmic(x, 1).X = Math.Round(ordenada(mic(x).p1.x))
            pmic(x, 1).Y = Math.Round(absisa(mic(x).p1.y))
            pmic(x, 2).X = Math.Round(ordenada(mic(x).p2.x))
            pmic(x, 2).Y = Math.Round(absisa(mic(x).p2.y))
            pmic(x, 3).X = Math.Round(ordenada(mic(x).p3.x))
            pmic(x, 3).Y = Math.Round(absisa(mic(x).p3.y))
            pmic(x, 4).X = Math.Round(ordenada(mic(x).p4.x))
            pmic(x, 4).Y = Math.Round(absisa(mic(x).p4.y))
            pmic(x, 5).X = Math.Round(ordenada(mic(x).p5.x))
            pmic(x, 5).Y = Math.Round(absisa(mic(x).p5.y))
            pmic(x, 6).X = Math.Round(ordenada(mic(x).p6.x))
            pmic(x, 6).Y = Math.Round(absisa(mic(x).p6.y))
            pmic(x, 7).X = Math.Round(ordenada(mic(x).p7.x))
            pmic(x, 7).Y = Math.Round(absisa(mic(x).p7.y))
            diafragma(x).X = Math.Round(ordenada(mic(x).diafragma.x))
            diafragma(x).Y = Math.Round(absisa(mic(x).diafragma.y))
            circulo1(x).X = Math.Round(ordenada(mic(x).punto1_circulo1.x))
            circulo1(x).Y = Math.Round(absisa(mic(x).punto1_circulo1.y))
            punto1_elipse1(x).X = Math.Round(ordenada(mic(x).punto2_circulo1.x))
            punto1_elipse1(x).Y = Math.Round(absisa(mic(x).punto2_circulo1.y))
            ' The ellipse box is anchored at the first point, and its size is the absolute gap to
            ' the second point. For example, (100,40) and (110,52) give the box (100,40,10,12).
            rectangulo1(x).X = circulo1(x).X
            rectangulo1(x).Y = circulo1(x).Y
            rectangulo1(x).Width = Math.Abs(circulo1(x).X - punto1_elipse1(x).X)
            rectangulo1(x).Height = Math.Abs(circulo1(x).Y - punto1_elipse1(x).Y)
            circulo2(x).X = Math.Round(ordenada(mic(x).punto1_circulo2.x))
            circulo2(x).Y = Math.Round(absisa(mic(x).punto1_circulo2.y))
            punto1_elipse2(x).X = Math.Round(ordenada(mic(x).punto2_circulo2.x))
            punto1_elipse2(x).Y = Math.Round(absisa(mic(x).punto2_circulo2.y))
            rectangulo2(x).X = circulo2(x).X
            rectangulo2(x).Y = circulo2(x).Y
            rectangulo2(x).Width = Math.Abs(circulo2(x).X - punto1_elipse2(x).X)
            rectangulo2(x).Height = Math.Abs(circulo2(x).Y - punto1_elipse2(x).Y)
        Next x

        colorblanco = Color.White
        ' The label size follows the zoom, so factorzoom 2 gives a 10-point font.
        fuente = New Font("arial", 5 * factorzoom)
        For x = 1 To 10
            ' Microphones whose estado is False were converted above but are not drawn.
            If mic(x).estado Then
                campo.DrawLine(pluma, pmic(x, 1).X, pmic(x, 1).Y, pmic(x, 2).X, pmic(x, 2).Y)
                campo.DrawLine(pluma, pmic(x, 2).X, pmic(x, 2).Y, pmic(x, 3).X, pmic(x, 3).Y)
                campo.DrawLine(pluma, pmic(x, 2).X, pmic(x, 2).Y, pmic(x, 4).X, pmic(x, 4).Y)
                campo.DrawEllipse(pluma, rectangulo1(x))

                campo.DrawLine(pluma, pmic(x, 4).X, pmic(x, 4).Y, pmic(x, 5).X, pmic(x, 5).Y)
                campo.DrawLine(pluma, pmic(x, 6).X, pmic(x, 6).Y, pmic(x, 7).X, pmic(x, 7).Y)
                campo.DrawEllipse(pluma, rectangulo2(x))
                ' The label is the microphone's index. Its offset from point 1 is multiplied by
                ' factorzoom so that it keeps its place relative to the symbol at any zoom.
                campo.DrawString(x, fuente, brushPintaColorTextoMics, pmic(x, 1).X + mic(x).lugarnumerox * factorzoom, pmic(x, 1).Y + mic(x).lugarnumeroy * factorzoom)
            End If
        Next
        ' Only the pen and font made here are disposed. The campo object belongs to the caller and
        ' is returned untouched.
        pluma.Dispose()
        fuente.Dispose()
        Return campo
    End Function

    Private Sub mico10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mico9.Click, mico7.Click, mico8.Click, mico1.Click, mico2.Click, mico3.Click, mico4.Click, mico5.Click, mico6.Click, mico10.Click
        Dim cont As Integer = 1
        Do
            ' sender is compared against all ten buttons. The response below is recomputed once,
            ' even if no button matched.
            ' The memory point is scaled into plan units. The fixed offsets are added after
            ' scaling, so they do not change with the unit. Val returns 0 for text that does
            ' not start with a number. Where the mic's boxes can't hold the place, nothing changes.
            If sender.Equals(micro(cont)) AndAlso mic_cabe(cont, Val(xmemoria.Text) * unidad_de_medida + 0.7399999999999984, Val(ymemoria.Text) * unidad_de_medida - 1.5999999999999996) Then
                mic(cont).estado = True
                mic(cont).x = Val(xmemoria.Text) * unidad_de_medida + 0.7399999999999984
                mic(cont).y = Val(ymemoria.Text) * unidad_de_medida - 1.5999999999999996
                check_mic(cont).Checked = True
                mic(cont).actualizarp()
                ' The flag is True only while the two spinners below are written, and it is
                ' cleared right after.
                controles_deshabilitados = True
                ' When the value changes, the ValueChanged handler runs,
                ' recomputes mic.x from the spinner and calls variacion_respuesta_frecuencia
                ' again.
                mxx(cont).Value = mic(cont).x / unidad_de_medida
                ' If both spinner values change, their handlers each call
                ' variacion_respuesta_frecuencia. Together with the call after the loop, that
                ' makes up to three calls per click.
                myy(cont).Value = mic(cont).y / unidad_de_medida
                controles_deshabilitados = False
            End If
            cont = cont + 1
        Loop While cont <= 10
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' True when (x, y), in plan units, lies within the X and Y boxes of mic i.
    ''' </summary>
    Private Function mic_cabe(ByVal i As Integer, ByVal x As Double, ByVal y As Double) As Boolean
        ' The spinners hold values in display units, so the plan values are divided by
        ' unidad_de_medida before the check. And evaluates both sides every time.
        Return cabe(mxx(i), x / unidad_de_medida) And cabe(myy(i), y / unidad_de_medida)
    End Function

    ''' <summary>
    ''' True when valor lies within caja's Minimum..Maximum, so that writing it to Value can't throw.
    ''' </summary>
    Public Function cabe(ByVal caja As NumericUpDown, ByVal valor As Double) As Boolean
        ' Both bounds count as inside. The Decimal limits are widened to Double for the
        ' comparison.
        Return valor >= caja.Minimum And valor <= caja.Maximum
    End Function

    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton_microfonos.Click
        desicion_panelvisible("boton_microfonos")
    End Sub

    Private Sub mx10_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mx9.ValueChanged, mx6.ValueChanged, mx7.ValueChanged, mx8.ValueChanged, mx4.ValueChanged, mx5.ValueChanged, mx3.ValueChanged, mx1.ValueChanged, mx2.ValueChanged, mx10.ValueChanged
        Dim cont As Integer = 1
        Do
            ' The spinner that raised the event is found by comparing sender with each mxx entry.
            ' Its value times unidad_de_medida becomes mic.x after a CSng conversion, so the
            ' result keeps only single precision.
            If sender.Equals(mxx(cont)) Then
                mic(cont).x = CSng(mxx(cont).Value) * unidad_de_medida
                mic(cont).actualizarp()
            End If
            cont = cont + 1
        Loop While cont <= 10
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub my_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles my9.ValueChanged, my6.ValueChanged, my7.ValueChanged, my8.ValueChanged, my4.ValueChanged, my5.ValueChanged, my3.ValueChanged, my1.ValueChanged, my2.ValueChanged, my10.ValueChanged
        Dim cont As Integer = 1
        Do
            ' Mirrors the X handler, using myy and mic.y. The response is recomputed after the
            ' loop even when no spinner matched.
            If sender.Equals(myy(cont)) Then
                mic(cont).y = CSng(myy(cont).Value) * unidad_de_medida
                mic(cont).actualizarp()
            End If
            cont = cont + 1
        Loop While cont <= 10
        variacion_respuesta_frecuencia()
    End Sub


    Private Sub lineas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lineas.Click
        desicion_panelvisible("lineas")
    End Sub

    ''' <summary>
    ''' Draws the live measuring line from the anchor in linea_utilitaria to the current pointer
    ''' (xahora, yahora), and shows its length and travel time. Control.MouseButtons is read at call
    ''' time, not taken from an event.
    ''' </summary>
    Public Function dibuja_linea_medicion(ByVal campo As Graphics)
        Dim pmaus(2) As Point
        Dim pluma As Pen
        pluma = New Pen(colorMedicion, 2)

        ' Releasing the button hides the label. When the button is held but midiendo is False, the
        ' label is left as it was.
        If Control.MouseButtons = MouseButtons.Left Then
            If midiendo = True Then
                Dim x1 As Integer
                Dim x2 As Integer
                Dim y1 As Integer
                Dim y2 As Integer
                Dim d As Double
                Dim t As Double
                x1 = ordenada(linea_utilitaria.x1)
                y1 = absisa(linea_utilitaria.y1)
                x2 = ordenada(xahora)
                y2 = absisa(yahora)
                campo.DrawLine(pluma, x1, y1, x2, y2)
                ' The distance is measured in plan units.
                d = Math.Sqrt((yahora - linea_utilitaria.y1) ^ 2 + (xahora - linea_utilitaria.x1) ^ 2)
                ' The time is taken from the plan distance before that distance is divided by
                ' unidad_de_medida, so it does not depend on the unit shown. For example, 3.4567
                ' gives 0.0101667, times 10^4 is 101.667, truncated to 101, then divided by 10
                ' gives 10.1 ms.
                t = (d / 340)
                t = t * 10 ^ 4
                t = Math.Truncate(t)
                t = t / 10
                ' Truncation keeps one decimal, going toward zero rather than rounding. With
                ' unidad_de_medida 1, 3.4567 becomes 34.567, then 34, then 3.4.
                d = d / unidad_de_medida
                d = d * 10
                d = Math.Truncate(d)
                d = d / 10
                ' The unit label is "m." only when unidad_de_medida is exactly 1; any other value
                ' is labelled "ft.".
                If unidad_de_medida = 1 Then
                    distancia.Text = "Distancia medida:  " + CStr(d) + " m. / " + CStr(t) + " ms."
                Else
                    distancia.Text = "Distancia medida:  " + CStr(d) + " ft. / " + CStr(t) + " ms."
                End If
                distancia.Visible = True
            End If
        Else
            distancia.Visible = False
        End If
        pluma.Dispose()
        Return campo
    End Function

    ''' <summary>
    ''' Draws every active entry of linea(1..1000) and, while drawing, the preview from the anchor
    ''' to the pointer. The pen colour marks lines that the erase mode would affect.
    ''' </summary>
    Public Function dibuja_lineas(ByVal campo As Graphics)
        Dim pmaus(2) As Point
        Dim pluma As Pen
        pluma = New Pen(colorLineas, 1)
        Dim x1, x2, y1, y2 As Integer
        Dim i As Integer
        For i = 1 To 1000
            ' In erase mode 1 with the button up, the pen turns red only for the entry at
            ' indicedmenor. This colour is chosen at the top of each pass, before estado is
            ' checked.
            If borrando = True And indicador_borrar = 1 And boton_izquierdo_apretado = False Then
                If i = indicedmenor Then
                    pluma.Color = Color.Red
                Else
                    pluma.Color = colorLineas
                End If
            End If
            If linea(i).estado = True Then
                x1 = Math.Round(ordenada(linea(i).x1))
                y1 = Math.Round(absisa(linea(i).y1))
                x2 = Math.Round(ordenada(linea(i).x2))
                y2 = Math.Round(absisa(linea(i).y2))
                ' When both ends round to the same pixel, y1 is moved down by one so that the
                ' segment still has length on screen.
                If x1 = x2 And y1 = y2 Then
                    y1 = y1 + 1
                End If
                If borrando = True Then
                    If boton_izquierdo_apretado = True Then
                        ' With the button down, a line turns red only if both of its ends lie
                        ' strictly between the press point and the pointer. That needs x between
                        ' xapreta and xahora, and y between yahora and yapreta. For example, a
                        ' press at (2,5) and a pointer at (6,1) select the line (3,4)-(5,2).
                        If xapreta <> xahora And yapreta <> yahora Then
                            If linea(i).x1 > xapreta And linea(i).x1 < xahora And linea(i).x2 > xapreta And linea(i).x2 < xahora Then
                                If linea(i).y1 < yapreta And linea(i).y1 > yahora And linea(i).y2 < yapreta And linea(i).y2 > yahora Then
                                    pluma.Color = Color.Red
                                Else
                                    pluma.Color = colorLineas
                                End If
                            Else
                                pluma.Color = colorLineas
                            End If
                        End If
                    End If
                End If
                campo.DrawLine(pluma, x1, y1, x2, y2)
            End If
        Next i

        ' The preview uses the pen as the loop last left it.
        If Control.MouseButtons = MouseButtons.Left And dibujando = True Then
            Dim x1L As Integer
            Dim x2L As Integer
            Dim y1L As Integer
            Dim y2L As Integer
            x1L = ordenada(linea_utilitaria.x1)
            y1L = absisa(linea_utilitaria.y1)
            x2L = ordenada(xahora)
            y2L = absisa(yahora)
            campo.DrawLine(pluma, x1L, y1L, x2L, y2L)
        End If
        pluma.Dispose()

        Return campo
    End Function

    ''' <summary>
    ''' Draws nine vertical lines at x = 50 to 450 and three horizontal lines at y = 50, 100 and
    ''' 150. These are pixel positions spanning PictureBox1, so they do not follow ordenada, absisa
    ''' or the zoom.
    ''' </summary>
    Public Function dibuja_rejilla_campo_sonoro(ByVal campo As Graphics)
        Dim pmaus(2) As Point
        Dim i As Integer
        Dim colorcalibrar As Color
        Dim lapiz_calibrar As Pen
        colorcalibrar = Color.DarkGray
        lapiz_calibrar = New Pen(colorRejillasCampoSonoro, 0)
        For i = 1 To 9
            campo.DrawLine(lapiz_calibrar, 50 * i, 0, 50 * i, PictureBox1.Height)
        Next i
        For i = 1 To 3
            campo.DrawLine(lapiz_calibrar, 0, 50 * i, PictureBox1.Width, 50 * i)
        Next i
        lapiz_calibrar.Dispose()
        Return campo
    End Function

    ''' <summary>
    ''' Follows the same pattern as dibuja_lineas, but works on
    ''' piso(1..numero_maximo_de_superficies), uses erase mode 3 and a 3-pixel pen, and does not
    ''' adjust zero-length segments.
    ''' </summary>
    Public Function dibuja_superficies(ByVal campo As Graphics)
        Dim pluma As Pen
        pluma = New Pen(colorSuperficies, 3)
        Dim x1, x2, y1, y2 As Integer
        Dim i As Integer
        For i = 1 To numero_maximo_de_superficies
            If borrando = True And indicador_borrar = 3 And boton_izquierdo_apretado = False Then
                If i = indicedmenor Then
                    pluma.Color = Color.Red
                Else
                    pluma.Color = colorSuperficies
                End If
            End If
            If piso(i).estado = True Then
                x1 = Math.Round(ordenada(piso(i).p1.x))
                y1 = Math.Round(absisa(piso(i).p1.y))
                x2 = Math.Round(ordenada(piso(i).p2.x))
                y2 = Math.Round(absisa(piso(i).p2.y))
                If borrando = True Then
                    If boton_izquierdo_apretado = True Then
                        If xapreta <> xahora And yapreta <> yahora Then
                            If piso(i).p1.x > xapreta And piso(i).p1.x < xahora And piso(i).p2.x > xapreta And piso(i).p2.x < xahora Then
                                If piso(i).p1.y < yapreta And piso(i).p1.y > yahora And piso(i).p2.y < yapreta And piso(i).p2.y > yahora Then
                                    pluma.Color = Color.Red
                                Else
                                    pluma.Color = colorSuperficies
                                End If
                            Else
                                pluma.Color = colorSuperficies
                            End If
                        End If
                    End If
                End If
                campo.DrawLine(pluma, x1, y1, x2, y2)
            End If
        Next i

        ' The surface preview is drawn only while numerodesuperficies is not equal to
        ' numero_maximo_de_superficies.
        If numerodesuperficies <> numero_maximo_de_superficies Then
            If Control.MouseButtons = MouseButtons.Left And dibujando_superficie = True Then
                Dim x1L As Integer
                Dim x2L As Integer
                Dim y1L As Integer
                Dim y2L As Integer
                x1L = ordenada(linea_utilitaria.x1)
                y1L = absisa(linea_utilitaria.y1)
                x2L = ordenada(xahora)
                y2L = absisa(yahora)
                campo.DrawLine(pluma, x1L, y1L, x2L, y2L)
            End If
        End If
        pluma.Dispose()
        Return campo
    End Function
End Class
