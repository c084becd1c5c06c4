''' <summary>
''' These tests drive the main form end to end: they set controls, click buttons, raise pointer and
''' key events with Dispara and Tecla, then check the form's data and the pixels it draws. Images
''' are compared through Huella strings. Map levels are read by matching a pixel against the last
''' column of the legend bitmap, so a larger Nivel means a louder spot. Apunta converts metres into
''' field pixels with the form's own ordenada and absisa, and must come before any key that acts at
''' the pointer. Vigila closes modal dialogs so blocking calls return, and records them for
''' assertions.
''' </summary>
Public Class Jobs1Tests

    Private Shared Sub Apunta(f As obvobex, x As Double, y As Double)
        ' ordenada gives the pixel column for x and absisa the pixel row for y. Later key presses
        ' act at this pointer position, which is how the array and subs get placed.
        Dispara(f.PictureBox1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, f.ordenada(x), f.absisa(y), 0))
    End Sub

    ' Height of the pixel's colour on the legend: larger is louder, -1 is a colour the legend lacks.
    Private Shared Function Nivel(f As obvobex, mapa As Bitmap, px As Integer, py As Integer) As Integer
        Dim ley As Bitmap = f.colores.Image
        ' Rows are scanned from top to bottom and the first matching row wins. Height − fila makes
        ' the top row the highest value: with a 200-row legend, row 0 gives 200 and row 199 gives
        ' 1.
        For fila = 0 To ley.Height - 1
            If ley.GetPixel(ley.Width - 1, fila) = mapa.GetPixel(px, py) Then Return ley.Height - fila
        Next
        Return -1
    End Function

    ' Pixel of the top view at (x, z) in metres.
    Private Shared Function Aereo(f As obvobex, x As Double, z As Double) As Point
        ' The view uses 10 pixels per metre at zoom 1, and the row is flipped so z grows upward.
        ' For example, x = xizquierdo_aereo + 5 at zoom 1 lands on column 50.
        Return New Point((x - f.xizquierdo_aereo) * 10 * f.factorzoom_aereo, f.vista_aerea.Height - (z - f.zabajo_aereo) * 10 * f.factorzoom_aereo)
    End Function

    Private Shared Function NivelAereo(f As obvobex, x As Double, z As Double) As Integer
        Dim p = Aereo(f, x, z)
        Return Nivel(f, f.vista_aerea.Image, p.X, p.Y)
    End Function

    Private Shared Function HayTrazo(f As obvobex, x As Double, y As Double) As Boolean
        Dim campo As Bitmap = f.PictureBox1.Image
        ' The search covers a 17 × 17 pixel square around the point, so a trace a few pixels off
        ' still counts.
        For px = f.ordenada(x) - 8 To f.ordenada(x) + 8
            For py = f.absisa(y) - 8 To f.absisa(y) + 8
                ' The comparison uses ToArgb because Color equality also compares the colour's
                ' name, and a colour read with GetPixel never carries one.
                If campo.GetPixel(px, py).ToArgb = Colors.colorDeLineArray.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

    Private Shared Function Huella(img As Image) As String
        Using ms As New IO.MemoryStream
            ' PNG is lossless, so two images give equal strings only when their pixels are
            ' identical.
            img.Save(ms, Imaging.ImageFormat.Png)
            Return Convert.ToBase64String(ms.ToArray)
        End Using
    End Function

    ' Closes every modal window (the program's MsgBox, desea_guardar) as soon as it opens and
    ' records its type.
    Private Shared Function Vigila(vistos As List(Of String)) As Timer
        ' This is the Windows Forms timer, whose Tick runs on the UI thread. It therefore keeps
        ' firing inside a modal dialog's message loop and can close that dialog from there.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList copies the open forms first, because closing one changes
                               ' Application.OpenForms while it is being enumerated.
                               For Each d In Application.OpenForms.Cast(Of Form).Where(Function(v) v.Modal).ToList
                                   vistos.Add(d.GetType.Name) : d.Close()
                               Next
                           End Sub
        t.Start()
        Return t
    End Function

    <Fact>
    Public Sub Inicio_calcula_y_dibuja_el_modelo_que_muestra()
        Dim f = Programa.Abrir()
        Try
            Assert.Equal("Zalvaria LA-205 + MB-118", f.elije_modelo_de_array.Text)
            Assert.Equal(f.la205.name, f.line_array.speaker(1).name)
            Assert.True(f.ComboSubPropio.Visible)
            ' A filled readout for box 6 shows that the array was already computed at startup, not
            ' merely selected.
            Assert.NotEqual("", f.coordenaday(6).Text)
            Assert.True(HayTrazo(f, 3, 4))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory, InlineData(False), InlineData(True)>
    Public Sub Cerrar_pregunta_por_un_proyecto_cambiado_y_escribe_los_ajustes(cambiado As Boolean)
        Const ajustes = "C:/Zalvaria_audio/settings3"
        ' The settings file lives on disk outside the test, so its content is kept here and put
        ' back in Finally. Nothing means there was no file before the test.
        Dim antes = If(IO.File.Exists(ajustes), IO.File.ReadAllText(ajustes), Nothing)
        Dim vistos As New List(Of String)
        Dim f = Programa.Abrir()
        Dim t = Vigila(vistos)
        Try
            ' Deleting the file first shows that Close itself writes a new one.
            If antes IsNot Nothing Then IO.File.Delete(ajustes)
            ' Changing the box count marks the project as changed, which is the case where Close
            ' should ask through desea_guardar.
            If cambiado Then f.numerodeclusters.Value = 9
            f.Close()
            Assert.Equal(cambiado, vistos.Contains("desea_guardar"))
            ' Only the start of the file is checked: it must begin with the idioma entry.
            Assert.StartsWith("idioma", IO.File.ReadAllText(ajustes))
        Finally
            t.Dispose()
            Programa.Cerrar(f)
            ' This restores the previous settings, or removes the file if the test created it.
            If antes Is Nothing Then IO.File.Delete(ajustes) Else IO.File.WriteAllText(ajustes, antes)
        End Try
    End Sub

    <Fact>
    Public Sub Editar_el_array_mueve_sus_cajas_coordenadas_y_dibujo()
        Dim f = Programa.Abrir()
        Try
            f.elije_modelo_de_array.Text = "Zalvaria LA-108a + SB-118"
            ' The readout is compared with the computed ubicacion.Y to one decimal place.
            Assert.Equal(f.line_array.speaker(6).imagen.ubicacion.Y, Val(f.coordenaday(6).Text), 1)
            For banda = 1 To 18
                ' Choosing this model copies sb118a's on-axis values into the sub model's
                ' respuesta for bands 1 to 18.
                Assert.Equal(f.sb118a.reductor.reduccion(1, banda, 0), f.line_array.modelSub.respuesta(banda), 5)
            Next
            ' Adding two subs moves the boxes, and the box 6 readout must follow them.
            f.ComboSubPropio.SelectedIndex = 2
            Assert.Equal(f.line_array.speaker(6).imagen.ubicacion.Y, Val(f.coordenaday(6).Text), 1)
            f.numerodeclusters.Value = 8
            f.rotaciontotal.Value = 5
            f.ComboBox8.Text = "7"
            ' With the pointer at (20, 8), key A moves the top of the array there, as the
            ' xsuperior and ysuperior values then confirm.
            Apunta(f, 20, 8)
            Tecla(f.PictureBox1, Keys.A)
            Assert.Equal(f.la108a.name, f.line_array.speaker(8).name)
            Assert.Equal(20D, f.xsuperior.Value)
            Assert.Equal(8D, f.ysuperior.Value)
            ' Box 1 hangs below two subs, so its y must sit below 8 − 2 × alto, with 0.1 m of
            ' slack.
            Assert.True(Val(f.coordenaday(1).Text) < 8 - 2 * f.line_array.subbajo(1).alto + 0.1)
            Assert.True(Val(f.coordenadax(8).Text) < Val(f.coordenadax(1).Text))
            ' With eight boxes, the ninth readout stays empty.
            Assert.Equal("", f.coordenaday(9).Text)
            ' The expected 12° is the 5° tilt plus the 7 written into ComboBox8.
            Assert.Equal(12.0, f.line_array.speaker(8).imagen.rotacion)
            Assert.True(HayTrazo(f, Val(f.coordenadax(8).Text), Val(f.coordenaday(8).Text)))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory>
    <InlineData("Zalvaria ST-212A", "ST-212A")>
    <InlineData("Zalvaria LA-115P", "LA-115P")>
    <InlineData("Zalvaria LA-205 + MB-118", "LA-205")>
    Public Sub Crear_el_array_usa_el_modelo_elegido(modelo As String, nombre As String)
        Dim f = Programa.Abrir()
        Try
            ' As after opening a project that has no array: "Array" then shows the create panel.
            f.line_array.estado = False
            f.setarray.PerformClick()
            ' The first model shown makes ComboBox18 visible, so an index can be set on it.
            ' Whether it stays visible then depends on the model under test.
            f.modelo_inicial.Text = "Zalvaria LA-205 + MB-118"
            f.ComboBox18.SelectedIndex = 1
            f.modelo_inicial.Text = modelo
            Assert.Equal(nombre = "LA-205", f.ComboBox18.Visible)
            f.numerodeclusters_creararray.Value = 5
            f.aceptar_creararray.PerformClick()
            Assert.Equal(nombre, f.line_array.speaker(1).name)
            Assert.Equal(5, f.line_array.numero_de_speakers)
            ' The number of subs follows the chosen model, and ComboSubPropio's index must match
            ' that number.
            Assert.Equal(If(nombre = "LA-205", 1, 0), f.line_array.numero_de_subbajos)
            Assert.Equal(f.line_array.numero_de_subbajos, f.ComboSubPropio.SelectedIndex)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    ' Each box, master and subwoofer control changes the response at a microphone in front of the
    ' array and next to subwoofer 1.
    <Theory>
    <InlineData("gain3", "-6")>
    <InlineData("delay3", "2")>
    <InlineData("mute3", "")>
    <InlineData("fase3", "")>
    <InlineData("gain_master", "-6")>
    <InlineData("delay_master", "2")>
    <InlineData("mute_master", "")>
    <InlineData("ComboSubPropio", "1 Subs")>
    <InlineData("CheckBox3", "")>
    <InlineData("cajax1_bajos", "9")>
    <InlineData("cajay1_bajos", "0")>
    <InlineData("gain1_bajos", "-6")>
    <InlineData("delay1_bajos", "5")>
    <InlineData("mute1_bajos", "")>
    <InlineData("fase1_bajos", "")>
    <InlineData("elije_modelo_sub_1", "LAB-118a")>
    <InlineData("gain_master_bajos", "-6")>
    <InlineData("delay_master_bajos", "5")>
    <InlineData("mute_master_bajos", "")>
    Public Sub Cada_control_de_cajas_y_subwoofers_cambia_la_respuesta(control As String, valor As String)
        Dim f = Programa.Abrir()
        Try
            ' Ticking mic 1 at (12, 2) gives the response chart a curve that the control under
            ' test can change.
            f.mx1.Value = 12 : f.my1.Value = 2 : f.check_mic1.Checked = True
            ' Key D1 with the pointer at (10, 1) places sub 1 there, next to the mic.
            Apunta(f, 10, 1)
            Tecla(f.PictureBox1, Keys.D1)
            Dim antes = Huella(f.respfrecuencia.Image)
            ' Find searches nested containers too. Single throws if the name is missing or appears
            ' more than once.
            Dim c = f.Controls.Find(control, True).Single
            If TypeOf c Is NumericUpDown Then
                CType(c, NumericUpDown).Value = CDec(Val(valor))
            ElseIf TypeOf c Is ComboBox Then
                c.Text = valor
            ElseIf TypeOf c Is CheckBox Then
                ' A check box is flipped rather than set, so the test changes it whatever its
                ' starting state.
                CType(c, CheckBox).Checked = Not CType(c, CheckBox).Checked
            Else
                Dispara(c, "OnClick", EventArgs.Empty)
            End If
            ' Any change in the chart's pixels passes the test; the direction of the change is not
            ' checked.
            Assert.NotEqual(antes, Huella(f.respfrecuencia.Image))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory, InlineData("Geométrico"), InlineData("Estadístico")>
    Public Sub Auto_angulamiento_apunta_el_array_a_la_superficie(modo As String)
        Dim vistos As New List(Of String)
        Dim f = Programa.Abrir()
        Dim t = Vigila(vistos)
        Try
            ' ComboBox6's opening of 3 and a −5 tilt give a known start, so the assertions can see
            ' that auto angling replaced both.
            f.ComboBox6.Text = "3"
            f.rotaciontotal.Value = -5
            f.lineas.PerformClick()
            ' The audience surface runs from x 10 to 40 and rises 2 m, below and in front of the
            ' array.
            f.x1_superficie.Value = 10 : f.y1_superficie.Value = 0 : f.x2_superficie.Value = 40 : f.y2_superficie.Value = 2
            f.Button3.PerformClick()
            f.botonopciones.PerformClick()
            f.tipodeautoangulamiento.Text = modo
            f.setarray.PerformClick()
            f.autoangulamiento.PerformClick()
            Assert.NotEqual(-5.0, f.line_array.rotacion)
            ' The audience lies below the array, which must not tilt upward.
            Assert.True(f.line_array.rotacion >= 0)
            Assert.NotEqual(3.0, f.line_array.speaker(6).imagen.rotacion_propia)
            ' Auto angling must write its result back, so the tilt box and each opening box show
            ' what the boxes now hold.
            Assert.Equal(f.line_array.rotacion, CDbl(f.rotaciontotal.Value))
            For i = 2 To 6
                Assert.Equal(f.line_array.speaker(i).imagen.rotacion_propia, Val(f.rotaciones(i).Text))
            Next
        Finally
            t.Dispose()
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory>
    <InlineData("Geométrico", 6, False)>
    <InlineData("Estadístico", 6, False)>
    <InlineData("Estadístico", 3, True)>
    Public Sub Auto_angulamiento_sin_superficie_o_con_menos_de_cuatro_cajas_avisa(modo As String, cajas As Integer, superficie As Boolean)
        Dim vistos As New List(Of String)
        Dim f = Programa.Abrir()
        Dim t = Vigila(vistos)
        Try
            f.numerodeclusters.Value = cajas
            f.ComboBox2.Text = "3"
            If superficie Then
                f.lineas.PerformClick()
                f.x1_superficie.Value = 10 : f.x2_superficie.Value = 40
                f.Button3.PerformClick()
            End If
            f.botonopciones.PerformClick()
            f.tipodeautoangulamiento.Text = modo
            f.setarray.PerformClick()
            ' Dialogs raised while setting up are cleared so that only the warning from auto
            ' angling is counted.
            vistos.Clear()
            f.autoangulamiento.PerformClick()
            ' Exactly one warning is expected, and box 2 keeping the opening of 3 shows that
            ' nothing was re-angled.
            Assert.Single(vistos)
            Assert.Equal(3.0, f.line_array.speaker(2).imagen.rotacion_propia)
        Finally
            t.Dispose()
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Subwoofers_se_colocan_se_dibujan_y_se_apagan()
        Dim f = Programa.Abrir()
        Try
            f.subs.PerformClick()
            Apunta(f, 20, 1)
            ' With the subs tool on, a left click at (20, 1) records that point, and set1 then
            ' places sub 1 there.
            Dispara(f.PictureBox1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, f.ordenada(20), f.absisa(1), 0))
            f.set1.PerformClick()
            Apunta(f, 30, 2)
            Tecla(f.PictureBox1, Keys.D2)
            Assert.Equal(20D, f.cajax1_bajos.Value)
            Assert.Equal(30D, f.cajax2_bajos.Value)
            Assert.True(HayTrazo(f, 20, 1))
            Assert.True(HayTrazo(f, 30, 2))
            Dim dibujo = Huella(f.PictureBox1.Image)
            ' Turning sub 2 by 90° must change the drawing even though its position stays the
            ' same.
            f.rotacion2_bajos.Value = 90
            Assert.NotEqual(dibujo, Huella(f.PictureBox1.Image))
            f.cajay2_bajos.Value = 6
            ' Moving sub 2 to y 6 must erase the old trace and draw a new one at the new height.
            Assert.False(HayTrazo(f, 30, 2))
            Assert.True(HayTrazo(f, 30, 6))
            ' Unticking CheckBox3 removes sub 1's trace from the field.
            f.CheckBox3.Checked = False
            Assert.False(HayTrazo(f, 20, 1))
            ' An x of 300 is not accepted, so set3 leaves sub 3 unplaced.
            f.xmemoria.Text = "300"
            f.set3.PerformClick()
            Assert.False(f.subbajo(3).estado)
            f.elije_modelo_sub_1.SelectedItem = f.mb118.nombre
            ' From band 14 upward, each on-axis value must be below the one before it, so the
            ' chosen model's response keeps falling there.
            For banda = 14 To 31
                Assert.True(f.subbajo(1).reductor.reduccion(1, banda, 0) < f.subbajo(1).reductor.reduccion(1, banda - 1, 0))
            Next
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    ' The crossover acts on the top view: at 63 Hz, below the cut, the array in front of it gets
    ' quieter with a higher cut and louder with a gentler slope or a lower attenuation at the cut.
    ' The designer hides the "Crossover" button, so the panel's controls are set directly.
    <Theory>
    <InlineData("frecorte", False)>
    <InlineData("orden1", True)>
    <InlineData("butterworth", True)>
    Public Sub Crossover_cambia_el_nivel_del_array_bajo_el_corte(control As String, mas_fuerte As Boolean)
        Dim f = Programa.Abrir()
        Try
            ' At 63 Hz, below the cut, Button1 and then Button5 draw the top view, and the level
            ' in front of the array is read before any change.
            f.cajafrecuencia.Value = 63
            f.Button1.PerformClick()
            f.Button5.PerformClick()
            Dim antes = NivelAereo(f, 8, 0)
            If control = "frecorte" Then f.frecorte.Value = 150
            If control = "orden1" Then f.orden1.Checked = True
            If control = "butterworth" Then f.butterworth.Checked = True
            f.Button1.PerformClick()
            f.Button5.PerformClick()
            Dim despues = NivelAereo(f, 8, 0)
            ' The real upper cut is fdecorte shifted by atenuacionpuntodecorte / pendiente
            ' octaves. For example, an attenuation of 6 at a slope of 24 gives fdecorte × 2^0.25,
            ' about 1.19 × fdecorte.
            Assert.Equal(f.fdecorte * 2 ^ (f.atenuacionpuntodecorte / f.pendiente), f.fdecorterealsuperior, 6)
            ' Both readings must be legend colours, because −1 would mean the pixel is not on the
            ' scale.
            Assert.True(antes > 0 And despues > 0)
            Assert.Equal(mas_fuerte, despues > antes)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Generar_pinta_el_campo_en_los_colores_de_la_leyenda_mas_fuerte_delante()
        Dim f = Programa.Abrir()
        Try
            f.gain_master.Value = -30
            f.anchobanda.Text = "1 Oct."
            f.botongenerar.PerformClick()
            Dim caja = f.line_array.speaker(3).imagen.p(0)
            Dim campo As Bitmap = f.PictureBox1.Image
            ' The two readings are taken 2.5 m in front of and 2.5 m behind box 3's p(0), at the
            ' same height. The front reading must be the louder of the two.
            Dim delante = Nivel(f, campo, f.ordenada(caja.X + 2.5), f.absisa(caja.Y))
            Dim detras = Nivel(f, campo, f.ordenada(caja.X - 2.5), f.absisa(caja.Y))
            Assert.True(detras > 0)
            Assert.True(delante > detras)
            Assert.Equal(Color.Black.ToArgb, campo.GetPixel(f.ordenada(caja.X + 0.4), f.absisa(caja.Y)).ToArgb)
            ' The legend is a gradient: no row differs from the next by more than 8 in a channel.
            Dim ley As Bitmap = f.colores.Image
            For fila = 1 To ley.Height - 1
                Dim a = ley.GetPixel(ley.Width - 1, fila - 1), b = ley.GetPixel(ley.Width - 1, fila)
                Assert.InRange(Math.Max(Math.Abs(CInt(a.R) - b.R), Math.Max(Math.Abs(CInt(a.G) - b.G), Math.Abs(CInt(a.B) - b.B))), 0, 8)
            Next
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    ' The wide band is a fixed list of frequencies, whatever the frequency box says.
    <Theory, InlineData(False), InlineData(True)>
    Public Sub Banda_ancha_no_depende_de_la_frecuencia(aerea As Boolean)
        Dim f = Programa.Abrir()
        Try
            f.anchobanda.Text = "Banda Ancha/Wideband"
            If aerea Then f.Button1.PerformClick()
            Dim mapas As New List(Of String)
            For Each hz In {250D, 500D}
                f.cajafrecuencia.Value = hz
                If aerea Then f.Button5.PerformClick() Else f.botongenerar.PerformClick()
                mapas.Add(Huella(If(aerea, f.vista_aerea.Image, f.PictureBox1.Image)))
            Next
            Assert.Equal(mapas(0), mapas(1))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_aerea_muestra_el_array_a_la_altura_de_escucha()
        Dim f = Programa.Abrir()
        Try
            f.xsuperior.Value = 10
            f.Button1.PerformClick()
            Dim caja = f.line_array.speaker(3).imagen.p(0)
            ' Setting the listening height to box 3's own height puts the plane of the top view
            ' through that box.
            f.altura.Value = CDec(caja.Y)
            f.Button5.PerformClick()
            ' At z = 0, directly under box 3's x, the top view must show the array in black.
            Dim p = Aereo(f, caja.X, 0)
            Assert.Equal(Color.Black.ToArgb, CType(f.vista_aerea.Image, Bitmap).GetPixel(p.X, p.Y).ToArgb)
            ' The level must fall from 10 m to 18 m in front of the box while staying on the
            ' legend.
            Assert.True(NivelAereo(f, caja.X + 10, 0) > NivelAereo(f, caja.X + 18, 0))
            Assert.True(NivelAereo(f, caja.X + 18, 0) > 0)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Vista_aerea_lee_el_punto_y_acerca_y_aleja_en_torno_al_cursor()
        Dim f = Programa.Abrir()
        Try
            f.Button1.PerformClick()
            Dispara(f.vista_aerea, "OnMouseEnter", EventArgs.Empty)
            ' At the default view, pixel 100 at 10 pixels per metre reads as x 10.
            Dispara(f.vista_aerea, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 100, 100, 0))
            Assert.Equal("10", f.x3d.Text)
            Dim regla = Huella(f.barrax_aereo.Image)
            Dispara(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))
            Assert.True(f.factorzoom_aereo > 1)
            ' Zooming keeps the point under the cursor at the view's centre. For example, with a
            ' width of 400 and zoom 2, xizquierdo_aereo becomes 10 − 10 = 0.
            Assert.Equal(10.0, f.xizquierdo_aereo + f.vista_aerea.Width / 20 / f.factorzoom_aereo, 3)
            Assert.Equal(Val(f.z3d.Text), f.zabajo_aereo + f.vista_aerea.Height / 20 / f.factorzoom_aereo, 3)
            Assert.NotEqual(regla, Huella(f.barrax_aereo.Image))
            ' Two positive notches take the zoom below 1, so the view ends up wider than it
            ' started.
            Dispara(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Dispara(f, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, 120))
            Assert.True(f.factorzoom_aereo < 1)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
