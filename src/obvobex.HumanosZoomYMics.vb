' Draws the stick-figure humans on the work area, and manages the zoom of the frequency and dB
' axes of the frequency-response display. It also tracks mouse-over flags, microphone checkboxes,
' a small settings file and saving the project text. The zoom routines share octavas,
' frecuencia_izquierda/derecha, rango_dinamico_db, factorzoom_db and nivel_db_abajo. Each one
' recomputes these values, redraws its grid, clears the response with borrar_respfrecuencia and,
' if automaticamente is True, regenerates it with GENERADOR_respuesta. Settings are stored as key,
' value and colon, and sebastian/sebastian2 read them back by finding the key and cutting up to
' the next colon.
Imports System.Drawing.Printing
Imports System.Math
Imports System.IO
Imports System.drawing.drawing2d

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'version

    'unidad de medida

    'booleana para saber si los controles están deshabilitados o habilitados
    'píxeles de cambio de origen

    'Para saber si los colores cambiados o no en la tabla de NPS

    'Casillas para selecccionar microfonos

    'son variable de la función generador respuesta, tiene que ser variables modulares para qu el mouse tambien las pueda regular con el click izquierdo.

    'Variables para actualiza el cursor de frecuencia Instantáneo en la respuesta en frecuencia

    ' estado del mouse

    'estado del botón izquierdo del mouse. TRUE= apretado, FALSE= sin apretar

    'Para borrar con el click izquierdo una parte del proyecto

    'Para atender numéricamente algunas cantidades

#Region "dibuja humanos"
    ''' <summary>
    ''' Draws humano(1) to humano(50), skipping those whose estado is False, and returns the same
    ''' Graphics it received. One pen is shared by all figures, so its colour carries over to the
    ''' next figure whenever none of the erase conditions below set it.
    ''' </summary>
    Public Function dibuja_humanos(ByVal campo As Graphics)
        Dim pen1 As New Pen(colorHumanos, 0)
        For i As Int32 = 1 To 50


            ' In erase mode 2 with the button released, only the figure whose index is
            ' indicedmenor is drawn red; every other figure gets colorHumanos.
            If borrando = True And indicador_borrar = 2 And boton_izquierdo_apretado = False Then
                If i = indicedmenor Then
                    pen1.Color = Color.Red
                Else
                    pen1.Color = colorHumanos
                End If
            End If
            ' While dragging in erase mode, a figure turns red when its corazon lies strictly
            ' inside the box between the press point and the current point. The test needs xahora
            ' > xapreta and yahora < yapreta. Example: press (2,8), now (6,3) selects a heart at
            ' (4,5), but dragging the other way leaves an empty range and nothing turns red.
            If borrando = True And boton_izquierdo_apretado = True And xapreta <> xahora And yapreta <> yahora Then
                If humano(i).corazon.x > xapreta And humano(i).corazon.x < xahora And humano(i).corazon.y < yapreta And humano(i).corazon.y > yahora Then
                    pen1.Color = Color.Red
                Else
                    pen1.Color = colorHumanos
                End If
            End If
            If borrando = True And boton_izquierdo_apretado = True And xapreta <> xahora And yapreta <> yahora Then
                If humano(i).corazon.x > xapreta And humano(i).corazon.x < xahora And humano(i).corazon.y < yapreta And humano(i).corazon.y > yahora Then
                    pen1.Color = Color.Red
                Else
                    pen1.Color = colorHumanos
                End If
            End If


            Dim variableenx As Int32
            Dim variableeny As Int32
            Dim variableenx2 As Int32
            Dim variableeny2 As Int32

            ' Each body part is a segment between two model points. X goes through ordenada, y
            ' goes through absisa, and each result is rounded to whole pixels before drawing.
            If humano(i).estado = True Then
                'PENE

                variableenx = Math.Round(ordenada(humano(i).ubicacion.x))
                variableeny = Math.Round(absisa(humano(i).ubicacion.y))
                variableenx2 = Math.Round(ordenada(humano(i).pene.x))
                variableeny2 = Math.Round(absisa(humano(i).pene.y))

                campo.DrawLine(pen1, variableenx, variableeny, variableenx2, variableeny2)

                'uno de los pies
                variableenx = Math.Round(ordenada(humano(i).pene.x))
                variableeny = Math.Round(absisa(humano(i).pene.y))
                variableenx2 = Math.Round(ordenada(humano(i).pie2.x))
                variableeny2 = Math.Round(absisa(humano(i).pie2.y))

                campo.DrawLine(pen1, variableenx, variableeny, variableenx2, variableeny2)

                'pene cuello
                variableenx = Math.Round(ordenada(humano(i).pene.x))
                variableeny = Math.Round(absisa(humano(i).pene.y))
                ' Both ends use pene.x, so the trunk is always vertical and only the y of cuello
                ' is used.
                variableenx2 = Math.Round(ordenada(humano(i).pene.x))
                variableeny2 = Math.Round(absisa(humano(i).cuello.y))

                campo.DrawLine(pen1, variableenx, variableeny, variableenx2, variableeny2)



                ' la cabeza
                variableenx = Math.Round(ordenada(humano(i).ubicacion_cabeza.x))
                variableeny = Math.Round(absisa(humano(i).ubicacion_cabeza.y))
                ' The head's box runs from ubicacion_cabeza to the point 2*radio_cabeza across in
                ' x and down in y. ubicacion_cabeza is therefore a corner of the head, not its
                ' centre.
                variableenx2 = Math.Round(ordenada(humano(i).ubicacion_cabeza.x + 2 * humano(i).radio_cabeza))
                variableeny2 = Math.Round(absisa(humano(i).ubicacion_cabeza.y - 2 * humano(i).radio_cabeza))

                ' Width and height are differences of mapped pixels, so their sign follows the
                ' direction of the ordenada and absisa mappings.
                Dim elipse2 As New Rectangle
                elipse2.X = variableenx
                elipse2.Y = variableeny
                elipse2.Width = variableenx2 - variableenx
                elipse2.Height = variableeny2 - variableeny

                campo.DrawEllipse(pen1, elipse2)

                'los brazos


                variableenx = Math.Round(ordenada(humano(i).mano1.x))
                ' Both arms are one straight line from mano1 to mano2.
                variableeny = Math.Round(absisa(humano(i).mano1.y))
                variableenx2 = Math.Round(ordenada(humano(i).mano2.x))
                variableeny2 = Math.Round(absisa(humano(i).mano2.y))

                campo.DrawLine(pen1, variableenx, variableeny, variableenx2, variableeny2)

            End If
        Next
        pen1.Dispose()
        ' numerodelineas is converted implicitly to text for the label on the dibuja form.
        dibuja.numerodelineas.Text = numerodelineas
        Return campo

    End Function
#End Region

#Region "diferentes clases de click"

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles acercade.Click
        ' Shows the version text in the credits window before making it visible.
        creditos.Label1.Text = version
        creditos.Visible = True

    End Sub

#End Region

#Region "enter-leave del puntero al campo de trabajo"
    Private Sub PictureBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseEnter
        mouse_campo = True
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.MouseLeave
        mouse_campo = False
    End Sub
#End Region

#Region "enter-leave del puntero a la rejilla de frecuencia"
    Private Sub respfrecuencia_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseEnter
        mouse_frecuencia = True
        ' Takes keyboard focus when the pointer enters, so key input goes to the response view
        ' while the mouse is over it.
        respfrecuencia.Focus()
    End Sub


    Private Sub respfrecuencia_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles respfrecuencia.MouseLeave
        mouse_frecuencia = False

        ' On leave, focus returns to the form and the ten instant-level boxes (indices 1 to 10)
        ' and the frequency readout are blanked.
        Me.Focus()

        For i As Int32 = 1 To 10
            nps_inmediato(i).Text = ""
        Next
        frecinmediata.Text = ""

    End Sub
#End Region

#Region "control de zoom eje de frecuencia"

    ''' <summary>
    ''' Narrows the frequency window around frecuencia_ahora. Whole octave counts drop by one; 1
    ''' becomes 0 and then 0.5, 0.5 becomes one third, and one third stays. Example: 3 gives 2, and
    ''' 1 gives 0.5.
    ''' </summary>
    Public Sub zoomin_frecuencia()
        If octavas >= 1 Then
            octavas = octavas - 1
        End If

        ' Exact equality works because octavas only ever receives these same literals.
        If octavas = 0 Then
            octavas = 0.5
        ElseIf octavas = 0.5 Then
            octavas = 0.3333333333333333
        ElseIf octavas = 0.3333333333333333 Then
            octavas = 0.3333333333333333
        End If

        ' The window is geometric around frecuencia_ahora. Example: 1000 Hz with 2 octaves gives
        ' 500 to 2000 Hz.
        frecuencia_izquierda = frecuencia_ahora / (2 ^ (octavas / 2))
        ' Frequency ratio per pixel. Example: width 400 with 2 octaves gives 2^(1/200) per pixel.
        raiz_n_de_2 = 2 ^ (1 / (respfrecuencia.Width / octavas))
        frecuencia_derecha = frecuencia_ahora * (2 ^ (octavas / 2))
        If frecuencia_izquierda < 20 Then
            frecuencia_izquierda = 20
        End If
        ' When the right edge passes 20198, the left edge is set to 20198 / 2^octavas, so an
        ' octavas-wide window would end at 20198. frecuencia_derecha keeps its computed value.
        If frecuencia_derecha > 20198 Then
            frecuencia_izquierda = 20198 / 2 ^ (octavas)
        End If

        actualiza_rejilla_frecuencia()
        borrar_respfrecuencia()
        If automaticamente = True Then
            GENERADOR_respuesta()
        End If

    End Sub

    ''' <summary>
    ''' Widens the window: whole counts rise by one up to a cap of 10, one third becomes 0.5 and 0.5
    ''' becomes 1. Checking &gt;= 1 first means 0.5 moves only to 1 in one call.
    ''' </summary>
    Public Sub zoomout_frecuencia()
        If octavas >= 1 Then
            octavas = octavas + 1
        End If

        If octavas = 0.3333333333333333 Then
            octavas = 0.5
        ElseIf octavas = 0.5 Then
            octavas = 1
        End If
        If octavas >= 10 Then octavas = 10
        ' When the right edge is exactly 20198, the method returns with octavas already changed,
        ' but without recomputing the edges or redrawing.
        If frecuencia_derecha = 20198 Then Exit Sub
        frecuencia_izquierda = frecuencia_ahora / (2 ^ (octavas / 2))
        raiz_n_de_2 = 2 ^ (1 / (respfrecuencia.Width / octavas))
        frecuencia_derecha = frecuencia_ahora * (2 ^ (octavas / 2))

        If frecuencia_izquierda < 20 Then
            frecuencia_izquierda = 20
        End If
        If frecuencia_derecha > 20198 Then
            frecuencia_izquierda = 20198 / 2 ^ (octavas)
        End If

        actualiza_rejilla_frecuencia()
        borrar_respfrecuencia()
        If automaticamente = True Then
            GENERADOR_respuesta()
        End If
    End Sub


#End Region

#Region "control de zoom eje de nivel"

    ''' <summary>
    ''' Shrinks the visible dB span by 10, to no less than 13 dB, centred on nivel_ahora_db.
    ''' </summary>
    Public Sub zoomin_rejilla_db()
        rango_dinamico_db = rango_dinamico_db - 10
        If rango_dinamico_db < 13 Then
            rango_dinamico_db = 13
        End If

        ' dB per pixel for a 193-pixel scale. Example: a 40 dB span gives about 0.207.
        factorzoom_db = rango_dinamico_db / 193
        nivel_db_abajo = nivel_ahora_db - rango_dinamico_db / 2
        If nivel_db_abajo < 0 Then nivel_db_abajo = 0
        ' A window that would pass 193 is shifted down instead. Example: centre 180 and span 40
        ' gives a bottom of 160 and a top of 200, so the bottom becomes 153. nivel_db_arriba is
        ' not recomputed after the shift.
        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
        If nivel_db_arriba > 193 Then
            nivel_db_abajo = 193 - rango_dinamico_db
        End If

        actualiza_rejilla_db()
        borrar_respfrecuencia()
        If automaticamente = True Then
            GENERADOR_respuesta()
        End If

    End Sub

    ''' <summary>
    ''' Grows the span by 10, up to the full 193 dB, then recentres with the same clamps as the
    ''' zoom-in.
    ''' </summary>
    Public Sub zoomout_rejilla_db()
        rango_dinamico_db = rango_dinamico_db + 10
        If rango_dinamico_db > 193 Then
            rango_dinamico_db = 193
        End If

        factorzoom_db = rango_dinamico_db / 193

        nivel_db_abajo = nivel_ahora_db - rango_dinamico_db / 2
        If nivel_db_abajo < 0 Then nivel_db_abajo = 0

        nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
        If nivel_db_arriba > 193 Then
            nivel_db_abajo = 193 - rango_dinamico_db
        End If

        actualiza_rejilla_db()
        borrar_respfrecuencia()
        If automaticamente = True Then
            GENERADOR_respuesta()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the dB ruler from a clean copy of bodega.respaldo_db, so earlier labels never pile
    ''' up. It then draws a tick and a rounded level every 20 pixels.
    ''' </summary>
    Public Sub actualiza_rejilla_db()

        Dim imagen_db As Image = bodega.respaldo_db.Image
        Dim bmp_db As New Bitmap(imagen_db)
        cambia_imagen(rejilla_db, bmp_db, imagen_db)

        Dim bmp As Bitmap

        bmp = CType(rejilla_db.Image, Bitmap)

        Dim pntGrafico As Graphics = Graphics.FromImage(bmp)

        Dim clrColor As Color = Color.Black
        Dim pntNegro As New Pen(clrColor, 0)

        Dim dblNivel As Double
        Dim impresion As New Font("arial", 10)

        For i As Int32 = 20 To respfrecuencia.Height - 10 Step 20
            pntGrafico.DrawLine(pntNegro, 40, i, 50, i)
            ' Level at row i counts up from the bottom edge. Example: height 193, factor 0.207 and
            ' bottom 153 give row 20 as 173*0.207+153, which rounds to 189.
            dblNivel = (respfrecuencia.Height - i) * factorzoom_db + nivel_db_abajo
            dblNivel = Math.Round(dblNivel)
            ' y is offset by 7 so the 10-point text sits centred on its tick.
            pntGrafico.DrawString(CStr(dblNivel), impresion, Brushes.Black, 15, i - 7)
        Next i

        pntGrafico.DrawImage(bmp, 0, 0)
        rejilla_db.Image = bmp
        pntGrafico.Dispose()
        pntNegro.Dispose()
        impresion.Dispose()
    End Sub

    Private Sub rejilla_db_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rejilla_db.MouseEnter
        mouse_rejilla_db = True
    End Sub

    Private Sub rejilla_db_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rejilla_db.MouseLeave
        mouse_rejilla_db = False
    End Sub

    Private Sub rejilla_db_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles rejilla_db.MouseMove
        ' Maps the pointer row to a dB value with the same 193-pixel scale. This sets the centre
        ' that the next dB zoom uses.
        nivel_ahora_db = (193 - e.Y) * factorzoom_db + nivel_db_abajo
    End Sub

#End Region

    Private Sub Button112_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        borrar_respfrecuencia()
        GENERADOR_respuesta()
    End Sub
#Region "cambios de estados de los microfonos"
    ''' <summary>
    ''' One handler for all ten checkboxes. It finds which one fired by comparing sender with
    ''' check_mic(1..10), and cualmic stays 0 if none matches. The chosen mic's estado is copied
    ''' from the checkbox before the response is recomputed.
    ''' </summary>
    Private Sub check_mic1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles check_mic10.CheckedChanged, check_mic9.CheckedChanged, check_mic8.CheckedChanged, check_mic7.CheckedChanged, check_mic6.CheckedChanged, check_mic5.CheckedChanged, check_mic4.CheckedChanged, check_mic1.CheckedChanged, check_mic2.CheckedChanged, check_mic3.CheckedChanged

        'esta función le envía a la función variación_respuesta la señal de que los microfonos han     cambiado
        Dim cualmic As Int32

        For i As Int32 = 1 To 10
            If sender.Equals(check_mic(i)) Then
                cualmic = i
            End If
        Next i

        If check_mic(cualmic).Checked = False Then
            mic(cualmic).estado = False
        Else
            mic(cualmic).estado = True
        End If

        variacion_respuesta_frecuencia()
    End Sub
#End Region

#Region " selección del smoothing"

    Private Sub elijesmoothing_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles elijesmoothing.SelectedIndexChanged
        ' borra el anterior grafico y despliega en respuesta en frecuencia el que se escogió.

        If OBVOBEX_ESTA_ENCENDIDO Then
            ' Redraws only while OBVOBEX_ESTA_ENCENDIDO is True; index changes while it is False do
            ' nothing here.
            borrar_respfrecuencia()
            GENERADOR_respuesta()
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Clears the drawn response before regenerating it, so the old curve does not stay under the
    ''' new one.
    ''' </summary>
    Private Sub actualiza_resp_frecuencia_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles actualiza_resp_frecuencia.Click
        borrar_respfrecuencia()
        GENERADOR_respuesta()
    End Sub

#Region "Botones"

    ''' <summary>
    ''' Toggles colores_cambiados, then repaints the NPS table colours before updating the values
    ''' that depend on them.
    ''' </summary>
    Private Sub colores_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles colores.Click
        If colores_cambiados = True Then
            colores_cambiados = False
        Else
            colores_cambiados = True
        End If
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()
    End Sub


#End Region

#Region "obtiene coordenadas donde se aprieta el mouse en la respuesta en frecuencia"

    Private Sub respfrecuencia_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseDown

        ' Stores the press pixel together with the left frequency and bottom level at that moment.
        ' Later code can then measure movement against the axis origin at press time.
        memoria_frecuencia_x = e.X
        comparacion_frecuencia_x = frecuencia_izquierda

        memoria_frecuencia_y = e.Y
        comparacion_frecuencia_y = nivel_db_abajo

    End Sub
#End Region

    ''' <summary>
    ''' Rebuilds proyecto and compares it with the copy taken first. The save prompt appears if the
    ''' project was never saved and isn't empty, or if it changed and isn't empty. mensaje_acusete
    ''' records which case opened the dialog.
    ''' </summary>
    Private Sub cuidado_con_los_cambios()
        Dim proyecto_anterior As String = proyecto
        guarda_variable_proyecto()


        If proyecto_guardado = False And proyecto_vacio_para_comparacion <> proyecto Then

            mensaje_acusete = "proyecto_guardado = False"
            desea_guardar.ShowDialog()
            Exit Sub
        End If
        'si ya se habia guardado el proyecto no se manda a llamar esa locadita ventana que te lo pregunta.
        ' lo mismo pasa si no tiene nada en la variable para comparar, significa que está vacío el proyecto
        If proyecto_anterior = proyecto Then
            Exit Sub
        End If
        If proyecto_anterior <> proyecto And proyecto_vacio_para_comparacion <> proyecto Then

            mensaje_acusete = "el proyecto ha cambiado"
            desea_guardar.ShowDialog()
        Else
            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Rewrites the settings file from scratch in key-value-colon form. Example: idioma "ingles"
    ''' and unidad 1 give "idiomaingles:unidad_de_medida1:", which sebastian can parse.
    ''' </summary>
    Public Sub guardar_settings()
        If My.Computer.FileSystem.FileExists("C:/Zalvaria_audio/settings3") = True Then
            My.Computer.FileSystem.DeleteFile("C:/Zalvaria_audio/settings3")
        End If

        If My.Computer.FileSystem.DirectoryExists("C:/Zalvaria_audio") = False Then
            My.Computer.FileSystem.CreateDirectory("C:/Zalvaria_audio")
        End If

        Dim file As System.IO.FileStream
        file = System.IO.File.Create("C:\Zalvaria_audio/settings3")
        ' The file is created and closed at once, so the StreamWriter below opens an existing
        ' empty file.
        file.Close()

        Dim vamos_a_escribir_settings As New StreamWriter("C:/Zalvaria_audio/settings3")
        vamos_a_escribir_settings.Write("idioma" & idioma & ":")
        vamos_a_escribir_settings.Write("unidad_de_medida" & CStr(unidad_de_medida) & ":")
        vamos_a_escribir_settings.Close()

    End Sub

    ''' <summary>
    ''' Returns silently if the folder or file is missing. Otherwise it reads the whole file once
    ''' and applies language and units.
    ''' </summary>
    Public Sub revision_de_settings()

        If My.Computer.FileSystem.DirectoryExists("C:/Zalvaria_audio") = False Then
            Exit Sub
        End If

        If My.Computer.FileSystem.FileExists("C:/Zalvaria_audio/settings3") = False Then
            Exit Sub
        End If

        Dim vamos_a_revisar_settings As New StreamReader("C:/Zalvaria_audio/settings3")
        Dim configuraciones As String
        Dim configuraciones_cadena As String

        configuraciones = vamos_a_revisar_settings.ReadToEnd
        vamos_a_revisar_settings.Close()

        'revisa si hay idioma
        If brasafen_string("idioma", configuraciones) <> "error" Then
            configuraciones_cadena = brasafen_string("idioma", configuraciones)

            ' Any stored language other than "ingles" falls back to español.
            If configuraciones_cadena = "ingles" Then
                cambio_de_idioma("ingles")
            Else
                cambio_de_idioma("español")
            End If

        End If
        'revisa si hay unidad de medida
        If sebastian("unidad_de_medida", configuraciones).Equals("error") = False Then
            ' controles_deshabilitados is set True before CheckBox19 is changed, and this method
            ' never sets it back.
            controles_deshabilitados = True
            ' A stored value of 1 means metric and unchecks CheckBox19; any other value selects
            ' imperial.
            If sebastian("unidad_de_medida", configuraciones) = 1 Then
                cambio_de_unidad_de_medida("metros")
                CheckBox19.Checked = False
            Else
                cambio_de_unidad_de_medida("imperial")
                CheckBox19.Checked = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Checks for unsaved changes first, which may show a modal prompt, then shows the open dialog.
    ''' This method reads no file itself; it resets controles_deshabilitados once the dialog closes.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        controles_deshabilitados = True
        cuidado_con_los_cambios()

        OpenFileDialog2.Filter = "G.P.A. File (*.gpae)|*.gpae"
        OpenFileDialog2.FilterIndex = 2
        OpenFileDialog2.Title = "G.P.A. Zalvaria"
        OpenFileDialog2.RestoreDirectory = True
        OpenFileDialog2.FileName = ""

        OpenFileDialog2.ShowDialog()
        controles_deshabilitados = False

    End Sub

    ''' <summary>
    ''' Returns the text between the first occurrence of palabra and the next colon. "True" and
    ''' "False" become Booleans; anything else goes through Val with commas turned into dots, so
    ''' "3,5" gives 3.5 and non-numeric text gives 0. palabra must be present, or IndexOf gets a
    ''' start of -1 and throws.
    ''' </summary>
    Private Function sebastian2(ByVal palabra As String, ByVal texto As String)
        'busca la palabra

        Dim posicionpalabra As Int32
        Dim posicioninicialcadena As Int32
        Dim longitudcadena As Int32
        Dim cadena_arreglo_string As String


        longitudcadena = palabra.Length

        posicionpalabra = texto.IndexOf(palabra, 0)


        posicioninicialcadena = texto.IndexOf(":", posicionpalabra)
        cadena_arreglo_string = texto.Substring(posicionpalabra + longitudcadena, posicioninicialcadena - posicionpalabra - longitudcadena)


        'si es un valor lógico este return se arregla primero
        If cadena_arreglo_string = "True" Then
            Return True
        End If
        If cadena_arreglo_string = "False" Then
            Return False
        End If

        Return Val(Microsoft.VisualBasic.Replace(cadena_arreglo_string, ",", ".", 1, -1))

    End Function

    ''' <summary>
    ''' Same parsing as sebastian2, but returns the string "error" when palabra is absent. Example:
    ''' "unidad_de_medida" in "idiomaingles:unidad_de_medida1:" starts at 13, the colon is at 30,
    ''' and Substring(29, 1) is "1".
    ''' </summary>
    Private Function sebastian(ByVal palabra As String, ByVal texto As String)
        'busca la palabra

        Dim posicionpalabra As Int32
        Dim posicioninicialcadena As Int32
        Dim longitudcadena As Int32
        Dim cadena_arreglo_string As String


        longitudcadena = palabra.Length

        posicionpalabra = texto.IndexOf(palabra, 0)
        If posicionpalabra = -1 Then
            Return ("error")
        End If


        posicioninicialcadena = texto.IndexOf(":", posicionpalabra)
        cadena_arreglo_string = texto.Substring(posicionpalabra + longitudcadena, posicioninicialcadena - posicionpalabra - longitudcadena)


        'si es un valor lógico este return se arregla primero
        If cadena_arreglo_string = "True" Then
            Return True
        End If
        If cadena_arreglo_string = "False" Then
            Return False
        End If

        Return Val(Microsoft.VisualBasic.Replace(cadena_arreglo_string, ",", ".", 1, -1))

    End Function

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Dim proyecto_anterior As String = proyecto
        ' Regenerates proyecto so the text written is current.
        guarda_variable_proyecto()

        ' Before the first save, the user picks a path and the FileOk handler does the writing.
        ' After that, the existing file is deleted and rewritten directly.
        If Me.proyecto_guardado = False Then

            SaveFileDialog1.Filter = "G.P.A. Zalvaria |*.gpae"
            SaveFileDialog1.Title = "G.P.A. Zalvaria"
            SaveFileDialog1.FileName = ""
            SaveFileDialog1.RestoreDirectory = True
            SaveFileDialog1.ShowDialog()
            Exit Sub
        Else
            If My.Computer.FileSystem.FileExists(ruta_proyecto_guardado) Then
                My.Computer.FileSystem.DeleteFile(ruta_proyecto_guardado)
            End If


            Dim Manejologg As New StreamWriter(ruta_proyecto_guardado)
            Manejologg.Write(Me.proyecto)
            Manejologg.Close()
            Manejologg.Dispose()
        End If
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Writes through the stream the dialog opened, then records the path and sets
        ' proyecto_guardado. Later saves and change checks then skip the dialog. Close flushes the
        ' text.
        Dim Manejologg As New StreamWriter(SaveFileDialog1.OpenFile())
        Manejologg.Write(Me.proyecto)
        Me.Text = version & " - " & SaveFileDialog1.FileName
        Me.ruta_proyecto_guardado = SaveFileDialog1.FileName
        Me.proyecto_guardado = True
        Manejologg.Close()
        Manejologg.Dispose()
    End Sub

End Class
