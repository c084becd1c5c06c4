' Rebuilds the whole acoustic project on the form from a saved project text, then records its
' path. abre_archivo_proyecto_126 first resets every speaker, sub, microphone, line, person and
' surface to a blank state. It then reads two kinds of entries from the text: fixed-width digit
' strings found right after marker words with IndexOf/Substring, and keyed values fetched through
' sebastian or brasafen_string, where a result of "error" is replaced by a default. The loaded
' values are then copied into the form's controls, and the installation view is re-zoomed and
' redrawn. controles_deshabilitados stays raised during the load except for a short window in
' which the array model and sub count are selected.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


#Region "exclusivo para variables de proyecto"
    'redefine los controles para la instalacion de subs

    'contro que determina la posicion y rotacion del array
    'control que determina el numero de clusters del array
    'control para dar la postura total al array line
    'redefinir los controles (ganancia, retraso, mutear, fase, rotacion)
    'que estan en la hoja de propiedades
    'redefine el control de ganancia master y delay master que ajusta a todo el array
    'redefine las coordenadas iniciales para el primer speaker del array
    'redefinen las coordenadas de la soundbar
#End Region

    Public Sub abre_archivo_proyecto_126(ByVal texto As String, ByVal ruta As String)
        ' Raised for the whole load; it is lowered at the end of the control copy and again after
        ' the speaker rotations are re-applied.
        controles_deshabilitados = True
        Dim ponerinicio As Integer
        Dim ponerfinal As Integer
        Dim temporal As String
        Dim p As Integer
        Dim contador As Integer = 7
        ponerinicio = 0
        ' Every marker search starts from offset p = 0, so each one finds the first occurrence of
        ' its marker in the text.
        p = 0
        line_array.estado = False
        ' Reset pass: mute = 1 with the muteoff image and polarity 0 with the faseok image form
        ' the blank state, so the later loops only need to change the speakers the file marks
        ' otherwise.
        For i1 As Integer = 1 To arrayelipsis.numeromaximodealtavoces
            line_array.speaker(i1).mute = 1
            mutes(i1).Image = bodega.muteoff.Image
            line_array.speaker(i1).polaridad = 0
            fases(i1).Image = bodega.faseok.Image
            line_array.speaker(i1).estado = False
        Next
        For i1 As Integer = 1 To numeromaximodesubbajos

            subbajo(i1).mute = 1
            mutes_bajos(i1).Image = bodega.muteoff.Image
            subbajo(i1).polaridad = 0
            fases_bajos(i1).Image = bodega.faseok.Image
            subbajo(i1).estado = False
            ' Every sub starts as a LAB-218 before the file is read; models saved in the file are
            ' applied near the end.
            modelo_sub(i1).Text = "LAB-218"
            asigna_sub_bajo(lab218a, i1)
            estados_bajos(i1).Checked = False
        Next
        For i1 As Integer = 1 To 10
            mic(i1).estado = False
            check_mic(i1).Checked = False
        Next

        ' Every slot in the fixed pools is cleared (1000 lines, 50 people), not only the ones the
        ' file will fill.
        For i1 As Integer = 1 To 1000
            linea(i1).estado = False
        Next

        For i1 As Integer = 1 To 50

            humano(i1).estado = False
        Next
        numero_de_humanos = 0
        For i1 As Integer = 1 To numero_maximo_de_superficies
            piso(i1).estado = False
        Next
        numerodelineas = 0
        numerodesuperficies = 0
        colores_cambiados = False
        blocdenotas.Text = ""
        desicion_panelvisible("guardar")


        'cargar si hay algun array en el proyecto
        ponerinicio = texto.IndexOf("existe_un_array", p)

        ' "existe_un_array" is 15 characters long, so the flag digit sits right after it; with the
        ' marker at 40, the digit is read from 55.
        temporal = texto.Substring(ponerinicio + 15, 1)
        If temporal = "1" Then
            line_array.estado = True
        Else
            line_array.estado = False

        End If

        'cargar los estados de los mute del array
        ponerinicio = texto.IndexOf("mute_array", p)

        ' One digit per speaker follows the 10-character marker; a '0' sets mute to 0, and any
        ' other character leaves the reset value 1.
        temporal = texto.Substring(ponerinicio + 10, arrayelipsis.numeromaximodealtavoces)


        For i1 As Integer = 1 To arrayelipsis.numeromaximodealtavoces
            If (temporal.Substring(i1 - 1, 1) = "0") Then
                line_array.speaker(i1).mute = 0
            End If
        Next

        'cargar micros listos para armar
        ponerinicio = texto.IndexOf("mic_estado", p)

        ' Ten digits, one per microphone; only '1' turns a microphone on and ticks its checkbox.
        temporal = texto.Substring(ponerinicio + 10, 10)
        For i1 As Integer = 1 To 10
            If (temporal.Substring(i1 - 1, 1) = "1") Then
                mic(i1).estado = True
                check_mic(i1).Checked = True
            End If
        Next


        'cargar los estados de los mute de sub
        ponerinicio = texto.IndexOf("mute_sub", p)

        ' Same layout as the array mutes, with one digit per sub after the 8-character "mute_sub".
        temporal = texto.Substring(ponerinicio + 8, numeromaximodesubbajos)


        For i1 As Integer = 1 To numeromaximodesubbajos

            If (temporal.Substring(i1 - 1, 1) = "0") Then
                subbajo(i1).mute = 0
            End If
        Next

        'cargar las fases del array
        ponerinicio = texto.IndexOf("fase_array", p)

        temporal = texto.Substring(ponerinicio + 10, arrayelipsis.numeromaximodealtavoces)


        For i1 As Integer = 1 To arrayelipsis.numeromaximodealtavoces

            ' Polarity is π times the digit, so "0" gives 0 and "1" gives π (inverted); Val turns
            ' a non-digit into 0.
            line_array.speaker(i1).polaridad = Math.PI * Val(temporal.Substring(i1 - 1, 1))

        Next

        'cargar las fases del sub
        ponerinicio = texto.IndexOf("fase_sub", p)

        temporal = texto.Substring(ponerinicio + 8, numeromaximodesubbajos)
        For i1 = 1 To numeromaximodesubbajos

            subbajo(i1).polaridad = Math.PI * Val(temporal.Substring(i1 - 1, 1))

        Next

        'cargar los estados de los array
        ponerinicio = texto.IndexOf("estado_array", p)

        ' A '1' enables the speaker; every other character leaves it disabled from the reset.
        temporal = texto.Substring(ponerinicio + 12, arrayelipsis.numeromaximodealtavoces)


        For i1 As Integer = 1 To arrayelipsis.numeromaximodealtavoces

            If (temporal.Substring(i1 - 1, 1) = "1") Then
                line_array.speaker(i1).estado = True
            End If
        Next


        'cargar los estados de los sub 
        ponerinicio = texto.IndexOf("estado_sub", p)

        temporal = texto.Substring(ponerinicio + 10, numeromaximodesubbajos)


        For i1 As Integer = 1 To numeromaximodesubbajos

            If (temporal.Substring(i1 - 1, 1) = "1") Then
                subbajo(i1).estado = True
            End If
        Next

        'cargar el numero de altavoces por array
        ponerinicio = texto.IndexOf("numerodealtavoces_array", p)
        ponerfinal = texto.IndexOf(":", ponerinicio)
        ' The number runs from the end of the 23-character marker up to the next ':'; for
        ' "numerodealtavoces_array8:", temporal is "8".
        temporal = texto.Substring(ponerinicio + 23, ponerfinal - ponerinicio - 23)

        line_array.numero_de_speakers = Val(temporal)

        'cargar la rotacion total por array
        ponerinicio = texto.IndexOf("rotaciontotal_array", p)
        ponerfinal = texto.IndexOf(":", ponerinicio)
        ' Same pattern with the 19-character marker "rotaciontotal_array".
        temporal = texto.Substring(ponerinicio + 19, ponerfinal - ponerinicio - 19)
        line_array.rotacion = Val(temporal)


        '126
        line_array.estado = sebastian("line_array_estado", texto)
        line_array.ubicacion.X = sebastian("line_array_ubicacion_x", texto)
        line_array.ubicacion.Y = sebastian("line_array_ubicacion_y", texto)
        line_array.numero_de_speakers = sebastian("line_array_numero_de_speakers", texto)
        For i1 As Integer = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i1).imagen.rotacion_propia = sebastian("rotacionspeakermostrable" & i1 & "_", texto)
            ' A missing per-speaker key gives "error", and the value falls back to 0. A missing
            ' mute falls back to 1, which matches the reset convention.
            If Not (sebastian("line_array.speaker(" & i1 & ").gain", texto)).Equals("error") Then
                line_array.speaker(i1).gain = sebastian("line_array.speaker(" & i1 & ").gain", texto)
            Else
                line_array.speaker(i1).gain = 0
            End If

            If Not (sebastian("line_array.speaker(" & i1 & ").delay", texto)).Equals("error") Then
                line_array.speaker(i1).delay = sebastian("line_array.speaker(" & i1 & ").delay", texto)
            Else
                line_array.speaker(i1).delay = 0
            End If

            If Not (sebastian("line_array.speaker(" & i1 & ").gain_master", texto)).Equals("error") Then
                line_array.speaker(i1).gain_master = sebastian("line_array.speaker(" & i1 & ").gain_master", texto)
            Else
                line_array.speaker(i1).gain_master = 0
            End If

            If Not (sebastian("line_array.speaker(" & i1 & ").delay_master", texto)).Equals("error") Then
                line_array.speaker(i1).delay_master = sebastian("line_array.speaker(" & i1 & ").delay_master", texto)
            Else
                line_array.speaker(i1).delay_master = 0
            End If
            If Not (sebastian("line_array.speaker(" & i1 & ").mute", texto)).Equals("error") Then
                line_array.speaker(i1).mute = sebastian("line_array.speaker(" & i1 & ").mute", texto)
            Else
                line_array.speaker(i1).mute = 1
            End If


        Next

        ' Geometry is recomputed only after position, count and every speaker's rotation are set,
        ' because actualizar_puntos uses them.
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()

        'cargar las coordenadas de los sub
        For i1 As Integer = 1 To numeromaximodesubbajos
            subbajo(i1).imagen.ubicacion.X = sebastian("ubicacionsubx" & i1 & "_", texto)
            subbajo(i1).imagen.ubicacion.Y = sebastian("ubicacionsuby" & i1 & "_", texto)
            ' Every sub gets the same master gain and delay from the shared keys "gain_master_sub"
            ' and "delay_master_sub".
            subbajo(i1).gain_master = sebastian("gain_master_sub", texto)
            subbajo(i1).delay_master = sebastian("delay_master_sub", texto)
            If Not (sebastian("rotacionsub" & i1 & "_", texto)).Equals("error") Then
                subbajo(i1).imagen.rotacion = sebastian("rotacionsub" & i1 & "_", texto)
            Else : subbajo(i1).imagen.rotacion = 0
            End If

            If Not (sebastian("gainsub" & i1 & "_", texto)).Equals("error") Then
                subbajo(i1).gain = sebastian("gainsub" & i1 & "_", texto)
            Else
                subbajo(i1).gain = 0
            End If
            If Not (sebastian("delaysub" & i1 & "_", texto)).Equals("error") Then
                subbajo(i1).delay = sebastian("delaysub" & i1 & "_", texto)
            Else
                subbajo(i1).delay = 0
            End If


            ' The sub's points are refreshed only after its location and rotation are loaded.
            subbajo(i1).imagen.actualizar_puntos()

        Next

        'cargar coordenadas de los mic
        For i1 As Integer = 1 To 10

            mic(i1).x = sebastian("ubicacionmicx" & i1 & "_", texto)
            mic(i1).y = sebastian("ubicacionmicy" & i1 & "_", texto)

            ' Controls show model coordinates divided by unidad_de_medida; for example, x = 300
            ' with a unit of 100 shows 3.
            mxx(i1).Value = mic(i1).x / unidad_de_medida
            myy(i1).Value = mic(i1).y / unidad_de_medida

        Next

        'cargar la frecuencia
        cajafrecuencia.Value = sebastian("frecuencia", texto)
        'cargar los colores
        ponerinicio = texto.IndexOf("colores", p)

        ' A single flag follows the 7-character "colores" marker; only '1' marks the colour table
        ' as changed.
        temporal = texto.Substring(ponerinicio + 7, 1)
        If temporal.Substring(0, 1) = "1" Then
            colores_cambiados = True
        End If

        ' The colour table is repainted and its value limits re-applied before the rest of the
        ' scene is loaded.
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()

        'cargar el ancho de banda
        ponerinicio = texto.IndexOf("ancho_de_banda", 0)
        ponerfinal = texto.IndexOf(":", ponerinicio)
        temporal = texto.Substring(ponerinicio + 14, ponerfinal - ponerinicio - 14)
        anchobanda.Text = temporal


        'cargar el blocdenotas
        ponerinicio = texto.IndexOf("blocdenotas", 0)
        ponerfinal = texto.IndexOf("blocdenotasfin")
        ' The notes are everything between the 11-character "blocdenotas" marker and the first
        ' "blocdenotasfin".
        temporal = texto.Substring(ponerinicio + 11, ponerfinal - ponerinicio - 11)
        blocdenotas.Text = temporal

        'cargar las lineas de la soundbar
        numerodelineas = sebastian("numero_de_lineas", texto)
        ' Only the first numerodelineas slots are filled; the remaining ones keep estado False
        ' from the reset.
        For i1 As Integer = 1 To numerodelineas

            linea(i1).x1 = sebastian("lineasx1_" & i1 & "_", texto)
            linea(i1).y1 = sebastian("lineasy1_" & i1 & "_", texto)
            linea(i1).x2 = sebastian("lineasx2_" & i1 & "_", texto)
            linea(i1).y2 = sebastian("lineasy2_" & i1 & "_", texto)
            linea(i1).estado = sebastian("lineaestado" & i1, texto)

        Next

        'cargar los humanos
        For i1 As Integer = 1 To 50
            humano(i1).x = sebastian("humanosx" & i1 & "_", texto)
            humano(i1).y = sebastian("humanosy" & i1 & "_", texto)
            humano(i1).estado = sebastian("humanosestado" & i1, texto)
        Next
        ' The 50 person slots are loaded regardless of this count, which is read afterwards.
        numero_de_humanos = sebastian("numero_de_humanos", texto)

        'cargar las superficies 
        For i1 As Integer = 1 To numero_maximo_de_superficies

            ' Each missing surface coordinate falls back to 0, and a missing state falls back to
            ' False.
            If Not (sebastian("ubicacionpisox1_" & i1 & "_", texto)).Equals("error") Then
                piso(i1).p1.x = sebastian("ubicacionpisox1_" & i1 & "_", texto)
            Else
                piso(i1).p1.x = 0
            End If

            If Not (sebastian("ubicacionpisoy1_" & i1 & "_", texto)).Equals("error") Then
                piso(i1).p1.y = sebastian("ubicacionpisoy1_" & i1 & "_", texto)
            Else
                piso(i1).p1.y = 0
            End If


            If Not (sebastian("ubicacionpisox2_" & i1 & "_", texto)).Equals("error") Then
                piso(i1).p2.x = sebastian("ubicacionpisox2_" & i1 & "_", texto)
            Else
                piso(i1).p2.x = 0
            End If


            If Not (sebastian("ubicacionpisoy2_" & i1 & "_", texto)).Equals("error") Then
                piso(i1).p2.y = sebastian("ubicacionpisoy2_" & i1 & "_", texto)
            Else
                piso(i1).p2.y = 0
            End If


            If Not (sebastian("estadopiso" & i1, texto)).Equals("error") Then
                piso(i1).estado = sebastian("estadopiso" & i1, texto)
            Else
                piso(i1).estado = False
            End If


        Next
        If Not (sebastian("numerodesuperficies", texto)).Equals("error") Then
            numerodesuperficies = sebastian("numerodesuperficies", texto)
        Else
            numerodesuperficies = 0
        End If

        For i1 As Integer = 1 To numero_maximo_de_superficies
            ' Derived surface values are recomputed only after both endpoints and every surface
            ' state are loaded.
            piso(i1).actualizar_valores()
        Next

        ' Called a second time, now that the surfaces are in place.
        maneja_valores_versus_colores_tabla_nps()
        'actualizar los puntos de los humanos
        For i0 As Integer = 1 To 50
            humano(i0).configura_puntos()
        Next

        'actualizar puntos de sub bajos
        For i1 As Integer = 1 To numeromaximodesubbajos
            subbajo(i1).actualizarp()
        Next


        variacion_respuesta_frecuencia()
        'llevar los controles a su estado del archivo
        For i1 As Integer = 1 To line_array.numero_maximo_de_speakers

            ' Only a muted (0) or inverted (exactly π) speaker needs its image changed, because
            ' the reset already showed muteoff and faseok.
            If line_array.speaker(i1).mute = 0 Then
                mutes(i1).Image = bodega.muteon.Image
            End If
            If line_array.speaker(i1).polaridad = Math.PI Then
                fases(i1).Image = bodega.faseinv.Image
            End If
            rotaciones(i1).Text = line_array.speaker(i1).imagen.rotacion_propia
            ganancia(i1).Value = line_array.speaker(i1).gain
            delay(i1).Value = line_array.speaker(i1).delay

        Next

        xsuperior.Value = line_array.ubicacion.X / unidad_de_medida
        ysuperior.Value = line_array.ubicacion.Y / unidad_de_medida
        numerodeclusters.Value = line_array.numero_de_speakers
        rotaciontotal.Value = line_array.rotacion
        ' The master controls take speaker 1's master values as the value for the whole array.
        gain_master.Value = line_array.speaker(1).gain_master
        delay_master.Value = line_array.speaker(1).delay_master


        'determinar los estados, coordenadax y coordenaday y rotacion del sub tanto su imaginito como su control

        For i1 As Integer = 1 To numeromaximodesubbajos
            coordenadax_bajos(i1).Value = subbajo(i1).imagen.ubicacion.X / unidad_de_medida
            coordenaday_bajos(i1).Value = subbajo(i1).imagen.ubicacion.Y / unidad_de_medida

            ' Sub images follow the same rule as the array: change them only for mute 0 or
            ' polarity exactly π.
            If subbajo(i1).mute = 0 Then
                mutes_bajos(i1).Image = bodega.muteon.Image
            End If
            If subbajo(i1).polaridad = Math.PI Then
                fases_bajos(i1).Image = bodega.faseinv.Image
            End If

            gains_bajos(i1).Value = subbajo(i1).gain
            delay_bajos(i1).Value = subbajo(i1).delay

            rotaciones_bajos(i1).Value = subbajo(i1).imagen.rotacion
            estados_bajos(i1).Checked = subbajo(i1).estado
        Next

        gain_master_bajos.Value = subbajo(1).gain_master
        delay_master_bajos.Value = subbajo(1).delay_master

        ' The flag is off while the array model and the sub count are set below.
        controles_deshabilitados = False




        elije_modelo_de_array.Text = brasafen_string("tipo_de_array", texto)

        If Not (sebastian("line_array.numero_de_subbajos", texto)).Equals("error") Then
            line_array.numero_de_subbajos = sebastian("line_array.numero_de_subbajos", texto)
        Else
            line_array.numero_de_subbajos = 0
        End If
        ' The combo index equals the sub count, so a missing entry selects index 0.
        ComboSubPropio.SelectedIndex = line_array.numero_de_subbajos


        ' Speaker rotations and the total rotation are read again after the model and sub count
        ' are set, so the file's values are the ones left in place.
        controles_deshabilitados = True
        'rotar los speakers
        For i1 As Integer = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i1).imagen.rotacion_propia = sebastian("line_array_speaker_rotacion_propia" & i1 & "_", texto)
            rotaciones(i1).Text = line_array.speaker(i1).imagen.rotacion_propia
        Next

        line_array.rotacion = sebastian("line_array_rotacion", texto)
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()


        rotaciontotal.Value = line_array.rotacion
        controles_deshabilitados = False

        For i1 = 1 To numeromaximodesubbajos
            ' A model the file lacks becomes "BS-218", not the "LAB-218" set during the reset.
            modelo_sub(i1).Text = brasafen_string("modelo_subbajo" & i1 & "_", texto)
            If modelo_sub(i1).Text = "error" Then
                modelo_sub(i1).Text = "BS-218"
            End If
        Next
        ' The loaded state is stored, the project counts as saved under ruta, and the path is
        ' shown in the window title.
        guarda_variable_proyecto()
        ruta_proyecto_guardado = ruta
        proyecto_guardado = True
        Me.Text = version & " - " & ruta
        'proteger el estado del zoom en instalacion
        zoom_actual_instalacion = arrayelipsis.numerodealtavoces / 5.3
        If zoom_actual_instalacion < 1 Then zoom_actual_instalacion = 1
        factorzoom_instalacion = zoom_actual_instalacion
        ' The horizontal offset grows by 20 for each speaker above 6, with a floor of 100; 16
        ' speakers give 300, and 4 give 60, raised to 100.
        superx_instalacion = 100 + (arrayelipsis.numerodealtavoces - 6) * 20
        If (superx_instalacion < 100) Then superx_instalacion = 100

        ' The installation view is redrawn and its grids refreshed only once every value is
        ' loaded.
        actualizaydibuja_instalacion()

        actualizarejillas_instalacion()

    End Sub

End Class
