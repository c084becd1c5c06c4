' Draws and pans the installation view of the line array in PictureBox8, switches the shown unit
' between metres and feet, and feeds temperature, humidity and air-attenuation settings into the
' frequency-response recalculation. A drag is a sequence of calls: MouseDown snapshots the view
' origin and the last hovered world point, and MouseMove with the left button then shifts vision
' against that snapshot and redraws. dibujar_line_array_INSTALACION fits vision to the array only
' when mouse_instalacion is False, so a pan is not undone by its own redraw. The shared flag
' controles_deshabilitados lets code change controls without their handlers acting on the change.
' The humano class separately builds stick-figure points from a foot position.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports WindowsApplication1.editor_de_caja

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "variables para instalacion"

#End Region
#Region ""
    ''' <summary>
    ''' One handler serves sixteen check boxes; each box's Tag must hold the integer index into
    ''' subbajo that it switches, because sender is read late-bound and Tag is converted to Integer.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged, CheckBox17.CheckedChanged, CheckBox16.CheckedChanged, CheckBox15.CheckedChanged, CheckBox14.CheckedChanged, CheckBox13.CheckedChanged, CheckBox12.CheckedChanged, CheckBox11.CheckedChanged, CheckBox10.CheckedChanged, CheckBox9.CheckedChanged, CheckBox8.CheckedChanged, CheckBox7.CheckedChanged, CheckBox6.CheckedChanged, CheckBox5.CheckedChanged, CheckBox4.CheckedChanged, CheckBox3.CheckedChanged
        Dim n As Integer = sender.tag
        subbajo(n).estado = sender.checked
        variacion_respuesta_frecuencia()
    End Sub


    Private Sub _mover_instalacion()
    End Sub
#End Region
#Region "variables_de_instalacion"
    ''' <summary>
    ''' Pixels become world units in two steps: divide by the fixed initial zoom and flip Y from the
    ''' bottom edge, then divide by the iteration zoom and add the view origin.
    ''' </summary>
    Private Sub PictureBox8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseMove
        Dim p2 As New PointF
        Dim p_aux As New punto


        If MouseButtons = Windows.Forms.MouseButtons.Left Then

            ' While dragging, the origin is the snapshot xizquierdo__/yabajo__ from MouseDown, not
            ' the moving xizquierdo, so the offset is measured in one fixed frame.
            PictureBox8.Cursor = Cursors.Hand

            'factor de zoom inicial
            p2.X = e.X / vision.factor_de_zoom_inicial

            p2.Y = (PictureBox8.Height - e.Y) / vision.factor_de_zoom_inicial


            'factor de zoom de iteraciones y absisa origen_para el_zoom
            p2.X = p2.X / vision.factorzoom + vision.xizquierdo__

            p2.Y = p2.Y / vision.factorzoom + vision.yabajo__

            'origen de movimiento (visualizar el cambio de las coordenadas)

            p2.X = p2.X - vision.xinicio
            ' Subtracting the world point under the pointer at MouseDown gives the drag distance.
            ' Example with both zooms 1 for simplicity, xizquierdo__ 0 and xinicio 2: pointer at
            ' world 3 gives offset 1, so xizquierdo becomes -1 and world 2 stays under the
            ' pointer.
            p2.Y = p2.Y - vision.yinicio

            vision.xizquierdo = vision.xizquierdo__ - p2.X

            ' Width and height stay fixed during a pan; only the edges move.
            vision.xderecho = vision.xizquierdo + vision.ancho

            'movimiento vertical
            vision.yabajo = vision.yabajo__ - p2.Y

            vision.yarriba = vision.yabajo + vision.alto

            ' mouse_instalacion is True while the pointer is over PictureBox8, so this redraw
            ' keeps the panned view instead of refitting it.
            dibujar_line_array_INSTALACION()


            TextBox2.Text = vision.xizquierdo
            TextBox3.Text = vision.xderecho
            TextBox4.Text = vision.xizquierdo__
            TextBox5.Text = vision.xinicio

        Else

            PictureBox8.Cursor = Cursors.Arrow


            ' Without a button held, the current view origin is used, giving the true world point
            ' under the pointer; MouseDown takes it as the drag start.
            p2.X = e.X / vision.factor_de_zoom_inicial

            p2.Y = (PictureBox8.Height - e.Y) / vision.factor_de_zoom_inicial


            'factor de zoom de iteraciones y absisa origen_para el_zoom
            p2.X = p2.X / vision.factorzoom + vision.xizquierdo

            p2.Y = p2.Y / vision.factorzoom + vision.yabajo

            vision.y_inmediato = p2.Y
            vision.x_inmediato = p2.X

            ' The number is turned into text in the current culture, and any decimal comma becomes
            ' a point.
            x_actual_instalacion.Text = Replace(p2.X, ",", ".")
            y_actual_instalacion.Text = Replace(p2.Y, ",", ".")

            TextBox2.Text = vision.xizquierdo
            TextBox3.Text = vision.xderecho

        End If
        PictureBox8.Focus()
    End Sub


    ''' <summary>
    ''' DrawImage with three points maps the bitmap to the parallelogram upper-left (10,10),
    ''' upper-right (30,10), lower-left (10,50), so the box is scaled to 20 by 40 pixels on a copy
    ''' of the background.
    ''' </summary>
    Private Sub Button11_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim bmp1, bmp2 As Bitmap
        Dim g As Graphics
        Dim p(2) As Point

        bmp1 = New Bitmap(instalacion.fondo_instalacion.Image)
        bmp2 = New Bitmap(instalacion.caja_bitmap_la112.Image)
        g = Graphics.FromImage(bmp1)

        'reduciendo la caja

        p(0).X = 10
        p(0).Y = 10

        p(1).X = 30
        p(1).Y = 10

        p(2).X = 10
        p(2).Y = 50

        g.DrawImage(bmp2, p)
        PictureBox8.Image = bmp1

    End Sub
    Public Sub dibujar_line_array_INSTALACION()

        'se borra el fondo del instalacion

        borrar_instalacion()

        ' With no speakers the summary labels are reset to "-" and nothing is drawn.
        If line_array.numero_de_speakers = 0 Then
            Label53.Text = "-"
            Label42.Text = "-"
            Label43.Text = "-"
            Label44.Text = "-"
            Exit Sub
        End If

        Dim bmp1 As Bitmap
        Dim bmp2 As Bitmap
        Dim g As Graphics
        Dim color1 As Color
        Dim p(2) As Point

        ' Drawing goes straight onto the image already held by PictureBox8.
        bmp1 = PictureBox8.Image


        ' The box bitmap is chosen from the first speaker's name alone, and that one bitmap is
        ' drawn for every enabled speaker.
        If line_array.speaker(1).name = la212a.name Or line_array.speaker(1).name = la212n.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la212.Image)
        ElseIf line_array.speaker(1).name = la112a.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la112.Image)
        ElseIf line_array.speaker(1).name = la108a.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la108a.Image)
        ElseIf line_array.speaker(1).name = la_twin.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la_twin.Image)
        ElseIf line_array.speaker(1).name = evo212.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_evo212a.Image)
        ElseIf line_array.speaker(1).name = la205.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la205.Image)
        ElseIf line_array.speaker(1).name = st112.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_st112.Image)
        ElseIf line_array.speaker(1).name = la115p.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la115.Image)
        ElseIf line_array.speaker(1).name = la208ad.name Then

            bmp2 = New Bitmap(instalacion.caja_bitmap_la208.Image)
        Else
            MsgBox("hay un error con los nombres")
        End If

        g = Graphics.FromImage(bmp1)
        color1 = Color.White

        'altura al mouse

        ' The view is fitted to the array unless the redraw comes from the wheel or a drag on
        ' PictureBox8, which have just set it.
        If Not mouse_instalacion Then
            ' Fitting: the top is the array's Y, with a 2-unit margin below the last speaker.
            ' Example: array at 10 and last speaker at 6 give alto 6, yabajo 4, yarriba 10, ancho
            ' 3.6 (alto times 0.6), centred on the array's X.
            vision.alto = line_array.ubicacion.Y - line_array.speaker(line_array.numero_de_speakers).imagen.ubicacion.Y + 0.5 + 1.5


            vision.yabajo = line_array.speaker(line_array.numero_de_speakers).imagen.ubicacion.Y - 0.5 - 1.5

            vision.yarriba = vision.yabajo + vision.alto

            vision.ancho = vision.alto / 1.6666666666666667

            vision.xizquierdo = line_array.ubicacion.X - vision.ancho / 2

            vision.xderecho = vision.xizquierdo + vision.ancho

            vision.factorzoom = vision.ancho_inicial / vision.ancho
        End If


        ' The loop runs over every speaker slot up to the maximum and draws only those with estado
        ' set.
        If line_array.estado Then

            For m As Integer = 1 To line_array.numero_maximo_de_speakers

                If line_array.speaker(m).estado Then

                    For n As Integer = 1 To line_array.speaker(m).imagen_instalacion.numero_de_puntos
                        ' Each model point p(n) is converted to a pixel point; the lines are then
                        ' rebuilt from the index pairs in par_de_puntos, so points must be
                        ' converted first.
                        line_array.speaker(m).imagen_instalacion.punto(n).X = vision.ordenada(line_array.speaker(m).imagen_instalacion.p(n).X)
                        line_array.speaker(m).imagen_instalacion.punto(n).Y = vision.absisa(line_array.speaker(m).imagen_instalacion.p(n).Y, PictureBox8.Height)

                    Next n
                    For n As Integer = 1 To line_array.speaker(m).imagen_instalacion.numero_de_lineas
                        line_array.speaker(m).imagen_instalacion.linea(n).p(1) = line_array.speaker(m).imagen_instalacion.punto(line_array.speaker(m).imagen_instalacion.par_de_puntos(n).numero_1)
                        line_array.speaker(m).imagen_instalacion.linea(n).p(2) = line_array.speaker(m).imagen_instalacion.punto(line_array.speaker(m).imagen_instalacion.par_de_puntos(n).numero_2)
                    Next n

                    ' Outline points 8, 9 and 10 serve as DrawImage's upper-left, upper-right and
                    ' lower-left corners, so the box bitmap follows that speaker's position,
                    ' rotation and zoom.
                    p(0).X = line_array.speaker(m).imagen_instalacion.punto(8).X
                    p(0).Y = line_array.speaker(m).imagen_instalacion.punto(8).Y

                    p(1).X = line_array.speaker(m).imagen_instalacion.punto(9).X
                    p(1).Y = line_array.speaker(m).imagen_instalacion.punto(9).Y

                    p(2).X = line_array.speaker(m).imagen_instalacion.punto(10).X
                    p(2).Y = line_array.speaker(m).imagen_instalacion.punto(10).Y
                    g.DrawImage(bmp2, p)
                End If
            Next m
        End If

        Dim n_temporal As Integer = 1

        g.DrawImage(bmp1, 0, 0)
        g.Dispose()
        bmp2.Dispose()

        PictureBox8.Image = bmp1

        'aqui va lo de el texto
        Dim bmp As Bitmap
        Dim bmp3 As Bitmap

        Dim img As Image
        Dim img2 As Image

        Dim bmp_caja As Bitmap


        ' Copies of the images held by bodega are put into this form's PictureBox7 and PictureBox6
        ' through cambia_imagen.
        img = bodega.PictureBox7.Image
        bmp3 = New Bitmap(img)
        cambia_imagen(Me.PictureBox7, bmp3)
        img2 = bodega.PictureBox6.Image
        bmp_caja = New Bitmap(img2)
        cambia_imagen(Me.PictureBox6, bmp_caja)
        Dim ar As Single
        Dim an As Single

        bmp2 = PictureBox7.Image
        bmp = PictureBox6.Image

        Dim texto As Font = New Font("arial", 10)
        Dim g2 As Graphics, g3 As Graphics

        g3 = Graphics.FromImage(bmp2)
        g2 = Graphics.FromImage(bmp)

        ar = Math.Round(vision.alto * 10) / 10
        an = Math.Round(vision.ancho * 10) / 10

        Me.Label53.Text = "Line array " + line_array.speaker(1).name
        ' Total weight uses the first speaker's and first sub's weights times their counts,
        ' rounded to 0.1 kg. Example: 4 speakers of 30 kg and 2 subs of 50 kg give 220 Kg.
        Dim pe As Double = line_array.speaker(1).peso * line_array.numero_de_speakers + line_array.subbajo(1).peso * (line_array.numero_de_subbajos)
        pe = Math.Round(pe * 10) / 10
        Me.Label42.Text = pe & " Kg."
        Dim te As Single
        ' Height runs from the first speaker's position down to point 2 of the last one, converted
        ' to the shown unit and rounded to 0.01. Example in metres: 8.5 minus 4.0 shows 4.5.
        te = line_array.speaker(1).imagen.ubicacion.Y - line_array.speaker(line_array.numero_de_speakers).imagen.p(2).Y
        te = te / unidad_de_medida
        te = Math.Round(te * 100) / 100
        Me.Label43.Text = te & " " & letra_de_unidad_de_medida
        Label44.Text = line_array.numero_de_speakers
        g2.Dispose()
        g3.Dispose()
        texto.Dispose()


    End Sub
#End Region


#Region "INSTALACION instalacion"


    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        dibujar_line_array_INSTALACION()


    End Sub
#End Region


#Region "instalacion_pictbox_eventos"
    Private Sub PictureBox8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseEnter
        ' This flag keeps dibujar_line_array_INSTALACION from refitting the view while the pointer
        ' is over the picture.
        mouse_instalacion = True
    End Sub

    Private Sub PictureBox8_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.MouseLeave
        mouse_instalacion = False
    End Sub
#End Region


    Private Sub PictureBox8_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox8.MouseDown
        ' x_inmediato/y_inmediato come from the last MouseMove without a button, so the drag
        ' starts from the last hovered point.
        vision.xinicio = vision.x_inmediato
        vision.yinicio = vision.y_inmediato
        vision.xizquierdo__ = vision.xizquierdo
        vision.yabajo__ = vision.yabajo

    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged, ComboBox16.SelectedIndexChanged, ComboBox15.SelectedIndexChanged, ComboBox14.SelectedIndexChanged, ComboBox13.SelectedIndexChanged, ComboBox12.SelectedIndexChanged, ComboBox11.SelectedIndexChanged, ComboBox10.SelectedIndexChanged, ComboBox9.SelectedIndexChanged, ComboBox8.SelectedIndexChanged, ComboBox7.SelectedIndexChanged, ComboBox6.SelectedIndexChanged, ComboBox5.SelectedIndexChanged, ComboBox4.SelectedIndexChanged, ComboBox3.SelectedIndexChanged, ComboBox2.SelectedIndexChanged
        ' Val reads the leading number in the combo text; Tag selects which speaker's own rotation
        ' changes, and the points and response are then rebuilt in that order.
        If controles_deshabilitados Then Exit Sub

        Dim d As Integer = sender.tag

        line_array.speaker(d).imagen.rotacion_propia = Val(sender.text)

        line_array.actualizar_puntos()

        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Both a button and a flag picture lead to each language.
        cambio_de_idioma("español")
    End Sub

    Private Sub Button25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        cambio_de_idioma("ingles")
    End Sub


    Private Sub PictureBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox9.Click
        cambio_de_idioma("español")
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        cambio_de_idioma("ingles")
    End Sub


    Private Sub cajay9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajay9.TextChanged

    End Sub

    Private Sub cajax9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajax9.TextChanged

    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If controles_deshabilitados Then Exit Sub

        If sender.checked Then
            cambio_de_unidad_de_medida("imperial")
        Else
            cambio_de_unidad_de_medida("metrico")
        End If
    End Sub

    Private Sub cambio_de_unidad_de_medida(ByVal sistema As String)
        ' The flag stays raised while the unit boxes are re-ranged, so handlers in this file that
        ' check it ignore those changes.
        controles_deshabilitados = True
        ' The old factor is kept to rescale the memory fields, which hold text in the old unit.
        Dim unidad_anterior As Single = unidad_de_medida

        If (sistema = "imperial") Then
            imperial = True
            unidad_de_medida = pies_corrector
            letra_de_unidad_de_medida = letra_de_pies
        Else
            imperial = False

            unidad_de_medida = 1

            letra_de_unidad_de_medida = letra_de_metros
        End If
        ' The boxes' ranges cover the same stretch of the field, in metres, in either unit.
        For n As Integer = 1 To numeromaximodesubbajos
            ' Subwoofer and microphone positions are kept in metres and only shown divided by the
            ' unit factor.
            caja_en_unidad(coordenadax_bajos(n), -50, 150, subbajo(n).imagen.ubicacion.X)
            caja_en_unidad(coordenaday_bajos(n), -50, 90, subbajo(n).imagen.ubicacion.Y)
        Next n

        For n As Integer = 1 To 10
            caja_en_unidad(mxx(n), -50, 150, mic(n).x)
            caja_en_unidad(myy(n), -50, 80, mic(n).y)
        Next n

        ' The array position is shown rounded to two decimals in the new unit.
        xsuperior.Value = Math.Round(100 * line_array.ubicacion.X / unidad_de_medida) / 100
        ysuperior.Value = Math.Round(100 * line_array.ubicacion.Y / unidad_de_medida) / 100

        controles_deshabilitados = False
        actualizarcoordenadas_array()

        ' Text is converted from the old unit to the new one: multiply by the old factor, divide
        ' by the new.
        xmemoria.Text = Replace(Val(xmemoria.Text) * unidad_anterior / unidad_de_medida, ",", ".")
        ymemoria.Text = Replace(Val(ymemoria.Text) * unidad_anterior / unidad_de_medida, ",", ".")

        xinmediato.Text = ""
        yinmediato.Text = ""

        actualizarejillas()
        controles_deshabilitados = False

        ' A redraw happens only when the array is enabled.
        If line_array.estado Then
            dibujar_line_array_INSTALACION()
        End If


    End Sub

    ''' <summary>
    ''' Gives caja the range minimo..maximo, in metres, in the unit shown, and shows metros in it.
    ''' The box is widened first, so that neither range clamps the value on the way and no
    ''' ValueChanged handler moves anything.
    ''' </summary>
    Private Sub caja_en_unidad(ByVal caja As NumericUpDown, ByVal minimo As Double, ByVal maximo As Double, ByVal metros As Double)
        ' Setting Value outside Minimum..Maximum throws, so the range is widened first; the final
        ' limits then pull an out-of-range value to the nearer bound, as metros 200 with maximo
        ' 150 ending at 150 in metres.
        caja.Minimum = -1000000
        caja.Maximum = 1000000
        caja.Value = metros / unidad_de_medida
        caja.Minimum = minimo / unidad_de_medida
        caja.Maximum = maximo / unidad_de_medida
    End Sub

    Private Sub ComboBox17_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboSubPropio.SelectedIndexChanged
        If controles_deshabilitados Then Exit Sub
        Dim d As Integer = ComboSubPropio.SelectedIndex
        ' The selected index is the subwoofer count itself, so index 0 means no subwoofers.
        line_array.numero_de_subbajos = d
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()
    End Sub


    Private Sub modelo_inicial_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles modelo_inicial.SelectedIndexChanged
        If controles_deshabilitados Then Exit Sub

        ' ComboBox18 is shown only for the one model combination named in this text and hidden for
        ' every other choice.
        If modelo_inicial.Text = "Zalvaria LA-205 + MB-118" Then
            ComboBox18.Visible = True
        Else
            ComboBox18.Visible = False
        End If
    End Sub


    Private Sub anchobanda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anchobanda.TextChanged
        ' Only this exact text shows utilitario; nothing here hides it again.
        If anchobanda.Text = "hola" Then
            utilitario.Visible = True
        End If

    End Sub

    Private Sub obvobex_MaximizedBoundsChanged(sender As Object, e As EventArgs) Handles Me.MaximizedBoundsChanged

    End Sub

    Private Sub jAirAttenuation_CheckedChanged(sender As Object, e As EventArgs) Handles jAirAttenuation.CheckedChanged
        If controles_deshabilitados Then Return
        ' The setting goes into Config before the response is recomputed.
        Config.atenuacionDelAire = sender.checked
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub jTempFaren_ValueChanged(sender As Object, e As EventArgs) Handles jTempFaren.ValueChanged
        If controles_deshabilitados Then Return
        Dim fahrenheit As Single
        Dim celcius As Single
        ' 14..122 °F is the same span as -10..50 °C. Writing the clamped value raises ValueChanged
        ' again, and that call does the work, so this one returns.
        If sender.value < 14 Then
            sender.value = 14
            Return
        ElseIf sender.value > 122 Then
            sender.value = 122
            Return
        End If
        fahrenheit = sender.value
        ' Example: 68 °F gives 20 °C. The flag is raised while Celsius is written so its handler
        ' does not write back.
        celcius = 5 / 9 * (fahrenheit - 32)
        controles_deshabilitados = True
        Me.jTempCelcius.Value = celcius
        controles_deshabilitados = False
        Config.temperatura = celcius
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub jTempCelcius_ValueChanged(sender As Object, e As EventArgs) Handles jTempCelcius.ValueChanged
        If controles_deshabilitados Then Return
        ' Out-of-range values are clamped and handled by the re-raised event, as in the Fahrenheit
        ' handler.
        If sender.value < -10 Then
            sender.value = -10
            Return
        ElseIf sender.value > 50 Then
            sender.value = 50
            Return
        End If
        Config.temperatura = sender.value
        Dim fahrenheit As Single
        Dim celcius As Single

        celcius = Me.jTempCelcius.Value
        controles_deshabilitados = True
        ' Example: 20 °C gives 68 °F.
        fahrenheit = 1.8 * celcius + 32
        Me.jTempFaren.Value = fahrenheit
        controles_deshabilitados = False
        variacion_respuesta_frecuencia()
    End Sub

    Private Sub jHumedad_ValueChanged(sender As Object, e As EventArgs) Handles jHumedad.ValueChanged
        If controles_deshabilitados Then Return
        ' Humidity goes into Config as read, and the response is recomputed.
        Config.humedad = sender.value
        variacion_respuesta_frecuencia()
    End Sub
End Class


''' <summary>
''' Stick-figure geometry in world units, laid out from the foot point x, y by configura_puntos.
''' </summary>
Public Class humano
    Public x, y As Double
    Public radio_cabeza As Single = 0.15
    Public ubicacion As New punto
    Public largo_pierna As Single = 0.5
    Public largo_tronco As Single = 1.13
    Public pene As New punto
    Public cuello As New punto
    Public centro_del_cerebro As New punto
    Public ubicacion_cabeza As New punto
    Public corazon As New punto
    Public pie2 As New punto
    Public mano1 As New punto
    Public mano2 As New punto
    Public estado As Boolean
    Public distancia As Double

    ''' <summary>
    ''' Points change only when this runs, so it must follow any change to x, y or the lengths.
    ''' Example from (0,0): hip point pene (0.354, 0.354), pie2 (0.707, 0), cuello (0.354, 1.484),
    ''' ubicacion_cabeza (0.204, 1.784), hands at y 1.184.
    ''' </summary>
    Public Sub configura_puntos()

        ubicacion.x = x
        ubicacion.y = y
        pene.x = ubicacion.x + largo_pierna * Math.Cos(radian(45))
        pene.y = ubicacion.y + largo_pierna * Math.Sin(radian(45))
        pie2.x = pene.x + largo_pierna * Math.Cos(radian(45))
        ' The second leg goes down at 45° by the same amount the first went up, so pie2 lands at
        ' ground level.
        pie2.y = pene.y - largo_pierna * Math.Cos(radian(45))
        cuello.x = pene.x
        cuello.y = pene.y + largo_tronco
        ubicacion_cabeza.x = cuello.x - radio_cabeza
        ' The head point sits one radius left of and two radii above the neck.
        ubicacion_cabeza.y = cuello.y + 2 * radio_cabeza
        mano1.x = cuello.x - 0.3
        mano2.x = cuello.x + 0.3
        mano1.y = cuello.y - 0.3
        mano2.y = mano1.y
        corazon.x = cuello.x
        corazon.y = mano1.y

    End Sub
    ''' <summary>
    ''' Converts degrees to radians, as the Math trigonometric functions expect.
    ''' </summary>
    Function radian(ByVal angulo As Double)


        Return (angulo * Math.PI / 180)
    End Function
End Class
