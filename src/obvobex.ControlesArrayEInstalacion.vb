' Handles the form's controls for the line array, the subwoofers, the crossover, the installation
' view and the line-drawing tools. Most handlers copy a control's value into shared model objects
' (line_array, subbajo and the crossover fields), rebuild the geometry that depends on it, and end
' by calling variacion_respuesta_frecuencia so the frequency response is recomputed after each
' edit. Each per-subwoofer handler is shared by sixteen controls and finds its row by comparing
' sender against the control arrays. The controles_deshabilitados and OBVOBEX_ESTA_ENCENDIDO flags
' make many handlers return before they touch the model. The remaining routines lay out control
' rows, switch the visible side panel, and paint rulers, speaker boxes and the line array onto
' bitmaps or a Graphics surface.
Imports System.Math
Imports System
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Windows.Forms
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Public Sub rotaciontotal_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rotaciontotal.ValueChanged
        ' While controles_deshabilitados is set, the handler returns before the model changes, so
        ' no points or response are recomputed.
        If controles_deshabilitados Then Exit Sub
        ' sender.value is late-bound, so this relies on the sender exposing a Value property. The
        ' order matters: the rotation is stored, the points are rebuilt from it, the coordinate
        ' boxes are refreshed, and only then is the response recomputed.
        line_array.rotacion = sender.value
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub xsuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles xsuperior.ValueChanged
        If controles_deshabilitados Then Exit Sub
        ' The control shows the position in display units, and the model stores it multiplied by
        ' unidad_de_medida. The same scaling applies to Y below.
        line_array.ubicacion.X = sender.value * unidad_de_medida
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub ysuperior_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ysuperior.ValueChanged
        If controles_deshabilitados Then Exit Sub
        line_array.ubicacion.Y = sender.value * unidad_de_medida
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub mute_master_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute_master.Click
        ' Speaker 1's mute state decides the direction for every speaker. If it is unmuted (0),
        ' all are muted; otherwise all are unmuted, whatever their individual states were.
        If line_array.speaker(1).mute = 0 Then
            mute_master.Image = bodega.muteoff.Image
            For i = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(i).Image = bodega.muteoff.Image
                ' The loop covers arrayelipsis.numeromaximodealtavoces slots, not just the active
                ' speakers, so inactive slots are muted too. A value of 1 is paired with the
                ' muteoff image and 0 with muteon.
                line_array.speaker(i).mute = 1
            Next
        Else
            mute_master.Image = bodega.muteon.Image
            For i = 1 To arrayelipsis.numeromaximodealtavoces
                mutes(i).Image = bodega.muteon.Image
                line_array.speaker(i).mute = 0
            Next
        End If
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub gain_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain_master.ValueChanged
        If controles_deshabilitados Then Exit Sub
        ' The same master gain is written to every speaker slot up to numero_maximo_de_speakers,
        ' whether or not the slot is in use. Individual gains are kept separately.
        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).gain_master = Convert.ToDouble(gain_master.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub delay_master_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay_master.ValueChanged
        If controles_deshabilitados Then Exit Sub
        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).delay_master = Convert.ToDouble(delay_master.Value)
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub mute10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mute10_bajos.Click, mute9_bajos.Click, mute8_bajos.Click, mute7_bajos.Click, mute6_bajos.Click, mute5_bajos.Click, mute4_bajos.Click, mute3_bajos.Click, mute2_bajos.Click, mute1_bajos.Click, mute16_bajos.Click, mute15_bajos.Click, mute14_bajos.Click, mute13_bajos.Click, mute12_bajos.Click, mute11_bajos.Click
        ' This does a linear search for the row whose mute button raised the click. Only that
        ' subwoofer's mute flag (1 or 0) and icon are flipped.
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(mutes_bajos(i)) Then
                If subbajo(i).mute = 1 Then
                    subbajo(i).mute = 0
                    mutes_bajos(i).Image = bodega.muteon.Image
                Else
                    subbajo(i).mute = 1
                    mutes_bajos(i).Image = bodega.muteoff.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambiodefase(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fase10_bajos.Click, fase9_bajos.Click, fase8_bajos.Click, fase7_bajos.Click, fase6_bajos.Click, fase5_bajos.Click, fase4_bajos.Click, fase3_bajos.Click, fase2_bajos.Click, fase1_bajos.Click, fase16_bajos.Click, fase15_bajos.Click, fase14_bajos.Click, fase13_bajos.Click, fase12_bajos.Click, fase11_bajos.Click
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(fases_bajos(i)) Then
                ' Polarity is stored as a phase offset in radians, either 0 or PI, and the handler
                ' toggles between the two. The icon switches between faseinv and faseok to match.
                If subbajo(i).polaridad = 0 Then
                    subbajo(i).polaridad = PI
                    fases_bajos(i).Image = bodega.faseinv.Image
                Else
                    subbajo(i).polaridad = 0
                    fases_bajos(i).Image = bodega.faseok.Image
                End If
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cajadelosx_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajax9_bajos.ValueChanged, cajax10_bajos.ValueChanged, cajax1_bajos.ValueChanged, cajax2_bajos.ValueChanged, cajax3_bajos.ValueChanged, cajax4_bajos.ValueChanged, cajax5_bajos.ValueChanged, cajax6_bajos.ValueChanged, cajax8_bajos.ValueChanged, cajax7_bajos.ValueChanged, cajax15_bajos.ValueChanged, cajax16_bajos.ValueChanged, cajax11_bajos.ValueChanged, cajax12_bajos.ValueChanged, cajax14_bajos.ValueChanged, cajax13_bajos.ValueChanged
        If controles_deshabilitados Then Exit Sub
        For i = 1 To numeromaximodesubbajos
            ' The box value is stored scaled by unidad_de_medida. actualizarp then runs for every
            ' subwoofer, not only the one edited.
            subbajo(i).imagen.ubicacion.X = Convert.ToSingle(coordenadax_bajos(i).Value) * unidad_de_medida
            subbajo(i).actualizarp()
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cajadelosy_valuechanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajay9_bajos.ValueChanged, cajay10_bajos.ValueChanged, cajay1_bajos.ValueChanged, cajay2_bajos.ValueChanged, cajay3_bajos.ValueChanged, cajay4_bajos.ValueChanged, cajay5_bajos.ValueChanged, cajay6_bajos.ValueChanged, cajay8_bajos.ValueChanged, cajay7_bajos.ValueChanged, cajay15_bajos.ValueChanged, cajay16_bajos.ValueChanged, cajay11_bajos.ValueChanged, cajay12_bajos.ValueChanged, cajay14_bajos.ValueChanged, cajay13_bajos.ValueChanged
        If controles_deshabilitados Then Exit Sub
        ' All sixteen Y boxes are re-read, not just the one that changed. Each subwoofer's point
        ' set is then rebuilt with actualizarp.
        For i = 1 To numeromaximodesubbajos
            subbajo(i).imagen.ubicacion.Y = Convert.ToSingle(coordenaday_bajos(i).Value) * unidad_de_medida
            subbajo(i).actualizarp()
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub gain1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gain10_bajos.ValueChanged, gain9_bajos.ValueChanged, gain8_bajos.ValueChanged, gain7_bajos.ValueChanged, gain6_bajos.ValueChanged, gain5_bajos.ValueChanged, gain4_bajos.ValueChanged, gain3_bajos.ValueChanged, gain2_bajos.ValueChanged, gain1_bajos.ValueChanged, gain16_bajos.ValueChanged, gain15_bajos.ValueChanged, gain14_bajos.ValueChanged, gain13_bajos.ValueChanged, gain12_bajos.ValueChanged, gain11_bajos.ValueChanged
        ' Unlike the position and rotation handlers, this gain handler and the delay handler below
        ' have no controles_deshabilitados check. They run, and recompute the response, whenever a
        ' value changes.
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(gains_bajos(i)) Then
                subbajo(i).gain = Convert.ToDouble(gains_bajos(i).Value)
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub delay9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delay9_bajos.ValueChanged, delay10_bajos.ValueChanged, delay1_bajos.ValueChanged, delay2_bajos.ValueChanged, delay3_bajos.ValueChanged, delay4_bajos.ValueChanged, delay5_bajos.ValueChanged, delay6_bajos.ValueChanged, delay8_bajos.ValueChanged, delay7_bajos.ValueChanged, delay15_bajos.ValueChanged, delay16_bajos.ValueChanged, delay11_bajos.ValueChanged, delay12_bajos.ValueChanged, delay14_bajos.ValueChanged, delay13_bajos.ValueChanged
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(delay_bajos(i)) Then
                subbajo(i).delay = Convert.ToDouble(delay_bajos(i).Value)
            End If
        Next
        variacion_respuesta_frecuencia()
    End Sub
    Private Sub cambioderotacion(ByVal sender As Object, ByVal e As System.EventArgs) Handles rotacion9_bajos.ValueChanged, rotacion10_bajos.ValueChanged, rotacion1_bajos.ValueChanged, rotacion2_bajos.ValueChanged, rotacion3_bajos.ValueChanged, rotacion4_bajos.ValueChanged, rotacion5_bajos.ValueChanged, rotacion6_bajos.ValueChanged, rotacion7_bajos.ValueChanged, rotacion8_bajos.ValueChanged, rotacion15_bajos.ValueChanged, rotacion16_bajos.ValueChanged, rotacion11_bajos.ValueChanged, rotacion12_bajos.ValueChanged, rotacion13_bajos.ValueChanged, rotacion14_bajos.ValueChanged
        If controles_deshabilitados Then Exit Sub
        ' Every rotation is copied first, and the points are rebuilt in a second pass.
        ' actualizar_puntos therefore always sees the current rotation for every subwoofer.
        For i = 1 To numeromaximodesubbajos
            subbajo(i).imagen.rotacion = rotaciones_bajos(i).Value
        Next
        For i = 1 To numeromaximodesubbajos
            subbajo(i).imagen.actualizar_puntos()
        Next
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Stacks rows of controls under row 1 at a fixed pitch and aligns their Left edges with row 1.
    ''' For subwoofers the pitch is sets_bajos(1) height plus 8: with Top 100 and Height 30, row 3
    ''' lands at 100 + 38*2 = 176.
    ''' </summary>
    Public Sub ordenamiento_inicial_controles_esteticamente()
        For i = 2 To numeromaximodesubbajos
            sets_bajos(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            mutes_bajos(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            fases_bajos(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            estados_bajos(i).Top = sets_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
        Next
        For i = 2 To numeromaximodesubbajos
            sets_bajos(i).Left = sets_bajos(1).Left
            mutes_bajos(i).Left = mutes_bajos(1).Left
            fases_bajos(i).Left = fases_bajos(1).Left
            estados_bajos(i).Left = estados_bajos(1).Left
        Next
        ' The subwoofer value boxes share the same row pitch, but it is measured from
        ' coordenadax_bajos(1).Top. Every box in a row therefore gets the same Top as the X box.
        For i = 2 To numeromaximodesubbajos
            coordenadax_bajos(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            coordenaday_bajos(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            rotaciones_bajos(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            delay_bajos(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            gains_bajos(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
            modelo_sub(i).Top = coordenadax_bajos(1).Top + (sets_bajos(1).Size.Height + 8) * (i - 1)
        Next
        For i = 2 To numeromaximodesubbajos
            coordenadax_bajos(i).Left = coordenadax_bajos(1).Left
            coordenaday_bajos(i).Left = coordenaday_bajos(1).Left
            rotaciones_bajos(i).Left = rotaciones_bajos(1).Left
            delay_bajos(i).Left = delay_bajos(1).Left
            gains_bajos(i).Left = gains_bajos(1).Left
            modelo_sub(i).Left = modelo_sub(1).Left
        Next

        ' The ten microphone rows are pitched 45 pixels apart. mxx, myy and micro take their row's
        ' check_mic Top, so the check box must be placed first.
        For i = 2 To 10
            check_mic(i).Left = check_mic(1).Left
            mxx(i).Left = mxx(1).Left
            myy(i).Left = myy(1).Left
            micro(i).Left = micro(1).Left
        Next

        For i = 2 To 10
            check_mic(i).Top = check_mic(1).Top + 45 * (i - 1)
            mxx(i).Top = check_mic(i).Top
            myy(i).Top = check_mic(i).Top
            micro(i).Top = check_mic(i).Top
        Next

        ' The sixteen line-array rows are pitched 27 pixels from mutes(1): row 4 sits at
        ' mutes(1).Top + 81.
        For i = 2 To 16
            mutes(i).Top = mutes(1).Top + 27 * (i - 1)
            ganancia(i).Top = mutes(1).Top + 27 * (i - 1)
            delay(i).Top = mutes(1).Top + 27 * (i - 1)
            rotaciones(i).Top = mutes(1).Top + 27 * (i - 1)
            coordenadax(i).Top = mutes(1).Top + 27 * (i - 1)
            coordenaday(i).Top = mutes(1).Top + 27 * (i - 1)
            numerito_cajas_array(i).Top = mutes(1).Top + 27 * (i - 1)
        Next

        For i = 2 To 16
            mutes(i).Left = mutes(1).Left
            ganancia(i).Left = ganancia(1).Left
            rotaciones(i).Left = rotaciones(1).Left
            coordenadax(i).Left = coordenadax(1).Left
            coordenaday(i).Left = coordenaday(1).Left
            numerito_cajas_array(i).Left = numerito_cajas_array(1).Left
        Next
    End Sub

    Private Sub set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles set9.Click, set10.Click, set1.Click, set3.Click, set8.Click, set7.Click, set6.Click, set5.Click, set4.Click, set2.Click, set15.Click, set16.Click, set14.Click, set13.Click, set12.Click, set11.Click
        ' num_set keeps its default of 0 if no sets_bajos entry matches the sender. Val reads the
        ' leading numeric part of each memory text box and returns 0 when there is none.
        Dim num_set As Integer
        For i = 1 To numeromaximodesubbajos
            If sender.Equals(sets_bajos(i)) Then
                num_set = i
            End If
        Next
        bajos.nuevosubbajo(num_set, Val(xmemoria.Text), Val(ymemoria.Text))
    End Sub

    Private Sub zoomin_instalacion()
        ' Each step adds 0.1 and is clamped at 50; zoomout subtracts 0.1 and clamps at 1, so the
        ' factor stays in [1, 50]. zoom_actual_instalacion mirrors the factor, and the rulers are
        ' redrawn to match.
        factorzoom_instalacion = factorzoom_instalacion + 0.1
        If factorzoom_instalacion > 50 Then factorzoom_instalacion = 50
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub

    Private Sub zoomout_instalacion()
        factorzoom_instalacion = factorzoom_instalacion - 0.1
        If factorzoom_instalacion < 1 Then factorzoom_instalacion = 1
        zoom_actual_instalacion = factorzoom_instalacion
        actualizarejillas_instalacion()
    End Sub

    Private Sub recipiente_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles recipiente.MouseEnter
        ' mouse_instalacion records whether the pointer is over recipiente. It is set on enter and
        ' cleared on leave.
        mouse_instalacion = True
    End Sub

    Private Sub recipiente_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles recipiente.MouseLeave
        mouse_instalacion = False
    End Sub
    Public Sub actualizarejillas_instalacion()
        ' The rulers start again from their stored backup images on every call. Labels from
        ' earlier zoom levels are not drawn on top of each other.
        Dim cajita_x_original As Image = instalacion.barraxrespaldo.Image 'Aqui cargo la imagen original desde la bodega 
        Dim cajita_x_zoom As Bitmap = New Bitmap(cajita_x_original) 'las hago bitmap para poder modificar la imagen
        If True Then
            cambia_imagen(barrax_instalacion, cajita_x_zoom, cajita_x_original)
        End If

        Dim cajita_y_original As Image = instalacion.barrayrespaldo.Image 'Aqui cargo la imagen original desde la bodega 
        Dim cajita_y_zoom As Bitmap = New Bitmap(cajita_y_original) 'las hago bitmap para poder modificar la imagen
        If True Then
            cambia_imagen(barray_instalacion, cajita_y_zoom, cajita_y_original)
        End If

        ' bx and by are the bitmaps that cambia_imagen left in the picture boxes. Drawing through
        ' these Graphics objects changes what the boxes show.
        Dim bx As Bitmap = barrax_instalacion.Image
        Dim by As Bitmap = barray_instalacion.Image
        Dim dibujador_en_regla_x As Graphics = Graphics.FromImage(bx) 'genera la hoja de dibujo para poder dibujar sobre la imagen
        Dim dibujador_en_regla_y As Graphics = Graphics.FromImage(by) 'genera la hoja de dibujo para poder dibujar sobre la imagen

        Dim miColor As Color = System.Drawing.Color.Black 'la instancia que me representa el color, en este caso es negro
        ' In GDI+ a pen width of 0 draws a one-pixel line at any scale.
        Dim lapiz_regla As New Pen(miColor, 0) 'esto me esta creando un objeto lapizito con color y me lo esta guardando en la variable mi pen
        Dim fuente As Font = New Font("arial", 11)
        Dim distancia_en_mts, n As Double
        Dim distancia_ejcx, distancia_ejcy As Integer
        Dim distanciax_string As String
        ' The label value is the constant times the zoom factor, divided by 1.132075 and rounded
        ' to two decimals. At factor 1: 2.101527232/1.132075 = 1.85635, times 100 = 185.635,
        ' rounded to 186, giving 1.86.
        distancia_en_mts = 2.101527232 * factorzoom_instalacion / 1.132075 * 100
        distancia_en_mts = Math.Round(distancia_en_mts)
        distancia_en_mts = distancia_en_mts / 100
        distanciax_string = CStr(distancia_en_mts) & "mts.2"
        ' The vertical label sits halfway down the Y ruler. The two lines at x = 20 leave a gap
        ' from 260 to 320 where the text goes.
        n = barray_instalacion.Height / 2
        distancia_ejcy = n
        dibujador_en_regla_y.DrawString(CStr(distancia_en_mts) & "mts.", fuente, Brushes.Black, 0, distancia_ejcy)
        dibujador_en_regla_y.DrawLine(lapiz_regla, 20, 0, 20, 260)
        dibujador_en_regla_y.DrawLine(lapiz_regla, 20, 320, 20, 600)
        ' Same rounding for the horizontal ruler. At factor 1, 1.2609163392/1.132075 = 1.11381,
        ' which becomes 111 and then 1.11.
        distancia_en_mts = 1.2609163392 * factorzoom_instalacion / 1.132075 * 100
        distancia_en_mts = Math.Round(distancia_en_mts)
        distancia_en_mts = distancia_en_mts / 100
        distanciax_string = CStr(distancia_en_mts)
        ' The label is centred by moving it left 5 pixels per character. For "1.11" (4 characters)
        ' it starts at Width/2 - 20, and the lines at y = 15 stop at 130 and resume at 220 to
        ' leave room for it.
        distancia_ejcx = (barrax_instalacion.Width / 2) - (5 * distanciax_string.Length)
        dibujador_en_regla_x.DrawString(CStr(distancia_en_mts) & "mts.", fuente, Brushes.Black, distancia_ejcx, 5)
        dibujador_en_regla_x.DrawLine(lapiz_regla, 0, 15, 130, 15)
        dibujador_en_regla_x.DrawLine(lapiz_regla, 220, 15, 400, 15)

        ' Each bitmap is drawn onto itself and reassigned to its picture box, so the box shows the
        ' updated bitmap. Afterwards the Graphics objects, pen and font are disposed.
        dibujador_en_regla_y.DrawImage(by, 0, 0)
        barray_instalacion.Image = by
        dibujador_en_regla_x.DrawImage(bx, 0, 0)
        barrax_instalacion.Image = bx
        dibujador_en_regla_y.Dispose()
        dibujador_en_regla_x.Dispose()
        lapiz_regla.Dispose()
        fuente.Dispose()
    End Sub
    Private Sub dibujaaltavocetes_instalacion()
        ' A fresh copy of the background is made on each call, so boxes from earlier positions are
        ' not left behind.
        Dim original As New Bitmap(instalacion.fondo_instalacion.Image)

        Dim imagen_caja As New Bitmap(instalacion.caja_bitmap_la112.Image)
        Dim ImageG As Graphics = Graphics.FromImage(original) 'genera la hoja de dibujo para poder dibujar sobre la imagen
        ' With three points, DrawImage maps the image's upper-left, upper-right and lower-left
        ' corners onto p1, p2 and p3. This lets each box image be rotated and skewed to match the
        ' speaker's outline.
        Dim puntoaux(2) As Point
        For i = 1 To numerodealtavocetes
            puntoaux(0).X = parlant(i).p1.X
            puntoaux(0).Y = parlant(i).p1.Y

            puntoaux(1).X = parlant(i).p2.X
            puntoaux(1).Y = parlant(i).p2.Y

            puntoaux(2).X = parlant(i).p3.X
            puntoaux(2).Y = parlant(i).p3.Y

            ImageG.DrawImage(imagen_caja, puntoaux)
        Next
        ImageG.Dispose()
        imagen_caja.Dispose()
        ' The finished bitmap goes to recipiente through cambia_imagen, together with the
        ' untouched background.
        cambia_imagen(recipiente, original, instalacion.fondo_instalacion.Image)
    End Sub
    Public Sub actualizaydibuja_instalacion()

    End Sub
    ''' <summary>
    ''' Each displayed size is its stored original divided by the zoom factor, so a larger factor
    ''' draws smaller. At factor 2, an ancho_original of 40 gives ancho 20.
    ''' </summary>
    Private Sub cambiodezoom_instalacion()
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            parlant(i).largoarriba = parlant(i).largoarriba_original / factorzoom_instalacion
            parlant(i).largoabajo = parlant(i).largoabajo_original / factorzoom_instalacion
            parlant(i).ancho = parlant(i).ancho_original / factorzoom_instalacion
            parlant(i).alto = parlant(i).alto_original / factorzoom_instalacion
        Next
        alto_original_instalacion = alto / factorzoom_instalacion
        ancho_original_instalacion = ancho / factorzoom_instalacion
    End Sub

    ''' <summary>
    ''' Hides every panel and clears all drawing, erasing, measuring and placement modes, then shows
    ''' only the panel named by boton. Every panel is shown at (0, 97) with size 427x645. A string
    ''' that matches no branch leaves all panels hidden.
    ''' </summary>
    Public Sub desicion_panelvisible(ByVal boton As String)
        Dim Pequeno As Size
        Dim Posicionsubcontrole As Point
        Posicionsubcontrole.X = 0
        Posicionsubcontrole.Y = 97
        Pequeno.Width = 427
        Pequeno.Height = 645
        Panelcreararray.Visible = False
        Panelarray.Visible = False
        panelmicrofonos.Visible = False
        Panelsubbajos.Visible = False
        panelinstalacion.Visible = False
        panelcrossover.Visible = False
        paneldibuja.Visible = False
        panelopciones.Visible = False
        panel_vista_aerea.Visible = False
        panelproyecto.Visible = False
        Panel1.Visible = False

        dibujoactivado.BackColor = System.Drawing.Color.LightGray
        dibujando = False
        borrando = False
        dibujando = False
        dibujando_humanos = False
        dibujando_superficie = False
        midiendo = False
        borrar.BackColor = System.Drawing.Color.LightGray
        dibujahumano.BackColor = System.Drawing.Color.LightGray
        dibujasuperficie.BackColor = System.Drawing.Color.LightGray
        medirdistancia.BackColor = System.Drawing.Color.LightGray

        ' "setarray" opens the edit panel when the line array already exists (estado True), and
        ' the creation panel when it does not.
        If boton = "setarray" Then
            If line_array.estado = True Then
                Panelarray.Location = Posicionsubcontrole
                Panelarray.Size = Pequeno
                Panelarray.Visible = True
            Else
                Panelcreararray.Location = Posicionsubcontrole
                Panelcreararray.Size = Pequeno
                Panelcreararray.Visible = True

            End If
        ElseIf boton = "subs" Then
            Panelsubbajos.Location = Posicionsubcontrole
            Panelsubbajos.Size = Pequeno
            Panelsubbajos.Refresh()
            Panelsubbajos.Visible = True
        ElseIf boton = "boton_instalacion" Then
            Panel1.Location = Posicionsubcontrole
            Panel1.Size = Pequeno
            Panel1.Visible = True
        ElseIf boton = "panelproyecto" Then
            panelproyecto.Location = Posicionsubcontrole
            panelproyecto.Size = Pequeno
            panelproyecto.Visible = True
        ElseIf boton = "vista_aerea" Then
            panel_vista_aerea.Location = Posicionsubcontrole
            panel_vista_aerea.Size = Pequeno
            panel_vista_aerea.Visible = True
        ElseIf boton = "crosover" Then
            panelcrossover.Location = Posicionsubcontrole
            panelcrossover.Size = Pequeno
            panelcrossover.Visible = True
        ElseIf boton = "boton_microfonos" Then
            panelmicrofonos.Location = Posicionsubcontrole
            panelmicrofonos.Size = Pequeno
            panelmicrofonos.Visible = True
        ElseIf boton = "lineas" Then
            paneldibuja.Location = Posicionsubcontrole
            paneldibuja.Size = Pequeno
            paneldibuja.Visible = True
            dibujando = True
            dibujoactivado.BackColor = System.Drawing.Color.Red
        ElseIf boton = "botonopciones" Then
            panelopciones.Location = Posicionsubcontrole
            panelopciones.Size = Pequeno
            panelopciones.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Converts each element's model points into screen points with ordenada for X and absisa for
    ''' Y. It then joins pairs of points by index and strokes each pair on campo with one pen. The
    ''' same Graphics object is returned, typed as Object because the function declares no return
    ''' type.
    ''' </summary>
    Public Function dibujar_line_array(ByVal campo As Graphics)

        Dim elcolordelineray As New Pen(Colors.colorDeLineArray, 1)
        Dim i, p As Integer
        If line_array.estado = True Then
            For i = 1 To line_array.numero_de_subbajos

                ' Subwoofer outlines use points 1 to numero_de_puntos. Each line's ends are picked
                ' through par_de_puntos, so the lines follow the points as they move.
                For p = 1 To line_array.subbajo(i).imagen.numero_de_puntos
                    line_array.subbajo(i).imagen.punto(p).X = ordenada(line_array.subbajo(i).imagen.p(p).X)
                    line_array.subbajo(i).imagen.punto(p).Y = absisa(line_array.subbajo(i).imagen.p(p).Y)
                Next

                For p = 1 To line_array.subbajo(i).imagen.numero_de_lineas
                    line_array.subbajo(i).imagen.linea(p).p(1) = line_array.subbajo(i).imagen.punto(line_array.subbajo(i).imagen.par_de_puntos(p).numero_1)
                    line_array.subbajo(i).imagen.linea(p).p(2) = line_array.subbajo(i).imagen.punto(line_array.subbajo(i).imagen.par_de_puntos(p).numero_2)
                Next

                For p = 1 To line_array.subbajo(i).imagen.numero_de_lineas
                    campo.DrawLine(elcolordelineray, line_array.subbajo(i).imagen.linea(p).p(1), line_array.subbajo(i).imagen.linea(p).p(2))
                Next
            Next

            For i = 1 To line_array.numero_maximo_de_speakers
                ' Only speakers whose estado is True are drawn.
                If line_array.speaker(i).estado Then

                    ' Speaker points are converted from index 0, while subwoofer points start at
                    ' index 1.
                    For p = 0 To line_array.speaker(i).imagen.numero_de_puntos
                        line_array.speaker(i).imagen.punto(p).X = ordenada(line_array.speaker(i).imagen.p(p).X)
                        line_array.speaker(i).imagen.punto(p).Y = absisa(line_array.speaker(i).imagen.p(p).Y)
                    Next

                    For p = 1 To line_array.speaker(i).imagen.numero_de_lineas
                        line_array.speaker(i).imagen.linea(p).p(1) = line_array.speaker(i).imagen.punto(line_array.speaker(i).imagen.par_de_puntos(p).numero_1)
                        line_array.speaker(i).imagen.linea(p).p(2) = line_array.speaker(i).imagen.punto(line_array.speaker(i).imagen.par_de_puntos(p).numero_2)
                    Next

                    ' Every outline line but the last is always drawn. The last line is drawn only
                    ' when dibujar_rayos_array is set.
                    For p = 1 To line_array.speaker(i).imagen.numero_de_lineas - 1
                        campo.DrawLine(elcolordelineray, line_array.speaker(i).imagen.linea(p).p(1), line_array.speaker(i).imagen.linea(p).p(2))
                    Next
                    If dibujar_rayos_array Then
                        p = line_array.speaker(i).imagen.numero_de_lineas
                        campo.DrawLine(elcolordelineray, line_array.speaker(i).imagen.linea(p).p(1), line_array.speaker(i).imagen.linea(p).p(2))
                    End If
                End If
            Next
        End If
        If line_array.estado = True Then
        Else
        End If
        elcolordelineray.Dispose()
        Return campo
    End Function

    Private Sub aceptar_creararray_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aceptar_creararray.Click
        Dim numerodeclusters_creae As Integer
        Dim x_creae, y_creae As Double
        ' Reads the cluster count and the X and Y start values from the creation panel and passes
        ' them on, with the model name, to calculararrayinicial_creararray.
        numerodeclusters_creae = Convert.ToInt32(numerodeclusters_creararray.Value)
        x_creae = Convert.ToDouble(x.Value)
        y_creae = Convert.ToDouble(y.Value)
        calculararrayinicial_creararray(x_creae, y_creae, numerodeclusters_creae, modelo_inicial.Text)
    End Sub

    Private Sub calculararrayinicial_creararray_resmald(ByVal xx As Double, ByVal yy As Double, ByVal cuantos As Integer)
        arrayelipsis.x = xx
        arrayelipsis.y = yy
        ' Speakers are stacked straight down from (xx, yy), spaced by speaker 1's p1p4. With yy =
        ' 10 and p1p4 = 0.5, speaker 3 sits at y = 9. Each speaker's points are rebuilt before it
        ' is marked active.
        For i = 1 To cuantos
            speaker(i).x = xx
            speaker(i).y = yy - speaker(1).p1p4 * (i - 1)
            speaker(i).actualizarp()
            speaker(i).estado = True
        Next i
        arrayelipsis.estado = True
        arrayelipsis.numerodealtavoces = cuantos
        For i = 1 To arrayelipsis.numerodealtavoces
            coordenadax(i).Text = speaker(i).x
            coordenaday(i).Text = speaker(i).y
            ' Changing xsuperior, ysuperior or numerodeclusters here raises their ValueChanged
            ' handlers whenever the value differs, and those handlers act unless
            ' controles_deshabilitados is set.
            xsuperior.Value = speaker(1).x
            ysuperior.Value = speaker(1).y
            numerodeclusters.Value = arrayelipsis.numerodealtavoces
        Next i

        desicion_panelvisible("setarray")

        variacion_respuesta_frecuencia()
        ' The installation zoom grows with the speaker count: 8 speakers give 8/5.3, about 1.51.
        ' This does not go through the 1 to 50 clamp used by the zoom buttons.
        zoom_actual_instalacion = arrayelipsis.numerodealtavoces / 5.3
        factorzoom_instalacion = zoom_actual_instalacion
    End Sub


    Private Sub cambiodefiltro_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles linkwitz.CheckedChanged, bessel.CheckedChanged, butterworth.CheckedChanged
        ' While OBVOBEX_ESTA_ENCENDIDO is False, changing these buttons leaves atenuacionpuntodecorte
        ' and the cutoffs unchanged.
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        ' Each filter type sets the attenuation at the cutoff point: Linkwitz 6, Butterworth 3,
        ' Bessel 8.
        If linkwitz.Checked Then
            atenuacionpuntodecorte = 6
        ElseIf butterworth.Checked Then
            atenuacionpuntodecorte = 3
        ElseIf bessel.Checked Then
            atenuacionpuntodecorte = 8
        End If
        ' Both edges are the cutoff scaled by 2 raised to attenuation over slope. For Linkwitz (6)
        ' at order 4 (slope 24), 2^0.25 = 1.189, so a 100 cutoff gives edges of 118.9 and 84.1.
        ' This relies on pendiente having been set by the order handler.
        fdecorterealsuperior = 2 ^ (atenuacionpuntodecorte / (pendiente)) * fdecorte
        fdecorterealinferior = fdecorte / (2 ^ (atenuacionpuntodecorte / (pendiente)))
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub cambiodeorden_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles orden4.CheckedChanged, orden1.CheckedChanged, orden3.CheckedChanged, orden2.CheckedChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        Dim ordencorte As Integer
        If orden1.Checked Then
            ordencorte = 1
        ElseIf orden2.Checked Then
            ordencorte = 2
        ElseIf orden3.Checked Then
            ordencorte = 3
        ElseIf orden4.Checked Then
            ordencorte = 4
        End If
        ' The slope is 6 per order, from 6 up to 24. The edges are then recomputed with the
        ' current attenuation and cutoff.
        pendiente = 6 * ordencorte
        fdecorterealsuperior = 2 ^ (atenuacionpuntodecorte / (pendiente)) * fdecorte
        fdecorterealinferior = fdecorte / (2 ^ (atenuacionpuntodecorte / (pendiente)))
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub cambiodefrecuenciadecorte_crossover(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frecorte.ValueChanged
        If Not OBVOBEX_ESTA_ENCENDIDO Then Exit Sub
        ' The cutoff is stored, and the edges are computed straight from the control using the
        ' same 2^(attenuation/slope) factor as the other two crossover handlers.
        fdecorte = Convert.ToDouble(frecorte.Value)
        fdecorterealsuperior = Convert.ToDouble(frecorte.Value) * (2 ^ (atenuacionpuntodecorte / (pendiente)))
        fdecorterealinferior = (Convert.ToDouble(frecorte.Value) / (2 ^ (atenuacionpuntodecorte / (pendiente))))
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Drawing is mutually exclusive with measuring, placing people and drawing surfaces, so those
    ''' modes are always cleared first. Erasing is cleared only when drawing is switched on.
    ''' </summary>
    Private Sub dibujoactivado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dibujoactivado.Click
        midiendo = False
        medirdistancia.BackColor = System.Drawing.Color.LightGray
        dibujando_humanos = False
        dibujahumano.BackColor = System.Drawing.Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = System.Drawing.Color.LightGray
        If dibujando Then
            dibujoactivado.BackColor = System.Drawing.Color.LightGray
            dibujando = False
        Else
            dibujando = True
            dibujoactivado.BackColor = System.Drawing.Color.Red
            borrar.BackColor = System.Drawing.Color.LightGray
            borrando = False
            DIBUJADOR(False)
        End If
    End Sub

    Private Sub borrar_ultima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_ultima.Click
        ' Lines are numbered from 1, and numerodelineas counts them. The newest line is marked
        ' inactive and the count goes down, so the next line reuses its slot. At zero the handler
        ' does nothing.
        If numerodelineas = 0 Then Exit Sub
        linea(numerodelineas).estado = False
        numerodelineas = numerodelineas - 1
        DIBUJADOR(False)
    End Sub

    Private Sub borrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar.Click
        midiendo = False
        medirdistancia.BackColor = System.Drawing.Color.LightGray
        dibujando = False
        dibujoactivado.BackColor = System.Drawing.Color.LightGray
        dibujando_humanos = False
        dibujahumano.BackColor = System.Drawing.Color.LightGray
        dibujando_superficie = False
        dibujasuperficie.BackColor = System.Drawing.Color.LightGray
        ' Erase mode toggles. The drawing is refreshed only when erasing is switched off, not when
        ' it is switched on.
        If borrando = True Then
            borrar.BackColor = System.Drawing.Color.LightGray
            borrando = False
            DIBUJADOR(False)
        Else
            borrar.BackColor = System.Drawing.Color.Red
            borrando = True
        End If

    End Sub

    Private Sub borrar_todo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles borrar_todo.Click
        ' All 1000 line slots are cleared whatever numerodelineas says, and the count is then
        ' reset to 0.
        For i = 1 To 1000
            linea(i).estado = False
        Next
        numerodelineas = 0
        DIBUJADOR(False)
    End Sub

End Class
