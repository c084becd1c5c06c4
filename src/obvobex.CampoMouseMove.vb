Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove

        Dim A, B, C, D, t As Double '(Ax+By+c=0 es la forma de una recta)
        Dim d2 As Double ' distancia lapiz-recta
        Dim i As Integer ' acumulador
        Dim distanciamenor As Double
        Dim p As New punto ' punto cualquiera final
        Dim p_ As New punto


        If System.Windows.Forms.Control.MouseButtons = System.Windows.Forms.MouseButtons.Left Then

            ' Movimiento con el mouse apretado. El movimiento del mouse puede estar asociado a 
            ' tres posibilidades:
            '
            ' 1 El usuario está dibujando. En este caso debo suponer una línea entre el punto
            '   original y el punto final de la zona de dibujo (rectángulo azul)
            '
            ' 2 El usuario está en modo selección, lo cual quiere decir que está haciendo 
            '   un MARCO en algún lugar del plano. Todo lo que haya dentro del marco será seleccionado
            '
            ' 3 El usuario está en modo mover el plano con respecto al campo de dibujo. El 
            '   campo de dibujo es el picturebox1. Entonces debe moverse el picturebox1 manteniendo
            '   las distancias entre los objetos del plano constantes.

            Me.boton_izquierdo_apretado = True

            If Me.dibujando = True Then
                ' el usuario está dibujando una RECTA

                p.x = e.X / 10 ' coordenadas expresadas en metros
                ' Pixel to metre: 10 px per metre at zoom 1, with y flipped because pixel rows
                ' grow downward. Example: Height 300, e.Y 100, zoom 2, yabajo 5 gives
                ' (300−100)/10/2 + 5 = 15.
                p.y = (Me.PictureBox1.Height - e.Y) / 10
                p.x = (p.x / Me.factorzoom) + Me.xizquierdo
                p.y = (p.y / Me.factorzoom) + Me.yabajo
                Me.xahora = p.x
                Me.yahora = p.y

                ' The value is shown in the chosen unit with two decimals, and a comma separator
                ' is forced to a dot so the box reads the same under any locale.
                Me.xinmediato.Text = Replace(CStr(Math.Round(p.x / Me.unidad_de_medida * 100) / 100), ",", ".")
                Me.yinmediato.Text = Replace(CStr(Math.Round(p.y / Me.unidad_de_medida * 100) / 100), ",", ".")

            ElseIf Me.dibujando_superficie Then
                ' El usuario está dibujando un RECTANGULO

                p.x = e.X / 10 ' coordenadas expresadas en metros
                p.y = (Me.PictureBox1.Height - e.Y) / 10
                p.x = (p.x / Me.factorzoom) + Me.xizquierdo
                p.y = (p.y / Me.factorzoom) + Me.yabajo
                Me.xahora = p.x
                Me.yahora = p.y

                Me.xinmediato.Text = Replace(CStr(Math.Round(p.x / Me.unidad_de_medida * 100) / 100), ",", ".")
                Me.yinmediato.Text = Replace(CStr(Math.Round(p.y / Me.unidad_de_medida * 100) / 100), ",", ".")

            ElseIf Me.midiendo Then
                ' El usuario está midiendo

                p.x = e.X / 10 ' coordenadas expresadas en metros
                p.y = (Me.PictureBox1.Height - e.Y) / 10
                p.x = (p.x / Me.factorzoom) + Me.xizquierdo
                p.y = (p.y / Me.factorzoom) + Me.yabajo
                Me.xahora = p.x
                Me.yahora = p.y

                Me.xinmediato.Text = Replace(CStr(Math.Round(p.x / Me.unidad_de_medida * 100) / 100), ",", ".")
                Me.yinmediato.Text = Replace(CStr(Math.Round(p.y / Me.unidad_de_medida * 100) / 100), ",", ".")

            Else
                If Me.borrando = False Then

                    ' El usuario no está dibujando ni borrando, solo mueve el mapa por
                    ' eso el cursor es "la mano"
                    Me.PictureBox1.Cursor = Cursors.Hand

                    p.x = e.X / 10 ' coordenadas expresadas en metros
                    p.y = (Me.PictureBox1.Height - e.Y) / 10
                    ' Measured against the view origin saved in xizquierdo__ and yabajo__, not the
                    ' live one, so each move sets the view from one fixed base instead of adding
                    ' to the last move.
                    p.x = (p.x / Me.factorzoom) + Me.xizquierdo__
                    p.y = (p.y / Me.factorzoom) + Me.yabajo__
                    p.x = p.x - Me.xinicio
                    p.y = p.y - Me.yinicio

                    ' The view keeps its width and height. Only its origin moves by the drag
                    ' offset.
                    Me.xizquierdo = Me.xizquierdo__ - p.x
                    Me.xderecho = Me.xizquierdo + ancho
                    Me.yabajo = Me.yabajo__ - p.y
                    Me.yarriba = Me.yabajo + alto
                    ' Clamps keep ancho and alto unchanged. The max checks run after the min
                    ' checks, so if the view is wider than the limits the right or top edge wins.
                    If Me.xizquierdo < Me.xminimo Then Me.xizquierdo = Me.xminimo : Me.xderecho = Me.xizquierdo + Me.ancho
                    If Me.xderecho > Me.xmaximo Then Me.xderecho = Me.xmaximo : Me.xizquierdo = Me.xderecho - Me.ancho
                    If Me.yabajo < Me.yminimo Then Me.yabajo = Me.yminimo : Me.yarriba = Me.yabajo + Me.alto
                    If Me.yarriba > Me.ymaximo Then Me.yarriba = Me.ymaximo : Me.yabajo = Me.yarriba - Me.alto

                    ' Redraw the plan before the grids so the grids match the new origin.
                    Call Me.DIBUJADOR(False)
                    Call actualizarejillas()

                End If

            End If
        Else

            ' movimiento sin el botón izquierdo apretado
            Me.PictureBox1.Cursor = Cursors.Cross

            p.x = e.X / 10 ' coordenadas expresadas en metros
            p.y = (Me.PictureBox1.Height - e.Y) / 10
            p.x = (p.x / Me.factorzoom) + Me.xizquierdo
            p.y = (p.y / Me.factorzoom) + Me.yabajo
            Me.xahora = p.x
            Me.yahora = p.y

            Me.xinmediato.Text = Replace(CStr(Math.Round(p.x / Me.unidad_de_medida * 100) / 100), ",", ".")
            Me.yinmediato.Text = Replace(CStr(Math.Round(p.y / Me.unidad_de_medida * 100) / 100), ",", ".")


        End If


        ' Start value in metres. Anything farther than 1000 is never picked, and if nothing is
        ' nearer, indicedmenor and indicador_borrar keep the values from the previous move.
        distanciamenor = 1000

        ' ###################################################################################################################
        '      Calculo de objeto más cercano para borrar
        ' ###################################################################################################################

        ' Si borro "puedo" tocar una recta, un humano o una superficie entonces del que "perteneceo"
        ' esté más cercano es el que se borrará.

        Dim x_cursor, y_cursor As Double '  posición del cursor cuando mueve el mouse para borrar
        Dim x1, x2, y1, y2 As Double



        If Me.borrando = True Then

            ' en este caso sólo calculo la distancia del cursor con cada uno de los elementos del plano
            ' y al final dejo marcado el indicador_borrar con la categoría y el indicedmenor con el indice
            ' de la más pequeña

            p.x = e.X / 10 ' coordenadas expresadas en metros
            p.y = (Me.PictureBox1.Height - e.Y) / 10
            p.x = (p.x / Me.factorzoom) + Me.xizquierdo
            p.y = (p.y / Me.factorzoom) + Me.yabajo
            Me.xahora = p.x
            Me.yahora = p.y

            Me.xinmediato.Text = Replace(CStr(Math.Round(p.x / Me.unidad_de_medida * 100) / 100), ",", ".")
            Me.yinmediato.Text = Replace(CStr(Math.Round(p.y / Me.unidad_de_medida * 100) / 100), ",", ".")
            x_cursor = Me.xahora
            y_cursor = Me.yahora

            ' Fixed bounds: index 0 is skipped and linea must hold at least 1001 entries, whatever
            ' is in use.
            For i = 1 To 1000
                If Me.linea(i).estado = True Then
                    x1 = Me.linea(i).x1
                    x2 = Me.linea(i).x2
                    y1 = Me.linea(i).y1
                    y2 = Me.linea(i).y2
                    ' Slope-intercept form y = A·x + B. When x2 = x1 the Double division gives
                    ' Infinity or NaN without throwing, so the vertical-line check below replaces
                    ' d2 for that case.
                    A = (y2 - y1) / (x2 - x1)
                    B = y2 - A * x2
                    D = A * x_cursor - y_cursor + B
                    C = Math.Sqrt(A * A + 1)
                    ' Distance from the cursor to the line through both ends, |A·x − y + B| /
                    ' √(A² + 1). Example: a line from (0,0) to (2,2) gives A = 1 and B = 0, and a
                    ' cursor at (2,0) gives d2 = 2/√2 ≈ 1.41.
                    d2 = Math.Abs(D) / C
                    If x2 = x1 Then
                        ' RECTA VERTICAL
                        d2 = Math.Abs(x_cursor - x1)
                    End If
                    ' Where the cursor falls beyond an end, the distance is to that end.
                    t = ((x_cursor - x1) * (x2 - x1) + (y_cursor - y1) * (y2 - y1)) / ((x2 - x1) ^ 2 + (y2 - y1) ^ 2)
                    If t < 0 Then d2 = Math.Sqrt((x_cursor - x1) ^ 2 + (y_cursor - y1) ^ 2)
                    If t > 1 Then d2 = Math.Sqrt((x_cursor - x2) ^ 2 + (y_cursor - y2) ^ 2)
                    ' debe reemplazar el valor y el indicador en el objeto elegido

                    Me.linea(i).distancia = d2
                    ' Strict < means a tie keeps the earlier candidate. Lines are scanned before
                    ' surfaces and persons, so on equal distance a line wins.
                    If d2 < distanciamenor Then
                        distanciamenor = d2
                        indicedmenor = i
                        ' Category code read by the erase step: 1 is a line, 3 is a surface, 2 is
                        ' a person.
                        indicador_borrar = 1
                    End If
                End If
            Next i

            ' verificamos el más cercano en el ARREGLO de SUPERFICIES
            For i = 1 To Me.numero_maximo_de_superficies
                If Me.piso(i).estado = True Then
                    x1 = Me.piso(i).p1.x
                    x2 = Me.piso(i).p2.x
                    y1 = Me.piso(i).p1.y
                    y2 = Me.piso(i).p2.y
                    A = (y2 - y1) / (x2 - x1)
                    B = y2 - A * x2
                    D = A * x_cursor - y_cursor + B
                    C = Math.Sqrt(A * A + 1)
                    d2 = Math.Abs(D) / C

                    If x2 = x1 Then
                        ' RECTA VERTICAL
                        d2 = Math.Abs(x_cursor - x1)
                    End If
                    t = ((x_cursor - x1) * (x2 - x1) + (y_cursor - y1) * (y2 - y1)) / ((x2 - x1) ^ 2 + (y2 - y1) ^ 2)
                    If t < 0 Then d2 = Math.Sqrt((x_cursor - x1) ^ 2 + (y_cursor - y1) ^ 2)
                    If t > 1 Then d2 = Math.Sqrt((x_cursor - x2) ^ 2 + (y_cursor - y2) ^ 2)

                    ' debe reemplazar el valor y el indicador en el objeto elegido

                    Me.piso(i).distancia = d2

                    If d2 < distanciamenor Then
                        distanciamenor = d2
                        indicedmenor = i
                        indicador_borrar = 3
                    End If

                End If
            Next i

            ' Persons are measured point to point from their corazon, so the array must hold at
            ' least 51 entries.
            For i = 1 To 50
                If Me.humano(i).estado = True Then
                    x1 = Me.humano(i).corazon.x
                    y1 = Me.humano(i).corazon.y
                    d2 = Math.Sqrt((x1 - x_cursor) ^ 2 + (y1 - y_cursor) ^ 2)


                    Me.humano(i).distancia = d2

                    If d2 < distanciamenor Then
                        distanciamenor = d2
                        indicedmenor = i
                        indicador_borrar = 2
                    End If

                End If
            Next i


        End If


        ' These modes need a redraw on every move so the rubber band or erase highlight follows
        ' the cursor. Panning has already redrawn above.
        If Me.dibujando = True Or Me.borrando = True Or _
            Me.dibujando_superficie = True Or Me.midiendo = True Then

            DIBUJADOR(False)

        End If

        '=========================================================================================
        '   Coloca el foco en el picturebox1 para poder captar las entradas del teclado
        '=========================================================================================

        Me.PictureBox1.Focus()
    End Sub
    Public Function dibuja_cuadradito_seleccion(ByVal campo As Graphics)
        Dim color1 As Color
        Dim x, y, pbjx, pbjy As Integer
        Dim aPoint(2) As Point

        color1 = System.Drawing.Color.White

        x = ordenada(xapreta)
        y = ordenada(xahora)
        pbjx = absisa(yapreta)
        pbjy = absisa(yahora)

        ' Four separate lines instead of DrawRectangle, so the frame draws whichever way the drag
        ' went. DrawRectangle needs a positive width and height.
        campo.DrawLine(lapiz_cuadradito_seleccion, x, pbjx, x, pbjy)
        campo.DrawLine(lapiz_cuadradito_seleccion, x, pbjx, y, pbjx)
        campo.DrawLine(lapiz_cuadradito_seleccion, y, pbjx, y, pbjy)
        campo.DrawLine(lapiz_cuadradito_seleccion, x, pbjy, y, pbjy)

        ' Returns the same Graphics it was given. The function has no declared type, so the caller
        ' gets it as Object.
        Return campo

    End Function
    Private Sub dibujargrilla()
        Dim flag1 As Bitmap
        Dim i, j As Integer
        ' flag1 is the image the PictureBox already shows, so the grid is painted onto it
        ' directly. It must be at least 500 × 300 or SetPixel throws.
        flag1 = PictureBox1.Image

        ' One grid line every 10 px, which is one metre at zoom 1.
        For j = 0 To 499 Step 10
            For i = 0 To 299
                flag1.SetPixel(j, i, Color.Silver)
            Next
        Next
        For i = 0 To 299 Step 10
            For j = 0 To 499
                flag1.SetPixel(j, i, Color.Silver)
            Next
        Next
        PictureBox1.Image = flag1
    End Sub
    Private Sub botoncrearcaja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        crearcaja.Visible = True
    End Sub
End Class
