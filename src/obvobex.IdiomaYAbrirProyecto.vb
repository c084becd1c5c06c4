' Switches the form's visible captions between English and Spanish, and rebuilds the whole project
' state from the text of a saved project file. The loader reads a version number and hands the
' text to a version-specific reader. The reader shown here first resets every speaker, sub, mic,
' drawn line, human and floor surface to a default. It then finds keyword markers in the text,
' decodes fixed-width flag strings and keyed values into the model objects, and copies those
' values into the form controls. Finally it records the file path and redraws the installation
' view; the reset must come first because the parser only applies values that differ from the
' defaults.
Imports System.Media
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Math
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets the shared idioma field and rewrites each control caption in one language; the two
    ''' branches set the same controls, only in a slightly different order.
    ''' </summary>
    Sub cambio_de_idioma(ByVal idioma_escogido As String)
        ' Only the exact lowercase string "ingles" selects English; any other value, including an
        ' empty string, falls through to Spanish.
        If idioma_escogido = "ingles" Then
            idioma = "ingles"
            boton_instalacion.Text = "Installation"
            Me.lineas.Text = "Draw"
            botonopciones.Text = "Options"
            Button6.Text = "Project"
            boton_microfonos.Text = "Mics"
            botongenerar.Text = "Generate"
            Label25.Text = "Frequency (Hz)"
            Label14.Text = "Bandwidth"
            Label29.Text = "---- Instantaneous ----"
            Label30.Text = "------ Memory ------"
            Label16.Text = "Frequency:"
            actualiza_resp_frecuencia.Text = "Frequency response refresh"
            Label13.Text = "Smoothing:"
            Label1.Text = "Mics"
            Label106.Text = "Options"
            check_automaticamente.Text = "Automatic frequency response refresh"
            Label103.Text = "Better"
            Label105.Text = "Resolution"
            Label102.Text = "Better"
            Label104.Text = "Speed"
            Label101.Text = "Accuracy/Speed (Sound field)"
            CheckBox1.Text = "Sound field grid"
            CheckBox2.Text = "Frequency response grid"
            rayos.Text = "Draw Ray line"
            inviertecolores.Text = "Sound field back color"
            CheckBox19.Text = "Imperial mode (feets instead of meters)"
            Label112.Text = "Model:"
            Label78.Text = "Array coordinates:"
            Label76.Text = "Box count :"
            Label61.Text = "Model"
            Label58.Text = "Angle"
            Label20.Text = "Location :"
            Label22.Text = "Box count :"
            Label23.Text = "Bumper angle :"
            autoangulamiento.Text = "Auto - Splay"
            TabPage1.Text = "Location"
            TabPage2.Text = "Processing"
            Label39.Text = "Angle"
            Label34.Text = "Model"
            Label109.Text = "Master section Speakers:"
            Label55.Text = "Installation"
            Label54.Text = "Installation"
            Label51.Text = "System total weight"
            Label52.Text = "Box count :"
            Label45.Text = "Line array height"
            Label86.Text = "X - Frequency :"
            Label89.Text = "Filter type"
            orden1.Text = "1st order"
            orden2.Text = "2nd order"
            orden3.Text = "3rd order"
            orden4.Text = "4th order"
            dibujoactivado.Text = "Draw line"
            borrar_ultima.Text = "Delete last"
            borrar.Text = "Erase"
            borrar_todo.Text = "Delete all lines"
            Button2.Text = "Delete all humans"
            Label97.Text = "Add line by coordinates:"
            ingresalinea.Text = "Line from (x1,y1) to (x2,y2)"
            dibujahumano.Text = "Draw human"
            medirdistancia.Text = "Measure distance"
            dibujasuperficie.Text = "Draw audience"
            Label92.Text = "Draw audience by coordinates:"
            Button3.Text = "Audience line from (x1,y1) to (x2,y2)"
            Button4.Text = "Delete all audience lines"
            Label5.Text = "Notepad:"
            Label82.Text = "G.P.A. Elipsis project"
            Button31.Text = "Open"
            Button29.Text = "Save"
            guardarcomo.Text = "Save as"
            acercade.Text = "About"
            jAirAttenuation.Text = "Air attenuation"
            Label353.Text = "Temperature (Fahrenheit) :"
            Label355.Text = "Temperature (Celcius) :"
            Label354.Text = "Humidity (%) :"
        Else
            ' The fallback branch stores "español" in idioma whatever text was passed in, so
            ' idioma only ever holds one of the two language names.
            idioma = "español"
            boton_instalacion.Text = "Instalación"
            Me.lineas.Text = "Dibujar"
            botonopciones.Text = "Opciones"
            Button6.Text = "Proyecto"
            boton_microfonos.Text = "Micrófonos"
            Label1.Text = "Micrófonos"
            botongenerar.Text = "Generar"
            Label25.Text = "Frecuencia (Hz)"
            Label14.Text = "Ancho de banda"
            Label29.Text = "---- Instantaneo ----"
            Label30.Text = "------ Memoria ------"
            Label16.Text = "Frecuencia:"
            actualiza_resp_frecuencia.Text = "Actualiza Respuesta Frecuencia"
            Label13.Text = "Alisamiento:"
            Label106.Text = "Opciones"
            check_automaticamente.Text = "Actualiza Respuesta de Frecuencia automáticamente"
            Label103.Text = "Mejor"
            Label105.Text = "Resolución"
            Label102.Text = "Mejor"
            Label104.Text = "Velocidad"
            Label101.Text = "Precisión/Rapidez (Campo Sonoro)"
            CheckBox1.Text = "Dibujar grilla de Campo Sonoro"
            CheckBox2.Text = "Dibujar grilla de Respuesta de Frecuencia"
            rayos.Text = "Dibujar rayos line array"
            inviertecolores.Text = "Invertir colores de fondo"
            CheckBox19.Text = "Modo imperial (Se usan pies en vez de metros)"
            Label112.Text = "Modelo:"
            Label78.Text = "Coordenadas del array:"
            Label76.Text = "Número de cajas:"
            Label61.Text = "Modelo"
            Label58.Text = "Angulo"
            Label20.Text = "Ubicación :"
            Label22.Text = "Nº de cajas :"
            Label23.Text = "Rotación total :"
            autoangulamiento.Text = "Auto - Angulamiento"
            TabPage1.Text = "Ubicación"
            TabPage2.Text = "Procesamiento"
            Label39.Text = "Angulo"
            Label34.Text = "Modelo"
            Label109.Text = "Sección master bafles:"
            Label55.Text = "Instalación"
            Label54.Text = "Instalación"
            Label51.Text = "Peso total del sistema"
            Label52.Text = "Número de cajas"
            Label45.Text = "Alto del arreglo"
            Label86.Text = "Frecuencia de Corte:"
            Label89.Text = "Tipo de filtro"
            orden1.Text = "1er orden"
            orden2.Text = "2do orden"
            orden3.Text = "3er orden"
            orden4.Text = "4to orden"
            dibujoactivado.Text = "Dibuja linea"
            borrar_ultima.Text = "Borrar última"
            borrar.Text = "Borrar"
            borrar_todo.Text = "Borrar todas las lineas"
            Button2.Text = "Borrar todos los humanos"
            Label97.Text = "Ingresar linea por coordenadas:"
            ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
            dibujahumano.Text = "Dibuja  humano"
            medirdistancia.Text = "Medir distancia"
            dibujasuperficie.Text = "Dibuja superficie"
            Label92.Text = "Ingresar superficie por coordenadas:"
            Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
            Button4.Text = "Eliminar todas las superficies"
            Label5.Text = "Bloc de notas:"
            Label82.Text = "Proyecto G.P.A. Elipsis"
            Button31.Text = "Abrir"
            Button29.Text = "Guardar"
            guardarcomo.Text = "Guardar cómo"
            acercade.Text = "Créditos"
            jAirAttenuation.Text = "Atenuacion del aire"
            Label353.Text = "Temperatura (Fahrenheit) :"
            Label355.Text = "Temperatura (Celcius) :"
            Label354.Text = "Humedad (%) :"
        End If
    End Sub

    ''' <summary>
    ''' Chooses the project reader from the version text that brasafen_string finds under the
    ''' "versionactualdegpa" key.
    ''' </summary>
    Sub abre_archivo_proyecto(ByVal texto As String, ByVal ruta As String)
        Dim version_de_obvobex As String
        version_de_obvobex = brasafen_string("versionactualdegpa", texto)
        ' Val reads only the leading numeric part, so "2.1" gives 2.1 and goes to the _126 reader.
        ' Text that does not start with a number gives 0 and goes to the _125 reader.
        If Val(version_de_obvobex) >= 2.0# Then
            abre_archivo_proyecto_126(texto, ruta)
        Else
            abre_archivo_proyecto_125(texto, ruta)
        End If
    End Sub

    ''' <summary>
    ''' Decodes a project text whose flags are stored as runs of single characters right after their
    ''' keyword, and whose numbers are stored under keys ending in an index, such as
    ''' "gainspeaker3_".
    ''' </summary>
    Sub abre_archivo_proyecto_123(ByVal texto As String, ByVal ruta As String)
        ' Stays True while the model and the controls are overwritten from the file, and is
        ' cleared once the control values have been loaded.
        controles_deshabilitados = True
        Dim i As Integer
        Dim inicio As Integer = 7
        Dim lugar, despues As Integer
        Dim texto_reducido As String

        Dim extraedor As Integer
        ' extraedor is never changed, so every IndexOf below searches from the start of the text
        ' and takes the first occurrence of each keyword.
        lugar = 0
        extraedor = 0
        ' apagamos la rpta de F
        line_array.estado = False
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' A mute value of 1 goes with the muteoff image; the parser below only ever lowers it
            ' to 0, and the control update then shows muteon.
            line_array.speaker(i).mute = 1
            mutes(i).Image = My.Forms.bodega.muteoff.Image
            ' Polarity 0 goes with the faseok image; PI later selects faseinv.
            line_array.speaker(i).polaridad = 0 ' aplicamos la polaridad de los speakers
            fases(i).Image = My.Forms.bodega.faseok.Image
            line_array.speaker(i).estado = False
        Next
        For i = 1 To Me.numeromaximodesubbajos
            subbajo(i).mute = 1
            mutes_bajos(i).Image = My.Forms.bodega.muteoff.Image
            subbajo(i).polaridad = 0 ' aplicamos la polaridad de los speakers
            fases_bajos(i).Image = My.Forms.bodega.faseok.Image
            subbajo(i).estado = False
            ' Every sub starts as the LAB-218 model with its data assigned. Near the end the model
            ' text is replaced by the name stored in the file.
            modelo_sub(i).Text = "LAB-218"
            asigna_sub_bajo(lab218a, i)
            estados_bajos(i).Checked = False
        Next
        For i = 1 To 10
            mic(i).estado = False
            check_mic(i).Checked = False
        Next
        ' Clears all 1000 line slots rather than only the drawn count, so slots beyond the loaded
        ' count cannot keep stale lines.
        For i = 1 To 1000
            linea(i).estado = False
        Next
        For i = 1 To 50
            humano(i).estado = False
        Next
        numero_de_humanos = 0
        For i = 1 To 5
            piso(i).estado = False
        Next
        numerodelineas = 0
        numerodesuperficies = 0
        colores_cambiados = False
        blocdenotas.Text = ""
        'borro todo estado previo, y actualizo los paneles visibles al modo guardar
        desicion_panelvisible("guardar")
        'comienzo a revivir 
        ' existe array
        lugar = texto.IndexOf("existe_un_array", extraedor)
        ' "existe_un_array" is 15 characters long, so the single character right after the keyword
        ' is the flag. For example, "existe_un_array1" turns the array on.
        texto_reducido = texto.Substring(lugar + 15, 1)
        If texto_reducido = "1" Then
            line_array.estado = True
        Else
            line_array.estado = False
        End If
        ' los muteos de los altavoces
        lugar = texto.IndexOf("mute_array", extraedor)
        ' Reads one character per speaker slot after the 10-character keyword. For example, with 4
        ' slots, "mute_array1011" sets only speaker 2's mute to 0. The keyword must be followed by
        ' at least that many characters, or Substring throws.
        texto_reducido = texto.Substring(lugar + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If texto_reducido.Substring(i - 1, 1) = "0" Then
                line_array.speaker(i).mute = 0
            End If
        Next
        ' mics
        lugar = texto.IndexOf("mic_estado", extraedor)
        ' One character for each of the 10 mics; "1" enables the mic and ticks its checkbox, and
        ' any other character leaves it off.
        texto_reducido = texto.Substring(lugar + 10, 10)
        For i = 1 To 10
            If texto_reducido.Substring(i - 1, 1) = "1" Then
                mic(i).estado = True
                check_mic(i).Checked = True
            End If
        Next
        ' los muteos de los sub
        lugar = texto.IndexOf("mute_sub", extraedor)
        ' Same layout as the array mutes, with an 8-character keyword and one character per sub
        ' slot.
        texto_reducido = texto.Substring(lugar + 8, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            If texto_reducido.Substring(i - 1, 1) = "0" Then
                subbajo(i).mute = 0
            End If
        Next
        ' las polaridades del array
        lugar = texto.IndexOf("fase_array", extraedor)
        texto_reducido = texto.Substring(lugar + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each digit is multiplied by PI, so "1" gives PI (inverted) and "0" gives 0. Any
            ' other digit gives a value that the PI check below does not match, so the faseok
            ' image stays.
            line_array.speaker(i).polaridad = PI * Val(texto_reducido.Substring(i - 1, 1))
        Next
        ' las polaridades de los subs
        lugar = texto.IndexOf("fase_sub", extraedor)
        texto_reducido = texto.Substring(lugar + 8, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            subbajo(i).polaridad = PI * Val(texto_reducido.Substring(i - 1, 1))
        Next
        ' el estado de los altavoces
        lugar = texto.IndexOf("estado_array", extraedor)
        ' A "1" marks the speaker slot as in use; any other character leaves the False set during
        ' the reset.
        texto_reducido = texto.Substring(lugar + 12, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If texto_reducido.Substring(i - 1, 1) = "1" Then
                line_array.speaker(i).estado = True
            End If
        Next
        ' el estado de continuacion de los subs
        lugar = texto.IndexOf("estado_sub", extraedor)
        texto_reducido = texto.Substring(lugar + 10, Me.numeromaximodesubbajos)
        For i = 1 To Me.numeromaximodesubbajos
            If texto_reducido.Substring(i - 1, 1) = "1" Then
                subbajo(i).estado = True
            End If
        Next
        ' coordenadas del line array y bumper angle
        lugar = texto.IndexOf("numerodealtavoces_array", extraedor)
        despues = texto.IndexOf(":", lugar)
        ' Takes the text between the end of the 23-character keyword and the next colon. For
        ' example, "numerodealtavoces_array8:" gives 8.
        texto_reducido = texto.Substring(lugar + 23, despues - lugar - 23)
        line_array.numero_de_speakers = CInt(Val(texto_reducido))
        lugar = texto.IndexOf("rotaciontotal_array", extraedor)
        despues = texto.IndexOf(":", lugar)
        ' Same keyword-to-colon pattern with a 19-character keyword; the rotation may be
        ' fractional because it is not converted with CInt.
        texto_reducido = texto.Substring(lugar + 19, despues - lugar - 19)
        line_array.rotacion = Val(texto_reducido)
        ' The array's position is stored under speaker 1's coordinate keys.
        line_array.ubicacion.X = sebastian("xspeaker" + 1.ToString + "_", texto)
        line_array.ubicacion.Y = sebastian("yspeaker" + 1.ToString + "_", texto)
        'los angulos relativos de cada altavoz
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            line_array.speaker(i).imagen.rotacion_propia = sebastian("rotacionspeakermostrable" + i.ToString + "_", texto)
            line_array.speaker(i).gain = sebastian("gainspeaker" + i.ToString + "_", texto)
            line_array.speaker(i).delay = sebastian("delayspeaker" + i.ToString + "_", texto)
            ' Each speaker reads the same master gain and delay keys, so all speakers share one
            ' master value.
            line_array.speaker(i).gain_master = sebastian("gain_master_array", texto)
            line_array.speaker(i).delay_master = sebastian("delay_master_array", texto)

        Next
        ' Points are recomputed only after every speaker's rotation has been loaded, and before
        ' the array coordinates are refreshed from them.
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        ' recupera las ubicaciones de los subs
        For i = 1 To Me.numeromaximodesubbajos ' extrae y asigna las coordenadas de mis bafles
            Me.subbajo(i).imagen.ubicacion.X = sebastian("ubicacionsubx" + i.ToString + "_", texto)
            Me.subbajo(i).imagen.ubicacion.Y = sebastian("ubicacionsuby" + i.ToString + "_", texto)
            Me.subbajo(i).imagen.rotacion = sebastian("rotacionsub" + i.ToString, texto)
            Me.subbajo(i).gain = sebastian("gainsub" + i.ToString, texto)
            Me.subbajo(i).delay = sebastian("delaysub" + i.ToString, texto)
            Me.subbajo(i).gain_master = sebastian("gain_master_sub", texto)
            Me.subbajo(i).delay_master = sebastian("delay_master_sub", texto)
        Next
        ' las ubicaciones de los mics
        For i = 1 To 10
            mic(i).x = sebastian("ubicacionmicx" + i.ToString + "_", texto)
            mic(i).y = sebastian("ubicacionmicy" + i.ToString + "_", texto)
            ' The mic coordinates are copied into their numeric controls as well as into the mic
            ' objects.
            mxx(i).Value = mic(i).x
            myy(i).Value = mic(i).y
        Next
        'recupera la frecuencia del crossover
        cajafrecuencia.Value = sebastian("frecuencia", texto)
        lugar = texto.IndexOf("colores", extraedor)
        texto_reducido = texto.Substring(lugar + 7, 1)
        ' A "1" right after the 7-character "colores" keyword marks custom colours. The colour
        ' table is painted and its values are then synchronised with those colours.
        If texto_reducido.Substring(0, 1) = "1" Then
            colores_cambiados = True
        End If
        pinta_colores_tabla_nps()
        ' recupera el ancho de banda
        maneja_valores_versus_colores_tabla_nps()
        lugar = texto.IndexOf("ancho_de_banda", 0)
        despues = texto.IndexOf(":", lugar)
        ' The bandwidth is copied as raw text up to the next colon, without numeric conversion.
        texto_reducido = texto.Substring(lugar + "ancho_de_banda".Length, despues - lugar - "ancho_de_banda".Length)
        anchobanda.Text = texto_reducido
        ' recupera el bloc de notas
        lugar = texto.IndexOf("blocdenotas", 0)
        despues = texto.IndexOf("blocdenotasfin")
        ' The notepad text is whatever lies between the start keyword and the first
        ' "blocdenotasfin" marker, so it may contain colons. It stops early if the text itself
        ' contains that marker.
        texto_reducido = texto.Substring(lugar + "blocdenotas".Length, despues - lugar - "blocdenotas".Length)
        blocdenotas.Text = texto_reducido
        ' recupera las lineas dibujadas
        ' recupera el numero de lineas
        numerodelineas = sebastian("numero_de_lineas", texto)
        For i = 1 To numerodelineas
            linea(i).x1 = sebastian("lineasx1_" + i.ToString + "_", texto)
            linea(i).y1 = sebastian("lineasy1_" + i.ToString + "_", texto)
            linea(i).x2 = sebastian("lineasx2_" + i.ToString + "_", texto)
            linea(i).y2 = sebastian("lineasy2_" + i.ToString + "_", texto)
            linea(i).estado = sebastian("lineaestado" + i.ToString, texto)
        Next
        ' recupera los humanos
        For i = 1 To 50
            humano(i).x = sebastian("humanosx" + i.ToString + "_", texto)
            humano(i).y = sebastian("humanosy" + i.ToString + "_", texto)
            humano(i).estado = sebastian("humanosestado" + i.ToString, texto)
        Next
        numero_de_humanos = sebastian("numero_de_humanos", texto)
        'recupera las superficies del piso
        For i = 1 To 5
            piso(i).p1.x = sebastian("ubicacionpisox1_" + i.ToString + "_", texto)
            piso(i).p1.y = sebastian("ubicacionpisoy1_" + i.ToString + "_", texto)
            piso(i).p2.x = sebastian("ubicacionpisox2_" + i.ToString + "_", texto)
            piso(i).p2.y = sebastian("ubicacionpisoy2_" + i.ToString + "_", texto)
            piso(i).estado = sebastian("estadopiso" + i.ToString, texto)
        Next
        numerodesuperficies = sebastian("numerodesuperficies", texto)
        ' Only the first floor surface's actualizar_valores is called, after all five surfaces
        ' have been filled.
        piso(1).actualizar_valores()
        maneja_valores_versus_colores_tabla_nps()
        'actualiza todos los puntos de los humanos.
        For i = 1 To 50
            humano(i).configura_puntos()
        Next
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            speaker(i).actualizarp()
        Next
        For i = 1 To Me.numeromaximodesubbajos
            subbajo(i).actualizarp()
        Next
        variacion_respuesta_frecuencia()

        ' actualiza las coordenadas de cada speaker
        For i = 1 To arrayelipsis.numerodealtavoces
            coordenadax(i).Text = Me.speaker(i).x
            coordenaday(i).Text = Me.speaker(i).y
        Next

        ' opciones avanzadas del line array
        For i = 1 To line_array.numero_maximo_de_speakers
            ' Images are only switched to the muted or inverted look, because the reset already
            ' showed the unmuted and normal-phase images.
            If line_array.speaker(i).mute = 0 Then
                mutes(i).Image = My.Forms.bodega.muteon.Image
            End If
            If line_array.speaker(i).polaridad = PI Then
                fases(i).Image = My.Forms.bodega.faseinv.Image
            End If
            rotaciones(i).Text = line_array.speaker(i).imagen.rotacion_propia
            ganancia(i).Value = line_array.speaker(i).gain
            delay(i).Value = line_array.speaker(i).delay
        Next
        xsuperior.Value = line_array.ubicacion.X
        ysuperior.Value = line_array.ubicacion.Y
        numerodeclusters.Value = line_array.numero_de_speakers
        rotaciontotal.Value = line_array.rotacion
        ' The master controls take speaker 1's values, which every speaker received from the same
        ' key.
        gain_master.Value = line_array.speaker(1).gain_master
        delay_master.Value = line_array.speaker(1).delay_master
        'opciones avanzadas del sub bajo
        For i = 1 To Me.numeromaximodesubbajos
            coordenadax_bajos(i).Value = subbajo(i).imagen.ubicacion.X
            coordenaday_bajos(i).Value = subbajo(i).imagen.ubicacion.Y
            If subbajo(i).mute = 0 Then
                mutes_bajos(i).Image = My.Forms.bodega.muteon.Image
            End If
            If subbajo(i).polaridad = PI Then
                fases_bajos(i).Image = My.Forms.bodega.faseinv.Image
            End If
            gains_bajos(i).Value = subbajo(i).gain
            delay_bajos(i).Value = subbajo(i).delay
            rotaciones_bajos(i).Value = subbajo(i).imagen.rotacion
            estados_bajos(i).Checked = subbajo(i).estado
        Next
        ' As with the array, every sub read the same master keys, so sub 1 stands for all of them.
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master
        ' The model names below are assigned after the flag is cleared.
        controles_deshabilitados = False

        elije_modelo_de_array.Text = brasafen_string("tipo_de_array", texto)
        For i = 1 To Me.numeromaximodesubbajos
            modelo_sub(i).Text = brasafen_string("modelo_subbajo" + i.ToString + "_", texto)
            ' brasafen_string yields "error" when it has no model for this sub, and the sub's text
            ' then falls back to BS-218.
            If modelo_sub(i).Text = "error" Then
                modelo_sub(i).Text = "BS-218"
            End If
        Next

        ' Marks the project as saved at this path; the window title becomes the version followed
        ' by the path.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version + " - " + ruta

        ' Zoom grows with the speaker count and never drops below 1. For example, 8 speakers give
        ' 8 / 5.3 ≈ 1.51, while 4 give 0.75, which is raised to 1.
        zoom_actual_instalacion = arrayelipsis.numerodealtavoces / 5.3
        If zoom_actual_instalacion < 1 Then
            zoom_actual_instalacion = 1
        End If
        factorzoom_instalacion = zoom_actual_instalacion
        ' The horizontal offset is 20 units per speaker beyond 6, with a floor of 100. For
        ' example, 8 speakers give 140, while 4 give 60, which is raised to 100.
        superx_instalacion = 100 + (arrayelipsis.numerodealtavoces - 6) * 20
        If superx_instalacion < 100 Then
            superx_instalacion = 100
        End If
        ' Redraws the installation view and its grid using the zoom and offset just set.
        actualizaydibuja_instalacion()
        actualizarejillas_instalacion()
    End Sub

End Class
