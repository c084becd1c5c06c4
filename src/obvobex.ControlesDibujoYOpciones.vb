' Event handlers and helpers of the main form that edit the drawn scene and its display options.
' Humans, lines and audience surfaces are added to or cleared from shared arrays and then redrawn
' with DIBUJADOR, while microphone, subwoofer, grid and colour changes end by calling
' variacion_respuesta_frecuencia to recompute. The drawing modes (line drawing, erasing, humans,
' surfaces, distance measuring) are shared flags: switching one on turns the others off and greys
' their buttons, and the active button is shown red. Handlers that write to linked controls raise
' controles_deshabilitados first so those controls' own change handlers return early. The aerial
' view handlers pan a clamped window over the plan and echo the cursor's 3D position, and the
' remaining routines aim the line array toward the surfaces and create an array from a chosen
' model.
Option Strict Off
Option Explicit On
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Marks slots 1 to 50 of humano inactive rather than removing them, then resets the count so
    ''' new humans fill from slot 1 again, and redraws.
    ''' </summary>
    Private Sub borrartodosloshumanos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim a As Integer
        For a = 1 To 50
            humano(a).estado = False
        Next
        numero_de_humanos = 0
        DIBUJADOR(False)
    End Sub


    Private Sub ingresalinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ingresalinea.Click
        ' Appends at the next slot after numerodelineas and scales the entered coordinates by
        ' unidad_de_medida into drawing units, e.g. 2.5 with a unit of 10 gives 25.
        numerodelineas = numerodelineas + 1
        linea(numerodelineas).x1 = Convert.ToSingle(x1.Value) * unidad_de_medida
        linea(numerodelineas).x2 = Convert.ToSingle(x2.Value) * unidad_de_medida
        linea(numerodelineas).y1 = Convert.ToSingle(y1.Value) * unidad_de_medida
        linea(numerodelineas).y2 = Convert.ToSingle(y2.Value) * unidad_de_medida
        linea(numerodelineas).estado = True
        DIBUJADOR(False)
    End Sub

    Private Sub dibujahumano_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujahumano.Click
        ' Switches every other drawing mode off first so only one mode is active at a time; a
        ' second click on an already active button turns this mode off and greys it.
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando = False : borrando = False
        dibujoactivado.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = Color.LightGray
        If dibujando_humanos = True Then
            dibujando_humanos = False
            dibujahumano.BackColor = Color.LightGray
            Exit Sub
        End If
        dibujando_humanos = True
        dibujahumano.BackColor = Color.Red
    End Sub

    Private Sub dibujasuperficie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujasuperficie.Click
        midiendo = False
        medirdistancia.BackColor = Color.LightGray
        dibujando = False : borrando = False
        dibujando_humanos = False
        dibujoactivado.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray
        dibujahumano.BackColor = Color.LightGray
        ' Same exclusive toggle as human placement, written as If/Else instead of an early exit.
        If dibujando_superficie = True Then
            dibujando_superficie = False
            dibujasuperficie.BackColor = Color.LightGray
        Else
            dibujando_superficie = True
            dibujasuperficie.BackColor = Color.Red
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Refuses to add beyond numero_maximo_de_superficies, so piso is filled from index 1 with
        ' no gaps and the count stays within the array's usable range.
        If numerodesuperficies >= numero_maximo_de_superficies Then Exit Sub
        numerodesuperficies = numerodesuperficies + 1
        piso(numerodesuperficies).p1.x = Convert.ToSingle(x1_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p2.x = Convert.ToSingle(x2_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p1.y = Convert.ToSingle(y1_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).p2.y = Convert.ToSingle(y2_superficie.Value) * unidad_de_medida
        piso(numerodesuperficies).estado = True
        ' Called after both endpoints are set so whatever the surface derives from p1 and p2 is
        ' recomputed before the redraw.
        piso(numerodesuperficies).actualizar_valores()
        DIBUJADOR(False)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim a As Integer
        ' Every slot up to the maximum is deactivated, not only the counted ones, and the count
        ' restarts at 0.
        For a = 1 To numero_maximo_de_superficies
            piso(a).estado = False
        Next
        numerodesuperficies = 0
        DIBUJADOR(False)
    End Sub

    Private Sub automaticamente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles check_automaticamente.CheckedChanged
        ' The manual refresh button is hidden while automatic mode is on; the shared flag
        ' automaticamente records the choice.
        If check_automaticamente.Checked = True Then
            actualiza_resp_frecuencia.Visible = False
            automaticamente = True
        Else
            actualiza_resp_frecuencia.Visible = True
            automaticamente = False
        End If
    End Sub
    Private Sub presicionvelocidad_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles presicionvelocidad.Scroll
        ' vel takes the trackbar value directly, then the scene is redrawn with it.
        vel = presicionvelocidad.Value
        DIBUJADOR(False)
    End Sub
    Private Sub borramic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles borramic1.Click, borramic2.Click, borramic3.Click, borramic4.Click, borramic5.Click, borramic6.Click, _
    borramic7.Click, borramic8.Click, borramic9.Click, borramic10.Click

        ' All ten delete buttons share this handler; the sender is matched against the borramic
        ' array to find the index of the microphone to clear.
        Dim a, mic_ingresado As Integer
        For a = 1 To 10
            If sender.Equals(borramic(a)) Then mic_ingresado = a
        Next
        ' Deactivates the microphone, zeroes its coordinate boxes and unchecks it before the
        ' response is recomputed.
        mic(mic_ingresado).estado = False
        mxx(mic_ingresado).Value = 0
        myy(mic_ingresado).Value = 0
        check_mic(mic_ingresado).Checked = False
        variacion_respuesta_frecuencia()
    End Sub
#Region " Mute master bajos "

    Private Sub mute_master_bajos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master_bajos.Click
        Dim b, a As Integer
        Dim cambiar As Boolean
        ' Master toggle: if any sub is unmuted (mute = 0), all are muted (mute = 1) with the
        ' muteoff image, and only when every sub is already muted are all unmuted. E.g. with subs
        ' muted 1, 0, 1 a click mutes all three.
        For a = 1 To numeromaximodesubbajos
            If subbajo(a).mute = 0 Then cambiar = True
        Next
        If cambiar = True Then
            mute_master_bajos.Image = bodega.muteoff.Image
            For b = 1 To numeromaximodesubbajos
                mutes_bajos(b).Image = bodega.muteoff.Image
                subbajo(b).mute = 1
            Next
        Else
            mute_master_bajos.Image = bodega.muteon.Image
            For b = 1 To numeromaximodesubbajos
                mutes_bajos(b).Image = bodega.muteon.Image
                subbajo(b).mute = 0
            Next
        End If
        variacion_respuesta_frecuencia()

    End Sub
#End Region

#Region " Gain master sub"
    Private Sub gain_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master_bajos.ValueChanged
        Dim a As Integer
        For a = 1 To numeromaximodesubbajos
            ' The master gain is copied into every sub slot up to the maximum, including inactive
            ' ones, so a sub activated later already carries the value.
            subbajo(a).gain_master = Convert.ToDouble(gain_master_bajos.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub
#End Region

#Region " Delay master sub"
    Private Sub delay_master_bajos_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master_bajos.ValueChanged
        Dim a As Integer
        For a = 1 To numeromaximodesubbajos
            ' Same broadcast as the master gain, applied to the delay of every sub slot.
            subbajo(a).delay_master = Convert.ToDouble(delay_master_bajos.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub subs_destruction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs_destruction.Click
        Dim a As Integer
        ' Deactivates every sub, then zeroes and disables its coordinate boxes so they cannot be
        ' edited until something re-enables them.
        For a = 1 To numeromaximodesubbajos
            subbajo(a).estado = False
            coordenadax_bajos(a).Value = 0
            coordenaday_bajos(a).Value = 0
            coordenadax_bajos(a).Enabled = False
            coordenaday_bajos(a).Enabled = False
        Next
        variacion_respuesta_frecuencia()
    End Sub
#End Region

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' Wavelength is 344 divided by the frequency, rounded to three decimals by multiplying,
        ' rounding and dividing. The period is 1000 / f milliseconds, rounded to two decimals.
        ' E.g. 100 Hz gives 3.44 m and 10 ms.
        Dim longitudcion As Single = Convert.ToSingle(344 / cajafrecuencia.Value)
        longitudcion = longitudcion * 1000 : longitudcion = Math.Round(longitudcion) : longitudcion = longitudcion / 1000
        Dim periodo As Single = Convert.ToSingle((1 / cajafrecuencia.Value) * 1000)
        periodo = periodo * 100 : periodo = Math.Round(periodo) : periodo = periodo / 100
        MsgBox("Longitud de onda para " & cajafrecuencia.Value & " Hz: " & longitudcion & " m.  Periodo: " & periodo & " ms.")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        desicion_panelvisible("vista_aerea")
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        generadorfantastico_aereo()
    End Sub
    Private Sub vista_aerea_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseMove

        Dim xx As New punto3d, zz As New punto3d

        ' While the left button is held the view pans. The double-underscore fields hold the
        ' window origin and start point captured at MouseDown, so each move is computed from that
        ' fixed origin rather than accumulating.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then
            vista_aerea.Cursor = Cursors.Hand
            ' Pixels are divided by 10 and by the zoom, then offset by the saved left and bottom
            ' edges to get plan coordinates. The Y axis is flipped because screen Y grows
            ' downward.
            xx.x = e.X / 10
            xx.y = (vista_aerea.Height - e.Y) / 10
            xx.x = xx.x / factorzoom_aereo + xizquierdo__aereo
            xx.y = xx.y / factorzoom_aereo + zabajo__aereo
            ' The offset from the press point shifts the window the opposite way, so the plan
            ' follows the cursor. E.g. a start x of 12 with the cursor now at 15 gives an offset
            ' of 3, and a saved left edge of 5 becomes 2.
            xx.x = xx.x - xinicio_aereo
            xx.y = xx.y - zinicio_aereo
            xizquierdo_aereo = xizquierdo__aereo - xx.x
            xderecho_aereo = xizquierdo_aereo + ancho_aereo
            zabajo_aereo = zabajo__aereo - xx.y
            zarriba_aereo = zabajo_aereo + alto_aereo
            ' Clamping pushes the whole window back inside the allowed range while keeping its
            ' width and height, so a drag past an edge stops instead of shrinking the view.
            If xizquierdo_aereo < xminimo_aereo Then xizquierdo_aereo = xminimo_aereo : xderecho_aereo = xizquierdo_aereo + ancho_aereo
            If xderecho_aereo > xmaximo_aereo Then xderecho_aereo = xmaximo_aereo : xizquierdo_aereo = xderecho_aereo - ancho_aereo
            If zabajo_aereo < zminimo_aereo Then zabajo_aereo = zminimo_aereo : zarriba_aereo = zabajo_aereo + alto_aereo
            If zarriba_aereo > zmaximo_aereo Then zarriba_aereo = zmaximo_aereo : zabajo_aereo = zarriba_aereo - alto_aereo
            actualiza_rejillas_aereo()
        Else
            ' With no button held, the same mapping uses the current window edges; the plan's
            ' vertical axis becomes z, and y is taken from the altura box as the height.
            vista_aerea.Cursor = Cursors.Cross
            xx.x = e.X / 10 : xx.x = xx.x / factorzoom_aereo + xizquierdo_aereo
            xx.z = (vista_aerea.Height - e.Y) / 10 : xx.z = xx.z / factorzoom_aereo + zabajo_aereo
            xx.y = altura.Value
            xahora_aereo = xx.x : yahora_aereo = xx.y : zahora_aereo = xx.z
            ' The numbers are converted to text and any decimal comma is replaced with a dot.
            x3d.Text = Replace(xx.x, ",", ".")
            y3d.Text = Replace(xx.y, ",", ".")
            z3d.Text = Replace(xx.z, ",", ".")
        End If
    End Sub

    Private Sub zabajo(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Sets the bottom edge directly, without the clamping applied while panning and without a
        ' redraw.
        zabajo_aereo = NumericUpDown1.Value
    End Sub

    Private Sub vista_aerea_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseEnter
        vista_aerea.Cursor = Cursors.Cross
        mouse_aereo = True
        ' Focus moves to the view on enter and back to the form on leave, and mouse_aereo records
        ' whether the pointer is over the view.
        vista_aerea.Focus()
    End Sub

    Private Sub vista_aerea_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles vista_aerea.MouseLeave
        vista_aerea.Cursor = Cursors.Default
        mouse_aereo = False
        Me.Focus()
    End Sub

    Private Sub vista_aerea_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseDown
        ' Snapshots the window origin and the last cursor position set by MouseMove; the left-drag
        ' branch of MouseMove measures every pan against these values.
        xizquierdo__aereo = xizquierdo_aereo : zabajo__aereo = zabajo_aereo
        xinicio_aereo = xahora_aereo : zinicio_aereo = zahora_aereo
    End Sub

    Private Sub vista_aerea_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles vista_aerea.MouseUp
        ' Keeps the release point in raw pixel coordinates.
        xfinal = e.Location.X : yfinal = e.Location.Y
    End Sub

#Region " Medir distancia "
    Private Sub medirdistancia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles medirdistancia.Click
        ' Same exclusive toggle as the other drawing modes, except that turning measuring on also
        ' redraws.
        dibujando = False : dibujoactivado.BackColor = Color.LightGray
        dibujando_humanos = False : dibujahumano.BackColor = Color.LightGray
        dibujando_superficie = False : dibujasuperficie.BackColor = Color.LightGray
        borrar.BackColor = Color.LightGray : borrando = False
        If midiendo = True Then
            medirdistancia.BackColor = Color.LightGray : midiendo = False : Exit Sub
        End If
        midiendo = True : medirdistancia.BackColor = Color.Red
        DIBUJADOR(False)
    End Sub
    Private Sub Label25_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseEnter
        Label25.Cursor = Cursors.Hand
    End Sub
    Private Sub Label25_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.MouseLeave
        Label25.Cursor = Cursors.Default
    End Sub
#End Region

#Region " Dibujar rejillas "
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' controles_deshabilitados is raised while code sets these checkboxes, so programmatic
        ' changes skip the recompute.
        If controles_deshabilitados = True Then Exit Sub
        If CheckBox1.Checked = True Then dibujar_rejillas_campo_sonoro = True Else dibujar_rejillas_campo_sonoro = False
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub
        If CheckBox2.Checked = True Then dibujar_rejillas_respuesta_de_frecuencia = True Else dibujar_rejillas_respuesta_de_frecuencia = False
        variacion_respuesta_frecuencia()
    End Sub
#End Region

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rayos.CheckedChanged
        If controles_deshabilitados = True Then Exit Sub
        If rayos.Checked = True Then dibujar_rayos_array = True Else dibujar_rayos_array = False
        variacion_respuesta_frecuencia()
    End Sub

    Public Sub cambia_color_fondo(ByVal indicador As Integer)
        ' Fills the cached bitmap from bodega.borra with color_de_fondo_campo_sonoro over a fixed
        ' 600 by 400 area and stores it back.
        Dim borra As Bitmap = bodega.borra.Image
        Dim graf_borra As Graphics = Graphics.FromImage(borra)
        Dim ColorFondo_Campo_Sonoro = New SolidBrush(color_de_fondo_campo_sonoro)
        Dim colorfondo As Color
        If indicador = 2 Then
            colorfondo = Color.White
        ElseIf indicador = 1 Then
            colorfondo = Color.Black
        End If

        graf_borra.FillRectangle(ColorFondo_Campo_Sonoro, 0, 0, 600, 400)

        graf_borra.DrawImage(borra, 0, 0)
        graf_borra.Dispose() : ColorFondo_Campo_Sonoro.Dispose()
        bodega.borra.Image = borra

    End Sub

    Private Sub inviertecolores_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles inviertecolores.CheckedChanged
        ' Colors.inversionColores receives the checkbox state, then the response is recomputed.
        Colors.inversionColores(inviertecolores.Checked)

        variacion_respuesta_frecuencia()
    End Sub

    Public Sub auto_ajuste_geometrico()

        ' Requires piso(1) to be active. The Spanish message exits through the single-line If;
        ' otherwise the English one is shown.
        If piso(1).estado = False Then
            If idioma = "español" Then MsgBox("Error: La función de Auto-angulación requiere que haya ingresado una superficie.") : Exit Sub
            MsgBox("Error: Auto-splay function requires at least one audience line.")
            Exit Sub
        End If

        Dim punto_aid As New punto
        ' The arrays are used from index 1, so each is sized one larger and its elements are
        ' created from 1.
        Dim arreglo_aid(numero_maximo_de_superficies * 2) As punto
        Dim rad_aid(numero_maximo_de_superficies * 2) As Single
        Dim maximo_rad As Double
        Dim minimo_rad As Double = 360
        Dim indice_aid As Integer
        For indice_aid = 1 To numero_maximo_de_superficies * 2
            arreglo_aid(indice_aid) = New punto
        Next
        Dim punto_critico_aid As New punto
        ' Copies the first speaker's list of splay angles; the search below tries them in this
        ' order.
        Dim angulos_iniciales(0 To line_array.speaker(1).numero_de_angulamientos) As Single
        Dim gogo As Integer
        For gogo = 1 To line_array.speaker(1).numero_de_angulamientos
            angulos_iniciales(gogo) = line_array.speaker(1).angulamiento(gogo)
        Next

        Dim cuantos_puntos As Integer
        ' Counts two endpoints per active surface. The next loop reads piso(1) up to piso(count /
        ' 2), which matches the active surfaces when they were filled without gaps, as Button3
        ' does.
        For gogo = 1 To numero_maximo_de_superficies
            If piso(gogo).estado = True Then cuantos_puntos = cuantos_puntos + 2
        Next

        Dim uu As Integer
        For uu = 1 To cuantos_puntos / 2

            arreglo_aid(uu * 2 - 1) = piso(uu).punto_inicial
            arreglo_aid(uu * 2) = piso(uu).punto_final
        Next
        Dim zz, xx As Double
        zz = line_array.ubicacion.y : xx = line_array.ubicacion.x
        Dim numero As Integer
        ' Every box's rotation is reset to zero before the points are recomputed. The rotation
        ' boxes are then written with controles_deshabilitados raised so their change handlers
        ' skip.
        For numero = 1 To 15
            line_array.speaker(numero).imagen.rotacion = 0
            line_array.speaker(numero).imagen.rotacion_propia = 0
        Next
        line_array.speaker(16).imagen.rotacion = 0
        line_array.speaker(16).imagen.rotacion_propia = 0
        line_array.actualizar_puntos()
        controles_deshabilitados = True
        For numero = 1 To 16
            rotaciones(numero).Text = line_array.speaker(numero).imagen.rotacion_propia
        Next
        controles_deshabilitados = False
        ' Each endpoint's direction from the array position becomes an angle from 0 to 360: the
        ' arctangent gives the acute angle and the quadrant tests place it. E.g. a point right of
        ' and above the array with an acute angle of 30 gives 150. Points on an axis get fixed
        ' values, and a point at the array position gives 0.
        For ii = 1 To cuantos_puntos
            Dim puntoy As Double = arreglo_aid(ii).y
            Dim puntox As Double = arreglo_aid(ii).x
            rad_aid(ii) = Math.Atan(Math.Abs((puntoy - zz) / (puntox - xx)))
            Dim ang_aid As Single = pasar_a_sexagesimal(rad_aid(ii))
            If puntox > xx And puntoy > zz Then ang_aid = 180 - ang_aid
            If puntox < xx And puntoy > zz Then ang_aid = ang_aid
            If puntox < xx And puntoy < zz Then ang_aid = 360 - ang_aid
            If puntox > xx And puntoy < zz Then ang_aid = 180 + ang_aid
            If puntox > xx And puntoy = zz Then ang_aid = 180
            If puntox < xx And puntoy = zz Then ang_aid = 0
            If puntox = xx And puntoy > zz Then ang_aid = 90
            If puntox = xx And puntoy < zz Then ang_aid = 270
            If puntox = xx And puntoy = zz Then ang_aid = 0
            rad_aid(ii) = ang_aid
            ' The largest angle chooses the critical point that the last box is aimed at; the
            ' smallest sets the overall tilt.
            If rad_aid(ii) > maximo_rad Then maximo_rad = rad_aid(ii) : punto_critico_aid = arreglo_aid(ii)
            If rad_aid(ii) < minimo_rad Then minimo_rad = rad_aid(ii)
        Next
        ' The tilt is the smallest angle minus 180, clamped to ±25. E.g. a minimum of 170 gives
        ' -10, and 220 gives 40, which is clamped to 25.
        minimo_rad = minimo_rad - 180
        If minimo_rad > 25 Then minimo_rad = 25
        If minimo_rad < -25 Then minimo_rad = -25
        rotaciontotal.Value = minimo_rad ' se limitó la rotación a +-25°
        Dim angulo_aid As Single
        xx = punto_critico_aid.x
        zz = punto_critico_aid.y
        ' Going from the last box back to the second, each box's splay box is stepped through the
        ' candidate angles in order. After each step the last box's aim toward the critical point
        ' is measured, and the search for that box stops once the last box's rotation exceeds that
        ' angle.
        For indice_aid = line_array.numero_de_speakers To 2 Step -1

            For gogo = 1 To line_array.speaker(1).numero_de_angulamientos
                rotaciones(indice_aid).Text = angulos_iniciales(gogo)
                Dim x_final_array As Double
                Dim y_final_array As Double
                x_final_array = line_array.speaker(line_array.numero_de_speakers).imagen.ubicacion.x
                y_final_array = line_array.speaker(line_array.numero_de_speakers).imagen.ubicacion.y
                ' Maps the direction to a signed angle: a critical point to the right with larger
                ' y gives the negative acute angle, and one to the right with smaller y gives the
                ' acute angle itself.
                angulo_aid = Math.Atan(Math.Abs((zz - y_final_array) / (xx - x_final_array)))
                angulo_aid = pasar_a_sexagesimal(angulo_aid)
                If xx > x_final_array And zz > y_final_array Then angulo_aid = -angulo_aid
                If xx < x_final_array And zz > y_final_array Then angulo_aid = 180 + angulo_aid
                If xx < x_final_array And zz < y_final_array Then angulo_aid = 180 - angulo_aid
                If xx > x_final_array And zz < y_final_array Then angulo_aid = angulo_aid
                If xx > x_final_array And zz = y_final_array Then angulo_aid = 0
                If xx < x_final_array And zz = y_final_array Then angulo_aid = 180
                If xx = x_final_array And zz > y_final_array Then angulo_aid = -90
                If xx = x_final_array And zz < y_final_array Then angulo_aid = 90
                If xx = x_final_array And zz = y_final_array Then angulo_aid = 0
                If line_array.speaker(line_array.numero_de_speakers).imagen.rotacion > angulo_aid Then Exit For
            Next
        Next

        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Converts radians to degrees, e.g. 0.5236 gives about 30. The untyped parameter and Object
    ''' return rely on late binding under Option Strict Off.
    ''' </summary>
    Private Function pasar_a_sexagesimal(ByVal radianes) As Object
        pasar_a_sexagesimal = radianes * 180 / 3.141592653589793
    End Function

    Private Sub tipodeautoangulamiento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tipodeautoangulamiento.SelectedIndexChanged
        ' The selection text picks the mode: 1 for statistical and 2 for geometric, with any other
        ' text falling back to 1. Each known choice first shows an explanation.
        If controles_deshabilitados Then Exit Sub
        If tipodeautoangulamiento.Text = "Estadístico" Then MsgBox("El auto-angulamiento Estadístico calcula el SPL promedio en miles de combinaciones de angulamientos distintos, eligiendo el mejor promedio de SPL. De esta forma, el auto-angulamiento estadístico tomará más tiempo en calcularse.") : tipo_de_auto_angulamiento = 1 : Exit Sub
        If tipodeautoangulamiento.Text = "Geométrico" Then MsgBox("El auto-angulamiento Geométrico se basa en las lineas de los ejes de acción de las cajas del line array, de forma de cubrir la mayor parte de la audiencia.") : tipo_de_auto_angulamiento = 2 : Exit Sub
        tipo_de_auto_angulamiento = 1
    End Sub

    Public Sub pinta_colores_tabla_nps()
        Dim tablanps As Bitmap = colores.Image
        Dim graf_tablanps As Graphics = Graphics.FromImage(tablanps)
        Dim colorfondo As Color = Color.White
        Dim columnas As Integer
        Dim lapiz2 As New Pen(colorfondo, 1)
        Dim fila As Integer
        ' With colores_cambiados set, the 400-row scale is painted as bands of 60 rows, each band
        ' using colornps(400 - fila - 60), e.g. the band starting at row 60 uses colornps(280).
        ' Otherwise each row gets colornps(400 - fila), so the top row takes the highest index.
        If colores_cambiados = True Then
            For columnas = 0 To colores.Width
                For fila = 0 To 300 Step 60
                    For aid = 0 To 60
                        lapiz2.Color = colornps(400 - fila - 60)
                        graf_tablanps.DrawLine(lapiz2, columnas, fila + aid, columnas + 1, fila + 1 + aid)
                    Next
                Next
            Next
        Else
            For columnas = 0 To colores.Width
                For fila = 0 To 400
                    lapiz2.Color = colornps(400 - fila)
                    graf_tablanps.DrawLine(lapiz2, columnas, fila, columnas + 1, fila + 1)
                Next
            Next
        End If

        graf_tablanps.DrawImage(tablanps, 0, 0)
        graf_tablanps.Dispose() : lapiz2.Dispose()
        colores.Image = tablanps
    End Sub

    Public Sub actualizarcoordenadas_array()

        Dim a As Integer
        ' Shows each active speaker's position converted back from drawing units and rounded to
        ' one decimal, e.g. 123 with a unit of 10 gives 12.3. Inactive slots get empty text.
        For a = 1 To line_array.numero_maximo_de_speakers
            If line_array.speaker(a).estado = True Then
                coordenadax(a).Text = Math.Round((line_array.speaker(a).imagen.ubicacion.x / unidad_de_medida) * 10) / 10
                coordenaday(a).Text = Math.Round((line_array.speaker(a).imagen.ubicacion.y / unidad_de_medida) * 10) / 10
            Else
                coordenadax(a).Text = ""
                coordenaday(a).Text = ""
            End If
        Next
    End Sub

    Private Sub calculararrayinicial_creararray(ByVal xx As Double, ByVal yy As Double, ByVal cuantos As Integer, ByVal modelito As String)

        ' Places the array at the given coordinates in drawing units and applies the chosen
        ' model's definition through asigna_array. For models with a paired sub, it also sets
        ' line_array.modelSub and shows ComboSubPropio.
        line_array.ubicacion.x = xx * unidad_de_medida
        line_array.ubicacion.y = yy * unidad_de_medida
        line_array.numero_de_speakers = cuantos

        If modelito = "Zalvaria LA-212n" Then
            asigna_array(la212n)
        ElseIf modelito = "Zalvaria LA-212a" Then
            asigna_array(la212a)
        ElseIf modelito = "Zalvaria LA-112a" Then
            asigna_array(la112a)
        ElseIf modelito = "Zalvaria LA-108a + SB-118" Then
            asigna_array(la108a)
            line_array.modelSub = Modelos.subModel(2)
            ComboSubPropio.Visible = True
        ElseIf modelito = "Zalvaria LA-Twin" Then
            asigna_array(la_twin)
        ElseIf modelito = "Zalvaria EVO-212a" Or modelito = "Zalvaria ST-212A" Then
            asigna_array(evo212)
        ElseIf modelito = "Zalvaria LA-205 + MB-118" Then
            asigna_array(la205)
            line_array.modelSub = Modelos.subModel(1)
            ComboSubPropio.Visible = True
            ComboSubPropio.SelectedIndex = ComboBox18.SelectedIndex

        ElseIf modelito = "Zalvaria ST-112" Or modelito = "Zalvaria ST-112A" Then
            asigna_array(st112)
        ElseIf modelito = "Zalvaria LA-115P" Then
            asigna_array(la115p)
        End If
        ' The model name and sub count are written to their combo boxes with
        ' controles_deshabilitados raised so those combos' handlers skip; the points are then
        ' recomputed before the array is marked active.
        modelo_de_line_array = modelito
        controles_deshabilitados = True
        elije_modelo_de_array.Text = modelito
        ComboSubPropio.SelectedIndex = line_array.numero_de_subbajos
        controles_deshabilitados = False
        line_array.actualizar_puntos()
        line_array.estado = True
        ' The cluster count and top position boxes are synced the same guarded way, then the
        ' speaker coordinates and the response are refreshed.
        controles_deshabilitados = True
        numerodeclusters.Value = cuantos
        xsuperior.Value = line_array.ubicacion.x / unidad_de_medida
        ysuperior.Value = line_array.ubicacion.y / unidad_de_medida
        controles_deshabilitados = False
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()

        ' Replaces the creation panel with the array settings panel at the same location.
        Panelcreararray.Visible = False
        Panelarray.Location = Panelcreararray.Location
        desicion_panelvisible("setarray")
        Panelarray.Visible = True
    End Sub

End Class
