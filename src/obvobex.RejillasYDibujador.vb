' Draws the axis rulers for the sound-field, aerial and frequency views, composes the sound-field
' picture, routes mouse-wheel zoom to whichever view is flagged, and switches panels from buttons.
' Each ruler routine copies a blank template from bodega into a new bitmap and draws ticks and
' labels on it. Each label inverts the same pixel mapping that ordenada and absisa use for
' plotting, so labels line up with drawn objects. The ruler routines read factorzoom, xizquierdo,
' yabajo and their aerial counterparts when called, so they must run again after those values
' change. DIBUJADOR passes one Graphics through a chain of drawing helpers and then hands the
' finished bitmap to cambia_imagen.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Math


Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Redraws the aerial view's two rulers from their blank templates, labelling ticks in field
    ''' units by dividing pixels by 10 and by factorzoom_aereo, then offsetting by xizquierdo_aereo
    ''' or zabajo_aereo.
    ''' </summary>
    Private Sub actualiza_rejillas_aereo()
        'aqui ve lo de actualizar las rejillas aereas.
        Dim imagen_rejilla_x As Image = bodega.barrax_aereo_borrador.Image
        ' Drawing goes on a new copy, so the template in bodega stays blank for the next redraw.
        Dim bitmap_rejilla_x As New Bitmap(imagen_rejilla_x)
        barrax_aereo.Image = bitmap_rejilla_x
        Dim imagen_rejilla_y As Image = bodega.barray_aereo_borrador.Image
        Dim bitmap_rejilla_y As New Bitmap(imagen_rejilla_y)
        barray_aereo.Image = bitmap_rejilla_y
        ' These are the same bitmap objects that were just assigned to the boxes, so the drawing
        ' below lands directly in what the boxes show.
        Dim bitmap_rejilla_finalx As Bitmap = barrax_aereo.Image
        Dim bitmap_rejilla_finaly As Bitmap = barray_aereo.Image
        Dim dibujador_en_rejilla_x As Graphics = Graphics.FromImage(bitmap_rejilla_finalx)
        Dim dibujador_en_rejilla_y As Graphics = Graphics.FromImage(bitmap_rejilla_finaly)
        Dim color_lineas As Color = Color.Black
        ' A pen width of 0 makes GDI+ draw the thinnest possible line, one pixel wide, at any
        ' scale.
        Dim pincel_rojo As New Pen(color_lineas, 0)
        Dim laletra As New Font("arial", 10)
        Dim contador As Integer = 50
        Dim valor_en_mts_x As Double
        Dim valor_en_mts_y As Double
        ' Ticks run every 50 px from the top of vista_aerea, and the value is measured up from the
        ' bottom. With Height 500, contador 50, factorzoom_aereo 1 and zabajo_aereo 0, the label
        ' is 450/10 = 45.
        Do While contador <= (vista_aerea.Height - 1)
            valor_en_mts_y = (vista_aerea.Height - contador) / 10
            valor_en_mts_y /= factorzoom_aereo
            valor_en_mts_y += zabajo_aereo
            ' Multiplying by 100, rounding and dividing by 100 keeps two decimals, so 12.3456 is
            ' shown as 12.35.
            valor_en_mts_y *= 100
            valor_en_mts_y = System.Math.Round(valor_en_mts_y)
            valor_en_mts_y /= 100
            ' The Double is converted implicitly to text, and the y offset of -8 roughly centres
            ' the 10-point text on its tick.
            dibujador_en_rejilla_y.DrawString(valor_en_mts_y, laletra, Brushes.Black, 11, contador - 8)
            dibujador_en_rejilla_y.DrawLine(pincel_rojo, 45, contador, 90, contador)
            contador = contador + 50
        Loop
        contador = 50
        ' The horizontal ruler uses a fixed 499 px span whatever the view's width, giving ticks at
        ' 50, 100 … 450 (nine ticks).
        Do While contador <= 499
            dibujador_en_rejilla_x.DrawLine(pincel_rojo, contador, 0, contador, 10)
            ' With contador 150, factorzoom_aereo 2 and xizquierdo_aereo 3, the label is 150/10/2
            ' + 3 = 10.5.
            valor_en_mts_x = (contador) / 10
            valor_en_mts_x /= factorzoom_aereo
            valor_en_mts_x += xizquierdo_aereo
            valor_en_mts_x *= 100
            valor_en_mts_x = System.Math.Round(valor_en_mts_x)
            valor_en_mts_x /= 100
            dibujador_en_rejilla_x.DrawString(valor_en_mts_x, laletra, Brushes.Black, contador - 7, 10)
            contador = contador + 50
        Loop
        dibujador_en_rejilla_y.DrawImage(bitmap_rejilla_finaly, 0, 0)
        barray_aereo.Image = bitmap_rejilla_finaly
        dibujador_en_rejilla_x.DrawImage(bitmap_rejilla_finalx, 0, 0)
        barrax_aereo.Image = bitmap_rejilla_finalx
        ' The Graphics objects are disposed, but the bitmaps are not, because the rulers are still
        ' displaying them.
        dibujador_en_rejilla_x.Dispose()
        dibujador_en_rejilla_y.Dispose()
        pincel_rojo.Dispose()
        laletra.Dispose()
    End Sub


    ''' <summary>
    ''' Same ruler logic as the aerial version, but for PictureBox1. Labels are converted by
    ''' unidad_de_medida and suffixed with letra_de_unidad_de_medida.
    ''' </summary>
    Private Sub actualizarejillas()
        Dim imagen_rejilla_x As Image = bodega.barraxrespaldo.Image
        Dim bitmap_rejilla_x As New Bitmap(imagen_rejilla_x)
        barrax.Image = bitmap_rejilla_x
        Dim imagen_rejilla_y As Image = bodega.barrayrespaldo.Image
        Dim bitmap_rejilla_y As New Bitmap(imagen_rejilla_y)
        barray.Image = bitmap_rejilla_y
        Dim bitmap_rejilla_finalx As Bitmap = barrax.Image
        Dim bitmap_rejilla_finaly As Bitmap = barray.Image
        Dim dibujador_en_rejilla_x As Graphics = Graphics.FromImage(bitmap_rejilla_finalx)
        Dim dibujador_en_rejilla_y As Graphics = Graphics.FromImage(bitmap_rejilla_finaly)
        Dim color_lineas As Color = Color.Black
        Dim pincel_rojo As New Pen(color_lineas, 0)
        Dim laletra As New Font("arial", 10)
        Dim contador As Integer = 50
        Dim valor_en_mts_x As Double
        Dim valor_en_mts_y As Double
        ' With Height 500, contador 50, factorzoom 2 and yabajo 0, the value is 450/10/2 = 22.5
        ' before unit conversion.
        Do While contador <= (PictureBox1.Height - 1)
            valor_en_mts_y = (PictureBox1.Height - contador) / 10
            valor_en_mts_y /= factorzoom
            valor_en_mts_y += yabajo
            ' Only the label is converted to the display unit; the pixel mapping in ordenada and
            ' absisa is unaffected.
            valor_en_mts_y /= unidad_de_medida
            ' Rounds to one decimal, so 22.46 is shown as 22.5.
            valor_en_mts_y *= 10
            valor_en_mts_y = System.Math.Round(valor_en_mts_y)
            valor_en_mts_y /= 10
            dibujador_en_rejilla_y.DrawString(valor_en_mts_y & letra_de_unidad_de_medida, laletra, Brushes.Black, 4, contador - 8)
            dibujador_en_rejilla_y.DrawLine(pincel_rojo, 45, contador, 90, contador)
            contador = contador + 50
        Loop
        contador = 50
        Do While contador <= 499
            dibujador_en_rejilla_x.DrawLine(pincel_rojo, contador, 0, contador, 10)
            valor_en_mts_x = (contador) / 10
            valor_en_mts_x /= factorzoom
            valor_en_mts_x += xizquierdo
            valor_en_mts_x /= unidad_de_medida
            valor_en_mts_x *= 10
            valor_en_mts_x = System.Math.Round(valor_en_mts_x)
            valor_en_mts_x /= 10
            ' The x offset of -14, twice the aerial one, leaves room for the unit suffix so the
            ' text stays centred on the tick.
            dibujador_en_rejilla_x.DrawString(valor_en_mts_x & letra_de_unidad_de_medida, laletra, Brushes.Black, contador - 14, 10)
            contador = contador + 50
        Loop
        dibujador_en_rejilla_y.DrawImage(bitmap_rejilla_finaly, 0, 0)
        barray.Image = bitmap_rejilla_finaly
        dibujador_en_rejilla_x.DrawImage(bitmap_rejilla_finalx, 0, 0)
        barrax.Image = bitmap_rejilla_finalx
        dibujador_en_rejilla_x.Dispose()
        dibujador_en_rejilla_y.Dispose()
        pincel_rojo.Dispose()
        laletra.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the frequency ruler from respaldofrecuencias, placing a tick every 100 px on an
    ''' exponential scale that starts at frecuencia_izquierda.
    ''' </summary>
    Public Sub actualiza_rejilla_frecuencia()
        Dim imagenbase As Image = bodega.respaldofrecuencias.Image
        Dim bitmapbase As New Bitmap(imagenbase)
        rejilla_frecuencias.Image = bitmapbase
        Dim imagencorta As Image = bodega.barrayrespaldo.Image
        Dim bitmapfinal As Bitmap = rejilla_frecuencias.Image
        Dim bitmapcorto As Bitmap = barray.Image
        Dim dibujador_en_bitmapfinal As Graphics = Graphics.FromImage(bitmapfinal)
        Dim dibujador_en_bitmapcorto As Graphics = Graphics.FromImage(bitmapcorto)
        Dim color_lineas As Color = Color.Black
        Dim pincel_rojo As New Pen(color_lineas, 0)
        Dim laletra As New Font("arial", 10)
        Dim contador As Integer
        Dim valor_en_hz As Double
        ' Ticks start at 50 and stop at respfrecuencia.Width - 50. If the width is under 100, no
        ' tick is drawn.
        For contador = 50 To respfrecuencia.Width - 50 Step 100
            dibujador_en_bitmapfinal.DrawLine(pincel_rojo, contador, 0, contador, 10)
            ' ^ binds tighter than *, so each pixel multiplies the frequency by raiz_n_de_2. For
            ' example, with frecuencia_izquierda 20 and raiz_n_de_2 1.01, pixel 50 reads 20 ×
            ' 1.01^50 ≈ 32.9, which rounds to 33.
            valor_en_hz = frecuencia_izquierda * raiz_n_de_2 ^ contador
            valor_en_hz = System.Math.Round(valor_en_hz)
            dibujador_en_bitmapfinal.DrawString(valor_en_hz, laletra, Brushes.Black, contador - 7, 10)
        Next
        dibujador_en_bitmapfinal.DrawImage(bitmapfinal, 0, 0)
        rejilla_frecuencias.Image = bitmapfinal
        dibujador_en_bitmapfinal.Dispose()
        dibujador_en_bitmapcorto.Dispose()
        pincel_rojo.Dispose()
        laletra.Dispose()
    End Sub

    ''' <summary>
    ''' Maps a horizontal field coordinate to a PictureBox1 pixel column: subtract the left edge,
    ''' then scale by factorzoom × 10. With xizquierdo 5 and factorzoom 2, x = 7.5 gives 50.
    ''' </summary>
    Public Function ordenada(ByVal x As Double)
        x -= xizquierdo
        x *= factorzoom
        x *= 10
        Return x
    End Function

    ''' <summary>
    ''' Maps a vertical field coordinate to a pixel row, flipping the axis so larger y is higher on
    ''' screen. With Height 500, yabajo 0 and factorzoom 1, y = 10 gives row 400.
    ''' </summary>
    Public Function absisa(ByVal y As Double)
        y -= yabajo
        y *= factorzoom
        y *= 10
        y = PictureBox1.Height - y
        Return y
    End Function


    Private Sub SCROLLL()
    End Sub

    ''' <summary>
    ''' Each view's flag is tested separately, so every view whose flag is set reacts to the same
    ''' wheel event. A Delta of 0 does nothing.
    ''' </summary>
    Private Sub supermousewheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        If mouse_campo Then
            ' In the sound-field view, wheel up zooms in; the other views below use the opposite
            ' direction.
            If e.Delta > 0 Then
                zoomin2()
            End If
            If e.Delta < 0 Then
                zoomout2()
            End If
        End If

        If mouse_aereo Then
            If e.Delta < 0 Then
                zoomin_aereo()
            End If
            If e.Delta > 0 Then
                zoomout_aereo()
            End If
        End If

        If mouse_frecuencia Then
            If e.Delta < 0 Then
                zoomin_frecuencia()
            End If
            If e.Delta > 0 Then
                zoomout_frecuencia()
            End If

        End If

        If mouse_rejilla_db Then
            If e.Delta < 0 Then
                zoomin_rejilla_db()
            End If
            If e.Delta > 0 Then
                zoomout_rejilla_db()
            End If
        End If
        ' The installation view zooms through vision, sized by PictureBox8.Height, and is redrawn
        ' at once. The other views rely on their own zoom routines.
        If mouse_instalacion Then
            If e.Delta < 0 Then
                vision.zoomin(PictureBox8.Height)
            End If
            If e.Delta > 0 Then
                vision.zoomout(PictureBox8.Height)
            End If
            dibujar_line_array_INSTALACION()
        End If
    End Sub

    ''' <summary>
    ''' Bound to subs.Click despite the handler's name.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles subs.Click
        desicion_panelvisible("subs")
    End Sub

    '''''''''''''''''''subrutinas de dibujado en DG2 campo sonoro
    Public Sub DIBUJADOR(ByVal generando As Boolean)
        ' Builds a fresh bitmap the size of PictureBox1 and paints the layers in order, so later
        ' layers cover earlier ones. It then replaces the displayed image.
        Dim cancha As New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim dibujador_en_cancha As Graphics = Graphics.FromImage(cancha)
        ' Each helper takes and returns the Graphics so the calls can be chained; generando
        ' decides whether GENERADOR's output goes under everything else.
        dibujador_en_cancha = borrar_campo(dibujador_en_cancha)
        If generando Then
            dibujador_en_cancha = GENERADOR(dibujador_en_cancha)
        End If

        ' Order matters: sub-bass, surfaces, microphones, lines, people, measuring line, optional
        ' grid and line array, each drawn over the last.
        dibujador_en_cancha = bajos.dibujasubbajos(dibujador_en_cancha)
        dibujador_en_cancha = dibuja_superficies(dibujador_en_cancha)
        dibujador_en_cancha = dibujamicrofonos(dibujador_en_cancha)
        dibujador_en_cancha = dibuja_lineas(dibujador_en_cancha)
        dibujador_en_cancha = dibuja_humanos(dibujador_en_cancha)
        dibujador_en_cancha = dibuja_linea_medicion(dibujador_en_cancha)
        If dibujar_rejillas_campo_sonoro Then
            dibujador_en_cancha = dibuja_rejilla_campo_sonoro(dibujador_en_cancha)
        End If
        dibujador_en_cancha = dibujar_line_array(dibujador_en_cancha)

        ' The selection rectangle is drawn only while erasing with the left button held and after
        ' the pointer has moved on both axes, so a drag with zero width or height shows nothing.
        If borrando And boton_izquierdo_apretado Then
            If Not xahora = xapreta Then
                If Not yahora = yapreta Then
                    dibujador_en_cancha = dibuja_cuadradito_seleccion(dibujador_en_cancha)
                End If
            End If
        End If
        dibujador_en_cancha.DrawImage(cancha, 0, 0)
        dibujador_en_cancha.Dispose()
        ' The Graphics is disposed first, then the bitmap is handed over so cambia_imagen can free
        ' the previous frame.
        cambia_imagen(PictureBox1, cancha)
    End Sub

    ''' <summary>
    ''' Stores an independent copy of the current sound-field image in bodega.memoriavisual;
    ''' PictureBox1 must already hold an image.
    ''' </summary>
    Public Sub guardaenmemoriautilitaria()
        Dim laimagenhastaahora As Image = PictureBox1.Image
        Dim elbitmap As New Bitmap(laimagenhastaahora)
        bodega.memoriavisual.Image = elbitmap
    End Sub

    ''' <summary>
    ''' Snaps the spinner to the one-third-octave series listed here. A value one above a band jumps
    ''' to the next band; one below jumps to the previous band.
    ''' </summary>
    Private Sub cajafrecuencia_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cajafrecuencia.ValueChanged
        ' Setting Value re-raises ValueChanged, but the new value is a band value that matches no
        ' case, so the second pass changes nothing. Typed values that are not a band ±1 are left
        ' as entered.
        If cajafrecuencia.Value = 21 Then
            cajafrecuencia.Value = 25
        ElseIf cajafrecuencia.Value = 26 Then
            cajafrecuencia.Value = 31
        ElseIf cajafrecuencia.Value = 32 Then
            cajafrecuencia.Value = 40
        ElseIf cajafrecuencia.Value = 41 Then
            cajafrecuencia.Value = 50
        ElseIf cajafrecuencia.Value = 51 Then
            cajafrecuencia.Value = 63
        ElseIf cajafrecuencia.Value = 64 Then
            cajafrecuencia.Value = 80
        ElseIf cajafrecuencia.Value = 81 Then
            cajafrecuencia.Value = 100
        ElseIf cajafrecuencia.Value = 101 Then
            cajafrecuencia.Value = 125
        ElseIf cajafrecuencia.Value = 126 Then
            cajafrecuencia.Value = 160
        ElseIf cajafrecuencia.Value = 161 Then
            cajafrecuencia.Value = 200
        ElseIf cajafrecuencia.Value = 201 Then
            cajafrecuencia.Value = 250
        ElseIf cajafrecuencia.Value = 251 Then
            cajafrecuencia.Value = 315
        ElseIf cajafrecuencia.Value = 316 Then
            cajafrecuencia.Value = 400
        ElseIf cajafrecuencia.Value = 401 Then
            cajafrecuencia.Value = 500
        ElseIf cajafrecuencia.Value = 501 Then
            cajafrecuencia.Value = 630
        ElseIf cajafrecuencia.Value = 631 Then
            cajafrecuencia.Value = 800
        ElseIf cajafrecuencia.Value = 801 Then
            cajafrecuencia.Value = 1000
        ElseIf cajafrecuencia.Value = 1001 Then
            cajafrecuencia.Value = 1250
        ElseIf cajafrecuencia.Value = 1251 Then
            cajafrecuencia.Value = 1600
        ElseIf cajafrecuencia.Value = 1601 Then
            cajafrecuencia.Value = 2000
        ElseIf cajafrecuencia.Value = 2001 Then
            cajafrecuencia.Value = 2500
        ElseIf cajafrecuencia.Value = 2501 Then
            cajafrecuencia.Value = 3150
        ElseIf cajafrecuencia.Value = 3151 Then
            cajafrecuencia.Value = 4000
        ElseIf cajafrecuencia.Value = 4001 Then
            cajafrecuencia.Value = 5000
        ElseIf cajafrecuencia.Value = 5001 Then
            cajafrecuencia.Value = 6300
        ElseIf cajafrecuencia.Value = 6301 Then
            cajafrecuencia.Value = 8000
        ElseIf cajafrecuencia.Value = 8001 Then
            cajafrecuencia.Value = 10000
        ElseIf cajafrecuencia.Value = 10001 Then
            cajafrecuencia.Value = 12500
        ElseIf cajafrecuencia.Value = 12501 Then
            cajafrecuencia.Value = 16000
        ElseIf cajafrecuencia.Value = 16001 Then
            cajafrecuencia.Value = 20000
        ElseIf cajafrecuencia.Value = 24 Then
            cajafrecuencia.Value = 20
        ElseIf cajafrecuencia.Value = 30 Then
            cajafrecuencia.Value = 25
        ElseIf cajafrecuencia.Value = 39 Then
            cajafrecuencia.Value = 31
        ElseIf cajafrecuencia.Value = 49 Then
            cajafrecuencia.Value = 40
        ElseIf cajafrecuencia.Value = 62 Then
            cajafrecuencia.Value = 50
        ElseIf cajafrecuencia.Value = 79 Then
            cajafrecuencia.Value = 63
        ElseIf cajafrecuencia.Value = 99 Then
            cajafrecuencia.Value = 80
        ElseIf cajafrecuencia.Value = 124 Then
            cajafrecuencia.Value = 100
        ElseIf cajafrecuencia.Value = 159 Then
            cajafrecuencia.Value = 125
        ElseIf cajafrecuencia.Value = 199 Then
            cajafrecuencia.Value = 160
        ElseIf cajafrecuencia.Value = 249 Then
            cajafrecuencia.Value = 200
        ElseIf cajafrecuencia.Value = 314 Then
            cajafrecuencia.Value = 250
        ElseIf cajafrecuencia.Value = 399 Then
            cajafrecuencia.Value = 315
        ElseIf cajafrecuencia.Value = 499 Then
            cajafrecuencia.Value = 400
        ElseIf cajafrecuencia.Value = 629 Then
            cajafrecuencia.Value = 500
        ElseIf cajafrecuencia.Value = 799 Then
            cajafrecuencia.Value = 630
        ElseIf cajafrecuencia.Value = 999 Then
            cajafrecuencia.Value = 800
        ElseIf cajafrecuencia.Value = 1249 Then
            cajafrecuencia.Value = 1000
        ElseIf cajafrecuencia.Value = 1599 Then
            cajafrecuencia.Value = 1250
        ElseIf cajafrecuencia.Value = 1999 Then
            cajafrecuencia.Value = 1600
        ElseIf cajafrecuencia.Value = 2499 Then
            cajafrecuencia.Value = 2000
        ElseIf cajafrecuencia.Value = 3149 Then
            cajafrecuencia.Value = 2500
        ElseIf cajafrecuencia.Value = 3999 Then
            cajafrecuencia.Value = 3150
        ElseIf cajafrecuencia.Value = 4999 Then
            cajafrecuencia.Value = 4000
        ElseIf cajafrecuencia.Value = 6299 Then
            cajafrecuencia.Value = 5000
        ElseIf cajafrecuencia.Value = 7999 Then
            cajafrecuencia.Value = 6300
        ElseIf cajafrecuencia.Value = 9999 Then
            cajafrecuencia.Value = 8000
        ElseIf cajafrecuencia.Value = 12499 Then
            cajafrecuencia.Value = 10000
        ElseIf cajafrecuencia.Value = 15999 Then
            cajafrecuencia.Value = 12500
        ElseIf cajafrecuencia.Value = 19999 Then
            cajafrecuencia.Value = 16000
        End If
    End Sub

    ''' <summary>
    ''' Converts degrees to radians, so 180 returns PI and 90 returns PI/2.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)
        Return angulo * PI / 180
    End Function

    ''' <summary>
    ''' Fills the whole canvas with the sound-field background colour and returns the same Graphics
    ''' so it can start DIBUJADOR's chain.
    ''' </summary>
    Public Function borrar_campo(ByVal campo As Graphics)
        campo.Clear(Colors.colorDeFondoCampoSonoro)
        borrar_campo = campo
    End Function

    ''' <summary>
    ''' Copies the blank installation template before showing it, so that cambia_imagen disposing
    ''' the previous image never touches the template.
    ''' </summary>
    Public Sub borrar_instalacion()
        Dim imagen_borrar As Image = bodega.borrador_instalacion.Image
        Dim bitmap_borrado As New Bitmap(imagen_borrar)
        cambia_imagen(PictureBox8, bitmap_borrado)
    End Sub

    ''' <summary>
    ''' Shows imagen in caja and frees the image it replaces, unless that one is conserva, a
    ''' template the caller still copies from.
    ''' </summary>
    Private Sub cambia_imagen(ByVal caja As PictureBox, ByVal imagen As Image, Optional ByVal conserva As Image = Nothing)
        Dim anterior As Image = caja.Image
        caja.Image = imagen
        ' The new image is assigned before the old one is disposed, so the box never paints a
        ' disposed image.
        If anterior IsNot Nothing AndAlso anterior IsNot conserva Then anterior.Dispose()
    End Sub

    ''' <summary>
    ''' Shows a fresh copy of the blank response template, leaving the template itself untouched.
    ''' </summary>
    Public Sub borrar_respfrecuencia()
        Dim imagen_borrar As Image = bodega.respaldo_resp_frecuencia.Image
        Dim bitmap_borrado As New Bitmap(imagen_borrar)
        respfrecuencia.Image = bitmap_borrado
    End Sub

    ''' <summary>
    ''' Writes the level scale beside the colour bar: eight labels 60 px apart, each 6 below the
    ''' previous one, starting from maximonps.
    ''' </summary>
    Private Sub maneja_valores_versus_colores_tabla_nps()
        Dim image_colores As Image = colores.Image
        If colores_cambiados Then
            image_colores = colores.Image
        Else
            image_colores = colores.Image
        End If
        ' Drawing goes on a copy, which then becomes colores' image.
        Dim bitmap_colores As New Bitmap(image_colores)
        colores.Image = bitmap_colores
        Dim bitmap_final_colores As Bitmap = colores.Image
        Dim dibujador_en_colores As Graphics = Graphics.FromImage(bitmap_final_colores)

        Dim color_lineas As Color = Color.Black
        Dim pincel_rojo As New Pen(color_lineas, 0)
        Dim laletra As New Font("arial", 10)
        Dim laletrachiquita As New Font("arial", 7)
        Dim contador As Integer
        Dim contadornps As Integer
        ' Rows fall at y = 50, 110 … 470. With maximonps 118, the labels read 118, 112 … 76.
        For contador = 1 To 8
            contadornps = (50 + ((contador - 1) * 60))
            dibujador_en_colores.DrawString((maximonps + 6 - (contador * 6)), laletra, Brushes.Black, 0, contadornps - 5)
        Next
        ' This small top label is fixed text and does not follow maximonps.
        dibujador_en_colores.DrawString(">118", laletrachiquita, Brushes.Black, 1, 3)
        dibujador_en_colores.DrawImage(bitmap_final_colores, 0, 0)
        colores.Image = bitmap_final_colores
        dibujador_en_colores.Dispose()
        pincel_rojo.Dispose()
        laletra.Dispose()
        laletrachiquita.Dispose()
    End Sub

    ''' <summary>
    ''' After switching panels, redraws the line array only when line_array.estado is set.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles boton_instalacion.Click
        desicion_panelvisible("boton_instalacion")
        If line_array.estado Then
            dibujar_line_array_INSTALACION()
        End If
    End Sub

    ''' <summary>
    ''' Shows the panel keyed "crosover".
    ''' </summary>
    Private Sub crosover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles crosover.Click
        desicion_panelvisible("crosover")
    End Sub

    Private Sub botonopciones_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles botonopciones.Click
        desicion_panelvisible("botonopciones")
    End Sub

    ''región de zoom

    ''fin región de zoom
End Class
