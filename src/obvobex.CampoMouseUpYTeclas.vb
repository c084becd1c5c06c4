' Handles the field picture box's mouse release and key presses for the acoustic-prediction form,
' plus a few small helpers. A release finishes whichever edit mode flag is set (drawing a line or
' floor surface, erasing by click or by drag box, placing a person), reading the press point,
' cursor position and counters kept in shared form fields. Surfaces are packed in
' piso(1..numerodesuperficies), and borrar_superficie keeps that range compact, so erasing a
' surface goes through it rather than clearing estado. Keys pick sub-bass presets, zoom, move the
' line array to the cursor or drop numbered microphones there. The remaining handlers show
' right-click help, crop an image through JPEG or open panels.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The release point is the tracked cursor position xahora/yahora, not e.Location, which only
    ''' goes to xfinal/yfinal. The mode flags are tested in separate Ifs, so more than one branch
    ''' can run on the same release.
    ''' </summary>
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        Dim a As Integer
        boton_izquierdo_apretado = False

        xsuelta = xahora
        ysuelta = yahora

        xfinal = e.Location.X
        yfinal = e.Location.Y
        'BOTON IZQUIERDO   
        If dibujando = True Then
            ' numerodelineas is the index of the last used slot, so slots start at 1. The new line
            ' runs from the start already held in linea_utilitaria.x1/y1 to the current cursor.
            numerodelineas = numerodelineas + 1
            linea(numerodelineas).estado = True
            linea_utilitaria.x2 = xahora
            linea_utilitaria.y2 = yahora
            linea(numerodelineas).x1 = linea_utilitaria.x1
            linea(numerodelineas).x2 = linea_utilitaria.x2
            linea(numerodelineas).y1 = linea_utilitaria.y1
            linea(numerodelineas).y2 = linea_utilitaria.y2

        End If
        If dibujando_superficie = True Then
            ' At the limit the whole handler returns, so the erase and person branches below are
            ' also skipped for this release.
            If numerodesuperficies >= numero_maximo_de_superficies Then Exit Sub
            numerodesuperficies = numerodesuperficies + 1
            piso(numerodesuperficies).estado = True
            linea_utilitaria.x2 = xahora
            linea_utilitaria.y2 = yahora
            piso(numerodesuperficies).p1.x = linea_utilitaria.x1
            piso(numerodesuperficies).p2.x = linea_utilitaria.x2
            piso(numerodesuperficies).p1.y = linea_utilitaria.y1
            piso(numerodesuperficies).p2.y = linea_utilitaria.y2

            ' p1 and p2 are the opposite corners of the drag, and actualizar_valores recomputes
            ' the surface's derived values from them.
            piso(numerodesuperficies).actualizar_valores()
        End If


        If borrando = True Then 'borrando lineas


            'borrar humano
            If xapreta = xahora And yapreta = yahora Then
                If indicador_borrar = 1 Then
                    linea(indicedmenor).estado = False
                    indicedmenor = 1000
                ElseIf indicador_borrar = 2 Then
                    humano(indicedmenor).estado = False
                    indicedmenor = 0
                ElseIf indicador_borrar = 3 Then
                    borrar_superficie(indicedmenor)
                    indicedmenor = 0
                End If
            End If
            ' A box erase needs both x and y to change. The tests only match a drag to the right
            ' with y decreasing: pressing at (2,5) and releasing at (6,1) erases a person at
            ' (4,3), since 2<4<6 and 1<3<5. The same drag in the opposite direction matches
            ' nothing.
            If (xsuelta <> xapreta) And (ysuelta <> yapreta) Then
                'borrar todos los humanos

                For a = 1 To 50
                    If humano(a).corazon.x < xsuelta And humano(a).corazon.x > xapreta _
                    And humano(a).corazon.y < yapreta And humano(a).corazon.y > ysuelta Then humano(a).estado = False
                Next

                'borrar todas las lineas
                For a = 1 To 1000
                    ' A line is erased only when both endpoints lie strictly inside the box; one
                    ' endpoint inside is not enough.
                    If linea(a).x1 > xapreta And linea(a).x1 < xahora And linea(a).x2 > xapreta And linea(a).x2 < xahora _
                    And linea(a).y1 < yapreta And linea(a).y1 > yahora And linea(a).y2 < yapreta And linea(a).y2 > yahora Then linea(a).estado = False
                Next


                'borrar todas las superficies
                For a = numerodesuperficies To 1 Step -1
                    ' The loop runs downward because borrar_superficie shifts every higher entry
                    ' down one slot. Going from the top, each shifted entry has already been
                    ' tested, so none is skipped or tested twice.
                    If piso(a).p1.x > xapreta And piso(a).p1.x < xahora And piso(a).p2.x > xapreta And piso(a).p2.x < xahora _
                    And piso(a).p1.y < yapreta And piso(a).p1.y > yahora And piso(a).p2.y < yapreta And piso(a).p2.y > yahora Then borrar_superficie(a)
                Next
            End If

            DIBUJADOR(False)

        End If

        If dibujando_humanos = True Then
            ' The test is an equality, so numero_de_humanos must never be allowed past
            ' numero_maximo_de_humanos. The box erase above only scans slots 1 to 50.
            If numero_de_humanos = numero_maximo_de_humanos Then Exit Sub
            numero_de_humanos = numero_de_humanos + 1
            humano(numero_de_humanos).estado = True
            humano(numero_de_humanos).configura_puntos()
            humano(numero_de_humanos).x = xahora
            humano(numero_de_humanos).y = yahora

            ' This second call comes after x and y are set, so the figure's points follow the new
            ' position.
            humano(numero_de_humanos).configura_puntos()
            DIBUJADOR(False)

        End If

    End Sub

    ''' <summary>
    ''' Removes entry que_superficie by shifting later ones down. With 4 surfaces, deleting 2 sets
    ''' the count to 3, piso(2) takes piso(3), piso(3) takes piso(4), and piso(4) goes inactive.
    ''' Deleting the last one runs no copy at all.
    ''' </summary>
    Private Sub borrar_superficie(ByVal que_superficie As Integer)
        If numerodesuperficies = 0 Then Exit Sub
        numerodesuperficies = numerodesuperficies - 1
        ' Only the old last slot is marked inactive. Shifted slots keep their own estado, and only
        ' corner coordinates are copied before actualizar_valores recomputes the rest.
        piso(numerodesuperficies + 1).estado = False
        For a = que_superficie To numerodesuperficies
            piso(a).p1.x = piso(a + 1).p1.x
            piso(a).p1.y = piso(a + 1).p1.y
            piso(a).p2.x = piso(a + 1).p2.x
            piso(a).p2.y = piso(a + 1).p2.y
            piso(a).actualizar_valores()
        Next
    End Sub


    Private Sub PictureBox1_PreviewKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles PictureBox1.PreviewKeyDown
        Select Case e.KeyValue

            Case 49
                bajos.nuevosubbajo(1)
            Case 50
                bajos.nuevosubbajo(2)
            Case 51
                bajos.nuevosubbajo(3)
            Case 52
                bajos.nuevosubbajo(4)
            Case 53
                bajos.nuevosubbajo(5)
            Case 54
                bajos.nuevosubbajo(6)
            Case 55
                bajos.nuevosubbajo(7)
            Case 56
                bajos.nuevosubbajo(8)
            Case 57
                bajos.nuevosubbajo(9)
            Case 48
                bajos.nuevosubbajo(10)
            Case 73 ' i+
                zoomin()
            Case 79 ' o-
                zoomout()
            Case 65
                ' Key A moves the line array to the cursor, rebuilds its points and coordinates,
                ' then recomputes the frequency response.
                line_array.ubicacion.X = xahora
                line_array.ubicacion.Y = yahora
                line_array.actualizar_puntos()
                actualizarcoordenadas_array()
                variacion_respuesta_frecuencia()
                ' controles_deshabilitados is raised only while the boxes are written. Values are
                ' shown divided by unidad_de_medida, so if it were 10, a position of 35 would show
                ' as 3.5.
                controles_deshabilitados = True
                xsuperior.Value = line_array.ubicacion.X / unidad_de_medida
                ysuperior.Value = line_array.ubicacion.Y / unidad_de_medida
                controles_deshabilitados = False
        End Select

        ' Codes 112–121 are F1–F10. The cursor position is stored with any decimal comma changed
        ' to a dot, so Val in microfono1_Click can read it back regardless of regional settings.
        If e.KeyValue > 111 And e.KeyValue < 122 Then
            xmemoria.Text = Replace(xahora / unidad_de_medida, ",", ".")
            ymemoria.Text = Replace(yahora / unidad_de_medida, ",", ".")
        End If

        ' F1 to F10 place microphones 1 to 10 at the cursor.
        Select Case e.KeyValue
            Case 112
                nuevo_mic_en_p_inmediato(1)

            Case 113
                nuevo_mic_en_p_inmediato(2)

            Case 114
                nuevo_mic_en_p_inmediato(3)

            Case 115
                nuevo_mic_en_p_inmediato(4)

            Case 116
                nuevo_mic_en_p_inmediato(5)

            Case 117
                nuevo_mic_en_p_inmediato(6)

            Case 118
                nuevo_mic_en_p_inmediato(7)

            Case 119
                nuevo_mic_en_p_inmediato(8)

            Case 120
                nuevo_mic_en_p_inmediato(9)

            Case 121
                nuevo_mic_en_p_inmediato(10)

        End Select
    End Sub
    ''' <summary>
    ''' mic_cabe is checked with the same offset coordinates that are assigned below, so both pairs
    ''' of constants must change together.
    ''' </summary>
    Public Sub nuevo_mic_en_p_inmediato(ByVal i As Integer)
        ' The microphone is placed at a fixed offset from the cursor, not on it; where its boxes
        ' can't hold that place, nothing changes.
        If Not mic_cabe(i, xahora + 0.7399999999999984, yahora - 1.5999999999999996) Then Exit Sub
        mic(i).estado = True
        mic(i).x = xahora + 0.7399999999999984
        mic(i).y = yahora - 1.5999999999999996
        check_mic(i).Checked = True
        mic(i).actualizarp()
        ' The numeric boxes are updated in display units while the flag is raised. The response is
        ' recomputed only after the microphone and its boxes are in place.
        controles_deshabilitados = True
        mxx(i).Value = mic(i).x / unidad_de_medida
        myy(i).Value = mic(i).y / unidad_de_medida
        controles_deshabilitados = False
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub guardarproyecto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The filter text before the bar is what the dialog shows, and the pattern after it limits
        ' the listing to .obvobex files.
        SaveFileDialog1.Filter = "Guardar Proyecto G.P.A. Elipsis |*.obvobex"
        SaveFileDialog1.Title = "Guarda un Proyecto G.P.A."
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.ShowDialog()
    End Sub


    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        creditos.Visible = True
        creditos.Focus()
    End Sub
    ''' <summary>
    ''' Copies a region of size tamaño, starting at punto2 in imagen, to posicion in a new 72-dpi
    ''' bitmap. It uses high-quality smoothing and interpolation.
    ''' </summary>
    Public Function recortaImagen(ByVal imagen As Image, ByVal posicion As Point, ByVal tamaño As Size, ByVal punto2 As Point) As Image
        Dim bmDestino As New Bitmap(tamaño.Width, tamaño.Height)
        bmDestino.SetResolution(72, 72)

        Dim g As Graphics = Graphics.FromImage(bmDestino)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
        g.PixelOffsetMode = Drawing2D.PixelOffsetMode.HighQuality


        g.DrawImage(imagen, New Rectangle(posicion, tamaño), New Rectangle(punto2, tamaño), GraphicsUnit.Pixel)

        Dim ms As New System.IO.MemoryStream()
        ' The result is round-tripped through JPEG in memory, so it comes back lossy-compressed.
        bmDestino.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
        ' The caller's source image is disposed here, so the caller must not use it after this
        ' call.
        imagen.Dispose()
        bmDestino.Dispose()

        g.Dispose()

        ' The memory stream is left open because a GDI+ Bitmap built from a stream needs that
        ' stream for its whole lifetime.
        Dim r As New Bitmap(ms)

        Return r
    End Function

    Private Sub limpiargrafico_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Like the handlers below, this shows a help message only for a right click. Other buttons
        ' do nothing here.
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control L: Este botón permite limpiar el Campo de predicción acústica.")
    End Sub

    Private Sub grilla_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control G: Este botón permite ver y esconder la grilla.")
    End Sub

    Private Sub Button1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Set: Situa un altavoz en el último punto guardado en memoria. Para guardar puntos de coordenadas en memoria, simplemente haga click en un punto cualquiera del campo sonoro.")
    End Sub

    Private Sub gain1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Gain: Le indicamos a G.P.A. una ganancia o atenuación a los altavoces.")
    End Sub

    Private Sub delay2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Delay: Le indicamos a G.P.A. un delay para cada altavoz, en resolución máxima de 0,01 ms.")
    End Sub

    Private Sub rotacion1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Rotación: Aplicamos grados de rotación a los altavoces, en resolución de 1 grado sexagesimal.")
    End Sub

    Private Sub Checkdeth_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Check Maestro: Cuando este control está activado, se considerarán en MUTE los altavoces seleccionados. Este control morirá pronto, en nuevas actualizaciones del soft.")
    End Sub

    Private Sub importar1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Importar: Nos permite importar un archivo de Caja Acústica (*.sspeaker) y asignar sus caracterizaciones al altavoz seleccionado. De otra forma, los altavoces se consideraran perfectos planos omnidireccionales.")
    End Sub

    Private Sub resetcaja20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Resetear Caracterización: Este botón le quita al altavoz correspondiente la caracterización correspondiente a respuesta de frecuencia y diagrama polar. El altavoz queda plano en frecuencias y omnidireccional ideal.")
    End Sub

    Private Sub borra1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Borrar Altavoz: Saca el altavoz del campo sonoro y resetea sus valores de Gain, delay y rotación.")
    End Sub

    Private Sub uyu0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Información de Resumen de Impulso: En estos contenedores se escribe la información correspondiente a resumen de impulso (Distancias y delays asociados)")
    End Sub

    Private Sub botongenerar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles botongenerar.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("GENERAR: Genera la predicción acústica.")
    End Sub

    Private Sub fase1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Polaridad: Este control permite, para cada altavoz, invertir la polaridad.")
    End Sub

    Private Sub Check1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Check Multiuso: Este control nos permite realizar múltiples operaciones con grupos de altavoces, por ejemplo mover, asignar el mismo gain, delay, rotación, importar archivo de caracterización .sspeaker, etc. Atención: En la actual versión de OBVOBEX, este control también funciona como MUTE para los altavoces que esten seleccionados, SIEMPRE que el check maestro esté activado. El check maestro se encuentra en la esquina superior derecha.")
    End Sub

    Private Sub importarmultiple_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Control Importar Maestro: Mediante este control, podemos asignar un archivo .sspeaker, de caracterización de cajas acústicas OBVOBEX, a MULTIPLES altavoces. Exactamente, a todos los que tengan seleccionado su check-box particular.")
    End Sub

    Private Sub arriba_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then MsgBox("Controles de Movimiento de Altavoces: Este control nos permite mover altavoces por el campo sonoro. Los altavoces que se moverán, serán los que tengan seleccionado su check box, pudiendo mover varios altavoces al mismo tiempo. Si desea que los altavoces se muevan más rápido, puede aumentar el tamaño de paso, en el box a la derecha de estos controles, desde 0.1 mt a 1 mt.")
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox("G.P.A. 1.0 GENERADOR DE PREDICCIONES ACUSTICAS. Para obtener ayuda sobre cualquier control, solo haga click-derecho sobre el control y obtendrá información. También puede bajar el manual de usuario desde http://manual-usuario.example")
    End Sub

    Private Sub microfono1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        mic(1).estado = True
        ' Val parses digits up to the first character it can't read, uses a dot as the decimal
        ' mark and gives 0 for text with no leading number.
        mic(1).x = Val(xmemoria.Text)
        mic(1).y = Val(ymemoria.Text)
        DIBUJADOR(False)
    End Sub

    Private Sub MouseEnterdelpanel2(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles setarray.Click
        ' Shows the array panel by passing its name to desicion_panelvisible.
        desicion_panelvisible("setarray")
    End Sub

    Public Sub L_OAD()
    End Sub
End Class
