' Loads a saved project from its text form back into the form. The text holds keyword-tagged
' values: some are fixed-width digit runs read right after their key, others run from the key to
' the next colon. abre_archivo_proyecto_125 first resets every speaker, sub, mic, line, person and
' surface to a blank state. It then reads values through brasafen_string, sebastian and direct
' IndexOf/Substring calls, recomputes geometry and copies the results into the controls. Several
' fields are read twice, and the later read wins, so the order of the steps matters.
Imports System.Drawing.Drawing2D
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region " variables y caracteristicas en el loader"


#End Region

#Region "para Abrir proyectos"
    ''' <summary>
    ''' Returns the text between the end of palabra and the next colon after it, or "error" when
    ''' palabra is absent. The literal strings "True" and "False" come back as Booleans, and
    ''' anything else comes back as the raw string. For texto "tipo_de_arrayXYZ:", A=0, C=13, B=16,
    ''' so Substring(13, 3) gives "XYZ". A colon must follow the key somewhere.
    ''' </summary>
    Private Function brasafen_string(ByVal palabra As String, ByVal texto As String)
        Dim A, B, C As Integer
        C = palabra.Length
        A = texto.IndexOf(palabra, 0)
        If A = -1 Then
            Return "error"
        End If
        B = texto.IndexOf(":", A)
        Dim numero As String
        numero = texto.Substring(A + C, B - A - C)
        If numero = "True" Then
            Return True
        ElseIf numero = "False" Then
            Return False
        Else
            Return numero
        End If
    End Function

    ''' <summary>
    ''' Rebuilds the whole project from texto and records ruta as the saved path.
    ''' controles_deshabilitados is True while controls are filled and is cleared only briefly
    ''' around the ComboSubPropio assignment and again at the end.
    ''' </summary>
    Public Sub abre_archivo_proyecto_125(ByVal texto As String, ByVal ruta As String)
        controles_deshabilitados = True
        Dim B, C, A As Integer
        Dim Numero As String
        Dim DesdeAqui As Integer = 7
        B = 0
        A = 0
        Dim i As Integer
        line_array.estado = False
        ' The reset gives every speaker mute 1, polarity 0 and the "off/ok" images. The later
        ' loops only flip these to muted or inverted, so they depend on this baseline.
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            line_array.speaker(i).mute = 1
            mutes(i).Image = bodega.muteoff.Image
            line_array.speaker(i).polaridad = 0
            fases(i).Image = bodega.faseok.Image
            line_array.speaker(i).estado = False
        Next
        ' Each sub is reset to the LAB-218 model before loading; the model names saved in the
        ' project are applied near the end.
        For i = 1 To numeromaximodesubbajos
            subbajo(i).mute = 1
            mutes_bajos(i).Image = bodega.muteoff.Image
            subbajo(i).polaridad = 0
            fases_bajos(i).Image = bodega.faseok.Image
            subbajo(i).estado = False
            modelo_sub(i).Text = "LAB-218"
            asigna_sub_bajo(lab218a, i)
            estados_bajos(i).Checked = False
        Next
        For i = 1 To 10
            mic(i).estado = False
            check_mic(i).Checked = False
        Next

        ' Only the first numerodelineas entries are reloaded later, so all 1000 slots must be
        ' cleared here.
        For i = 1 To 1000
            linea(i).estado = False
        Next
        For i = 1 To 50
            humano(i).estado = False
        Next
        numero_de_humanos = 0
        For i = 1 To numero_maximo_de_superficies
            piso(i).estado = False
        Next
        numerodelineas = 0
        numerodesuperficies = 0
        colores_cambiados = False
        blocdenotas.Text = ""
        desicion_panelvisible("guardar")

        B = texto.IndexOf("existe_un_array", A)
        Numero = texto.Substring(B + 15, 1)
        If Numero = "1" Then
            line_array.estado = True
        Else
            line_array.estado = False
        End If

        B = texto.IndexOf("mute_array", A)
        ' A run of one digit per possible speaker follows the key, and a "0" unmutes that speaker.
        ' For "mute_array0110", speakers 1 and 4 get mute 0 while 2 and 3 keep the reset value 1.
        Numero = texto.Substring(B + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If Numero.Substring(i - 1, 1) = "0" Then line_array.speaker(i).mute = 0
        Next
        B = texto.IndexOf("mic_estado", A)
        ' Ten digits follow the key, one per microphone; "1" turns on both the mic and its
        ' checkbox.
        Numero = texto.Substring(B + 10, 10)
        For i = 1 To 10
            If Numero.Substring(i - 1, 1) = "1" Then
                mic(i).estado = True : check_mic(i).Checked = True
            End If
        Next
        B = texto.IndexOf("mute_sub", A)
        Numero = texto.Substring(B + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If Numero.Substring(i - 1, 1) = "0" Then subbajo(i).mute = 0
        Next
        B = texto.IndexOf("fase_array", A)
        Numero = texto.Substring(B + 10, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each digit is multiplied by PI, so "1" gives PI (inverted) and "0" gives 0. Only a
            ' value exactly equal to PI shows the inverted image later.
            line_array.speaker(i).polaridad = PI * Val(Numero.Substring(i - 1, 1))
        Next
        B = texto.IndexOf("fase_sub", A)
        Numero = texto.Substring(B + 8, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            subbajo(i).polaridad = PI * Val(Numero.Substring(i - 1, 1))
        Next
        B = texto.IndexOf("estado_array", A)
        Numero = texto.Substring(B + 12, arrayelipsis.numeromaximodealtavoces)
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            If Numero.Substring(i - 1, 1) = "1" Then
                line_array.speaker(i).estado = True
            End If
        Next
        B = texto.IndexOf("estado_sub", A)
        Numero = texto.Substring(B + 10, numeromaximodesubbajos)
        For i = 1 To numeromaximodesubbajos
            If Numero.Substring(i - 1, 1) = "1" Then
                subbajo(i).estado = True
            End If
        Next


        ' The count runs from the end of the 23-letter key to the next colon. The sebastian read
        ' of line_array_numero_de_speakers below replaces it.
        B = texto.IndexOf("numerodealtavoces_array", A)
        C = texto.IndexOf(":", B)
        Numero = texto.Substring(B + 23, C - B - 23)
        line_array.numero_de_speakers = Val(Numero)

        B = texto.IndexOf("rotaciontotal_array", A)
        C = texto.IndexOf(":", B)
        ' Same colon-delimited form with a 19-letter key; line_array_rotacion, read near the end,
        ' replaces this value.
        Numero = texto.Substring(B + 19, C - B - 19)
        line_array.rotacion = Val(Numero)

        line_array.estado = sebastian("line_array_estado", texto)
        line_array.ubicacion.X = sebastian("line_array_ubicacion_x", texto)
        line_array.ubicacion.Y = sebastian("line_array_ubicacion_y", texto)
        line_array.numero_de_speakers = sebastian("line_array_numero_de_speakers", texto)
        For i = 1 To line_array.numero_maximo_de_speakers
            ' This rotation is read again under line_array_speaker_rotacion_propia further down,
            ' and that later value is the one kept.
            line_array.speaker(i).imagen.rotacion_propia = sebastian("rotacionspeakermostrable" & i & "_", texto)

            ' Per-speaker keys are optional. Where sebastian yields "error", gain, delay and the
            ' masters default to 0 and mute defaults to 1 (not muted).
            If Not sebastian("line_array.speaker(" & i & ").gain", texto).Equals("error") Then
                line_array.speaker(i).gain = sebastian("line_array.speaker(" & i & ").gain", texto)
            Else
                line_array.speaker(i).gain = 0
            End If
            If Not sebastian("line_array.speaker(" & i & ").delay", texto).Equals("error") Then
                line_array.speaker(i).delay = sebastian("line_array.speaker(" & i & ").delay", texto)
            Else
                line_array.speaker(i).delay = 0
            End If
            If Not sebastian("line_array.speaker(" & i & ").gain_master", texto).Equals("error") Then
                line_array.speaker(i).gain_master = sebastian("line_array.speaker(" & i & ").gain_master", texto)
            Else
                line_array.speaker(i).gain_master = 0
            End If
            If Not sebastian("line_array.speaker(" & i & ").delay_master", texto).Equals("error") Then
                line_array.speaker(i).delay_master = sebastian("line_array.speaker(" & i & ").delay_master", texto)
            Else
                line_array.speaker(i).delay_master = 0
            End If
            If Not sebastian("line_array.speaker(" & i & ").mute", texto).Equals("error") Then
                line_array.speaker(i).mute = sebastian("line_array.speaker(" & i & ").mute", texto)
            Else
                line_array.speaker(i).mute = 1
            End If
        Next

        ' Points are recomputed only after position, count and rotations are loaded, because they
        ' derive from them.
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()

        For i = 1 To numeromaximodesubbajos
            subbajo(i).imagen.ubicacion.X = sebastian("ubicacionsubx" & i & "_", texto)
            subbajo(i).imagen.ubicacion.Y = sebastian("ubicacionsuby" & i & "_", texto)
            subbajo(i).imagen.rotacion = sebastian("rotacionsub" & i, texto)
            subbajo(i).gain = sebastian("gainsub" & i, texto)
            subbajo(i).delay = sebastian("delaysub" & i, texto)
            ' Every sub reads the same master gain and delay keys, so all subs share one master
            ' value.
            subbajo(i).gain_master = sebastian("gain_master_sub", texto)
            subbajo(i).delay_master = sebastian("delay_master_sub", texto)
            subbajo(i).imagen.actualizar_puntos()
        Next

        For i = 1 To 10
            mic(i).x = sebastian("ubicacionmicx" & i & "_", texto)
            mic(i).y = sebastian("ubicacionmicy" & i & "_", texto)
            ' Mic positions are kept in internal units, and the controls show them divided by
            ' unidad_de_medida; with x=300 and a unit of 100 the control shows 3.
            mxx(i).Value = mic(i).x / unidad_de_medida
            myy(i).Value = mic(i).y / unidad_de_medida
        Next
        cajafrecuencia.Value = sebastian("frecuencia", texto)

        B = texto.IndexOf("colores", A)
        ' A single "1" after the 7-letter key marks custom colours, and the colour table is then
        ' repainted from it.
        Numero = texto.Substring(B + 7, 1)
        If Numero.Substring(0, 1) = "1" Then
            colores_cambiados = True
        End If

        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps() 'esto esta funcionando muy bien

        'aqui se recarga el estudio del desfase
        B = texto.IndexOf("ancho_de_banda", 0)
        C = texto.IndexOf(":", B)
        ' The bandwidth text is copied as is into anchobanda, up to the colon after the key.
        Numero = texto.Substring(B + "ancho_de_banda".Length, C - B - "ancho_de_banda".Length)
        anchobanda.Text = Numero

        B = texto.IndexOf("blocdenotas", 0)
        ' Notes are bounded by an explicit end marker instead of a colon, so the notes may contain
        ' colons. Because "blocdenotasfin" starts with "blocdenotas", the opening key must appear
        ' first in the text.
        C = texto.IndexOf("blocdenotasfin")
        Numero = texto.Substring(B + "blocdenotas".Length, C - B - "blocdenotas".Length)
        blocdenotas.Text = Numero

        'aqui se recargan las lineas de medicion
        numerodelineas = sebastian("numero_de_lineas", texto)
        ' Only the saved number of measuring lines is read; the rest stay disabled from the reset.
        For i = 1 To numerodelineas
            linea(i).x1 = sebastian("lineasx1_" & i & "_", texto)
            linea(i).y1 = sebastian("lineasy1_" & i & "_", texto)
            linea(i).x2 = sebastian("lineasx2_" & i & "_", texto)
            linea(i).y2 = sebastian("lineasy2_" & i & "_", texto)
            linea(i).estado = sebastian("lineaestado" & i, texto)
        Next

        'aqui se hacen los humanos
        For i = 1 To 50
            ' All 50 people are read regardless of numero_de_humanos, which is loaded separately
            ' afterwards.
            humano(i).x = sebastian("humanosx" & i & "_", texto)
            humano(i).y = sebastian("humanosy" & i & "_", texto)
            humano(i).estado = sebastian("humanosestado" & i, texto)
        Next

        numero_de_humanos = sebastian("numero_de_humanos", texto)

        For i = 1 To numero_maximo_de_superficies
            ' Surface keys are optional; a missing coordinate becomes 0 and a missing state leaves
            ' the surface disabled.
            If Not sebastian("ubicacionpisox1_" & i & "_", texto).Equals("error") Then
                piso(i).p1.x = sebastian("ubicacionpisox1_" & i & "_", texto)
            Else
                piso(i).p1.x = 0
            End If
            If Not sebastian("ubicacionpisoy1_" & i & "_", texto).Equals("error") Then
                piso(i).p1.y = sebastian("ubicacionpisoy1_" & i & "_", texto)
            Else
                piso(i).p1.y = 0
            End If
            If Not sebastian("ubicacionpisox2_" & i & "_", texto).Equals("error") Then
                piso(i).p2.x = sebastian("ubicacionpisox2_" & i & "_", texto)
            Else
                piso(i).p2.x = 0
            End If
            If Not sebastian("ubicacionpisoy2_" & i & "_", texto).Equals("error") Then
                piso(i).p2.y = sebastian("ubicacionpisoy2_" & i & "_", texto)
            Else
                piso(i).p2.y = 0
            End If
            If Not sebastian("estadopiso" & i, texto).Equals("error") Then
                piso(i).estado = sebastian("estadopiso" & i, texto)
            Else
                piso(i).estado = False
            End If

        Next
        If Not sebastian("numerodesuperficies", texto).Equals("error") Then
            numerodesuperficies = sebastian("numerodesuperficies", texto)
        Else
            numerodesuperficies = 0
        End If

        ' Derived surface values are refreshed for every slot, including disabled ones, after all
        ' coordinates are set.
        For i = 1 To numero_maximo_de_superficies
            piso(i).actualizar_valores()
        Next

        maneja_valores_versus_colores_tabla_nps() 'esto esta funcionando muy bien

        For i = 1 To 50
            humano(i).configura_puntos()
        Next
        For i = 1 To numeromaximodesubbajos
            subbajo(i).actualizarp()
        Next
        variacion_respuesta_frecuencia()

        For i = 1 To line_array.numero_maximo_de_speakers
            ' Controls are only switched to the muted or inverted images here; the reset already
            ' put the default images in place.
            If line_array.speaker(i).mute = 0 Then mutes(i).Image = bodega.muteon.Image
            If line_array.speaker(i).polaridad = PI Then fases(i).Image = bodega.faseinv.Image
            rotaciones(i).Text = line_array.speaker(i).imagen.rotacion_propia
            ganancia(i).Value = line_array.speaker(i).gain
            delay(i).Value = line_array.speaker(i).delay
        Next
        xsuperior.Value = line_array.ubicacion.X / unidad_de_medida
        ysuperior.Value = line_array.ubicacion.Y / unidad_de_medida
        numerodeclusters.Value = line_array.numero_de_speakers
        rotaciontotal.Value = line_array.rotacion
        ' The master controls take speaker 1's values, since the master keys are applied
        ' uniformly.
        gain_master.Value = line_array.speaker(1).gain_master
        delay_master.Value = line_array.speaker(1).delay_master

        For i = 1 To numeromaximodesubbajos
            Dim esta As Boolean
            esta = subbajo(i).estado
            coordenadax_bajos(i).Value = subbajo(i).imagen.ubicacion.X / unidad_de_medida
            coordenaday_bajos(i).Value = subbajo(i).imagen.ubicacion.Y / unidad_de_medida
            If subbajo(i).mute = 0 Then mutes_bajos(i).Image = bodega.muteon.Image
            If subbajo(i).polaridad = PI Then fases_bajos(i).Image = bodega.faseinv.Image
            gains_bajos(i).Value = subbajo(i).gain
            delay_bajos(i).Value = subbajo(i).delay
            rotaciones_bajos(i).Value = subbajo(i).imagen.rotacion
            estados_bajos(i).Checked = subbajo(i).estado
        Next
        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master
        ' The flag is lowered while SelectedIndex is set; the index equals the sub count, which
        ' must be a valid item of the combo.
        controles_deshabilitados = False

        ' If the key is missing, the combo text becomes "error".
        elije_modelo_de_array.Text = brasafen_string("tipo_de_array", texto)
        If Not sebastian("line_array.numero_de_subbajos", texto).Equals("error") Then
            line_array.numero_de_subbajos = sebastian("line_array.numero_de_subbajos", texto)
        Else
            line_array.numero_de_subbajos = 0
        End If
        ComboSubPropio.SelectedIndex = line_array.numero_de_subbajos
        controles_deshabilitados = True

        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).imagen.rotacion_propia = sebastian("line_array_speaker_rotacion_propia" & i & "_", texto)
            rotaciones(i).Text = line_array.speaker(i).imagen.rotacion_propia
        Next

        line_array.rotacion = sebastian("line_array_rotacion", texto)

        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        rotaciontotal.Value = line_array.rotacion
        controles_deshabilitados = False
        For i = 1 To numeromaximodesubbajos
            modelo_sub(i).Text = brasafen_string("modelo_subbajo" & i & "_", texto)
            ' A missing model name falls back to BS-218, not to the LAB-218 used during the reset.
            If modelo_sub(i).Text = "error" Then modelo_sub(i).Text = "BS-218"
        Next
        ' After loading, the project is marked as saved at ruta and the window title shows the
        ' version and path.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True

        Me.Text = version & " - " & ruta

        ' Zoom scales with the speaker count and never drops below 1. With 16 speakers, zoom is
        ' 16/5.3≈3.02 and superx is 100+(10)*20=300. With 4 speakers, zoom 0.75 becomes 1 and
        ' superx 60 becomes 100.
        zoom_actual_instalacion = arrayelipsis.numerodealtavoces / 5.3
        If zoom_actual_instalacion < 1 Then zoom_actual_instalacion = 1
        factorzoom_instalacion = zoom_actual_instalacion
        superx_instalacion = 100 + (arrayelipsis.numerodealtavoces - 6) * 20
        If superx_instalacion < 100 Then superx_instalacion = 100
        actualizaydibuja_instalacion()
        actualizarejillas_instalacion()
    End Sub

#End Region
End Class
