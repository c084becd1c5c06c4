' Switches the selected line-array and sub models, loads and saves project files, and fills in the
' built-in sub definitions. Choosing an array resets the sub count and the own-sub combo, copies
' one predefined array through asigna_array, then recomputes the array coordinates and the
' frequency response. Choosing a sub in any of the sixteen sub combos copies a predefined sub into
' the slot given by that combo's Tag, then recomputes the response. Both selection handlers return
' at once while controles_deshabilitados is set, so code can change combo selections without
' triggering them. The zzz_configuracion_ routines fill each sub's name, filters, max_spl, outline
' and reduccion table.
Imports System.IO
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub elije_modelo_de_array_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elije_modelo_de_array.SelectedIndexChanged

        ' This guard lets code change the combo's selection without re-running the whole array
        ' setup and recalculation.
        If controles_deshabilitados Then
            Exit Sub

        End If
        ComboSubPropio.Visible = False
        ' Every array change drops the configured subs, so a sub chosen for the previous array
        ' never carries over.
        line_array.numero_de_subbajos = 0
        Dim dasta As Boolean
        ' The guard at the top has already returned if the flag was set, so dasta is always False
        ' here. Restoring it therefore re-enables the handlers after the forced reset of
        ' ComboSubPropio below.
        dasta = controles_deshabilitados
        controles_deshabilitados = True
        ComboSubPropio.SelectedIndex = 0   'Cuando cambia un line array , se resetea siempre el sub.... 
        controles_deshabilitados = dasta
        ' Matching is on the exact displayed text. If a text has no branch, asigna_array is not
        ' called, but modelo_de_line_array is still overwritten and both recalculations still run.
        If elije_modelo_de_array.Text = "Zalvaria LA-212n" Then

            asigna_array(la212n)
        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-212a" Then

            asigna_array(la212a)
        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-112a" Then

            asigna_array(la112a)
        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-108a + SB-118" Then

            asigna_array(la108a)
            ' Only the branches that also show ComboSubPropio let the user change the sub model.
            ' Elsewhere the combo stays hidden, as set at the top of this handler.
            line_array.modelSub = Modelos.subModel(2)
            ComboSubPropio.Visible = True

        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-Twin" Then

            asigna_array(la_twin)
        ElseIf elije_modelo_de_array.Text = "Zalvaria EVO-212a" Or elije_modelo_de_array.Text = "Zalvaria ST-212A" Then

            asigna_array(evo212)
        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-205 + MB-118" Then

            asigna_array(la205)
            line_array.modelSub = Modelos.subModel(1)
            ComboSubPropio.Visible = True
        ElseIf elije_modelo_de_array.Text = "Zalvaria ST-112" Or elije_modelo_de_array.Text = "Zalvaria ST-112A" Then

            asigna_array(st112)

        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-115P" Then

            asigna_array(la115p)

        ElseIf elije_modelo_de_array.Text = "Zalvaria LA-208Ad" Then

            asigna_array(la208ad)
            ' This branch sets a sub model but leaves ComboSubPropio hidden, so the user cannot
            ' override it from that combo.
            line_array.modelSub = Modelos.subModel(3)
        End If

        ' The text is stored before the two recalculations, so they run with the new model name
        ' already in place.
        modelo_de_line_array = elije_modelo_de_array.Text
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()

    End Sub

    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        Dim fic As String = ""
        Dim wfin As Integer = 7
        Dim file1 As Integer = 0
        Dim wfile As Integer = 0
        ' OpenFile opens the file the user picked, and the reader takes the whole file as a single
        ' string.
        Dim objReader As New System.IO.StreamReader(OpenFileDialog2.OpenFile())

        fic = objReader.ReadToEnd()

        ' Closing the reader releases the file before parsing, so the file is not held open while
        ' the project loads.
        objReader.Close()

        ' Both the file's text and its full path are passed on.
        abre_archivo_proyecto(fic, OpenFileDialog2.FileName)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click


        ' The panel to show is chosen by a string key.
        desicion_panelvisible("panelproyecto")
    End Sub

    Private Sub obvobex_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs before the settings are saved. Neither call receives e, so nothing in this
        ' handler cancels the close.
        cuidado_con_los_cambios()
        guardar_settings()

    End Sub


    Private Sub guardarcomo_Click(ByVal sender As System.Object, ByVal e1 As System.EventArgs) Handles guardarcomo.Click
        ' Project state is gathered before the dialog opens, while the user is still choosing a
        ' file name.
        guarda_variable_proyecto()
        SaveFileDialog1.Filter = "G.P.A. Zalvaria |*.gpae"
        SaveFileDialog1.Title = "G.P.A. Zalvaria"
        ' Clearing the name stops the dialog from offering the previously used file name.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.RestoreDirectory = True
        SaveFileDialog1.ShowDialog()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Buttons 7, 9, 10 and 8 each copy one display value into TextBox1 as text through CStr.
        Me.TextBox1.Text = CStr(nivel_db_abajo)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.TextBox1.Text = CStr(nivel_db_arriba)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.TextBox1.Text = CStr(factorzoom_db)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.TextBox1.Text = CStr(rango_dinamico_db)
    End Sub

    Private Sub elije_modelo_sub_16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elije_modelo_sub_15.SelectedIndexChanged, elije_modelo_sub_9.SelectedIndexChanged, elije_modelo_sub_8.SelectedIndexChanged, elije_modelo_sub_7.SelectedIndexChanged, elije_modelo_sub_6.SelectedIndexChanged, elije_modelo_sub_5.SelectedIndexChanged, elije_modelo_sub_4.SelectedIndexChanged, elije_modelo_sub_3.SelectedIndexChanged, elije_modelo_sub_2.SelectedIndexChanged, elije_modelo_sub_16.SelectedIndexChanged, elije_modelo_sub_14.SelectedIndexChanged, elije_modelo_sub_13.SelectedIndexChanged, elije_modelo_sub_12.SelectedIndexChanged, elije_modelo_sub_11.SelectedIndexChanged, elije_modelo_sub_10.SelectedIndexChanged, elije_modelo_sub_1.SelectedIndexChanged

        If controles_deshabilitados Then
            Exit Sub

        End If
        Dim cuentasub As Integer
        ' Each of the sixteen combos carries its slot number in Tag. A Tag of Nothing converts to
        ' 0 under CInt.
        cuentasub = CInt(sender.tag)

        ' sender is typed Object, so reading .tag and .text is late-bound. The first branch whose
        ' nombre equals the text wins.
        If sender.text = lab218.nombre Then

            asigna_sub_bajo(lab218, cuentasub)

        ElseIf sender.text = lab218a.nombre Then

            asigna_sub_bajo(lab218a, cuentasub)
        ElseIf sender.text = lab118a.nombre Then

            asigna_sub_bajo(lab118a, cuentasub)
        ElseIf sender.text = sb118a.nombre Then

            asigna_sub_bajo(sb118a, cuentasub)

        ElseIf sender.text = mb118.nombre Then

            asigna_sub_bajo(mb118, cuentasub)
        ElseIf sender.text = sw3400.nombre Then

            asigna_sub_bajo(sw3400, cuentasub)

        ElseIf sender.text = sb118a.nombre Then

            asigna_sub_bajo(sb118a, cuentasub)

        ElseIf sender.text = diva.nombre Then

            asigna_sub_bajo(diva, cuentasub)

        ElseIf sender.text = stb118.nombre Then

            asigna_sub_bajo(stb118, cuentasub)

        ElseIf sender.text = stb218.nombre Then

            asigna_sub_bajo(stb218, cuentasub)

        ElseIf sender.text = w118d.nombre Then
            asigna_sub_bajo(w118d, cuentasub)

        ElseIf sender.text = bpw121.nombre Then

            asigna_sub_bajo(bpw121, cuentasub)
        End If

        ' The response is recomputed even when the text matched no sub and nothing was assigned.
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Defines the lab218 sub: name, crossover filters, a 7-point, 5-line outline, a reduccion
    ''' table and max_spl. Unlike the other routines here, it does not call
    ''' imagen.actualizar_puntos.
    ''' </summary>
    Sub zzz_configuracion_lab218()
        Dim ie As Integer

        lab218.nombre = "LAB-218"

        lab218.imagen.numero_de_puntos = 7
        lab218.imagen.numero_de_lineas = 5


        ' Each filter takes a value, a filter type, a slope and a role constant from Cross_over.
        ' hpf and lpf use different types in this routine.
        lab218.hpf.inicializar(32.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        lab218.lpf.inicializar(90.0, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)


        ' quin sets the outline's height, tir its depth to the left of the origin, and grori the x
        ' of an inner line. For example, quin = 0.56 puts the top and bottom edges at Y = +0.28
        ' and -0.28.
        Dim quin As Single = 0.56
        Dim tir As Single = 0.779
        Dim grori As Single = 0.1


        ' Vertex 1 sits at the origin but appears in no point pair, so it is never joined to
        ' another point.
        lab218.imagen.vertice(1).X = 0
        lab218.imagen.vertice(1).Y = 0

        lab218.imagen.vertice(2).X = 0
        lab218.imagen.vertice(2).Y = quin / 2

        lab218.imagen.vertice(3).X = 0
        lab218.imagen.vertice(3).Y = -quin / 2

        lab218.imagen.vertice(4).X = -tir
        lab218.imagen.vertice(4).Y = -quin / 2

        lab218.imagen.vertice(5).X = -tir
        lab218.imagen.vertice(5).Y = quin / 2

        lab218.imagen.vertice(6).X = -grori
        lab218.imagen.vertice(6).Y = -quin / 2

        lab218.imagen.vertice(7).X = -grori
        lab218.imagen.vertice(7).Y = quin / 2


        ' Pairs 1 to 4 join 2→3→4→5→2, which closes the rectangle from x = 0 to x = -tir. Pair 5
        ' joins 6 and 7, a vertical line at x = -grori.
        lab218.imagen.par_de_puntos(1).numero_1 = 2
        lab218.imagen.par_de_puntos(1).numero_2 = 3

        lab218.imagen.par_de_puntos(2).numero_1 = 3
        lab218.imagen.par_de_puntos(2).numero_2 = 4

        lab218.imagen.par_de_puntos(3).numero_1 = 4
        lab218.imagen.par_de_puntos(3).numero_2 = 5

        lab218.imagen.par_de_puntos(4).numero_1 = 5
        lab218.imagen.par_de_puntos(4).numero_2 = 2

        lab218.imagen.par_de_puntos(5).numero_1 = 6
        lab218.imagen.par_de_puntos(5).numero_2 = 7

        ' The table is indexed (1, i, 0) for i = 1 to 31. It climbs to 0 at i = 7, and the loop
        ' below holds i = 9 to 31 at entry 8's value of -1.83.
        lab218.reductor.reduccion(1, 1, 0) = -22.54
        lab218.reductor.reduccion(1, 2, 0) = -17.49
        lab218.reductor.reduccion(1, 3, 0) = -11.39
        lab218.reductor.reduccion(1, 4, 0) = -5.68
        lab218.reductor.reduccion(1, 5, 0) = -2.13
        lab218.reductor.reduccion(1, 6, 0) = -0.07
        lab218.reductor.reduccion(1, 7, 0) = 0
        lab218.reductor.reduccion(1, 8, 0) = -1.83
        For ie = 9 To 31
            lab218.reductor.reduccion(1, ie, 0) = -1.83

        Next

        lab218.max_spl = 130


    End Sub

    ''' <summary>
    ''' Fills lab118a the same way as lab218, with its own dimensions and table, and calls
    ''' actualizar_puntos once the outline is complete.
    ''' </summary>
    Public Sub zzz_configuracion_lab118a()
        Dim ie As Integer


        lab118a.nombre = "LAB-118a"
        lab118a.max_spl = 128
        lab118a.hpf.inicializar(32.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        lab118a.lpf.inicializar(90.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)


        lab118a.imagen.numero_de_puntos = 7
        lab118a.imagen.numero_de_lineas = 5

        Dim quin As Single = 0.6
        Dim tir As Single = 0.735

        Dim grori As Single = 0.15


        lab118a.imagen.vertice(1).X = 0
        lab118a.imagen.vertice(1).Y = 0

        lab118a.imagen.vertice(2).X = 0
        lab118a.imagen.vertice(2).Y = quin / 2

        lab118a.imagen.vertice(3).X = 0
        lab118a.imagen.vertice(3).Y = -quin / 2

        lab118a.imagen.vertice(4).X = -tir
        lab118a.imagen.vertice(4).Y = -quin / 2

        lab118a.imagen.vertice(5).X = -tir
        lab118a.imagen.vertice(5).Y = quin / 2

        lab118a.imagen.vertice(6).X = -grori
        lab118a.imagen.vertice(6).Y = -quin / 2

        lab118a.imagen.vertice(7).X = -grori
        lab118a.imagen.vertice(7).Y = quin / 2

        lab118a.imagen.par_de_puntos(1).numero_1 = 2
        lab118a.imagen.par_de_puntos(1).numero_2 = 3

        lab118a.imagen.par_de_puntos(2).numero_1 = 3
        lab118a.imagen.par_de_puntos(2).numero_2 = 4

        lab118a.imagen.par_de_puntos(3).numero_1 = 4
        lab118a.imagen.par_de_puntos(3).numero_2 = 5

        lab118a.imagen.par_de_puntos(4).numero_1 = 5
        lab118a.imagen.par_de_puntos(4).numero_2 = 2

        lab118a.imagen.par_de_puntos(5).numero_1 = 6
        lab118a.imagen.par_de_puntos(5).numero_2 = 7

        ' This runs only after all vertices and pairs are set, so it sees the finished outline.
        lab118a.imagen.actualizar_puntos()

        ' Values rise to 0 at i = 9 and fall after it. The loop copies entry 18's -43.04317 into i
        ' = 19 to 31.
        lab118a.reductor.reduccion(1, 1, 0) = -28.86427
        lab118a.reductor.reduccion(1, 2, 0) = -28.02199
        lab118a.reductor.reduccion(1, 3, 0) = -22.90957
        lab118a.reductor.reduccion(1, 4, 0) = -15.9832
        lab118a.reductor.reduccion(1, 5, 0) = -8.22036
        lab118a.reductor.reduccion(1, 6, 0) = -2.12281
        lab118a.reductor.reduccion(1, 7, 0) = -0.66129
        lab118a.reductor.reduccion(1, 8, 0) = -0.90987

        lab118a.reductor.reduccion(1, 9, 0) = 0
        lab118a.reductor.reduccion(1, 10, 0) = -1.20088
        lab118a.reductor.reduccion(1, 11, 0) = -0.91577
        lab118a.reductor.reduccion(1, 12, 0) = -2.33984
        lab118a.reductor.reduccion(1, 13, 0) = -6.25238
        lab118a.reductor.reduccion(1, 14, 0) = -13.66746

        lab118a.reductor.reduccion(1, 15, 0) = -19.41869
        lab118a.reductor.reduccion(1, 16, 0) = -25.2646
        lab118a.reductor.reduccion(1, 17, 0) = -37.02115
        lab118a.reductor.reduccion(1, 18, 0) = -43.04317


        For ie = 19 To 31
            lab118a.reductor.reduccion(1, ie, 0) = -43.04317
        Next

        ' This overrides the 128 set at the start of the routine, so lab118a ends with max_spl
        ' 130.
        lab118a.max_spl = 130


    End Sub
    ''' <summary>
    ''' Fills sb118a, the only sub here with max_spl 125, using the shared outline layout and its
    ''' own table.
    ''' </summary>
    Public Sub zzz_configuracion_sb118a()
        Dim ie As Integer


        sb118a.nombre = "SB-118a"

        sb118a.hpf.inicializar(32.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        sb118a.lpf.inicializar(90.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)
        sb118a.max_spl = 125


        sb118a.imagen.numero_de_puntos = 7
        sb118a.imagen.numero_de_lineas = 5


        Dim quin As Single = 0.561
        Dim tir As Single = 0.593
        Dim grori As Single = 0.1


        sb118a.imagen.vertice(1).X = 0
        sb118a.imagen.vertice(1).Y = 0

        sb118a.imagen.vertice(2).X = 0
        sb118a.imagen.vertice(2).Y = quin / 2

        sb118a.imagen.vertice(3).X = 0
        sb118a.imagen.vertice(3).Y = -quin / 2

        sb118a.imagen.vertice(4).X = -tir
        sb118a.imagen.vertice(4).Y = -quin / 2

        sb118a.imagen.vertice(5).X = -tir
        sb118a.imagen.vertice(5).Y = quin / 2

        sb118a.imagen.vertice(6).X = -grori
        sb118a.imagen.vertice(6).Y = -quin / 2

        sb118a.imagen.vertice(7).X = -grori
        sb118a.imagen.vertice(7).Y = quin / 2


        sb118a.imagen.par_de_puntos(1).numero_1 = 2
        sb118a.imagen.par_de_puntos(1).numero_2 = 3

        sb118a.imagen.par_de_puntos(2).numero_1 = 3
        sb118a.imagen.par_de_puntos(2).numero_2 = 4

        sb118a.imagen.par_de_puntos(3).numero_1 = 4
        sb118a.imagen.par_de_puntos(3).numero_2 = 5

        sb118a.imagen.par_de_puntos(4).numero_1 = 5
        sb118a.imagen.par_de_puntos(4).numero_2 = 2

        sb118a.imagen.par_de_puntos(5).numero_1 = 6
        sb118a.imagen.par_de_puntos(5).numero_2 = 7

        sb118a.imagen.actualizar_puntos()

        ' The table peaks at 0 at i = 15. Entry 18 is -3.04562, while the loop below writes
        ' -43.04317 into i = 19 to 31.
        sb118a.reductor.reduccion(1, 1, 0) = -23.68183
        sb118a.reductor.reduccion(1, 2, 0) = -20.20309
        sb118a.reductor.reduccion(1, 3, 0) = -15.59839
        sb118a.reductor.reduccion(1, 4, 0) = -9.96238
        sb118a.reductor.reduccion(1, 5, 0) = -6.35962
        sb118a.reductor.reduccion(1, 6, 0) = -2.90512
        sb118a.reductor.reduccion(1, 7, 0) = -0.47479
        sb118a.reductor.reduccion(1, 8, 0) = -1.07354

        sb118a.reductor.reduccion(1, 9, 0) = -0.93657
        sb118a.reductor.reduccion(1, 10, 0) = -1.88726
        sb118a.reductor.reduccion(1, 11, 0) = -2.22435
        sb118a.reductor.reduccion(1, 12, 0) = -0.90551
        sb118a.reductor.reduccion(1, 13, 0) = -1.36559
        sb118a.reductor.reduccion(1, 14, 0) = -0.40698

        sb118a.reductor.reduccion(1, 15, 0) = 0
        sb118a.reductor.reduccion(1, 16, 0) = -1.86173
        sb118a.reductor.reduccion(1, 17, 0) = -6.96702
        sb118a.reductor.reduccion(1, 18, 0) = -3.04562


        For ie = 19 To 31
            sb118a.reductor.reduccion(1, ie, 0) = -43.04317
        Next

    End Sub

    ''' <summary>
    ''' Fills mb118. Besides the usual fields it sets peso, and its filters are initialised at 80.0
    ''' and 250.0 rather than the 32.0/90.0 pair used by most routines here.
    ''' </summary>
    Public Sub zzz_configuracion_mb118()
        Dim ie As Integer


        mb118.nombre = "MB-118"
        mb118.peso = 34

        mb118.max_spl = 130


        mb118.hpf.inicializar(80.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        mb118.lpf.inicializar(250.0, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_18dB_OCT, Cross_over.SUBBAJO)


        mb118.imagen.numero_de_puntos = 7
        mb118.imagen.numero_de_lineas = 5

        ' Here tir = 0.4 gives the shallowest outline of these routines: the rectangle spans x = 0
        ' to -0.4 with Y = ±0.27.
        Dim quin As Single = 0.54
        Dim tir As Single = 0.4
        Dim grori As Single = 0.1


        mb118.imagen.vertice(1).X = 0
        mb118.imagen.vertice(1).Y = 0

        mb118.imagen.vertice(2).X = 0
        mb118.imagen.vertice(2).Y = quin / 2

        mb118.imagen.vertice(3).X = 0
        mb118.imagen.vertice(3).Y = -quin / 2

        mb118.imagen.vertice(4).X = -tir
        mb118.imagen.vertice(4).Y = -quin / 2

        mb118.imagen.vertice(5).X = -tir
        mb118.imagen.vertice(5).Y = quin / 2

        mb118.imagen.vertice(6).X = -grori
        mb118.imagen.vertice(6).Y = -quin / 2

        mb118.imagen.vertice(7).X = -grori
        mb118.imagen.vertice(7).Y = quin / 2

        mb118.imagen.par_de_puntos(1).numero_1 = 2
        mb118.imagen.par_de_puntos(1).numero_2 = 3

        mb118.imagen.par_de_puntos(2).numero_1 = 3
        mb118.imagen.par_de_puntos(2).numero_2 = 4

        mb118.imagen.par_de_puntos(3).numero_1 = 4
        mb118.imagen.par_de_puntos(3).numero_2 = 5

        mb118.imagen.par_de_puntos(4).numero_1 = 5
        mb118.imagen.par_de_puntos(4).numero_2 = 2

        mb118.imagen.par_de_puntos(5).numero_1 = 6
        mb118.imagen.par_de_puntos(5).numero_2 = 7

        mb118.imagen.actualizar_puntos()

        ' Entries 1 to 4 are whole numbers stepping from -30 to -17. The later entries are
        ' fractional.
        mb118.reductor.reduccion(1, 1, 0) = -30.0
        mb118.reductor.reduccion(1, 2, 0) = -25.0
        mb118.reductor.reduccion(1, 3, 0) = -20.0
        mb118.reductor.reduccion(1, 4, 0) = -17.0
        mb118.reductor.reduccion(1, 5, 0) = -13.56333
        mb118.reductor.reduccion(1, 6, 0) = -9.84435
        mb118.reductor.reduccion(1, 7, 0) = -1.8254
        mb118.reductor.reduccion(1, 8, 0) = -2.3654

        ' Entry 9 is slightly above zero (0.0029) and entry 11 is exactly 0, so 0 is not the
        ' table's maximum.
        mb118.reductor.reduccion(1, 9, 0) = 0.0029
        mb118.reductor.reduccion(1, 10, 0) = -0.5967
        mb118.reductor.reduccion(1, 11, 0) = 0
        mb118.reductor.reduccion(1, 12, 0) = -1.0
        mb118.reductor.reduccion(1, 13, 0) = -4.0

        mb118.reductor.reduccion(1, 14, 0) = -17.98083
        mb118.reductor.reduccion(1, 15, 0) = -25.73983
        For ie = 16 To 31
            ' Entry 15 is read on every pass but never written by the loop, so each step uses
            ' -25.73983. For example, ie = 16 gives -25.73983 - 3 * 1 = -28.73983 and ie = 31
            ' gives -73.73983. Every entry from 16 on therefore falls below entry 15.
            mb118.reductor.reduccion(1, ie, 0) = mb118.reductor.reduccion(1, 15, 0) - 3 * (ie - 15)
        Next

    End Sub

    ''' <summary>
    ''' Fills bpw121 with peso 60, max_spl 130, filters at 30.0 and 80.0, and the same seven-point
    ''' outline layout.
    ''' </summary>
    Sub zzz_configuracion_bpw121()
        Dim ie As Integer

        bpw121.nombre = "BPW121"
        bpw121.peso = 60
        bpw121.max_spl = 130

        bpw121.hpf.inicializar(30.0, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        bpw121.lpf.inicializar(80.0, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)

        bpw121.imagen.numero_de_puntos = 7
        bpw121.imagen.numero_de_lineas = 5


        ' With quin = 0.67 the top and bottom edges sit at Y = ±0.335, and tir = 0.72 places the
        ' back edge at x = -0.72.
        Dim quin As Single = 0.67
        Dim tir As Single = 0.72
        Dim grori As Single = 0.1

        bpw121.imagen.vertice(1).X = 0
        bpw121.imagen.vertice(1).Y = 0

        bpw121.imagen.vertice(2).X = 0
        bpw121.imagen.vertice(2).Y = quin / 2

        bpw121.imagen.vertice(3).X = 0
        bpw121.imagen.vertice(3).Y = -quin / 2

        bpw121.imagen.vertice(4).X = -tir
        bpw121.imagen.vertice(4).Y = -quin / 2

        bpw121.imagen.vertice(5).X = -tir
        bpw121.imagen.vertice(5).Y = quin / 2

        bpw121.imagen.vertice(6).X = -grori
        bpw121.imagen.vertice(6).Y = -quin / 2

        bpw121.imagen.vertice(7).X = -grori
        bpw121.imagen.vertice(7).Y = quin / 2

        bpw121.imagen.par_de_puntos(1).numero_1 = 2
        bpw121.imagen.par_de_puntos(1).numero_2 = 3

        bpw121.imagen.par_de_puntos(2).numero_1 = 3
        bpw121.imagen.par_de_puntos(2).numero_2 = 4

        bpw121.imagen.par_de_puntos(3).numero_1 = 4
        bpw121.imagen.par_de_puntos(3).numero_2 = 5

        bpw121.imagen.par_de_puntos(4).numero_1 = 5
        bpw121.imagen.par_de_puntos(4).numero_2 = 2

        bpw121.imagen.par_de_puntos(5).numero_1 = 6
        bpw121.imagen.par_de_puntos(5).numero_2 = 7

        bpw121.imagen.actualizar_puntos()





        ' The table peaks at 0 at i = 6 and falls steeply to -54.9398 at i = 18. The loop copies
        ' that value into i = 19 to 31.
        bpw121.reductor.reduccion(1, 1, 0) = -31.30977
        bpw121.reductor.reduccion(1, 2, 0) = -26.31906
        bpw121.reductor.reduccion(1, 3, 0) = -19.47399
        bpw121.reductor.reduccion(1, 4, 0) = -10.5091
        bpw121.reductor.reduccion(1, 5, 0) = -1.8075
        bpw121.reductor.reduccion(1, 6, 0) = 0
        bpw121.reductor.reduccion(1, 7, 0) = -3.4652
        bpw121.reductor.reduccion(1, 8, 0) = -8.0326
        bpw121.reductor.reduccion(1, 9, 0) = -17.52926
        bpw121.reductor.reduccion(1, 10, 0) = -27.8559
        bpw121.reductor.reduccion(1, 11, 0) = -31.95932
        bpw121.reductor.reduccion(1, 12, 0) = -36.14499
        bpw121.reductor.reduccion(1, 13, 0) = -38.24171
        bpw121.reductor.reduccion(1, 14, 0) = -43.58351
        bpw121.reductor.reduccion(1, 15, 0) = -47.13994
        bpw121.reductor.reduccion(1, 16, 0) = -50.71717
        bpw121.reductor.reduccion(1, 17, 0) = -53.58532
        bpw121.reductor.reduccion(1, 18, 0) = -54.9398

        For ie = 19 To 31
            bpw121.reductor.reduccion(1, ie, 0) = -54.9398

        Next




    End Sub

End Class
