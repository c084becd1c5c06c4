' Draws a sound-level map onto the given Graphics surface, one vel-by-vel block of PictureBox1 at
' a time. Each block's pixel is turned into a field coordinate. For each analysis frequency, every
' source (line_array speakers, the form's subbajo entries and line_array subbajo entries) gets a
' distance, table-interpolated directional and frequency losses, crossover and air losses, then an
' amplitude and a phase. The sources are summed as phasors into a dB level, and the levels of all
' frequencies are averaged to pick the block colour. Within one frequency the per-source fields
' are written before they are read: distance before amplitude and phase, reductions before
' amplitude.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws directly on campo and returns that same object once every block is painted. It reads
    ''' form state (vel, factorzoom, xizquierdo, yabajo, minimonps, the colour tables and the source
    ''' collections) and writes per-source working fields (distancia, angulo, reduccion_*, amplitud,
    ''' angulodefase), so those fields hold values for the last point and frequency when it returns.
    ''' </summary>
    Private Function GENERADOR(ByVal campo As Graphics)

        ' Used only as the loop index when searching a subwoofer's own frequency table.
        Dim speaker_id As Integer
        Dim posicion1 As Integer
        Dim posicion2 As Integer
        Dim posicion1_s As Integer
        Dim posicion2_s As Integer


        Dim reduccion_frecuencia_x As Double
        Dim reduccion_frecuencia_x1 As Double
        Dim reduccion_frecuencia_x2 As Double
        Dim reduccion_frecuencia_y1 As Double
        Dim reduccion_frecuencia_y2 As Double

        Dim i As Integer
        Dim i_maximo As Integer

        ' Holds the field coordinate of the current pixel. It is recomputed for every frequency,
        ' although it only depends on h and g.
        Dim patio As New punto

        ' The bar runs from 1 to the picture height and advances vel per row; for example, height
        ' 400 and vel 4 give 100 rows of 4 steps each, which reach the maximum.
        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ProgressBar1.Maximum = PictureBox1.Height
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1 * vel

        Dim ratio_fase(20) As Double
        Dim tolerancia As Double = 0.00000000001
        For k = 1 To 20
            ratio_fase(k) = 1
        Next k

        Dim color_de_figuras As Color
        color_de_figuras = Color.White
        ' A single pen is reused for every block; only its colour changes, and it is disposed at
        ' the end.
        Dim pluma As New Pen(color_de_figuras, 1)

        Dim distancia_sub(20) As Double
        Dim amplitud_sub(20) As Double

        Dim color_c As Integer

        Dim valor_po As Double
        Dim offsetp As Double

        Dim deltatrio As Double
        Dim suma_reduccion_frecuencia As Double

        Dim radianes As Double

        Dim incide As Double
        Dim Paso As Integer

        Dim frecuenciastrio() As Single

        ' haat and best accumulate the cosine and sine parts of the summed source phasors; ksee is
        ' their magnitude.
        Dim haat As Double
        Dim best As Double
        Dim ksee As Double

        ' Set when the point lies closer than 0.5 field units to any source; it then forces a
        ' black block in the default palette.
        Dim cabezota As Boolean

        Dim POTENCIAL_PAPA As Double
        Dim relleno As Double

        Dim frecuencia_maxima_s As Double
        Dim frecuencia_minima_s As Integer

        Dim acumuladon As Single

        Dim potencial_local As Double

        Dim marray(20) As Single

        Dim colorindice As Double

        Dim frecuencia_minima As Double
        Dim frecuencia_maxima As Double
        Dim frecuencia_interna As Double

        Dim coss As Double
        Dim sienn As Double
        Dim angu As Double
        Dim angu1 As Double
        Dim red_inf As Double
        Dim red_sup As Double
        Dim red_inf_sig As Double
        Dim red_sup_sig As Double
        'ENTRADA DE DATOS

        'PUNTOS HIJOS***********************************************************

        'PUNTOS MADRES********************************************************
        Dim integralx(20) As Double
        Dim integraly(20) As Double

        Paso = 1

        posicion2 = 1
        'COMIENZA PROCESO**************************************************
        haat = 0
        best = 0
        cabezota = False

        posicion1 = 0
        frecuencia_maxima_s = Val(cajafrecuencia.Text)


        Dim reductor(20) As Double
        Dim reductor1(20) As Double
        Dim reductor2(20) As Double


        Dim i_inicio As Integer
        Dim i_final As Integer


        ' Number of sixth-octave steps taken on each side of the centre frequency; the inner loop
        ' reads indices 0 to 2*n_de_capas. "1 Oct." gives 6 and 13 frequencies from f/2 to 2f.
        ' "1/3 Oct." gives 2 and 5 frequencies. Any unmatched text gives 0, so only the centre
        ' frequency is used.
        Dim n_de_capas As Integer
        If anchobanda.Text = "1/6 Oct." Then
            n_de_capas = 1
        ElseIf anchobanda.Text = "1/3 Oct." Then
            n_de_capas = 2
        ElseIf anchobanda.Text = "1/2 Oct." Then
            n_de_capas = 3
        ElseIf anchobanda.Text = "1 Oct." Then
            n_de_capas = 6
        ElseIf anchobanda.Text = "2 Oct." Then
            n_de_capas = 12
        ElseIf anchobanda.Text = "Banda Ancha/Wideband" Then
            n_de_capas = 7
        Else
            n_de_capas = 0
        End If

        frecuencia_maxima_s = Val(cajafrecuencia.Text)


        Dim frecuencia_temporal As Double

        ' Starting value only; it is overwritten from frecuenciastrio at the top of each frequency
        ' iteration.
        frecuencia_temporal = CInt(frecuencia_maxima_s)

        Dim asdd As Single

        ' The series alternates around the centre: odd indices multiply by asdd^k and even indices
        ' divide, with k = (index+1)\2. Any range 0..2n is therefore symmetric in sixth-octave
        ' steps. For 1000, index 1 is about 1122 and index 2 about 891, since asdd = 2^(1/6) ≈
        ' 1.1225.
        ReDim frecuenciastrio(24)
        asdd = 2 ^ (1 / 6)
        frecuenciastrio(0) = frecuencia_maxima_s
        frecuenciastrio(1) = frecuencia_maxima_s * asdd
        frecuenciastrio(2) = frecuencia_maxima_s / asdd
        frecuenciastrio(3) = frecuencia_maxima_s * asdd ^ 2
        frecuenciastrio(4) = frecuencia_maxima_s / asdd ^ 2
        frecuenciastrio(5) = frecuencia_maxima_s * asdd ^ 3
        frecuenciastrio(6) = frecuencia_maxima_s / asdd ^ 3
        frecuenciastrio(7) = frecuencia_maxima_s * asdd ^ 4
        frecuenciastrio(8) = frecuencia_maxima_s / asdd ^ 4
        frecuenciastrio(9) = frecuencia_maxima_s * asdd ^ 5
        frecuenciastrio(10) = frecuencia_maxima_s / asdd ^ 5
        frecuenciastrio(11) = frecuencia_maxima_s * asdd ^ 6
        frecuenciastrio(12) = frecuencia_maxima_s / asdd ^ 6
        frecuenciastrio(13) = frecuencia_maxima_s * asdd ^ 7
        frecuenciastrio(14) = frecuencia_maxima_s / asdd ^ 7
        frecuenciastrio(15) = frecuencia_maxima_s * asdd ^ 8
        frecuenciastrio(16) = frecuencia_maxima_s / asdd ^ 8
        frecuenciastrio(17) = frecuencia_maxima_s * asdd ^ 9
        frecuenciastrio(18) = frecuencia_maxima_s / asdd ^ 9
        frecuenciastrio(19) = frecuencia_maxima_s * asdd ^ 10
        frecuenciastrio(20) = frecuencia_maxima_s / asdd ^ 10
        frecuenciastrio(21) = frecuencia_maxima_s * asdd ^ 11
        frecuenciastrio(22) = frecuencia_maxima_s / asdd ^ 11
        frecuenciastrio(23) = frecuencia_maxima_s * asdd ^ 12
        frecuenciastrio(24) = frecuencia_maxima_s / asdd ^ 12


        ' For the wide band, a fixed frequency list replaces the sixth-octave series. The same
        ' index range is still used.
        If anchobanda.Text = "Banda Ancha/Wideband" Then

            ' With n_de_capas = 7 the inner loop reads indices 0 to 14 of this list, so entries 15
            ' to 24 are not reached.
            frecuenciastrio(0) = (40)
            frecuenciastrio(1) = (80)
            frecuenciastrio(2) = (100)
            frecuenciastrio(3) = (125)
            frecuenciastrio(4) = (160)
            frecuenciastrio(5) = (200)
            frecuenciastrio(6) = (250)
            frecuenciastrio(7) = (315)
            frecuenciastrio(8) = (400)
            frecuenciastrio(9) = (630)
            frecuenciastrio(10) = (800)
            frecuenciastrio(11) = (5000)
            frecuenciastrio(12) = (5000)
            frecuenciastrio(13) = (80)
            frecuenciastrio(14) = (100)
            frecuenciastrio(15) = (2500)
            frecuenciastrio(16) = (3150)
            frecuenciastrio(17) = (4000)
            frecuenciastrio(18) = (5000)
            frecuenciastrio(19) = (5000)
            frecuenciastrio(20) = (5000)
            frecuenciastrio(21) = (6300)
            frecuenciastrio(22) = (8000)
            frecuenciastrio(23) = (10000)
            frecuenciastrio(24) = (12500)

        End If

        Dim ancho_de_pulso As Single


        Dim accu As Single
        ' Sum of the rounded per-frequency levels for the current block; it is averaged into
        ' relleno and reset after the frequency loop.
        accu = 0

        Dim maximo_nps As Double

        deltatrio = 0


        Dim h, g, paso_grafico As Integer
        Dim adad As Double
        Dim psd As Double

        ' Rows and columns advance by vel, so each computed pixel stands for a vel-by-vel block
        ' painted in one colour.
        For g = 0 To PictureBox1.Height - 1 Step vel
            ProgressBar1.PerformStep()
            For h = 0 To PictureBox1.Width - 1 Step vel
                'INICIAR ALTAVOCES
                'RESTAURAR ESTADOS,VALORES
                'INICIAR FOR ALTAVOCES
                'SI ESTA ACTIVO,ENTRA A CALCULAR AMPLITUD EN PUNTO ELEGIDO
                'CALCULA AMPLITUD
                'SUMA TODOS LOS ALTAVOCES(SUMA ESCALAR)
                'GRAFICAR SUMA

                For i = 0 To 2 * n_de_capas

                    frecuencia_temporal = frecuenciastrio(i)

                    ' Pixel to field coordinates: divide by 10, then by factorzoom, then add the
                    ' offset. y is measured from the picture bottom, so rows near the top map to
                    ' larger y. Example: h = 200, factorzoom 2, xizquierdo 5 gives 200/10/2 + 5 =
                    ' 15.
                    patio.x = h / 10
                    patio.y = (PictureBox1.Height - g) / 10
                    patio.x = patio.x / factorzoom + xizquierdo
                    patio.y = patio.y / factorzoom + yabajo

                    ' Finds the third-octave bracket that contains the frequency. posicion1 is the
                    ' table column (1 to 30) of the lower edge, and posicion1_s/posicion2_s are
                    ' the edge frequencies. Example: 1122 falls in 1000–1250, giving column 18. A
                    ' frequency outside 20–20000 matches no branch and keeps the previous bracket.
                    If (frecuencia_temporal >= 20 And frecuencia_temporal <= 25) Then
                        posicion2_s = 25
                        posicion1_s = 20
                        posicion1 = CInt(1)
                    ElseIf (frecuencia_temporal > 25 And frecuencia_temporal <= 31) Then
                        posicion2_s = 31
                        posicion1_s = 25
                        posicion1 = CInt(2)
                    ElseIf (frecuencia_temporal > 31 And frecuencia_temporal <= 40) Then
                        posicion2_s = 40
                        posicion1_s = 31
                        posicion1 = CInt(3)
                    ElseIf (frecuencia_temporal > 40 And frecuencia_temporal <= 50) Then
                        posicion2_s = 50
                        posicion1_s = 40
                        posicion1 = CInt(4)
                    ElseIf (frecuencia_temporal > 50 And frecuencia_temporal <= 63) Then
                        posicion2_s = 63
                        posicion1_s = 50
                        posicion1 = CInt(5)
                    ElseIf (frecuencia_temporal > 63 And frecuencia_temporal <= 80) Then
                        posicion2_s = 80
                        posicion1_s = 63
                        posicion1 = CInt(6)
                    ElseIf (frecuencia_temporal > 80 And frecuencia_temporal <= 100) Then
                        posicion2_s = 100
                        posicion1_s = 80
                        posicion1 = CInt(7)
                    ElseIf (frecuencia_temporal > 100 And frecuencia_temporal <= 125) Then
                        posicion2_s = 125
                        posicion1_s = 100
                        posicion1 = CInt(8)
                    ElseIf (frecuencia_temporal > 125 And frecuencia_temporal <= 160) Then
                        posicion2_s = 160
                        posicion1_s = 125
                        posicion1 = CInt(9)
                    ElseIf (frecuencia_temporal > 160 And frecuencia_temporal <= 200) Then
                        posicion2_s = 200
                        posicion1_s = 160
                        posicion1 = CInt(10)
                    ElseIf (frecuencia_temporal > 200 And frecuencia_temporal <= 250) Then
                        posicion2_s = 250
                        posicion1_s = 200
                        posicion1 = CInt(11)
                    ElseIf (frecuencia_temporal > 250 And frecuencia_temporal <= 315) Then
                        posicion2_s = 315
                        posicion1_s = 250
                        posicion1 = CInt(12)
                    ElseIf (frecuencia_temporal > 315 And frecuencia_temporal <= 400) Then
                        posicion2_s = 400
                        posicion1_s = 315
                        posicion1 = CInt(13)
                    ElseIf (frecuencia_temporal > 400 And frecuencia_temporal <= 500) Then
                        posicion2_s = 500
                        posicion1_s = 400
                        posicion1 = CInt(14)
                    ElseIf (frecuencia_temporal > 500 And frecuencia_temporal <= 630) Then
                        posicion2_s = 630
                        posicion1_s = 500
                        posicion1 = CInt(15)
                    ElseIf (frecuencia_temporal > 630 And frecuencia_temporal <= 800) Then
                        posicion2_s = 800
                        posicion1_s = 630
                        posicion1 = CInt(16)
                    ElseIf (frecuencia_temporal > 800 And frecuencia_temporal <= 1000) Then
                        posicion2_s = 1000
                        posicion1_s = 800
                        posicion1 = CInt(17)
                    ElseIf (frecuencia_temporal > 1000 And frecuencia_temporal <= 1250) Then
                        posicion2_s = 1250
                        posicion1_s = 1000
                        posicion1 = CInt(18)
                    ElseIf (frecuencia_temporal > 1250 And frecuencia_temporal <= 1600) Then
                        posicion2_s = 1600
                        posicion1_s = 1250
                        posicion1 = CInt(19)
                    ElseIf (frecuencia_temporal > 1600 And frecuencia_temporal <= 2000) Then
                        posicion2_s = 2000
                        posicion1_s = 1600
                        posicion1 = CInt(20)
                    ElseIf (frecuencia_temporal > 2000 And frecuencia_temporal <= 2500) Then
                        posicion2_s = 2500
                        posicion1_s = 2000
                        posicion1 = CInt(21)
                    ElseIf (frecuencia_temporal > 2500 And frecuencia_temporal <= 3150) Then
                        posicion2_s = 3150
                        posicion1_s = 2500
                        posicion1 = CInt(22)
                    ElseIf (frecuencia_temporal > 3150 And frecuencia_temporal <= 4000) Then
                        posicion2_s = 4000
                        posicion1_s = 3150
                        posicion1 = CInt(23)
                    ElseIf (frecuencia_temporal > 4000 And frecuencia_temporal <= 5000) Then
                        posicion2_s = 5000
                        posicion1_s = 4000
                        posicion1 = CInt(24)
                    ElseIf (frecuencia_temporal > 5000 And frecuencia_temporal <= 6300) Then
                        posicion2_s = 6300
                        posicion1_s = 5000
                        posicion1 = CInt(25)
                    ElseIf (frecuencia_temporal > 6300 And frecuencia_temporal <= 8000) Then
                        posicion2_s = 8000
                        posicion1_s = 6300
                        posicion1 = CInt(26)
                    ElseIf (frecuencia_temporal > 8000 And frecuencia_temporal <= 10000) Then
                        posicion2_s = 10000
                        posicion1_s = 8000
                        posicion1 = CInt(27)
                    ElseIf (frecuencia_temporal > 10000 And frecuencia_temporal <= 12500) Then
                        posicion2_s = 12500
                        posicion1_s = 10000
                        posicion1 = CInt(28)
                    ElseIf (frecuencia_temporal > 12500 And frecuencia_temporal <= 16000) Then
                        posicion2_s = 16000
                        posicion1_s = 12500
                        posicion1 = CInt(29)
                    ElseIf (frecuencia_temporal > 16000 And frecuencia_temporal <= 20000) Then
                        posicion2_s = 20000
                        posicion1_s = 16000
                        posicion1 = CInt(30)
                    End If


                    'Cargar datos de sub grave segun frecuencia a calcular
                    posicion2 = posicion1 + 1

                    ' The bracket edges and the current frequency become the weights for the
                    ' linear interpolation below.
                    frecuencia_minima = posicion1_s
                    frecuencia_maxima = posicion2_s
                    frecuencia_interna = frecuencia_temporal


                    For n = 1 To numeromaximodesubbajos
                        If subbajo(n).tipo = 0 Then
                            ' Linear interpolation between table columns posicion1 and posicion2
                            ' of the sub's own reduction table, at angle column 0. Example: f =
                            ' 1122 in 1000–1250 with -2 dB at column 18 and -4 dB at 19 gives
                            ' (122·(-4) + 128·(-2))/250 ≈ -2.98 dB. Subs whose tipo is not 0 get
                            ' no frequency reduction.
                            subbajo(n).reduccion_frecuencia = ((frecuencia_interna - frecuencia_minima) * subbajo(n).reductor.reduccion(1, posicion2, 0) + (frecuencia_maxima - frecuencia_interna) * subbajo(n).reductor.reduccion(1, posicion1, 0)) / (frecuencia_maxima - frecuencia_minima)
                        Else
                            subbajo(n).reduccion_frecuencia = 0
                        End If
                    Next n

                    For n = 1 To line_array.numero_de_subbajos
                        If line_array.subbajo(n).tipo = 0 Then
                            ' Same interpolation for line-array subs, but every one of them reads
                            ' the shared modelSub.respuesta curve instead of a table of its own.
                            line_array.subbajo(n).reduccion_frecuencia = ((frecuencia_interna - frecuencia_minima) * line_array.modelSub.respuesta(posicion2) + (frecuencia_maxima - frecuencia_interna) * line_array.modelSub.respuesta(posicion1)) / (frecuencia_maxima - frecuencia_minima)
                        Else
                            line_array.subbajo(n).reduccion_frecuencia = 0
                        End If
                    Next n

                    ' The loop count comes from arrayelipsis while the entries come from
                    ' line_array.speaker. Distance is measured from the first polygon point p(0)
                    ' of each active speaker.
                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        If line_array.speaker(n).estado = True Then
                            line_array.speaker(n).distancia = Math.Sqrt((line_array.speaker(n).imagen.p(0).X - patio.x) ^ 2 + (line_array.speaker(n).imagen.p(0).Y - patio.y) ^ 2)
                            If line_array.speaker(n).distancia < 0.5 Then
                                cabezota = True
                            End If
                        End If
                    Next n

                    For n = 1 To Me.numeromaximodesubbajos
                        If Me.subbajo(n).estado = True Then
                            ' For these subs the distance is measured from imagen.ubicacion.
                            Me.subbajo(n).distancia = Math.Sqrt((Me.subbajo(n).imagen.ubicacion.X - patio.x) ^ 2 + (Me.subbajo(n).imagen.ubicacion.Y - patio.y) ^ 2)
                            If Me.subbajo(n).distancia < 0.5 Then
                                cabezota = True
                            End If
                        End If
                    Next n


                    ' Line-array subs have no estado check: every one of them gets a distance and
                    ' can set cabezota.
                    For n = 1 To line_array.numero_de_subbajos
                        line_array.subbajo(n).distancia = Math.Sqrt((line_array.subbajo(n).imagen.ubicacion.X - patio.x) ^ 2 + (line_array.subbajo(n).imagen.ubicacion.Y - patio.y) ^ 2)
                        If line_array.subbajo(n).distancia < 0.5 Then
                            cabezota = True
                        End If
                    Next n

                    'Cargar datos de altavoces segun frecuencia a calcular
                    For n = 1 To line_array.speaker(1).reductor.numero_de_frecuencias - 1
                        ' All speakers use speaker(1)'s reduction table. The bracket is searched
                        ' among its listed frequencies, and the last matching interval sets
                        ' posicion1. If none matches, the bracket from the fixed third-octave
                        ' lookup above stays in effect.
                        If frecuencia_temporal > line_array.speaker(1).reductor.frecuencia(n) And frecuencia_temporal <= line_array.speaker(1).reductor.frecuencia(n + 1) Then
                            posicion2_s = CInt(line_array.speaker(1).reductor.frecuencia(n + 1))
                            posicion1_s = CInt(line_array.speaker(1).reductor.frecuencia(n))
                            posicion1 = n
                        End If
                    Next n

                    ' posicion2 and the interpolation weights are rebuilt from the speaker-table
                    ' bracket, replacing the sub bracket used above.
                    posicion2 = posicion1 + 1
                    frecuencia_minima = posicion1_s
                    frecuencia_maxima = posicion2_s
                    frecuencia_interna = frecuencia_temporal

                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        If line_array.speaker(n).estado = True Then
                            ' coss and sienn are the offset from the speaker to the point. The
                            ' quadrant cases reproduce an atan2 mapped into 0..2π. Example: coss =
                            ' -1 and sienn = 1 give π - π/4, which is 135°.
                            coss = patio.x - line_array.speaker(n).imagen.p(0).X
                            sienn = patio.y - line_array.speaker(n).imagen.p(0).Y

                            If coss < 0 And sienn > 0 Then
                                line_array.speaker(n).angulo = Math.PI - Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss > 0 And sienn > 0 Then
                                line_array.speaker(n).angulo = Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss > 0 And sienn < 0 Then
                                line_array.speaker(n).angulo = 2 * Math.PI - Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss < 0 And sienn < 0 Then
                                line_array.speaker(n).angulo = Math.PI + Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss = 0 And sienn > 0 Then
                                line_array.speaker(n).angulo = Math.PI / 2
                            ElseIf coss = 0 And sienn < 0 Then
                                line_array.speaker(n).angulo = 3 * Math.PI / 2
                            ElseIf coss > 0 And sienn = 0 Then
                                line_array.speaker(n).angulo = 0
                            ElseIf coss < 0 And sienn = 0 Then
                                line_array.speaker(n).angulo = Math.PI
                            ElseIf coss = 0 And sienn = 0 Then
                                line_array.speaker(n).angulo = 0
                            End If

                            ' Converted to degrees and shifted by the speaker's rotation, then
                            ' brought back into range by at most one wrap in each direction.
                            line_array.speaker(n).angulo = line_array.speaker(n).angulo * 180 / Math.PI + line_array.speaker(n).imagen.rotacion

                            If line_array.speaker(n).angulo > 360 Then
                                line_array.speaker(n).angulo = line_array.speaker(n).angulo - 360
                            End If
                            If line_array.speaker(n).angulo < 0 Then
                                line_array.speaker(n).angulo = 360 + line_array.speaker(n).angulo
                            End If

                            ' Column of the directivity table in 5° steps. Example: 137.5° gives
                            ' column 27, bounded by angu = 135 and angu1 = 140.
                            line_array.speaker(n).indicepolar = CInt(Math.Truncate(line_array.speaker(n).angulo / 5))

                            angu = line_array.speaker(n).indicepolar * 5
                            angu1 = angu + 5

                            ' The four corners of the table cell: lower and upper frequency
                            ' column, each at the lower and next angle column.
                            red_inf = line_array.speaker(1).reductor.reduccion(1, posicion1, line_array.speaker(n).indicepolar)
                            red_sup = line_array.speaker(1).reductor.reduccion(1, posicion1 + 1, line_array.speaker(n).indicepolar)
                            red_inf_sig = line_array.speaker(1).reductor.reduccion(1, posicion1, line_array.speaker(n).indicepolar + 1)
                            red_sup_sig = line_array.speaker(1).reductor.reduccion(1, posicion1 + 1, line_array.speaker(n).indicepolar + 1)

                            ' Bilinear interpolation: the frequency interpolation is done at both
                            ' angle columns, and the two results are blended by the angle's
                            ' position in the 5° cell. Example: at 137.5° both angle weights are
                            ' 2.5 of 5, so the result is the mean of the two
                            ' frequency-interpolated values.
                            line_array.speaker(n).reduccion_angulo = ((frecuencia_interna - frecuencia_minima) * red_sup + (frecuencia_maxima - frecuencia_interna) * red_inf) * (angu1 - line_array.speaker(n).angulo) + ((frecuencia_interna - frecuencia_minima) * red_sup_sig + (frecuencia_maxima - frecuencia_interna) * red_inf_sig) * (line_array.speaker(n).angulo - angu)
                            line_array.speaker(n).reduccion_angulo = line_array.speaker(n).reduccion_angulo / ((frecuencia_maxima - frecuencia_minima) * (angu1 - angu))
                        End If
                    Next n

                    ' Reset for every frequency, so only active subs of tipo 1 carry a directional
                    ' loss. They search their own table for the bracket, which overwrites
                    ' posicion1 for any later use.
                    For n = 1 To Me.numeromaximodesubbajos
                        Me.subbajo(n).reduccion_angulo = 0
                        If Me.subbajo(n).estado = True And Me.subbajo(n).tipo = 1 Then
                            For speaker_id = 1 To Me.subbajo(n).reductor.numero_de_frecuencias - 1
                                If frecuencia_temporal > Me.subbajo(n).reductor.frecuencia(speaker_id) And frecuencia_temporal <= Me.subbajo(n).reductor.frecuencia(speaker_id + 1) Then
                                    posicion2_s = CInt(Me.subbajo(n).reductor.frecuencia(speaker_id + 1))
                                    posicion1_s = CInt(Me.subbajo(n).reductor.frecuencia(speaker_id))
                                    posicion1 = speaker_id
                                End If
                            Next speaker_id

                            ' The weights now come from this sub's own frequency table.
                            posicion2 = posicion1 + 1
                            frecuencia_minima = posicion1_s
                            frecuencia_maxima = posicion2_s
                            frecuencia_interna = frecuencia_temporal

                            ' The same angle and bilinear steps as for speakers. The reference
                            ' point here is imagen.p(0), while the distance was measured from
                            ' imagen.ubicacion.
                            coss = patio.x - Me.subbajo(n).imagen.p(0).X
                            sienn = patio.y - Me.subbajo(n).imagen.p(0).Y

                            If coss < 0 And sienn > 0 Then
                                Me.subbajo(n).angulo = Math.PI - Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss > 0 And sienn > 0 Then
                                Me.subbajo(n).angulo = Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss > 0 And sienn < 0 Then
                                Me.subbajo(n).angulo = 2 * Math.PI - Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss < 0 And sienn < 0 Then
                                Me.subbajo(n).angulo = Math.PI + Math.Atan(Math.Abs(sienn / coss))
                            ElseIf coss = 0 And sienn > 0 Then
                                Me.subbajo(n).angulo = Math.PI / 2
                            ElseIf coss = 0 And sienn < 0 Then
                                Me.subbajo(n).angulo = 3 * Math.PI / 2
                            ElseIf coss > 0 And sienn = 0 Then
                                Me.subbajo(n).angulo = 0
                            ElseIf coss < 0 And sienn = 0 Then
                                Me.subbajo(n).angulo = Math.PI
                            ElseIf coss = 0 And sienn = 0 Then
                                Me.subbajo(n).angulo = 0
                            End If

                            Me.subbajo(n).angulo = Me.subbajo(n).angulo * 180 / Math.PI + Me.subbajo(n).imagen.rotacion

                            If Me.subbajo(n).angulo > 360 Then
                                Me.subbajo(n).angulo = Me.subbajo(n).angulo - 360
                            End If
                            If Me.subbajo(n).angulo < 0 Then
                                Me.subbajo(n).angulo = 360 + Me.subbajo(n).angulo
                            End If

                            Me.subbajo(n).indicepolar = CInt(Math.Truncate(Me.subbajo(n).angulo / 5))

                            angu = Me.subbajo(n).indicepolar * 5
                            angu1 = angu + 5

                            'PROCESO**************************************
                            red_inf = Me.subbajo(n).reductor.reduccion(1, posicion1, Me.subbajo(n).indicepolar)
                            red_sup = Me.subbajo(n).reductor.reduccion(1, posicion1 + 1, Me.subbajo(n).indicepolar)
                            red_inf_sig = Me.subbajo(n).reductor.reduccion(1, posicion1, Me.subbajo(n).indicepolar + 1)
                            red_sup_sig = Me.subbajo(n).reductor.reduccion(1, posicion1 + 1, Me.subbajo(n).indicepolar + 1)

                            Me.subbajo(n).reduccion_angulo = ((frecuencia_interna - frecuencia_minima) * red_sup + (frecuencia_maxima - frecuencia_interna) * red_inf) * (angu1 - Me.subbajo(n).angulo) + ((frecuencia_interna - frecuencia_minima) * red_sup_sig + (frecuencia_maxima - frecuencia_interna) * red_inf_sig) * (Me.subbajo(n).angulo - angu)
                            Me.subbajo(n).reduccion_angulo = Me.subbajo(n).reduccion_angulo / ((frecuencia_maxima - frecuencia_minima) * (angu1 - angu))

                        End If
                    Next n


                    ' The high-pass Attenuation value at the current frequency; it enters the
                    ' amplitude exponent as a dB term. Speakers get only the high-pass term.
                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        line_array.speaker(n).reduccion_crossover = line_array.speaker(n).hpf.Attenuation(frecuencia_interna)
                    Next n

                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        ' Air loss depends on frequency, the configured temperature and humidity,
                        ' and the distance computed earlier for this point. When the option is
                        ' off, the term is 0.
                        If Config.atenuacionDelAire Then
                            adad = Calculador.atenuacion_por_aire(frecuencia_interna, Config.temperatura, Config.humedad, line_array.speaker(n).distancia)
                        Else
                            adad = 0
                        End If
                        line_array.speaker(n).reduccion_del_aire = adad
                    Next

                    For n = 1 To Me.numeromaximodesubbajos
                        ' For these subs both the high-pass and the low-pass attenuations are
                        ' added as dB terms.
                        Me.subbajo(n).reduccion_crossover = Me.subbajo(n).hpf.Attenuation(frecuencia_interna)
                        Me.subbajo(n).reduccion_crossover = Me.subbajo(n).reduccion_crossover + Me.subbajo(n).lpf.Attenuation(frecuencia_interna)

                    Next n

                    For n = 1 To line_array.numero_de_subbajos
                        ' Line-array subs all take their filters from the shared modelSub.
                        line_array.subbajo(n).reduccion_crossover = line_array.modelSub.hpf.Attenuation(frecuencia_interna)
                        line_array.subbajo(n).reduccion_crossover = line_array.subbajo(n).reduccion_crossover + line_array.modelSub.lpf.Attenuation(frecuencia_interna)

                    Next n


                    'ECUACION AMPLITUD*****************************************************************************
                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        ' Amplitude is 10^(L/20)/d, where L is the sum of the dB terms; this gives
                        ' a 6 dB drop per doubling of distance. Example: L = 100 dB and d = 10
                        ' give 10^(5-1) = 10^4, which is 80 dB. A zero distance is given a fixed
                        ' 10^5 instead of taking log10(0).
                        If line_array.speaker(n).estado = True Then
                            If line_array.speaker(n).distancia = 0 Then
                                line_array.speaker(n).amplitud = 1 * 10 ^ 5
                            Else
                                line_array.speaker(n).amplitud = 10 ^ (((line_array.speaker(n).max_spl + line_array.speaker(n).gain + line_array.speaker(n).reduccion_angulo _
                                                                    + line_array.speaker(n).reduccion_crossover _
                                                                    + line_array.speaker(n).gain_master _
                                                                    + line_array.speaker(n).reduccion_del_aire) / 20) - Math.Log10(line_array.speaker(n).distancia))
                                line_array.speaker(n).amplitud = line_array.speaker(n).amplitud * line_array.speaker(n).mute
                            End If
                        End If
                    Next n

                    ' Unlike speakers, subs also add reduccion_frecuencia in the exponent.
                    For n = 1 To Me.numeromaximodesubbajos
                        If Me.subbajo(n).estado Then

                            If Me.subbajo(n).distancia = 0 Then
                                Me.subbajo(n).amplitud = 100000
                            Else
                                Me.subbajo(n).amplitud = 10 ^ ((Me.subbajo(n).max_spl + Me.subbajo(n).gain + Me.subbajo(n).reduccion_frecuencia _
                                                                    + Me.subbajo(n).reduccion_crossover _
                                                                    + Me.subbajo(n).gain_master _
                                                                    + Me.subbajo(n).reduccion_angulo) / 20 - Math.Log10(Me.subbajo(n).distancia))
                                Me.subbajo(n).amplitud = Me.subbajo(n).amplitud * Me.subbajo(n).mute
                            End If
                        End If
                    Next

                    For n = 1 To line_array.numero_de_subbajos
                        If line_array.subbajo(n).distancia = 0 Then
                            line_array.subbajo(n).amplitud = 100000
                        Else
                            line_array.subbajo(n).amplitud = 10 ^ ((line_array.subbajo(n).max_spl + line_array.subbajo(n).gain + line_array.subbajo(n).reduccion_frecuencia _
                                                                + line_array.subbajo(n).reduccion_crossover _
                                                                + line_array.subbajo(n).gain_master _
                                                                + line_array.subbajo(n).reduccion_angulo) / 20 - Math.Log10(line_array.subbajo(n).distancia))
                            line_array.subbajo(n).amplitud = line_array.subbajo(n).amplitud * line_array.subbajo(n).mute
                        End If

                    Next n

                    'ECUACION AMPLITUD*****************************************************************************
                    'ECUACION FASE*********************************************************************************
                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        If line_array.speaker(n).estado = True Then
                            ' The delay in ms is turned into extra path length (340 · delay/1000),
                            ' and the total path is divided by 340/f to give radians. Example: d =
                            ' 3.4, no delay, f = 100 gives 3.4·2π/3.4 = 2π. Above 1000 the phase
                            ' is divided by f/1000, so at 2000 it is halved. polaridad is added
                            ' directly in radians.
                            line_array.speaker(n).angulodefase = (((line_array.speaker(n).distancia) + (340 * (line_array.speaker(n).delay + line_array.speaker(n).delay_master) / 1000)) * 2 * Math.PI) / ((340) / frecuencia_temporal)
                            If frecuencia_temporal > 1000 Then
                                line_array.speaker(n).angulodefase = line_array.speaker(n).angulodefase / (frecuencia_temporal / 1000)
                            End If
                            line_array.speaker(n).angulodefase = line_array.speaker(n).angulodefase + line_array.speaker(n).polaridad
                        End If

                    Next n

                    For n = 1 To Me.numeromaximodesubbajos
                        If Me.subbajo(n).estado Then
                            ' Subs use the same phase formula without the scaling above 1000.
                            Me.subbajo(n).angulodefase = Me.subbajo(n).polaridad + ((((Me.subbajo(n).distancia) + (340 * (Me.subbajo(n).delay + Me.subbajo(n).delay_master) / 1000)) * 2 * Math.PI) / ((340) / frecuencia_temporal))
                        End If
                    Next n

                    For n = 1 To line_array.numero_de_subbajos
                        line_array.subbajo(n).angulodefase = line_array.subbajo(n).polaridad + ((((line_array.subbajo(n).distancia) + (340 * (line_array.subbajo(n).delay + line_array.subbajo(n).delay_master) / 1000)) * 2 * Math.PI) / ((340) / frecuencia_temporal))
                    Next n

                    'ECUACION FASE*********************************************************************************
                    'suma vectorial
                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        ' Real part of the phasor sum: active speakers, active form subs and every
                        ' line-array sub. The imaginary part is built the same way in best below.
                        If line_array.speaker(n).estado = True Then
                            haat = haat + line_array.speaker(n).amplitud * Math.Cos(line_array.speaker(n).angulodefase)
                        End If
                    Next n

                    For n = 1 To Me.numeromaximodesubbajos
                        If Me.subbajo(n).estado Then
                            haat = haat + Me.subbajo(n).amplitud * Math.Cos(Me.subbajo(n).angulodefase)
                        End If
                    Next n

                    For n = 1 To line_array.numero_de_subbajos
                        haat = haat + line_array.subbajo(n).amplitud * Math.Cos(line_array.subbajo(n).angulodefase)
                    Next n

                    For n = 1 To arrayelipsis.numeromaximodealtavoces
                        If line_array.speaker(n).estado = True Then
                            best = best + line_array.speaker(n).amplitud * Math.Sin(line_array.speaker(n).angulodefase)
                        End If
                    Next n

                    For n = 1 To Me.numeromaximodesubbajos
                        If Me.subbajo(n).estado = True Then
                            best = best + Me.subbajo(n).amplitud * Math.Sin(Me.subbajo(n).angulodefase)
                        End If
                    Next n

                    For n = 1 To line_array.numero_de_subbajos
                        best = best + line_array.subbajo(n).amplitud * Math.Sin(line_array.subbajo(n).angulodefase)
                    Next n

                    ' Magnitude of the summed phasor, then its level in dB. Two in-phase sources
                    ' of 10^4 give 2·10^4, about 86.02 dB. Two equal sources in opposite phase
                    ' give 0, and Math.Log10(0) is negative infinity.
                    ksee = Math.Sqrt(best ^ 2 + haat ^ 2)

                    POTENCIAL_PAPA = 20 * Math.Log10(ksee)

                    ' The level is expressed in tenths of a dB above minimonps and rounded.
                    ' Example: 86.02 with minimonps 60 gives 260.
                    POTENCIAL_PAPA = POTENCIAL_PAPA - minimonps
                    POTENCIAL_PAPA = Math.Round(POTENCIAL_PAPA * 10)
                    accu = accu + POTENCIAL_PAPA


                    ' Cleared after each frequency, so each frequency gets its own phasor sum. The
                    ' block value is a mean of dB levels, not of powers.
                    best = 0
                    haat = 0

                Next i
                'RELLENO
                relleno = CSng(accu / ((2 * n_de_capas) + 1))
                accu = 0

                ' Default palette: black marks a source position; 0 to 399 indexes colornps, with
                ' a fractional value rounded to an Integer index; below 0 takes colornpscero; 400
                ' or more takes colorpotente. The alternate palette ignores cabezota.
                If colores_cambiados = False Then
                    If cabezota = True Then
                        pluma.Color = Color.Black
                    ElseIf relleno < 400 And relleno >= 0 Then
                        pluma.Color = colornps(relleno)
                    ElseIf relleno < 0 Then
                        pluma.Color = colornpscero
                    Else
                        pluma.Color = colorpotente
                    End If
                Else
                    ' Alternate palette: each index covers 50 tenths (5 dB) and is clamped to
                    ' 1..9. Example: 260 gives 5 + 1 = 6, and -30 gives 0 + 1, which stays 1.
                    colorindice = Math.Truncate(relleno / 50) + 1
                    If colorindice > 9 Then
                        colorindice = 9
                    End If
                    If colorindice < 1 Then
                        colorindice = 1
                    End If
                    pluma.Color = colorescambiados(colorindice)
                End If

                ' Each call runs from (h, g) to (h+w, g+j-1), so the vel·vel end points cover the
                ' block. With vel = 1 it is a single line from (h, g) to (h+1, g).
                For j = 1 To vel
                    For w = 1 To vel
                        campo.DrawLine(pluma, h, g, h + 1 + w - 1, g + j - 1)
                    Next w
                Next j
                ' Block-level state is reset here, so a proximity hit at any frequency of the
                ' block marks the whole block.
                best = 0
                haat = 0
                cabezota = False
            Next h
        Next g
        ' Only the pen is disposed; the caller keeps ownership of campo, which is returned as
        ' received.
        pluma.Dispose()
        Return campo
    End Function

End Class
