Imports System.ComponentModel
Imports System.Reflection
Imports WindowsApplication1.My

Public Class Jobs3Tests

    ''' <summary>
    ''' Reaches protected and private instance members of WinForms types through reflection.
    ''' </summary>
    Private Const Oculto = BindingFlags.NonPublic Or BindingFlags.Instance

    ' What a file dialog does once the user has picked a file: the name, then its FileOk handlers.
    Private Shared Sub Elegir(d As FileDialog, ruta As String)
        d.FileName = ruta
        ' OnFileOk is protected. Invoking it with a new, uncancelled CancelEventArgs runs the
        ' FileOk handlers without showing the dialog, so no modal loop blocks the test.
        GetType(FileDialog).GetMethod("OnFileOk", Oculto).Invoke(d, {New CancelEventArgs()})
    End Sub

    ''' <summary>
    ''' Gives a point in client coordinates with no button and one click. It is fed to OnMouseMove,
    ''' OnMouseUp or OnMouseClick through Dispara.
    ''' </summary>
    Private Shared Function Raton(x As Integer, y As Integer) As MouseEventArgs
        Return New MouseEventArgs(MouseButtons.None, 1, x, y, 0)
    End Function

    ' Runs paso and answers, in order, each modal window it opens.
    Private Shared Sub ConDialogos(paso As Action, ParamArray respuestas As Action(Of Form)())
        Dim vistos As New List(Of Form)
        ' A WinForms Timer ticks on the UI thread, so it keeps firing inside the message loop of
        ' any ShowDialog that paso starts. Every 50 ms it looks for a modal window that has become
        ' visible.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each d As Form In Application.OpenForms
                                   ' vistos keeps every window already answered, so no dialog is
                                   ' answered twice. The count check stops a surplus window from
                                   ' indexing past respuestas.
                                   If d.Modal AndAlso d.Visible AndAlso Not vistos.Contains(d) AndAlso vistos.Count < respuestas.Length Then
                                       vistos.Add(d)
                                       Dim respuesta = respuestas(vistos.Count - 1)
                                       ' BeginInvoke posts the answer so that it runs after this
                                       ' tick returns, not inside the timer handler. This matters
                                       ' when the answer closes the window or leads to another
                                       ' dialog.
                                       d.BeginInvoke(New MethodInvoker(Sub() respuesta(d)))
                                       ' Only one window is taken per tick, so the nth modal
                                       ' window found gets respuestas(n - 1).
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            paso()
        Finally
            ' Disposing in Finally stops the polling even when paso throws, so the timer cannot
            ' answer a later test's windows.
            t.Dispose()
        End Try
        ' Fails when paso opened fewer modal windows than answers given, for example when an
        ' expected prompt never appears.
        Assert.Equal(respuestas.Length, vistos.Count)
    End Sub

    Private Shared Function Mensaje(d As Form) As String
        ' The message text is read from the dialog's nonpublic msgbox_text field. Closing the
        ' window lets the ShowDialog call in the code under test return.
        Dim texto = CStr(d.GetType().GetField("msgbox_text", Oculto).GetValue(d))
        d.Close()
        Return texto
    End Function

    ' Types the path into the file dialog on screen and presses its Open/Save button.
    Private Shared Sub AbrirEn(d As Form, ruta As String)
        ' The window on screen leads back to its FileDialog through the nonpublic owner field.
        ' That FileDialog holds the file name box and the accept button used next.
        Dim dialogo = d.GetType().GetField("owner", Oculto).GetValue(d)
        CType(GetType(FileDialog).GetField("fileNameComboBox", Oculto).GetValue(dialogo), ComboBox).Text = ruta
        ' Unlike Elegir, this goes through the dialog's own button, as a user's click would.
        CType(GetType(FileDialog).GetField("openSaveButton", Oculto).GetValue(dialogo), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Counts the pixels that differ from the background, as a coarse measure of how much was
    ''' drawn. Because it calls GetPixel once per pixel, its cost grows with the image area.
    ''' </summary>
    Private Shared Function Pintados(img As Bitmap, fondo As Color) As Integer
        Dim n = 0
        For x = 0 To img.Width - 1
            For y = 0 To img.Height - 1
                ' Colours are compared as ARGB integers because Color equality also compares named
                ' state. A pixel read back would never equal Color.White.
                If img.GetPixel(x, y).ToArgb() <> fondo.ToArgb() Then n += 1
            Next
        Next
        Return n
    End Function

    <Fact>
    Public Sub Project_saved_and_opened_brings_back_the_field()
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "j3_proyecto.gpae")
        Dim humanox As Single
        Dim f = Programa.Abrir()
        Try
            f.numerodeclusters.Value = 8 : f.xsuperior.Value = 4
            f.estados_bajos(2).Checked = True : f.coordenadax_bajos(2).Value = 7
            f.check_mic3.Checked = True : f.mxx(3).Value = 20
            f.lineas.PerformClick()
            f.x1.Value = 1 : f.y1.Value = 2 : f.x2.Value = 30 : f.y2.Value = 3 : f.ingresalinea.PerformClick()
            f.x1_superficie.Value = 10 : f.x2_superficie.Value = 40 : f.y2_superficie.Value = 5 : f.Button3.PerformClick()
            f.dibujahumano.PerformClick()
            ' The move and release at (200, 300) place the human. Its x is read back rather than
            ' computed, so the test does not depend on the pixel-to-metre scale.
            Dispara(f.PictureBox1, "OnMouseMove", Raton(200, 300)) : Dispara(f.PictureBox1, "OnMouseUp", Raton(200, 300))
            humanox = f.humano(1).x
            f.cajafrecuencia.Value = 250 : f.anchobanda.Text = "1/3 Oct." : f.blocdenotas.Text = "Sala: norte"
            f.Button6.PerformClick()
            Elegir(f.SaveFileDialog1, ruta)
            f.Button29.PerformClick()
        Finally
            Programa.Cerrar(f)
        End Try
        ' A fresh window, so every value asserted below can only come from the saved file.
        f = Programa.Abrir()
        Try
            ' The FileOk handlers load the project before Elegir returns, so the asserts can
            ' follow at once.
            Elegir(f.OpenFileDialog2, ruta)
            Assert.Equal(8, f.line_array.numero_de_speakers)
            Assert.Equal(4.0F, f.line_array.ubicacion.X)
            Assert.True(f.subbajo(2).estado)
            Assert.Equal(7.0F, f.subbajo(2).imagen.ubicacion.X)
            Assert.True(f.mic(3).estado)
            Assert.Equal(20.0F, f.mic(3).x)
            Assert.Equal(1, f.numerodelineas)
            Assert.Equal(30.0F, f.linea(1).x2)
            Assert.Equal(1, f.numerodesuperficies)
            Assert.Equal(40.0F, f.piso(1).p2.x)
            Assert.Equal(1, f.numero_de_humanos)
            Assert.Equal(humanox, f.humano(1).x)
            Assert.Equal(250D, f.cajafrecuencia.Value)
            Assert.Equal("1/3 Oct.", f.anchobanda.Text)
            Assert.Equal("Sala: norte", f.blocdenotas.Text)
        Finally
            Programa.Cerrar(f)
            IO.File.Delete(ruta)
        End Try
    End Sub

    <Fact>
    Public Sub A_project_opened_in_feet_shows_its_positions_in_feet()
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "j3_pies.gpae")
        Dim f = Programa.Abrir()
        Try
            f.xsuperior.Value = 3
            f.estados_bajos(1).Checked = True : f.coordenadax_bajos(1).Value = 6
            f.guarda_variable_proyecto()
            ' The text is written directly, with positions in metres: 3 for the array and 6 for
            ' sub 1.
            IO.File.WriteAllText(ruta, f.proyecto)
            f.botonopciones.PerformClick()
            ' Feet are switched on before opening, so the file is read into a window that shows
            ' feet.
            f.CheckBox19.Checked = True
            Elegir(f.OpenFileDialog2, ruta)
            ' The boxes show feet: 3 / 0.3048 = 9.8425 → 9.84 and 6 / 0.3048 = 19.685 → 19.69. The
            ' array position itself stays 3.
            Assert.Equal(9.84D, Math.Round(f.xsuperior.Value, 2))
            Assert.Equal(19.69D, Math.Round(f.coordenadax_bajos(1).Value, 2))
            Assert.Equal(3.0F, f.line_array.ubicacion.X)
        Finally
            Programa.Cerrar(f)
            IO.File.Delete(ruta)
        End Try
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Open_on_a_changed_project_offers_to_save_first_and_a_cancelled_open_leaves_the_controls_working(guardado As Boolean)
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "j3_cambiado.gpae")
        Dim f = Programa.Abrir()
        Try
            f.Button6.PerformClick()
            ' With guardado the project already has a path, so the save triggered by "si" asks for
            ' none. Otherwise a save dialog follows and is given ruta.
            If guardado Then Elegir(f.SaveFileDialog1, ruta)
            f.blocdenotas.Text = "cambio"
            Dim si As Action(Of Form) = Sub(d) CType(d, desea_guardar).Button1.PerformClick()
            Dim guardar_en As Action(Of Form) = Sub(d) AbrirEn(d, ruta)
            Dim cancelar As Action(Of Form) = Sub(d) d.Close()
            ' The answers go in order: yes to desea_guardar, then the path if a save dialog
            ' appears, then closing the open dialog, which cancels the open.
            ConDialogos(Sub() f.Button31.PerformClick(), If(guardado, {si, cancelar}, {si, guardar_en, cancelar}))
            ' The file ends with the changed notes, "cambio", between the blocdenotas key and its
            ' end marker.
            Assert.EndsWith("blocdenotascambioblocdenotasfin", IO.File.ReadAllText(ruta))
            Assert.Equal(ruta, f.ruta_proyecto_guardado)
            Assert.False(f.controles_deshabilitados)
        Finally
            Programa.Cerrar(f)
            IO.File.Delete(ruta)
        End Try
    End Sub

    <Fact>
    Public Sub Options_change_palette_background_rays_grids_resolution_refresh_and_auto_angling()
        Dim f = Programa.Abrir()
        Try
            f.botonopciones.PerformClick()
            ' Pixel (20, 330) of the palette image is sampled before the click so the redraw can
            ' be detected.
            Dim leyenda = CType(f.colores.Image, Bitmap).GetPixel(20, 330)
            Dispara(f.colores, "OnClick", EventArgs.Empty)
            Assert.True(f.colores_cambiados)
            Assert.NotEqual(leyenda, CType(f.colores.Image, Bitmap).GetPixel(20, 330))

            ' campo counts the field's drawn pixels before any option changes. Rays add to it, and
            ' turning CheckBox1 off drops it below the starting count.
            Dim campo = Pintados(f.PictureBox1.Image, Color.White)
            f.rayos.Checked = True
            Assert.True(Pintados(f.PictureBox1.Image, Color.White) > campo)
            f.CheckBox1.Checked = False
            Assert.True(Pintados(f.PictureBox1.Image, Color.White) < campo)
            Dim respuesta = Pintados(f.respfrecuencia.Image, Color.White)
            f.CheckBox2.Checked = False
            Assert.True(Pintados(f.respfrecuencia.Image, Color.White) < respuesta)
            f.inviertecolores.Checked = True
            Assert.Equal(Color.Black.ToArgb(), CType(f.PictureBox1.Image, Bitmap).GetPixel(3, 3).ToArgb())

            ' Setting Value alone does not raise a TrackBar's Scroll event, so OnScroll is raised
            ' to run the handler that sets vel.
            f.presicionvelocidad.Value = 4 : Dispara(f.presicionvelocidad, "OnScroll", EventArgs.Empty)
            Assert.Equal(4, f.vel)
            f.check_automaticamente.Checked = False
            Assert.True(f.actualiza_resp_frecuencia.Visible)
            Assert.False(f.automaticamente)
            Dim texto As String = Nothing
            ' Choosing index 0 shows a message box, which is read and closed. The index is then
            ' stored as type 1.
            ConDialogos(Sub() f.tipodeautoangulamiento.SelectedIndex = 0, Sub(d) texto = Mensaje(d))
            Assert.StartsWith("El auto-angulamiento Estadístico", texto)
            Assert.Equal(1, f.tipo_de_auto_angulamiento)
        Finally
            f.inviertecolores.Checked = False
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Feet_switch_boxes_rulers_and_memory_point_and_back()
        Dim f = Programa.Abrir()
        Try
            f.botonopciones.PerformClick()
            f.xsuperior.Value = 3
            ' The click at (200, 300) sets the memory point shown in xmemoria.
            Dispara(f.PictureBox1, "OnMouseMove", Raton(200, 300)) : Dispara(f.PictureBox1, "OnMouseClick", Raton(200, 300))
            Dim memoria = f.xmemoria.Text
            Dim regla = Pintados(f.barrax.Image, Color.White)
            ' A mic and a sub at 48 m lie beyond 150 ft: the boxes' ranges follow the unit.
            f.xmemoria.Text = "48" : f.ymemoria.Text = "5"
            f.boton_microfonos.PerformClick() : f.mico9.PerformClick()
            f.subs.PerformClick() : f.set4.PerformClick()
            ' The original memory text is put back so that its conversion to feet can be compared
            ' with it.
            f.xmemoria.Text = memoria
            f.botonopciones.PerformClick()
            f.CheckBox19.Checked = True
            ' Stored positions stay in metres; only the boxes convert. 48.74 / 0.3048 → 159.91 ft,
            ' a 150 m maximum → 492.13 ft and a 90 m maximum → 295.28 ft.
            Assert.Equal(48.74, f.mic(9).x, 4)
            Assert.Equal(159.91D, Math.Round(f.mx9.Value, 2))
            Assert.Equal(48.0F, f.subbajo(4).imagen.ubicacion.X, 4)
            Assert.Equal(492.13D, Math.Round(f.mx9.Maximum, 2))
            Assert.Equal(295.28D, Math.Round(f.cajay4_bajos.Maximum, 2))
            Assert.Equal(9.84D, f.xsuperior.Value)
            Assert.Equal(Math.Round(Val(memoria) / 0.3048, 2), Math.Round(Val(f.xmemoria.Text), 2))
            Assert.NotEqual(regla, Pintados(f.barrax.Image, Color.White))
            ' F9 with the pointer at (470, 300) changes mic 9's x to 47.74, which is still stored
            ' in metres while feet are shown.
            Dispara(f.PictureBox1, "OnMouseMove", Raton(470, 300)) : Tecla(f.PictureBox1, Keys.F9)
            Assert.Equal(47.74, f.mic(9).x, 4)
            ' After F7 at (200, 300), the memory boxes hold the immediate coordinates, compared to
            ' 2 decimals.
            Dispara(f.PictureBox1, "OnMouseMove", Raton(200, 300)) : Tecla(f.PictureBox1, Keys.F7)
            Assert.Equal(Val(f.xinmediato.Text), Math.Round(Val(f.xmemoria.Text), 2))
            Assert.Equal(Val(f.yinmediato.Text), Math.Round(Val(f.ymemoria.Text), 2))
            ' Back in metres, stored positions are unchanged and the ranges, boxes, memory and
            ' ruler return to their earlier values.
            f.CheckBox19.Checked = False
            Assert.Equal(47.74, f.mic(9).x, 4)
            Assert.Equal(48.0F, f.subbajo(4).imagen.ubicacion.X, 4)
            Assert.Equal(150D, f.mx9.Maximum)
            Assert.Equal(-50D, f.cajay4_bajos.Minimum)
            Assert.Equal(3D, f.xsuperior.Value)
            Assert.Equal(Val(memoria), Math.Round(Val(f.xmemoria.Text), 2))
            Assert.Equal(regla, Pintados(f.barrax.Image, Color.White))
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Language_and_units_are_kept_at_close_and_read_back_at_start()
        ' The settings file at this fixed path is read at start and written at close. Its earlier
        ' content is kept here and restored in Finally, or the file is deleted if none existed.
        Const ajustes = "C:/Zalvaria_audio/settings3"
        Dim antes = If(IO.File.Exists(ajustes), IO.File.ReadAllText(ajustes), Nothing)
        Dim f = Programa.Abrir()
        Try
            f.botonopciones.PerformClick()
            f.Button25.PerformClick()
            Assert.Equal("Project", f.Button6.Text)
            f.CheckBox19.Checked = True
            ' Close raises the closing path that writes the settings; Cerrar only disposes
            ' afterwards.
            f.Close()
        Finally
            Programa.Cerrar(f)
        End Try
        f = Programa.Abrir()
        Try
            Assert.Equal("Project", f.Button6.Text)
            Assert.True(f.CheckBox19.Checked)
            ' The feet factor is read back at start, and mx1's maximum becomes 150 / 0.3048 →
            ' 492.13.
            Assert.Equal(0.3048F, f.unidad_de_medida)
            Assert.Equal(492.13D, Math.Round(f.mx1.Maximum, 2))
            f.botonopciones.PerformClick()
            f.Button24.PerformClick()
            Assert.Equal("Proyecto", f.Button6.Text)
        Finally
            Programa.Cerrar(f)
            If antes Is Nothing Then IO.File.Delete(ajustes) Else IO.File.WriteAllText(ajustes, antes)
        End Try
    End Sub

    <Fact>
    Public Sub About_opens_the_credits_and_the_frequency_label_tells_wavelength_and_period()
        Dim f = Programa.Abrir()
        Try
            f.Button6.PerformClick()
            f.acercade.PerformClick()
            Assert.True(MyProject.Forms.creditos.Visible)
            Assert.Equal(f.Text, MyProject.Forms.creditos.Label1.Text)
            f.cajafrecuencia.Value = 250
            Dim texto As String = Nothing
            ConDialogos(Sub() Dispara(f.Label25, "OnClick", EventArgs.Empty), Sub(d) texto = Mensaje(d))
            ' 1.376 m is 344 / 250, a speed of 344 m/s, and the period is 1 / 250 s = 4 ms.
            Assert.Equal("Longitud de onda para 250 Hz: 1.376 m.  Periodo: 4 ms.", texto)
        Finally
            ' Clearing the default instance makes a later test get a new credits window.
            MyProject.Forms.creditos = Nothing
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Hola_in_the_band_box_opens_utilitario_which_copies_the_chosen_lines()
        Dim ruta = IO.Path.Combine(IO.Path.GetTempPath(), "j3_lineas.txt")
        IO.File.WriteAllLines(ruta, {"a", "b", "c", "d", "e"})
        Dim f = Programa.Abrir()
        Try
            f.anchobanda.Text = "hola"
            Dim u = MyProject.Forms.utilitario
            Assert.True(u.Visible)
            ' 1 and 2 pick "b" and "c", the lines at zero-based indices 1 and 2; each copied line
            ' is preceded by vbCrLf.
            u.NumericUpDown1.Value = 1 : u.NumericUpDown2.Value = 2
            ' The button opens an open-file dialog, which is given ruta through its own name box
            ' and button.
            ConDialogos(Sub() u.Button1.PerformClick(), Sub(d) AbrirEn(d, ruta))
            Assert.Equal(vbCrLf & "b" & vbCrLf & "c", u.TextBox1.Text)
        Finally
            MyProject.Forms.utilitario = Nothing
            Programa.Cerrar(f)
            IO.File.Delete(ruta)
        End Try
    End Sub

End Class
