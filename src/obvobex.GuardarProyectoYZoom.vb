' Turns the form's scene (speakers, subbajo, mic, piso, linea and humano slots and their settings)
' into the proyecto string, and zooms the plan view and the aerial view. guarda_variable_proyecto
' empties proyecto and then appends text fragments through agrega_a_proyecto, so the order of the
' appends is the layout of the saved text. The plan-view zoom routines step the shared width ancho
' by 5 and derive factorzoom and alto from it. They then recompute the window edges xizquierdo,
' xderecho, yabajo and yarriba inside the xminimo..xmaximo and yminimo..ymaximo limits, and redraw
' with DIBUJADOR and actualizarejillas. zoomin and zoomout centre the new window on a point, while
' zoomin2 and zoomout2 keep the point under the cursor on the same pixel and write it to
' xinmediato and yinmediato, the boxes zoomout reads its centre from. The aerial routines do the
' same with the _aereo fields and the x3d and z3d boxes, then call actualiza_rejillas_aereo.
Imports System
Imports System.Threading.Thread
Imports System.Timers

Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.IO.Ports
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.CompilerServices

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds proyecto from scratch. Most values are written as a key, the value and a colon, and
    ''' per-slot lists repeat key, index, underscore, value and colon for each slot. On/off sets
    ''' become runs of 0 and 1 digits with no separator. Numbers are turned into text with the
    ''' current culture, so decimals may carry a comma.
    ''' </summary>
    Sub guarda_variable_proyecto()

        ' Cleared first because agrega_a_proyecto only appends; without this a second save would
        ' repeat every fragment after the first one.
        proyecto = ""

        ' The notes text is bracketed by a start marker and an end marker instead of being ended
        ' with a colon, and it is appended last of all.
        Dim textoblocdenotas As String = "blocdenotas" + Me.blocdenotas.Text + "blocdenotasfin"
        Dim textoubicacionpisox1 As String
        Dim textoubicacionpisoy1 As String
        Dim textoubicacionpisox2 As String
        Dim textoubicacionpisoy2 As String
        Dim textoestadopiso As String
        Dim textomodelosdesubs As String
        Dim textomute_array As String
        Dim textoestado_array As String
        Dim textomute_sub As String
        Dim textoestado_sub As String
        Dim textogain_master_array As String
        Dim textodelay_master_array As String
        Dim textogain_master_sub As String
        Dim textodelay_master_sub As String
        Dim textofase_array As String
        Dim textofase_sub As String
        Dim textofase_bafles As String
        Dim textoubicacionspeakerx As String
        Dim textoubicacionspeakery As String
        Dim textorotacionarray As String
        Dim textorotacionspeakermostrable As String
        Dim textogain_array As String
        Dim textodelay_array As String
        Dim textoubicacionsubx As String
        Dim textoubicacionsuby As String
        Dim textorotacionsub As String
        Dim textogain_sub As String
        Dim textodelay_sub As String
        Dim textorotacionsub_mostrable As String
        Dim textoubicacionmicx As String
        Dim textoubicacionmicy As String
        Dim textox1 As String
        Dim textox2 As String
        Dim textoy1 As String
        Dim textoy2 As String
        Dim textoestadolineas As String
        Dim textohumanox As String
        Dim textohumanoy As String
        Dim textohumanoestado As String
        Dim textonumerodespeakers As String
        Dim textorotacion As String
        Dim textorotacionspeakers As String
        Dim textonumerodesubbajos As String
        Dim textoubicacionx As String
        Dim textoubicaciony As String
        '<estado array>
        Dim i As Integer
        Dim textomute_bafles As String
        Dim textoestado_bafles As String
        ' Built here but appended only near the end, after the humano fragments, so its place in
        ' the output differs from where it is computed.
        Dim texto_line_array_estado As String = "line_array_estado" & line_array.estado & ":"
        '<estado array>

        '<numero_de_speakers>
        Dim texto_line_array_numero_de_speakers As String = "line_array_numero_de_speakers" & line_array.numero_de_speakers & ":"
        ' This fragment and the next few line_array fragments go out before the version tag, so
        ' the saved text does not begin with the version.
        agrega_a_proyecto(texto_line_array_numero_de_speakers)
        '</numero_de_speakers>

        '<ubica el array>
        Dim texto_ubicacion_line_array_x As String = "line_array_ubicacion_x" & line_array.ubicacion.X & ":"
        Dim texto_ubicacion_line_array_y As String = "line_array_ubicacion_y" & line_array.ubicacion.Y & ":"
        agrega_a_proyecto(texto_ubicacion_line_array_x)
        agrega_a_proyecto(texto_ubicacion_line_array_y)
        '</ubica el array>

        '<rotacion del array>
        Dim texto_rotacion_line_array As String = "line_array_rotacion" & line_array.rotacion & ":"
        Dim texto_rotacion_speaker_por_speaker_del_array As String
        ' Walks every slot up to numero_maximo_de_speakers, not just the ones in use; e.g. slot 2
        ' with a rotation of 15 adds line_array_speaker_rotacion_propia2_15: to the string.
        For i = 1 To line_array.numero_maximo_de_speakers
            texto_rotacion_speaker_por_speaker_del_array = texto_rotacion_speaker_por_speaker_del_array & "line_array_speaker_rotacion_propia" & i & "_" & line_array.speaker(i).imagen.rotacion_propia & ":"
        Next i
        ' The per-speaker rotations are appended before the overall array rotation, even though
        ' the overall rotation was built first.
        agrega_a_proyecto(texto_rotacion_speaker_por_speaker_del_array)
        agrega_a_proyecto(texto_rotacion_line_array)
        '</rotacion del array>

        '<numero de subbajos>
        Dim texto_line_array_numero_de_subbajos = "line_array.numero_de_subbajos" & line_array.numero_de_subbajos & ":"
        agrega_a_proyecto(texto_line_array_numero_de_subbajos)
        '</numero de subbajos>

        '<mute y gain de los speakers>
        For i = 1 To line_array.numero_maximo_de_speakers
            ' Each slot adds five fragments with the index in parentheses, e.g.
            ' line_array.speaker(3).gain followed by the value and a colon.
            agrega_a_proyecto("line_array.speaker(" & i & ").mute" & line_array.speaker(i).mute & ":")
            agrega_a_proyecto("line_array.speaker(" & i & ").gain" & line_array.speaker(i).gain & ":")
            agrega_a_proyecto("line_array.speaker(" & i & ").delay" & line_array.speaker(i).delay & ":")
            agrega_a_proyecto("line_array.speaker(" & i & ").gain_master" & line_array.speaker(i).gain_master & ":")
            agrega_a_proyecto("line_array.speaker(" & i & ").delay_master" & line_array.speaker(i).delay_master & ":")
        Next i
        '</mute y gain de los speakers>

        '<existe un array>
        Dim textoexisteunarray As String
        ' A single 0 or 1 digit with no colon; in the output the literal existe_un_array marker
        ' comes just before it.
        If arrayelipsis.estado Then
            textoexisteunarray = "1"
        Else
            textoexisteunarray = "0"
        End If
        '</existe un array>

        '<mics estado>
        Dim textoestadodemics As String
        ' One digit per mic for a fixed 10 slots, with no separators; mics 1 and 3 on and the rest
        ' off give 1010000000.
        For i = 1 To 10
            If mic(i).estado Then
                textoestadodemics = textoestadodemics & "1"
            Else
                textoestadodemics = textoestadodemics & "0"
            End If
        Next i
        '</mics estado>

        'mute array
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' One digit per speaker slot up to numeromaximodealtavoces; any nonzero mute is
            ' written as 1, so only on or off survives, not the exact value.
            If speaker(i).mute = 0 Then
                textomute_array = textomute_array & "0"
            Else
                textomute_array = textomute_array & "1"
            End If
        Next i
        'mute sub
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).mute = 0 Then 'su mute
                textomute_sub = textomute_sub & "0"
            Else
                textomute_sub = textomute_sub & "1"
            End If
        Next i
        'polaridad array
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Only a polarity exactly equal to pi is written as 1; every other value, including
            ' one merely close to pi, becomes 0.
            If speaker(i).polaridad = 3.141592653589793 Then
                textofase_array = textofase_array & "1"
            Else
                textofase_array = textofase_array & "0"
            End If
        Next i
        'polaridad sub
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).polaridad = 3.141592653589793 Then
                textofase_sub = textofase_sub & "1"
            Else
                textofase_sub = textofase_sub & "0"
            End If
        Next i
        'estado array
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Same digit scheme as the mute runs: an estado of 0 stays 0 and any other value is
            ' written as 1.
            If speaker(i).estado = 0 Then
                textoestado_array = textoestado_array & "0"
            Else
                textoestado_array = textoestado_array & "1"
            End If
        Next i
        'estado sub
        For i = 1 To numeromaximodesubbajos
            If subbajo(i).estado = 0 Then
                textoestado_sub = textoestado_sub & "0"
            Else
                textoestado_sub = textoestado_sub & "1"
            End If
        Next i
        'numerodealtavoces
        Dim textonumerodealtavoces_array As String = arrayelipsis.numerodealtavoces
        ' Assigning the number to a String has already converted it with the current culture; the
        ' colon is the only separator added.
        textonumerodealtavoces_array = textonumerodealtavoces_array & ":"
        'mandamos la rotaciontotal
        Dim textorotaciontotal_array As String = arrayelipsis.rotaciontotal
        textorotaciontotal_array = textorotaciontotal_array & ":"
        'mandamos la ubicacion
        Dim textoubicacionarrayx As String = speaker(1).x & ":"
        Dim textoubicacionarrayy As String = speaker(1).y & ":"
        'tipodearray
        Dim texto_tipodearray As String = Me.elije_modelo_de_array.Text & ":"
        'numerosuperficies
        For i = 1 To Me.numero_maximo_de_superficies
            ' Every surface slot up to numero_maximo_de_superficies is written, used or not; the
            ' number of surfaces in use goes out separately as numerodesuperficies.
            textoubicacionpisox1 = textoubicacionpisox1 & "ubicacionpisox1_" & i & "_" & piso(i).p1.x & ":"
            textoubicacionpisoy1 = textoubicacionpisoy1 & "ubicacionpisoy1_" & i & "_" & piso(i).p1.y & ":"
            textoubicacionpisox2 = textoubicacionpisox2 & "ubicacionpisox2_" & i & "_" & piso(i).p2.x & ":"
            textoubicacionpisoy2 = textoubicacionpisoy2 & "ubicacionpisoy2_" & i & "_" & piso(i).p2.y & ":"
            ' Here the index is followed directly by the estado value with no underscore, e.g.
            ' estadopiso2, then the value and a colon.
            textoestadopiso = textoestadopiso & "estadopiso" & i & piso(i).estado & ":"
        Next i
        Dim textonumerodesuperficies As String = "numerodesuperficies" & Me.numerodesuperficies & ":"
        'coordenadas de los altavoces
        For i = 1 To arrayelipsis.numeromaximodealtavoces
            ' Each speaker slot feeds six separate strings, so the output holds all x values
            ' together, then all y values, and so on, rather than grouping each speaker's values.
            textoubicacionspeakerx = textoubicacionspeakerx & "xspeaker" & i & "_" & speaker(i).imagen.ubicacion.X & ":"
            textoubicacionspeakery = textoubicacionspeakery & "yspeaker" & i & "_" & speaker(i).imagen.ubicacion.Y & ":"
            textorotacionarray = textorotacionarray & "rotacionspeaker" & i & "_" & speaker(i).imagen.rotacion & ":"
            'rotacion a mostrar altavoces
            textorotacionspeakermostrable = textorotacionspeakermostrable & "rotacionspeakermostrable" & i & "_" & speaker(i).imagen.rotacion_propia & ":"
            'gain altavoces
            textogain_array = textogain_array & "gainspeaker" & i & "_" & speaker(i).gain & ":"
            'delay
            textodelay_array = textodelay_array & "delayspeaker" & i & "_" & speaker(i).delay & ":"
        Next i
        'coordenadas de los subbajos
        For i = 1 To numeromaximodesubbajos
            ' Subbajo slots run up to numeromaximodesubbajos, and the model text comes from the
            ' modelo_sub control with the same index.
            textoubicacionsubx = textoubicacionsubx & "ubicacionsubx" & i & "_" & Me.subbajo(i).imagen.ubicacion.X & ":"
            textoubicacionsuby = textoubicacionsuby & "ubicacionsuby" & i & "_" & Me.subbajo(i).imagen.ubicacion.Y & ":"
            textorotacionsub = textorotacionsub & "rotacionsub" & i & "_" & Me.subbajo(i).imagen.rotacion & ":"
            'gain sub
            textogain_sub = textogain_sub & "gainsub" & i & "_" & Me.subbajo(i).gain & ":"
            'delay
            textodelay_sub = textodelay_sub & "delaysub" & i & "_" & Me.subbajo(i).delay & ":"
            textorotacionsub_mostrable = textorotacionsub_mostrable & "rotacionsubmostrable" & i & "_" & Me.subbajo(i).imagen.rotacion_propia & ":"
            'modelos de subs
            textomodelosdesubs = textomodelosdesubs & "modelo_subbajo" & i & "_" & modelo_sub(i).Text & ":"
        Next i
        'coordenadas de los mics
        For i = 1 To 10
            ' Mic coordinates cover the same fixed 10 slots as the digit run in textoestadodemics.
            textoubicacionmicx = textoubicacionmicx & "ubicacionmicx" & i & "_" & mic(i).x & ":"
            textoubicacionmicy = textoubicacionmicy & "ubicacionmicy" & i & "_" & mic(i).y & ":"
        Next i
        'parametros de las lineas
        For i = 1 To numerodelineas
            ' Unlike surfaces and humano slots, lines are written only up to numerodelineas, so
            ' slots above the current count are left out.
            textox1 = textox1 & "lineasx1_" & i & "_" & Me.linea(i).x1 & ":"
            textox2 = textox2 & "lineasx2_" & i & "_" & Me.linea(i).x2 & ":"
            textoy1 = textoy1 & "lineasy1_" & i & "_" & Me.linea(i).y1 & ":"
            textoy2 = textoy2 & "lineasy2_" & i & "_" & Me.linea(i).y2 & ":"
            textoestadolineas = textoestadolineas & "lineaestado" & i & linea(i).estado & ":"
        Next i
        'parametros de los humanos
        For i = 1 To 50
            ' All 50 humano slots are written regardless of numero_de_humanos, which is saved as
            ' its own fragment.
            textohumanox = textohumanox & "humanosx" & i & "_" & humano(i).x & ":"
            textohumanoy = textohumanoy & "humanosy" & i & "_" & humano(i).y & ":"
            textohumanoestado = textohumanoestado & "humanosestado" & i & humano(i).estado & ":"
        Next i
        'texto numerodehumanos
        Dim textonumerodehumanos = "numero_de_humanos" & Me.numero_de_humanos & ":"
        'numerodelineas
        Dim textonumerodelineas As String = Me.numerodelineas & ":"
        ' Frequency and bandwidth carry no key of their own; the literal frecuencia and
        ' ancho_de_banda markers are appended just before them later.
        Dim textofrecuencia As String = Me.cajafrecuencia.Value & ":"
        Dim textoanchobanda As String = anchobanda.Text & ":"
        Dim textocolores As String
        ' colores_cambiados becomes 1: or 0:, and the literal colores marker precedes it in the
        ' output.
        If colores_cambiados Then
            textocolores = "1" & ":"
        Else
            textocolores = "0" & ":"
        End If
        ' Master gain and delay are saved once, read from speaker(1) and subbajo(1) only.
        Dim textogain_master_array_aux As String = "gain_master_array" & speaker(1).gain_master & ":"
        Dim textodelay_master_array_aux As String = "delay_master_array" & speaker(1).delay_master & ":"
        Dim textogain_master_sub_aux As String = "gain_master_sub" & Me.subbajo(1).gain_master & ":"
        Dim textodelay_master_sub_aux As String = "delay_master_sub" & Me.subbajo(1).delay_master & ":"

        ' The version tag carries versionSave followed by a colon.
        agrega_a_proyecto("versionactualdegpa" & Me.versionSave & ":")

        agrega_a_proyecto(textonumerodespeakers)
        agrega_a_proyecto(textorotacion)
        agrega_a_proyecto(textogain_master_array_aux)
        agrega_a_proyecto(textodelay_master_array_aux)
        agrega_a_proyecto(textogain_master_sub_aux)
        agrega_a_proyecto(textodelay_master_sub_aux)
        agrega_a_proyecto(textogain_master_array)
        agrega_a_proyecto(textodelay_master_array)
        ' From here on, a bare key marker is appended before each value fragment that has no key
        ' of its own.
        agrega_a_proyecto("colores")
        agrega_a_proyecto(textocolores)
        agrega_a_proyecto("tipo_de_array")
        agrega_a_proyecto(texto_tipodearray)
        'numerosuperficies
        agrega_a_proyecto("ubicacionpisox1")
        agrega_a_proyecto(textoubicacionpisox1)
        agrega_a_proyecto("ubicacionpisoy1")
        agrega_a_proyecto(textoubicacionpisoy1)
        agrega_a_proyecto("ubicacionpisox2")
        agrega_a_proyecto(textoubicacionpisox2)
        agrega_a_proyecto("ubicacionpisoy2")
        agrega_a_proyecto(textoubicacionpisoy2)
        agrega_a_proyecto("estadopiso")
        agrega_a_proyecto(textoestadopiso)
        agrega_a_proyecto("ancho_de_banda")
        agrega_a_proyecto(textoanchobanda)
        agrega_a_proyecto("frecuencia")
        agrega_a_proyecto(textofrecuencia)
        agrega_a_proyecto("mic_estado")
        agrega_a_proyecto(textoestadodemics)
        agrega_a_proyecto("existe_un_array")
        agrega_a_proyecto(textoexisteunarray)
        agrega_a_proyecto("mute_array")
        agrega_a_proyecto(textomute_array)
        agrega_a_proyecto("mute_sub")
        agrega_a_proyecto(textomute_sub)
        agrega_a_proyecto("mute_bafles")
        agrega_a_proyecto(textomute_bafles)
        agrega_a_proyecto("fase_array")
        agrega_a_proyecto(textofase_array)
        agrega_a_proyecto("fase_sub")
        agrega_a_proyecto(textofase_sub)
        agrega_a_proyecto("fase_bafles")
        agrega_a_proyecto(textofase_bafles)
        agrega_a_proyecto("estado_array")
        agrega_a_proyecto(textoestado_array)
        agrega_a_proyecto("estado_sub")
        agrega_a_proyecto(textoestado_sub)
        agrega_a_proyecto("numerodealtavoces_array")
        agrega_a_proyecto(textonumerodealtavoces_array)
        agrega_a_proyecto("rotaciontotal_array")
        agrega_a_proyecto(textorotaciontotal_array)
        agrega_a_proyecto("ubicacionarrayx")
        agrega_a_proyecto(textoubicacionarrayx)
        agrega_a_proyecto("ubicacionarrayy")
        agrega_a_proyecto(textoubicacionarrayy)
        agrega_a_proyecto("ubicacionspeakerx")
        agrega_a_proyecto(textoubicacionspeakerx)
        agrega_a_proyecto("ubicacionspeakery")
        agrega_a_proyecto(textoubicacionspeakery)
        ' These fragments already carry their own prefixes, so no marker is appended before them.
        agrega_a_proyecto(textox1)
        agrega_a_proyecto(textox2)
        agrega_a_proyecto(textoy1)
        agrega_a_proyecto(textoy2)
        agrega_a_proyecto(textoestadolineas)
        agrega_a_proyecto("numero_de_lineas")
        agrega_a_proyecto(textonumerodelineas)
        agrega_a_proyecto(textohumanox)
        agrega_a_proyecto(textohumanoy)
        agrega_a_proyecto(textohumanoestado)
        agrega_a_proyecto(textonumerodehumanos)
        agrega_a_proyecto(texto_line_array_estado)
        agrega_a_proyecto(textoubicacionsubx)
        agrega_a_proyecto(textoubicacionsuby)
        agrega_a_proyecto(textoubicacionmicx)
        agrega_a_proyecto(textoubicacionmicy)
        agrega_a_proyecto(textorotacionarray)
        agrega_a_proyecto(textorotacionspeakermostrable)
        agrega_a_proyecto(textorotacionsub)
        agrega_a_proyecto(textorotacionsub_mostrable)
        agrega_a_proyecto("estado_bafles")
        agrega_a_proyecto(textoestado_bafles)
        agrega_a_proyecto(textorotacionspeakers)
        agrega_a_proyecto(textonumerodesubbajos)
        agrega_a_proyecto(textoubicacionx)
        agrega_a_proyecto(textoubicaciony)
        agrega_a_proyecto(textogain_master_sub)
        agrega_a_proyecto(textodelay_master_sub)
        agrega_a_proyecto(textogain_array)
        agrega_a_proyecto(textogain_sub)
        agrega_a_proyecto(textodelay_array)
        agrega_a_proyecto(textodelay_sub)
        agrega_a_proyecto(textonumerodesuperficies)
        agrega_a_proyecto(textomodelosdesubs)
        agrega_a_proyecto(textoblocdenotas)
    End Sub

    ''' <summary>
    ''' Appends to the form-level proyecto field and never clears it; guarda_variable_proyecto
    ''' empties it before its first call.
    ''' </summary>
    Private Sub agrega_a_proyecto(ByVal texto As String)
        proyecto = proyecto & texto
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Narrows the aerial view by 5 units and centres it on the point typed in x3d and z3d, read
    ''' with Val, which takes a dot as the decimal mark and stops at the first character it cannot
    ''' read.
    ''' </summary>
    Private Sub zoomin_aereo()
        'coloca los valores actuales de las cajas de texto

        Dim midecimalc As Double = Val(Me.x3d.Text)
        Dim midecimalf As Double = Val(Me.z3d.Text)

        Dim centrox1 As Double
        Dim centrox2 As Double
        Dim centroy1 As Double
        Dim centroy2 As Double

        ' The test is exact equality and the width moves in steps of 5, so zooming stops only when
        ' the width lands exactly on ancho_minimo_aereo.
        If ancho_aereo = ancho_minimo_aereo Then
            Exit Sub
        End If

        ancho_aereo = ancho_aereo - 5
        ' The 300-pixel view shows 30 units at factor 1, so the factor is 30 / width and the
        ' height equals the width. Example: width 25 gives a factor of 1.2 and a height of 25.
        factorzoom_aereo = 30 / ancho_aereo
        alto_aereo = 30 / factorzoom_aereo

        ' The window is centred on the point and then pushed back inside the limits; the left edge
        ' uses xminimo_aereo, while the right edge and the z edges use the plan view's xmaximo,
        ' yminimo and ymaximo.
        centrox1 = midecimalc - (ancho_aereo / 2)
        If centrox1 < Me.xminimo_aereo Then
            centrox1 = Me.xminimo_aereo
        End If

        centrox2 = centrox1 + ancho_aereo

        ' When the right edge overflows, the window slides left and keeps its width; e.g. xmaximo
        ' 100, width 20 and centre 95 give 85 to 105, which becomes 80 to 100.
        If centrox2 > xmaximo Then
            centrox2 = xmaximo
            centrox1 = xmaximo - ancho_aereo
        End If

        centroy1 = midecimalf - (alto_aereo / 2)

        If centroy1 < yminimo Then
            centroy1 = yminimo
        End If

        centroy2 = centroy1 + alto_aereo

        If centroy2 > ymaximo Then
            centroy2 = ymaximo
            centroy1 = ymaximo - alto_aereo
        End If

        ' The lower edge goes to zabajo_aereo and the upper edge to zarriba_aereo; only
        ' actualiza_rejillas_aereo follows, with no DIBUJADOR redraw.
        Me.xizquierdo_aereo = centrox1
        Me.xderecho_aereo = centrox2
        Me.zarriba_aereo = centroy2
        Me.zabajo_aereo = centroy1

        actualiza_rejillas_aereo()

    End Sub

    ''' <summary>
    ''' Narrows the plan view by 5 units around xahora and yahora, making that point the window
    ''' centre instead of keeping it under the cursor as zoomin2 does.
    ''' </summary>
    Private Sub zoomin()

        Dim midecimalc As Double = xahora
        Dim midecimalf As Double = yahora
        Dim factorxf As Double


        factorxf = midecimalc

        Dim centrox1 As Double
        Dim centrox2 As Double
        Dim centroy1 As Double
        Dim centroy2 As Double

        If ancho = anchominimo Then
            Exit Sub
        End If

        ' factorzoom is 50 / ancho and alto is 30 / factorzoom, which equals 0.6 times ancho; e.g.
        ' ancho 50 gives factor 1 and alto 30, and ancho 45 gives a factor of about 1.11 and alto
        ' 27.
        ancho = ancho - 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom

        ' Centre, then clamp: with xminimo 0, ancho 45 and xahora 10, the left edge 10 - 22.5 is
        ' raised to 0 and the right edge becomes 45.
        centrox1 = midecimalc - (ancho / 2)

        If centrox1 < xminimo Then
            centrox1 = xminimo
        End If

        centrox2 = centrox1 + ancho

        If centrox2 > xmaximo Then
            centrox2 = xmaximo
            centrox1 = xmaximo - ancho
        End If

        centroy1 = midecimalf - (alto / 2)

        If centroy1 < yminimo Then
            centroy1 = yminimo
        End If

        centroy2 = centroy1 + alto

        If centroy2 > ymaximo Then
            centroy2 = ymaximo
            centroy1 = ymaximo - alto
        End If

        Me.xizquierdo = centrox1
        Me.xderecho = centrox2
        Me.yarriba = centroy2
        Me.yabajo = centroy1

        ' The view is redrawn with the new edges before the grid is updated.
        DIBUJADOR(False)
        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Zooms in while keeping the world point at xahora, yahora on the same pixel of PictureBox1.
    ''' </summary>
    Private Sub zoomin2()

        Dim midecimalc As Double = xahora
        Dim midecimalf As Double = yahora
        Dim factorxf As Double
        Dim factoryf As Double

        ' Pixel position of the point before the zoom, at 10 * factorzoom pixels per unit; y is
        ' measured from the bottom edge because pixel rows grow downward from the top of
        ' PictureBox1.
        factorxf = (midecimalc - xizquierdo) * 10 * factorzoom
        factoryf = PictureBox1.Height - ((midecimalf - yabajo) * factorzoom * 10)

        If ancho = anchominimo Then
            Exit Sub
        End If

        ancho = ancho - 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom

        ' The new edges are solved so the saved pixel maps back to the same point; e.g. xizquierdo
        ' 0, point 20 and factor 1 give pixel 200, and at ancho 45 the factor is 50/45, so
        ' xizquierdo = 20 - 200/11.11 = 2 and xderecho is 47.
        xizquierdo = midecimalc - (factorxf / (10 * factorzoom))
        xderecho = xizquierdo + ancho
        yabajo = midecimalf - ((PictureBox1.Height - factoryf) / ((10 * factorzoom)))
        yarriba = yabajo + alto

        ' Each clamp shifts the whole window and keeps its width and height; the left check runs
        ' before the right check, so when ancho is wider than the allowed range the right-hand
        ' limit decides.
        If xizquierdo < xminimo Then
            xizquierdo = xminimo
            xderecho = xminimo + ancho

        End If

        If xderecho > xmaximo Then
            xderecho = xmaximo
            xizquierdo = xmaximo - ancho
        End If

        If yabajo < yminimo Then
            yabajo = yminimo
            yarriba = yabajo + alto
        End If
        If yarriba > ymaximo Then
            yarriba = ymaximo
            yabajo = ymaximo - alto
        End If

        ' Clamping may have shifted the view, so the anchor pixel can now show a different point.
        ' These boxes receive the point actually under it, in the unit shown and with a dot as
        ' the decimal mark, as the mouse readout writes it.
        Me.xinmediato.Text = Replace(((factorxf / 10 / factorzoom) + xizquierdo) / unidad_de_medida, ",", ".")
        Me.yinmediato.Text = Replace((((PictureBox1.Height - factoryf) / ((10 * factorzoom))) + yabajo) / unidad_de_medida, ",", ".")

        DIBUJADOR(False)
        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Widening counterpart of zoomin_aereo: it grows the aerial window by 5 units, up to
    ''' ancho_maximo_aereo, with the same centring and limits.
    ''' </summary>
    Private Sub zoomout_aereo()
        'coloca los valores actuales de las cajas de texto

        Dim midecimalc As Double = Val(Me.x3d.Text)
        Dim midecimalf As Double = Val(Me.z3d.Text)

        Dim centrox1 As Double
        Dim centrox2 As Double
        Dim centroy1 As Double
        Dim centroy2 As Double

        If ancho_aereo = ancho_maximo_aereo Then
            Exit Sub
        End If

        ancho_aereo = ancho_aereo + 5
        ' Example: a width of 30 gives a factor of 1 and a height of 30; the height always equals
        ' the width.
        factorzoom_aereo = 30 / ancho_aereo
        alto_aereo = 30 / factorzoom_aereo

        centrox1 = midecimalc - (ancho_aereo / 2)

        If centrox1 < xminimo_aereo Then
            centrox1 = xminimo_aereo
        End If

        centrox2 = centrox1 + ancho_aereo

        If centrox2 > xmaximo Then
            centrox2 = xmaximo
            centrox1 = xmaximo - ancho_aereo
        End If

        centroy1 = midecimalf - (alto_aereo / 2)

        If centroy1 < yminimo Then
            centroy1 = yminimo
        End If

        centroy2 = centroy1 + alto_aereo

        If centroy2 > ymaximo Then
            centroy2 = ymaximo
            centroy1 = ymaximo - alto_aereo
        End If

        Me.xizquierdo_aereo = centrox1
        Me.xderecho_aereo = centrox2
        Me.zarriba_aereo = centroy2
        Me.zabajo_aereo = centroy1

        actualiza_rejillas_aereo()

    End Sub

    ''' <summary>
    ''' Widens the plan view by 5 units, centred on the point shown in xinmediato and yinmediato
    ''' rather than on xahora and yahora.
    ''' </summary>
    Private Sub zoomout()
        'coloca los valores actuales de las cajas de texto

        Dim midecimalc As Double = Val(xinmediato.Text) * unidad_de_medida
        Dim midecimalf As Double = Val(yinmediato.Text) * unidad_de_medida

        Dim centrox1 As Double
        Dim centrox2 As Double
        Dim centroy1 As Double
        Dim centroy2 As Double

        If ancho = anchomaximo Then
            Exit Sub
        End If

        ' Example: ancho 50 becomes 55, so factorzoom is 50/55 (about 0.91) and alto is 33.
        ancho = ancho + 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom

        centrox1 = midecimalc - (ancho / 2)

        If centrox1 < xminimo Then
            centrox1 = xminimo
        End If

        centrox2 = centrox1 + ancho

        If centrox2 > xmaximo Then
            centrox2 = xmaximo
            centrox1 = xmaximo - ancho
        End If

        centroy1 = midecimalf - (alto / 2)

        If centroy1 < yminimo Then
            centroy1 = yminimo
        End If

        centroy2 = centroy1 + alto

        If centroy2 > ymaximo Then
            centroy2 = ymaximo
            centroy1 = ymaximo - alto
        End If

        Me.xizquierdo = centrox1
        Me.xderecho = centrox2
        Me.yarriba = centroy2
        Me.yabajo = centroy1

        DIBUJADOR(False)
        actualizarejillas()

    End Sub

    ''' <summary>
    ''' Widening counterpart of zoomin2, which keeps the point at xahora, yahora on the same pixel.
    ''' </summary>
    Private Sub zoomout2()

        Dim midecimalc As Double = xahora
        Dim midecimalf As Double = yahora

        Dim factorxf As Double
        Dim factoryf As Double

        factorxf = (midecimalc - xizquierdo) * 10 * factorzoom
        factoryf = PictureBox1.Height - ((midecimalf - yabajo) * factorzoom * 10)


        If ancho = anchomaximo Then
            Exit Sub
        End If

        ancho = ancho + 5
        factorzoom = 50 / ancho
        alto = 30 / factorzoom


        ' With the same pixel 200 from xizquierdo 0 and point 20 at ancho 50: at ancho 55 the
        ' pixel scale is 10 * 50/55, about 9.09, so xizquierdo = 20 - 22 = -2 before the xminimo
        ' clamp.
        xizquierdo = midecimalc - (factorxf / (10 * factorzoom))
        xderecho = xizquierdo + ancho
        yabajo = midecimalf - ((PictureBox1.Height - factoryf) / ((10 * factorzoom)))
        yarriba = yabajo + alto

        If xizquierdo < xminimo Then
            xizquierdo = xminimo
            xderecho = xminimo + ancho

        End If

        If xderecho > xmaximo Then
            xderecho = xmaximo
            xizquierdo = xmaximo - ancho
        End If

        If yabajo < yminimo Then
            yabajo = yminimo
            yarriba = yabajo + alto
        End If
        If yarriba > ymaximo Then
            yarriba = ymaximo
            yabajo = ymaximo - alto
        End If

        ' The readout is the same as in zoomin2; the dot decimal mark matters because zoomout
        ' reads these boxes back with Val, which stops at a comma.
        Me.xinmediato.Text = Replace(((factorxf / 10 / factorzoom) + xizquierdo) / unidad_de_medida, ",", ".")
        Me.yinmediato.Text = Replace((((PictureBox1.Height - factoryf) / ((10 * factorzoom))) + yabajo) / unidad_de_medida, ",", ".")

        DIBUJADOR(False)
        actualizarejillas()

    End Sub

End Class
