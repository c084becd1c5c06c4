Imports System.Reflection

Public Class Jobs2Tests

    ' Keeps the screen's real pointer off the window, so only the events sent here reach it.
    Public Sub New()
        Cursor.Position = New Point(1279, 1023)
    End Sub

    Private Shared Sub Raton(c As Control, evento As String, Optional x As Integer = 0, Optional y As Integer = 0, Optional delta As Integer = 0)
        Dim e As EventArgs = EventArgs.Empty
        ' Only Mouse events other than enter and leave get MouseEventArgs, with the left button,
        ' one click and any wheel delta. Click and similar events get EventArgs.Empty.
        If evento <> "MouseEnter" And evento <> "MouseLeave" And evento.StartsWith("Mouse") Then e = New MouseEventArgs(MouseButtons.Left, 1, x, y, delta)
        Dispara(c, "On" & evento, e)
    End Sub

    ' Holds or releases the left button, as Control.MouseButtons reports it.
    Private Shared Sub BotonIzquierdo(apretado As Boolean)
        ' Reflection sets the static MouseState field on the XplatUIX11 type. If the running back
        ' end has no such type, GetType returns Nothing and the chained call throws.
        GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11").GetField("MouseState", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, If(apretado, MouseButtons.Left, MouseButtons.None))
    End Sub

    ' Pixels inside r (edges included) that are not the white field.
    Private Shared Function Tinta(img As Image, r As Rectangle) As Integer
        Dim b = CType(img, Bitmap), n = 0
        ' Right and Bottom are included, so a rectangle of width 0 scans a single column. For
        ' example, Rectangle(260, 160, 0, 25) checks 26 pixels.
        For i = r.Left To r.Right
            For j = r.Top To r.Bottom
                If b.GetPixel(i, j).ToArgb <> Color.White.ToArgb Then n += 1
            Next
        Next
        Return n
    End Function

    Private Shared Function Cuenta(img As Image, c As Color) As Integer
        Dim b = CType(img, Bitmap), n = 0
        For i = 0 To b.Width - 1
            For j = 0 To b.Height - 1
                If b.GetPixel(i, j).ToArgb = c.ToArgb Then n += 1
            Next
        Next
        Return n
    End Function

    Private Shared Function Distintos(a As Image, b As Image) As Integer
        Dim x = CType(a, Bitmap), y = CType(b, Bitmap), n = 0
        For i = 0 To x.Width - 1
            For j = 0 To x.Height - 1
                ' The two images are assumed to be the same size. Colors read with GetPixel carry
                ' no name, so equality here means equal ARGB.
                If x.GetPixel(i, j) <> y.GetPixel(i, j) Then n += 1
            Next
        Next
        Return n
    End Function

    ' Press at one pixel of the field and release at another, as a drag with a tool on.
    Private Shared Sub Trazo(f As obvobex, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
        ' The pointer moves to each spot before the press and release there, so the form's tracked
        ' pointer agrees with the event position.
        Raton(f.PictureBox1, "MouseMove", x1, y1)
        Raton(f.PictureBox1, "MouseDown", x1, y1)
        Raton(f.PictureBox1, "MouseMove", x2, y2)
        Raton(f.PictureBox1, "MouseUp", x2, y2)
        ' The final move repeats the hover that a real pointer would give after the button is
        ' released.
        Raton(f.PictureBox1, "MouseMove", x2, y2)
    End Sub

    ' The box right of a mic's foot where its number is written.
    Private Shared Function Numero(f As obvobex, n As Integer) As Rectangle
        ' The mic's metres are converted with ordenada and absisa, so the box follows the current
        ' pan and zoom.
        Return New Rectangle(CInt(f.ordenada(f.mic(n).x)) + 1, CInt(f.absisa(f.mic(n).y)) - 8, 10, 10)
    End Function

    <Fact>
    Public Sub Mics_are_placed_moved_switched_and_deleted_and_drawn_with_their_number()
        Dim f = Programa.Abrir()
        Try
            f.boton_microfonos.PerformClick()
            ' Memory point (20, 5) puts mic 3 at 20 + 0.743 and 5 − 1.604, which round to 20.74
            ' and 3.40, the same offsets PonerMic undoes.
            f.xmemoria.Text = "20" : f.ymemoria.Text = "5"
            f.mico3.PerformClick()
            Assert.Equal(20.74, f.mic(3).x, 2)
            Assert.Equal(3.4, f.mic(3).y, 2)
            Assert.True(f.check_mic3.Checked)
            Assert.True(Tinta(f.PictureBox1.Image, Numero(f, 3)) > 0)

            ' At the default view, pixel 300 reads as x 30. F5 copies that into xmemoria and
            ' places mic 5 from it, with y taken from yahora less the 1.6 offset.
            Raton(f.PictureBox1, "MouseMove", 300, 100)
            Tecla(f.PictureBox1, Keys.F5)
            Assert.Equal("30", f.xmemoria.Text)
            Assert.Equal(30.74, f.mic(5).x, 2)
            Assert.Equal(f.yahora - 1.6, f.mic(5).y, 2)

            ' Typing into mx5 and my5 sets the mic's stored position directly, with no offset
            ' added.
            f.mx5.Value = 10 : f.my5.Value = 4
            Assert.Equal(10, f.mic(5).x, 3)
            Assert.Equal(4, f.mic(5).y, 3)
            Assert.True(Tinta(f.PictureBox1.Image, Numero(f, 5)) > 0)
            f.check_mic5.Checked = False
            Assert.False(f.mic(5).estado)
            Assert.Equal(0, Tinta(f.PictureBox1.Image, Numero(f, 5)))

            ' The X buttons are hidden in the designer; their Click is raised directly.
            Raton(f.borramic3, "Click")
            Assert.False(f.mic(3).estado)
            Assert.False(f.check_mic3.Checked)
            ' Deleting a mic also resets its x box to zero.
            Assert.Equal(0D, f.mxx(3).Value)

            ' A place beyond a mic's boxes places nothing: M4 with x 300, F6 over the field panned past 150 m.
            f.xmemoria.Text = "300"
            f.mico4.PerformClick()
            Assert.False(f.mic(4).estado)
            For i = 1 To 4
                ' Each pass drags 400 pixels to the left, panning the view 40 m at 10 pixels per
                ' metre. After four passes, pixel 300 reads about 190 m.
                Raton(f.PictureBox1, "MouseMove", 450, 100) : Raton(f.PictureBox1, "MouseDown", 450, 100)
                BotonIzquierdo(True) : Raton(f.PictureBox1, "MouseMove", 50, 100) : BotonIzquierdo(False)
            Next
            Raton(f.PictureBox1, "MouseMove", 300, 100)
            Tecla(f.PictureBox1, Keys.F6)
            Assert.True(f.xahora > 150)
            Assert.False(f.mic(6).estado)
            Assert.Equal(0D, f.mx6.Value)
        Finally
            BotonIzquierdo(False)
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Response_draws_one_curve_per_mic_with_smoothing_button_readout_pan_and_zoom()
        Dim f = Programa.Abrir()
        Try
            f.boton_microfonos.PerformClick()
            ' Each of the two mics must leave more than 400 pixels of its own colour on the chart.
            f.xmemoria.Text = "20" : f.ymemoria.Text = "3" : f.mico1.PerformClick()
            f.xmemoria.Text = "35" : f.mico2.PerformClick()
            Assert.True(Cuenta(f.respfrecuencia.Image, f.mic(1).color) > 400)
            Assert.True(Cuenta(f.respfrecuencia.Image, f.mic(2).color) > 400)

            ' Clone keeps the old pixels so they can be compared after the chart is redrawn.
            Dim antes = CType(f.respfrecuencia.Image.Clone, Bitmap)
            f.elijesmoothing.Text = "1/3 Oct."
            Assert.True(Distintos(antes, f.respfrecuencia.Image) > 50)

            ' With automatic update off, moving mic 1 removes its curve until
            ' actualiza_resp_frecuencia is clicked.
            f.check_automaticamente.Checked = False
            Assert.True(f.actualiza_resp_frecuencia.Visible)
            f.mx1.Value = 25
            Assert.Equal(0, Cuenta(f.respfrecuencia.Image, f.mic(1).color))
            f.actualiza_resp_frecuencia.PerformClick()
            Assert.True(Cuenta(f.respfrecuencia.Image, f.mic(1).color) > 400)
            f.check_automaticamente.Checked = True

            Raton(f.respfrecuencia, "MouseEnter")
            Raton(f.respfrecuencia, "MouseMove", 250, 70)
            ' Column 250 maps to 20 × raiz_n_de_2^250 Hz, which is the same log mapping that Pasar
            ' inverts, starting at 20 Hz here.
            Assert.Equal(Math.Round(20 * f.raiz_n_de_2 ^ 250) & " Hz.", f.frecinmediata.Text)
            Assert.True(Val(f.npsfinmediato.Text) > 60)
            Assert.True(Val(f.npsfinmediato2.Text) > 60)

            ' One inward wheel notch over the chart sets its span to 9 octaves.
            Raton(f, "MouseWheel", 0, 0, -120)
            Assert.Equal(9.0, f.octavas)
            Dim izquierda = f.frecuencia_izquierda, abajo = f.nivel_db_abajo
            Raton(f.respfrecuencia, "MouseDown", 250, 70)
            BotonIzquierdo(True)
            Raton(f.respfrecuencia, "MouseMove", 240, 50)
            BotonIzquierdo(False)
            ' The 10-pixel drag to the left raises frecuencia_izquierda by 10, and the 20-pixel
            ' drag upward lowers nivel_db_abajo by 10.
            Assert.Equal(izquierda + 10, f.frecuencia_izquierda, 6)
            Assert.Equal(abajo - 10, f.nivel_db_abajo, 6)
            Raton(f.respfrecuencia, "MouseLeave")
            ' Leaving the chart clears the frequency readout.
            Assert.Equal("", f.frecinmediata.Text)
        Finally
            BotonIzquierdo(False)
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Zooming_the_dB_axis_leaves_the_field_zoom()
        Dim f = Programa.Abrir()
        Try
            Raton(f.PictureBox1, "MouseMove", 250, 100)
            Tecla(f.PictureBox1, Keys.I)
            Dim zoom = f.factorzoom
            Raton(f.rejilla_db, "MouseEnter")
            Raton(f.rejilla_db, "MouseMove", 20, 70)
            Raton(f, "MouseWheel", 0, 0, -120)
            ' Over rejilla_db, one wheel notch changes rango_dinamico_db by 10: inward gives 113,
            ' and the next notch outward gives 123 again.
            Assert.Equal(113.0, f.rango_dinamico_db)
            Raton(f, "MouseWheel", 0, 0, 120)
            Assert.Equal(123.0, f.rango_dinamico_db)
            Assert.Equal(zoom, f.factorzoom)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Air_lowers_the_far_level_most_at_high_frequency_by_temperature_and_humidity()
        Dim f = Programa.Abrir()
        Try
            f.boton_microfonos.PerformClick()
            f.xmemoria.Text = "45" : f.ymemoria.Text = "3" : f.mico1.PerformClick()
            ' The level at a frequency is read by moving to its column with the same log mapping
            ' that Pasar uses.
            Dim nivel = Function(hz As Double)
                            Raton(f.respfrecuencia, "MouseMove", CInt(Math.Log(hz / f.frecuencia_izquierda) / Math.Log(f.raiz_n_de_2)), 70)
                            Return Val(f.npsfinmediato.Text)
                        End Function
            Dim graves = nivel(100), agudos = nivel(10000)
            f.botonopciones.PerformClick()
            f.jAirAttenuation.Checked = True
            ' Over 45 m, air must cost at most 1 dB at 100 Hz and at least 3 dB at 10 kHz.
            Assert.True(graves - nivel(100) <= 1)
            Dim agudosAire = nivel(10000)
            Assert.True(agudos - agudosAire >= 3)
            ' 32 °F must show as 0 °C, and the new temperature must change the level at 10 kHz.
            f.jTempFaren.Value = 32
            Assert.Equal(0D, f.jTempCelcius.Value)
            Dim agudosFrio = nivel(10000)
            Assert.NotEqual(agudosAire, agudosFrio)
            f.jHumedad.Value = 20
            Assert.NotEqual(agudosFrio, nivel(10000))
        Finally
            Programa.Cerrar(f)
            ' Config is shared between tests, so air absorption, 25 °C and 60 % humidity are
            ' restored for the tests that follow.
            Config.atenuacionDelAire = False : Config.temperatura = 25 : Config.humedad = 60
        End Try
    End Sub

    <Fact>
    Public Sub Lines_freehand_and_by_coordinates_undo_and_delete_all()
        Dim f = Programa.Abrir()
        Try
            f.lineas.PerformClick()
            ' A drag along row 120 draws one line. More than 38 of the 41 pixels from 152 to 192
            ' must be inked.
            Trazo(f, 105, 120, 195, 120)
            Assert.Equal(1, f.numerodelineas)
            Assert.True(Tinta(f.PictureBox1.Image, New Rectangle(152, 120, 40, 0)) > 38)
            ' A vertical line at x 26 falls on pixel column 260 at 10 pixels per metre.
            f.x1.Value = 26 : f.y1.Value = 2 : f.x2.Value = 26 : f.y2.Value = 8
            f.ingresalinea.PerformClick()
            Dim columna = New Rectangle(260, 160, 0, 25)
            Assert.True(Tinta(f.PictureBox1.Image, columna) > 20)
            ' Undoing removes only the typed line, and the freehand line remains.
            f.borrar_ultima.PerformClick()
            Assert.Equal(1, f.numerodelineas)
            Assert.Equal(0, Tinta(f.PictureBox1.Image, columna))
            f.borrar_todo.PerformClick()
            Assert.Equal(0, f.numerodelineas)
            Assert.Equal(0, Tinta(f.PictureBox1.Image, New Rectangle(152, 120, 40, 0)))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Surfaces_humans_and_erasing_one_or_a_box()
        Dim f = Programa.Abrir()
        Try
            f.lineas.PerformClick()
            f.dibujasuperficie.PerformClick()
            ' The freehand surface runs from pixel (105, 170) to (195, 130). The small square near
            ' (125, 161) lies on it.
            Trazo(f, 105, 170, 195, 130)
            f.x1_superficie.Value = 30 : f.y1_superficie.Value = 2 : f.x2_superficie.Value = 45 : f.y2_superficie.Value = 6
            f.Button3.PerformClick()
            Assert.Equal(2, f.numerodesuperficies)
            Assert.Equal(45, f.piso(2).p2.x, 3)
            Assert.True(Tinta(f.PictureBox1.Image, New Rectangle(122, 158, 6, 6)) > 0)
            f.dibujahumano.PerformClick()
            ' A press and release at the same pixel places a person there.
            Trazo(f, 330, 90, 330, 90)
            Assert.True(f.humano(1).estado)
            Assert.True(Tinta(f.PictureBox1.Image, New Rectangle(326, 70, 10, 18)) > 10)

            ' With the erase tool on, hovering at (125, 161) highlights the first surface in red.
            ' Clicking there removes it, so the typed surface becomes piso(1).
            f.borrar.PerformClick()
            Raton(f.PictureBox1, "MouseMove", 125, 161)
            Assert.True(Cuenta(f.PictureBox1.Image, Color.Red) > 100)
            Trazo(f, 125, 161, 125, 161)
            Assert.Equal(1, f.numerodesuperficies)
            Assert.Equal(45, f.piso(1).p2.x, 3)
            Assert.Equal(0, Tinta(f.PictureBox1.Image, New Rectangle(122, 158, 6, 6)))
            ' The box from (300, 10) to (400, 100) encloses the person, who is erased.
            Trazo(f, 300, 10, 400, 100)
            Assert.False(f.humano(1).estado)
            Assert.Equal(0, Tinta(f.PictureBox1.Image, New Rectangle(326, 70, 10, 18)))
            ' Button4 removes every surface at once.
            f.Button4.PerformClick()
            Assert.Equal(0, f.numerodesuperficies)
            ' Near a person and on a surface's far extension, the person is nearer.
            f.x1_superficie.Value = 2 : f.y1_superficie.Value = 2 : f.x2_superficie.Value = 10 : f.y2_superficie.Value = 2
            f.Button3.PerformClick()
            f.dibujahumano.PerformClick()
            ' The person stands at x 30, height 0.5, beyond the surface's far end at x 10.
            Trazo(f, CInt(f.ordenada(30)), CInt(f.absisa(0.5)), CInt(f.ordenada(30)), CInt(f.absisa(0.5)))
            Dim n = f.numero_de_humanos
            f.borrar.PerformClick()
            ' The click at the person's corazon x and height 2.1 is both on the surface's extended
            ' line y = 2 and near the person. The person is removed while the surface stays.
            Dim px = CInt(f.ordenada(f.humano(n).corazon.x)), py = CInt(f.absisa(2.1))
            Trazo(f, px, py, px, py)
            Assert.False(f.humano(n).estado)
            Assert.Equal(1, f.numerodesuperficies)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Thirty_surfaces_are_drawn_and_a_box_erases_them_all()
        Dim f = Programa.Abrir()
        Try
            f.lineas.PerformClick()
            f.x1_superficie.Value = 5 : f.y1_superficie.Value = 1 : f.x2_superficie.Value = 40 : f.y2_superficie.Value = 5
            For i = 1 To 30
                f.Button3.PerformClick()
            Next
            Assert.Equal(30, f.numerodesuperficies)
            ' The midpoint of the surface, at x 22.5 and y 3, must be inked.
            Assert.True(Tinta(f.PictureBox1.Image, New Rectangle(CInt(f.ordenada(22.5)) - 2, CInt(f.absisa(3)) - 2, 4, 4)) > 0)
            f.borrar.PerformClick()
            ' The box from (4, 6) to (41, 0.5) encloses all thirty identical surfaces.
            Trazo(f, CInt(f.ordenada(4)), CInt(f.absisa(6)), CInt(f.ordenada(41)), CInt(f.absisa(0.5)))
            Assert.Equal(0, f.numerodesuperficies)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Measuring_shows_metres_and_milliseconds()
        Dim f = Programa.Abrir()
        Try
            f.lineas.PerformClick()
            f.medirdistancia.PerformClick()
            ' The drag spans 30 pixels across and 40 pixels down, which is 3 m and 4 m at 10
            ' pixels per metre, so the measured distance is 5 m.
            Raton(f.PictureBox1, "MouseMove", 100, 120)
            Raton(f.PictureBox1, "MouseDown", 100, 120)
            BotonIzquierdo(True)
            Raton(f.PictureBox1, "MouseMove", 130, 80)
            Assert.True(f.distancia.Visible)
            ' 14.7 ms for 5 m corresponds to a sound speed near 340 m/s.
            Assert.Equal("Distancia medida:  5 m. / 14.7 ms.", f.distancia.Text)
            Assert.True(Cuenta(f.PictureBox1.Image, Colors.colorMedicion) > 30)
        Finally
            BotonIzquierdo(False)
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Navigation_readout_memory_point_drag_wheel_and_keys()
        Dim f = Programa.Abrir()
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Raton(f.PictureBox1, "MouseEnter")
            ' Pixel 250 reads as x 25, and a click copies that value into xmemoria.
            Raton(f.PictureBox1, "MouseMove", 250, 100)
            Assert.Equal("25", f.xinmediato.Text)
            Raton(f.PictureBox1, "MouseClick", 250, 100)
            Assert.Equal("25", f.xmemoria.Text)
            Dim regla = CType(f.barrax.Image.Clone, Bitmap)
            ' Dragging 50 pixels to the right pans the view 5 m, so xizquierdo goes from 0 to −5.
            Raton(f.PictureBox1, "MouseDown", 250, 100)
            BotonIzquierdo(True)
            Raton(f.PictureBox1, "MouseMove", 300, 100)
            BotonIzquierdo(False)
            Assert.Equal(-5.0, f.xizquierdo, 6)
            Assert.True(Distintos(regla, f.barrax.Image) > 0)
            ' With a decimal comma the readout still reads back whole, and in feet as feet.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
            Raton(f.PictureBox1, "MouseMove", 255, 100)
            ' One outward notch at pixel 255 sets factorzoom to 50/45 and keeps the same point
            ' under pixel 255.
            Raton(f, "MouseWheel", 0, 0, 120)
            Assert.Equal(50 / 45, f.factorzoom, 6)
            Assert.Equal(255.0, f.ordenada(f.xahora), 6)
            Tecla(f.PictureBox1, Keys.I)
            Assert.Equal(40.0, f.ancho)
            Tecla(f.PictureBox1, Keys.O)
            Assert.Equal(45.0, f.ancho)
            ' After O, the view is 45 m wide and centred on 20.5, the x under pixel 255, so
            ' xizquierdo is −2.
            Assert.Equal(20.5 - 22.5, f.xizquierdo, 6)
            ' Switching to feet shows the 25 m memory point as 25 / 0.3048, about 82.02.
            f.CheckBox19.Checked = True
            Assert.Equal(25 / 0.3048, Val(f.xmemoria.Text), 2)
            Raton(f.PictureBox1, "MouseMove", 255, 100)
            Tecla(f.PictureBox1, Keys.O)
            ' Zooming out while in feet still centres on xahora, with the left edge 25 units away.
            Assert.Equal(f.xahora - 25, f.xizquierdo, 1)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
            BotonIzquierdo(False)
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Installation_draws_each_box_with_weight_height_and_count_and_moves()
        Dim f = Programa.Abrir()
        Try
            ' The panel shows the box count, the total weight of six boxes rounded to 0.1 kg, and
            ' a positive height in metres.
            f.boton_instalacion.PerformClick()
            Assert.True(f.Panel1.Visible)
            Assert.Equal("6", f.Label44.Text)
            Assert.Equal(Math.Round(f.line_array.speaker(1).peso * 6 * 10) / 10 & " Kg.", f.Label42.Text)
            Assert.True(Val(f.Label43.Text) > 0)
            Assert.EndsWith(" m", f.Label43.Text)
            For m = 1 To 6
                Dim p = f.line_array.speaker(m).imagen_instalacion.punto
                ' For each box, the midpoint between installation points 9 and 10 must be drawn on
                ' PictureBox8.
                Assert.NotEqual(Color.White.ToArgb, CType(f.PictureBox8.Image, Bitmap).GetPixel((p(9).X + p(10).X) \ 2, (p(9).Y + p(10).Y) \ 2).ToArgb)
            Next
            Raton(f.PictureBox8, "MouseEnter")
            Raton(f.PictureBox8, "MouseMove", 150, 250)
            Dim zoom = f.vision.factorzoom
            ' An inward wheel notch over PictureBox8 increases vision's zoom.
            Raton(f, "MouseWheel", 0, 0, -120)
            Assert.True(f.vision.factorzoom > zoom)
            Dim izquierda = f.vision.xizquierdo
            Raton(f.PictureBox8, "MouseDown", 150, 250)
            BotonIzquierdo(True)
            Raton(f.PictureBox8, "MouseMove", 180, 250)
            BotonIzquierdo(False)
            ' A 30-pixel drag to the right moves xizquierdo left by 3 / factorzoom, which is 10
            ' pixels per unit at zoom 1.
            Assert.Equal(izquierda - 3 / f.vision.factorzoom, f.vision.xizquierdo, 6)
        Finally
            BotonIzquierdo(False)
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
