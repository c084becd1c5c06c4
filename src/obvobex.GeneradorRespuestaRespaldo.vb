' Draws the frequency response curve seen at each active microphone, and handles dragging and
' hovering on that graph. For each enabled mic and each pixel column, the code takes one or more
' frequencies around the column's frequency. For each frequency it works out every speaker's and
' sub's level from table-based frequency and polar losses, crossover slope, gain and distance. It
' also works out each source's phase from path length and delay, then sums them all as phasors.
' The averaged magnitude becomes a dB value and a plotted segment. Mouse drags shift the shared
' frequency and dB window and redraw; plain moves read out the frequency and level under the
' pointer.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'CROSSOVER


#Region "Generador de Respuesta de Frecuencia"
    'Generador de Respuesta de Frecuencia 

    'Actualizar respuesta de frecuencia al dar click en la pantalla
    Private Sub genera_respuesta_frecuencia_respaldo()


        Dim duo_de_arrays(20) As Double
        Dim arreglo_auxiliar() As Double

        Dim rg_superior As Integer
        Dim rg_inferior As Integer

        Dim x, y As Double

        Dim img As Bitmap

        Dim factor_decimal As Double = 0.00000000001
        Dim bx As Integer
        Dim superior, inferior As Integer
        Dim frecuenciacentro As Double
        Dim r As Single
        Dim f As Integer
        Dim angulo_calculado_con_referencia_altavoz As Double
        Dim indice As Integer
        Dim c As Integer
        Dim SI As Double
        Dim png, pngsup, sig, sigsup As Double

        Dim g As Graphics
        Dim factor_frecuencia As Single
        Dim frec As Double
        Dim misma_diferencia_de_fase As Integer = 0
        Dim difaseaux As Double
        Dim c_r_i_l_l_a As Single
        Dim cyanred As String
        Dim cyanred1 As String
        Dim strintermedio As String
        Dim strfinalParte As String
        Dim pluma As Pen
        Dim colordelapluma As Color
        Dim strinicialParte As String
        Dim distancia_arm_altavoz As punto
        Dim distalt As Single
        Dim disalt As Single
        Dim hipotenusa_smooth() As Single
        Dim colorSombreadoBlancoYnegro() As Single
        Dim jjjjj As Integer
        Dim ema As Integer
        Dim ola As Boolean
        Dim x_talt() As Single, y_talt() As Single
        Dim elsmooth As Integer
        Dim inimic As Integer
        Dim subbajowd As Integer


        ReDim hipotenusa_smooth(750)
        strinicialParte = ""
        cyanred1 = "2000"
        cyanred = "-5000"
        strintermedio = ""
        strfinalParte = ""

        ' The grid is drawn first so the response curves land on top of it in the same bitmap.
        dibujar_grilla_frecuencia()
        img = CType(respfrecuencia.Image, Bitmap)
        ema = 1
        inimic = 1
        Dim x_instantanea As Single = 0
        Dim y_instantanea As Single = 0
        ola = False
        ReDim arreglo_auxiliar(20)
        ReDim x_talt(20)
        ReDim y_talt(20)
        ' One Graphics object on the picture box bitmap is reused for every mic's curve and
        ' disposed at the end.
        g = Graphics.FromImage(img)

        'Para obtener la frecuencia tomamos una muestra perteneciente al diafragma del altavoz punto izquierdo
        colordelapluma = Color.Blue
        pluma = New Pen(colordelapluma, 2)
        ' A 1/24-octave step (about 1.0293). Powers 1 to 4 of it give the smoothing neighbours in
        ' 1/24-octave steps on both sides of the column frequency.
        factor_frecuencia = 2 ^ (1 / 24)

        ReDim colorSombreadoBlancoYnegro(8)

        ' Maps the smoothing choice to a half-width in 1/24-octave steps: 0, 1, 2 or 4. Any other
        ' text leaves elsmooth at its default of 0, so no smoothing is applied.
        If elijesmoothing.Text = "0" Then
            elsmooth = 0
        ElseIf elijesmoothing.Text = "1/12 Oct." Then
            elsmooth = 1
        ElseIf elijesmoothing.Text = "1/6 Oct." Then
            elsmooth = 2
        ElseIf elijesmoothing.Text = "1/3 Oct." Then
            elsmooth = 4
        End If

        jjjjj = 0
        c_r_i_l_l_a = 0
        distancia_arm_altavoz = New punto
        c = 1

        ' Runs mic indices 1 through 10 and plots only those whose estado is True, each in its own
        ' colour.
        Do
            If mic(c).estado = True Then
                pluma.Color = mic(c).color

                ' One curve point per pixel column. The horizontal axis is logarithmic, with each
                ' pixel a fixed ratio raiz_n_de_2 above the one to its left.
                For bx = 0 To respfrecuencia.Width - 2

                    ' Slot 0 is the column's own frequency; odd slots step up and even slots step
                    ' down by 1, 2, 3 and 4 times 1/24 octave. With frecuencia_izquierda 20 and bx
                    ' 0, slot 0 is 20 Hz.
                    colorSombreadoBlancoYnegro(0) = frecuencia_izquierda * raiz_n_de_2 ^ bx
                    colorSombreadoBlancoYnegro(1) = colorSombreadoBlancoYnegro(0) * factor_frecuencia
                    colorSombreadoBlancoYnegro(2) = colorSombreadoBlancoYnegro(0) / factor_frecuencia

                    colorSombreadoBlancoYnegro(3) = colorSombreadoBlancoYnegro(0) * factor_frecuencia ^ 2
                    colorSombreadoBlancoYnegro(4) = colorSombreadoBlancoYnegro(0) / factor_frecuencia ^ 2

                    colorSombreadoBlancoYnegro(5) = colorSombreadoBlancoYnegro(0) * factor_frecuencia ^ 3
                    colorSombreadoBlancoYnegro(6) = colorSombreadoBlancoYnegro(0) / factor_frecuencia ^ 3

                    colorSombreadoBlancoYnegro(7) = colorSombreadoBlancoYnegro(0) * factor_frecuencia ^ 4
                    colorSombreadoBlancoYnegro(8) = colorSombreadoBlancoYnegro(0) / factor_frecuencia ^ 4


                    ' Visits slots 0 to 2*elsmooth, giving 1, 3, 5 or 9 frequencies. For example,
                    ' elsmooth 2 uses slots 0 to 4, spanning ±1/12 octave, which is 1/6 octave in
                    ' total.
                    For jjjjj = 0 To elsmooth * 2
                        frec = colorSombreadoBlancoYnegro(jjjjj)

                        distancia_arm_altavoz.x = mic(c).diafragma.x
                        distancia_arm_altavoz.y = mic(c).diafragma.y

                        ' Brackets the frequency between two standard third-octave centres and
                        ' gives the table index of the lower one. Below 5 Hz or above 20000 Hz,
                        ' the values from the previous sample are kept.
                        If frec >= 5 And frec <= 25 Then
                            rg_superior = 25
                            rg_inferior = 20
                            indice = 1
                        ElseIf frec > 25 And frec <= 31 Then
                            rg_superior = 31
                            rg_inferior = 25
                            indice = 2
                        ElseIf frec > 31 And frec <= 40 Then
                            rg_superior = 40
                            rg_inferior = 31
                            indice = 3
                        ElseIf frec > 40 And frec <= 50 Then
                            rg_superior = 50
                            rg_inferior = 40
                            indice = 4
                        ElseIf frec > 50 And frec <= 63 Then
                            rg_superior = 63
                            rg_inferior = 50
                            indice = 5
                        ElseIf frec > 63 And frec <= 80 Then
                            rg_superior = 80
                            rg_inferior = 63
                            indice = 6
                        ElseIf frec > 80 And frec <= 100 Then
                            rg_superior = 100
                            rg_inferior = 80
                            indice = 7
                        ElseIf frec > 100 And frec <= 125 Then
                            rg_superior = 125
                            rg_inferior = 100
                            indice = 8
                        ElseIf frec > 125 And frec <= 160 Then
                            rg_superior = 160
                            rg_inferior = 125
                            indice = 9
                        ElseIf frec > 160 And frec <= 200 Then
                            rg_superior = 200
                            rg_inferior = 160
                            indice = 10
                        ElseIf frec > 200 And frec <= 250 Then
                            rg_superior = 250
                            rg_inferior = 200
                            indice = 11
                        ElseIf frec > 250 And frec <= 315 Then
                            rg_superior = 315
                            rg_inferior = 250
                            indice = 12
                        ElseIf frec > 315 And frec <= 400 Then
                            rg_superior = 400
                            rg_inferior = 315
                            indice = 13
                        ElseIf frec > 400 And frec <= 500 Then
                            rg_superior = 500
                            rg_inferior = 400
                            indice = 14
                        ElseIf frec > 500 And frec <= 630 Then
                            rg_superior = 630
                            rg_inferior = 500
                            indice = 15
                        ElseIf frec > 630 And frec <= 800 Then
                            rg_superior = 800
                            rg_inferior = 630
                            indice = 16
                        ElseIf frec > 800 And frec <= 1000 Then
                            rg_superior = 1000
                            rg_inferior = 800
                            indice = 17
                        ElseIf frec > 1000 And frec <= 1250 Then
                            rg_superior = 1250
                            rg_inferior = 1000
                            indice = 18
                        ElseIf frec > 1250 And frec <= 1600 Then
                            rg_superior = 1600
                            rg_inferior = 1250
                            indice = 19
                        ElseIf frec > 1600 And frec <= 2000 Then
                            rg_superior = 2000
                            rg_inferior = 1600
                            indice = 20
                        ElseIf frec > 2000 And frec <= 2500 Then
                            rg_superior = 2500
                            rg_inferior = 2000
                            indice = 21
                        ElseIf frec > 2500 And frec <= 3150 Then
                            rg_superior = 3150
                            rg_inferior = 2500
                            indice = 22
                        ElseIf frec > 3150 And frec <= 4000 Then
                            rg_superior = 4000
                            rg_inferior = 3150
                            indice = 23
                        ElseIf frec > 4000 And frec <= 5000 Then
                            rg_superior = 5000
                            rg_inferior = 4000
                            indice = 24
                        ElseIf frec > 5000 And frec <= 6300 Then
                            rg_superior = 6300
                            rg_inferior = 5000
                            indice = 25
                        ElseIf frec > 6300 And frec <= 8000 Then
                            rg_superior = 8000
                            rg_inferior = 6300
                            indice = 26
                        ElseIf frec > 8000 And frec <= 10000 Then
                            rg_superior = 10000
                            rg_inferior = 8000
                            indice = 27
                        ElseIf frec > 10000 And frec <= 12500 Then
                            rg_superior = 12500
                            rg_inferior = 10000
                            indice = 28
                        ElseIf frec > 12500 And frec <= 16000 Then
                            rg_superior = 16000
                            rg_inferior = 12500
                            indice = 29
                        ElseIf frec > 16000 And frec <= 20000 Then
                            rg_superior = 20000
                            rg_inferior = 16000
                            indice = 30
                        End If

                        inferior = indice
                        superior = indice + 1
                        x = rg_inferior
                        y = rg_superior
                        frecuenciacentro = frec

                        'Calculando reduccion barrera de frecuencia del altavoz 
                        ''/////////////////////////////reduccion adquirida por la respuesta en frecuencia
                        For ema = 1 To numeromaximodesubbajos
                            ' Subs of tipo 0 use linear interpolation in frequency on their loss
                            ' table at angle column 0. For example, frec 900 between 800 and 1000
                            ' gives (100·R[18] + 100·R[17]) / 200, the mean of the two entries.
                            If subbajo(ema).tipo = 0 Then
                                subbajo(ema).reduccion_frecuencia = ((frecuenciacentro - x) * subbajo(ema).reductor.reduccion(1, superior, 0) + (y - frecuenciacentro) * subbajo(ema).reductor.reduccion(1, inferior, 0)) / (y - x)
                            Else
                                subbajo(ema).reduccion_frecuencia = 0
                            End If
                        Next

                        ''/////////////////////////////////////////////////////////////////////////angulo
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces

                            ' Straight-line distance from each active speaker's first image point
                            ' to the mic's diaphragm point, in the same units as the layout
                            ' coordinates.
                            If line_array.speaker(ema).estado Then
                                line_array.speaker(ema).distancia = Math.Sqrt((line_array.speaker(ema).imagen.p(0).X - distancia_arm_altavoz.x) ^ 2 + (line_array.speaker(ema).imagen.p(0).Y - distancia_arm_altavoz.y) ^ 2)

                                If line_array.speaker(ema).distancia < 0.5 Then
                                    ola = True
                                End If

                            End If

                        Next


                        For ema = 1 To numeromaximodesubbajos
                            If subbajo(ema).estado Then
                                ' Subs measure distance from imagen.ubicacion, while the tipo 1
                                ' angle below uses imagen.p(0).
                                subbajo(ema).distancia = Math.Sqrt((subbajo(ema).imagen.ubicacion.X - distancia_arm_altavoz.x) ^ 2 + (subbajo(ema).imagen.ubicacion.Y - distancia_arm_altavoz.y) ^ 2)
                                If subbajo(ema).distancia < 0.5 Then
                                    ola = True
                                End If
                            End If
                        Next


                        ' Re-brackets the frequency against speaker 1's own frequency list,
                        ' overriding the third-octave band chosen above. If no interval contains
                        ' frec, the earlier values remain.
                        For ema = 1 To line_array.speaker(1).reductor.numero_de_frecuencias - 1
                            If frec > line_array.speaker(1).reductor.frecuencia(ema) And frec <= line_array.speaker(1).reductor.frecuencia(ema + 1) Then
                                rg_superior = line_array.speaker(1).reductor.frecuencia(ema + 1)
                                rg_inferior = line_array.speaker(1).reductor.frecuencia(ema)
                                indice = ema
                            End If
                        Next

                        inferior = indice
                        superior = indice + 1
                        x = rg_inferior
                        y = rg_superior
                        frecuenciacentro = frec



                        ''/////////////////////////////////////////////////////////////////////////angulo
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces

                            If line_array.speaker(ema).estado Then


                                ' Vector from the speaker to the mic. The branches below turn it
                                ' into a full-circle angle in radians, since plain Atan only
                                ' covers one quadrant.
                                distalt = distancia_arm_altavoz.x - line_array.speaker(ema).imagen.p(0).X
                                disalt = distancia_arm_altavoz.y - line_array.speaker(ema).imagen.p(0).Y


                                ' Each quadrant and axis case is handled separately, so that a
                                ' zero distalt never reaches the division. Coincident points give
                                ' 0.
                                If distalt < 0 And disalt > 0 Then
                                    line_array.speaker(ema).angulo = Math.PI - Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt > 0 And disalt > 0 Then
                                    line_array.speaker(ema).angulo = Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt > 0 And disalt < 0 Then
                                    line_array.speaker(ema).angulo = Math.PI * 2 - Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt < 0 And disalt < 0 Then
                                    line_array.speaker(ema).angulo = Math.PI + Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt = 0 And disalt > 0 Then
                                    line_array.speaker(ema).angulo = Math.PI / 2
                                ElseIf distalt = 0 And disalt < 0 Then
                                    line_array.speaker(ema).angulo = Math.PI + Math.PI / 2
                                ElseIf distalt > 0 And disalt = 0 Then
                                    line_array.speaker(ema).angulo = 0
                                ElseIf distalt < 0 And disalt = 0 Then
                                    line_array.speaker(ema).angulo = Math.PI
                                ElseIf distalt = 0 And disalt = 0 Then
                                    line_array.speaker(ema).angulo = 0
                                End If


                                ' Converts to degrees and adds the speaker's rotation, which makes
                                ' the angle relative to the speaker's own facing.
                                line_array.speaker(ema).angulo = line_array.speaker(ema).angulo * 180 / Math.PI + line_array.speaker(ema).imagen.rotacion


                                ' A single wrap into 0 to 360 degrees. This is enough while the
                                ' rotation keeps the sum within one turn either side.
                                If line_array.speaker(ema).angulo > 360 Then
                                    line_array.speaker(ema).angulo = line_array.speaker(ema).angulo - 360
                                End If
                                If line_array.speaker(ema).angulo < 0 Then
                                    line_array.speaker(ema).angulo = 360 + line_array.speaker(ema).angulo
                                End If

                                ' Polar tables are sampled every 5 degrees. For example, 47° gives
                                ' index 9, a lower bound of 45° and an upper bound SI of 50°.
                                line_array.speaker(ema).indicepolar = Math.Truncate(line_array.speaker(ema).angulo / 5)

                                angulo_calculado_con_referencia_altavoz = line_array.speaker(ema).indicepolar * 5


                                SI = angulo_calculado_con_referencia_altavoz + 5

                                'interpolacion angulo

                                png = line_array.speaker(1).reductor.reduccion(1, indice, line_array.speaker(ema).indicepolar)
                                ' All speakers read speaker 1's loss table. The four corners are
                                ' (frequency index, index+1) × (polar bin, bin+1), for bilinear
                                ' interpolation.
                                pngsup = line_array.speaker(1).reductor.reduccion(1, indice + 1, line_array.speaker(ema).indicepolar)
                                sig = line_array.speaker(1).reductor.reduccion(1, indice, line_array.speaker(ema).indicepolar + 1)
                                sigsup = line_array.speaker(1).reductor.reduccion(1, indice + 1, line_array.speaker(ema).indicepolar + 1)

                                'final
                                line_array.speaker(ema).reduccion_angulo = ((frecuenciacentro - x) * pngsup + (y - frecuenciacentro) * png) * (SI - line_array.speaker(ema).angulo) + ((frecuenciacentro - x) * sigsup + (y - frecuenciacentro) * sig) * (line_array.speaker(ema).angulo - angulo_calculado_con_referencia_altavoz)


                                ' Divides by both interval widths to finish the bilinear weights.
                                ' At 47° the lower bin gets weight 3/5 and the upper bin 2/5, and
                                ' frequency is weighted the same way.
                                line_array.speaker(ema).reduccion_angulo = line_array.speaker(ema).reduccion_angulo / ((y - x) * (SI - angulo_calculado_con_referencia_altavoz))
                            End If

                        Next

                        For ema = 1 To numeromaximodesubbajos
                            ' Cleared for every sub, so that only active tipo 1 subs carry a
                            ' directional loss into the amplitude sum.
                            subbajo(ema).reduccion_angulo = 0
                            If subbajo(ema).estado And subbajo(ema).tipo = 1 Then
                                ' Tipo 1 subs bracket frec in their own frequency list and use
                                ' their own polar table. The index chosen for the speakers is
                                ' reused if nothing matches.
                                For subbajowd = 1 To subbajo(ema).reductor.numero_de_frecuencias - 1
                                    If frec > subbajo(ema).reductor.frecuencia(subbajowd) And frec <= subbajo(ema).reductor.frecuencia(subbajowd + 1) Then
                                        rg_superior = subbajo(ema).reductor.frecuencia(subbajowd + 1)
                                        rg_inferior = subbajo(ema).reductor.frecuencia(subbajowd)
                                        indice = subbajowd
                                    End If
                                Next

                                inferior = indice
                                superior = indice + 1
                                x = rg_inferior
                                y = rg_superior
                                frecuenciacentro = frec
                                distalt = distancia_arm_altavoz.x - subbajo(ema).imagen.p(0).X
                                disalt = distancia_arm_altavoz.y - subbajo(ema).imagen.p(0).Y


                                If distalt < 0 And disalt > 0 Then
                                    subbajo(ema).angulo = Math.PI - Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt > 0 And disalt > 0 Then
                                    subbajo(ema).angulo = Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt > 0 And disalt < 0 Then
                                    subbajo(ema).angulo = Math.PI * 2 - Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt < 0 And disalt < 0 Then
                                    subbajo(ema).angulo = Math.PI + Math.Atan(Math.Abs(disalt / distalt))
                                ElseIf distalt = 0 And disalt > 0 Then
                                    subbajo(ema).angulo = Math.PI / 2
                                ElseIf distalt = 0 And disalt < 0 Then
                                    subbajo(ema).angulo = Math.PI + Math.PI / 2
                                ElseIf distalt > 0 And disalt = 0 Then
                                    subbajo(ema).angulo = 0
                                ElseIf distalt < 0 And disalt = 0 Then
                                    subbajo(ema).angulo = Math.PI
                                ElseIf distalt = 0 And disalt = 0 Then
                                    subbajo(ema).angulo = 0
                                End If


                                subbajo(ema).angulo = subbajo(ema).angulo * 180 / Math.PI + subbajo(ema).imagen.rotacion


                                If subbajo(ema).angulo > 360 Then
                                    subbajo(ema).angulo = subbajo(ema).angulo - 360
                                End If
                                If subbajo(ema).angulo < 0 Then
                                    subbajo(ema).angulo = 360 + subbajo(ema).angulo
                                End If


                                ' Same 5-degree binning and bilinear interpolation as for the line
                                ' array speakers, but on this sub's own loss table.
                                subbajo(ema).indicepolar = Math.Truncate(subbajo(ema).angulo / 5)
                                angulo_calculado_con_referencia_altavoz = subbajo(ema).indicepolar * 5
                                SI = angulo_calculado_con_referencia_altavoz + 5
                                png = subbajo(ema).reductor.reduccion(1, indice, subbajo(ema).indicepolar)
                                pngsup = subbajo(ema).reductor.reduccion(1, indice + 1, subbajo(ema).indicepolar)
                                sig = subbajo(ema).reductor.reduccion(1, indice, subbajo(ema).indicepolar + 1)
                                sigsup = subbajo(ema).reductor.reduccion(1, indice + 1, subbajo(ema).indicepolar + 1)

                                subbajo(ema).reduccion_angulo = ((frecuenciacentro - x) * pngsup + (y - frecuenciacentro) * png) * (SI - subbajo(ema).angulo) + ((frecuenciacentro - x) * sigsup + (y - frecuenciacentro) * sig) * (subbajo(ema).angulo - angulo_calculado_con_referencia_altavoz)
                                subbajo(ema).reduccion_angulo = subbajo(ema).reduccion_angulo / ((y - x) * (SI - angulo_calculado_con_referencia_altavoz))

                            End If
                        Next

                        'reduccion crossover superior
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces
                            ' Line speakers are high-passed at fdecorterealsuperior with a slope
                            ' of pendiente dB per octave. For example, fc 100 and frec 50 is one
                            ' octave below, giving −pendiente.
                            If frec < fdecorterealsuperior Then
                                line_array.speaker(ema).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frec) / Math.Log(2))
                            Else
                                line_array.speaker(ema).reduccion_crossover = 0
                            End If
                        Next
                        'reduccion crossover inferior
                        For ema = 1 To numeromaximodesubbajos
                            ' Tipo 0 subs are low-passed: the loss grows with octaves above
                            ' fdecorterealinferior. At or below that cutoff there is no loss.
                            If subbajo(ema).tipo = 0 Then
                                If frec > fdecorterealinferior Then
                                    subbajo(ema).reduccion_crossover = -(pendiente * Math.Log(frec / fdecorterealinferior) / Math.Log(2))
                                Else
                                    subbajo(ema).reduccion_crossover = 0
                                End If
                            Else
                                ' Tipo 1 subs take the same high-pass as the line array speakers.
                                If frec < fdecorterealsuperior Then
                                    subbajo(ema).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frec) / Math.Log(2))
                                Else
                                    subbajo(ema).reduccion_crossover = 0
                                End If
                            End If
                        Next


                        'Calculando amplitud del altavoz en funcion de la distancia 
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(ema).estado Then
                                ' A zero distance would make Log10 fail, so a fixed large
                                ' amplitude is used for it. The mute factor is not applied in this
                                ' branch.
                                If line_array.speaker(ema).distancia = 0 Then
                                    line_array.speaker(ema).amplitud = 100000
                                Else
                                    ' Adds all dB terms, turns them into linear amplitude with
                                    ' 10^(dB/20), and divides by distance, since subtracting Log10
                                    ' in the exponent equals that division. Doubling the distance
                                    ' halves the amplitude, which is −6 dB.
                                    line_array.speaker(ema).amplitud = 10 ^ ((line_array.speaker(ema).max_spl + line_array.speaker(ema).gain + line_array.speaker(ema).reduccion_angulo + line_array.speaker(ema).reduccion_crossover + line_array.speaker(ema).gain_master) / 20 - Math.Log10(line_array.speaker(ema).distancia))
                                    line_array.speaker(ema).amplitud = line_array.speaker(ema).amplitud * line_array.speaker(ema).mute
                                End If
                            End If
                        Next

                        'Calculando amplitud del subbajo en funcion de la distancia 
                        For ema = 1 To numeromaximodesubbajos
                            If subbajo(ema).estado Then
                                If subbajo(ema).distancia = 0 Then
                                    subbajo(ema).amplitud = 100000
                                Else
                                    ' Same conversion as for speakers, but this adds the
                                    ' frequency-table loss, which the line speakers do not use
                                    ' here.
                                    subbajo(ema).amplitud = 10 ^ ((subbajo(ema).max_spl + subbajo(ema).gain + subbajo(ema).reduccion_frecuencia + subbajo(ema).reduccion_crossover + subbajo(ema).gain_master + subbajo(ema).reduccion_angulo) / 20 - Math.Log10(subbajo(ema).distancia))
                                    subbajo(ema).amplitud = subbajo(ema).amplitud * subbajo(ema).mute

                                End If
                            End If
                        Next


                        'Para calcular el angulo de fase tomamos un punto(punto mas alto significativo del altavoz) 
                        'datos necesitados, distancia , delay y frecuencia
                        'Calculando angulo de fase y amplitud instantanea de altavoz
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(ema).estado Then


                                ' Path length plus delay converted to metres at 340 m/s, divided
                                ' by the wavelength 340/frec, and times 2π. For example, at 340 Hz
                                ' a 2.5 m path with no delay gives 5π radians.
                                line_array.speaker(ema).angulodefase = ((line_array.speaker(ema).distancia + 340 * (line_array.speaker(ema).delay + line_array.speaker(ema).delay_master) / 1000) * 2 * Math.PI) / (340 / frec)

                                ' Dividing by frec/1000 cancels the frec in the wavelength term,
                                ' so above 1 kHz the speaker phase equals what it would be at 1
                                ' kHz for the same path.
                                If frec > 1000 Then
                                    line_array.speaker(ema).angulodefase = line_array.speaker(ema).angulodefase / (frec / 1000)
                                End If
                                ' Polarity is added straight to the phase in radians; subs add it
                                ' the same way.
                                line_array.speaker(ema).angulodefase = line_array.speaker(ema).angulodefase + line_array.speaker(ema).polaridad
                            End If
                        Next

                        'Calculando angulo de fase la instantanea de subbajo
                        For ema = 1 To numeromaximodesubbajos
                            ' Sub phase uses the same path-plus-delay formula without the 1 kHz
                            ' cap.
                            If subbajo(ema).estado Then
                                'Calculando angulo de fase y amplitud instantanea de subbajo
                                subbajo(ema).angulodefase = subbajo(ema).polaridad + ((subbajo(ema).distancia + 340 * (subbajo(ema).delay + subbajo(ema).delay_master) / 1000) * 2 * Math.PI) / (340 / frec)
                            End If
                        Next

                        'Calculando amplitud la instantanea de los altavoz en una punto
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(ema).estado Then
                                ' Real parts of all source phasors. The imaginary parts are summed
                                ' in the next two loops, so sources add coherently with
                                ' interference.
                                x_instantanea = x_instantanea + line_array.speaker(ema).amplitud * Math.Cos(line_array.speaker(ema).angulodefase)
                            End If
                        Next

                        'Calculando amplitud de la instantanea subbajos en un punto
                        For ema = 1 To numeromaximodesubbajos
                            If subbajo(ema).estado Then
                                x_instantanea = x_instantanea + (subbajo(ema).amplitud * Math.Cos(subbajo(ema).angulodefase))
                            End If
                        Next

                        'Calculando amplitud la instantanea de los altavoz en una punto
                        For ema = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(ema).estado Then
                                y_instantanea = y_instantanea + (line_array.speaker(ema).amplitud * Math.Sin(line_array.speaker(ema).angulodefase))
                            End If
                        Next

                        'Calculando amplitud de la instantanea subbajos en un punto
                        For ema = 1 To numeromaximodesubbajos
                            If subbajo(ema).estado Then
                                y_instantanea = y_instantanea + (subbajo(ema).amplitud * Math.Sin(subbajo(ema).angulodefase))
                            End If
                        Next


                        ' Magnitude of the summed phasor, which is the combined pressure amplitude
                        ' at the mic for this frequency.
                        r = Math.Sqrt(y_instantanea ^ 2 + x_instantanea ^ 2)

                        ' Accumulates the linear magnitudes over the smoothing frequencies before
                        ' any dB conversion.
                        c_r_i_l_l_a = c_r_i_l_l_a + r

                        ' Sums restart for the next smoothing frequency.
                        x_instantanea = 0
                        y_instantanea = 0


                    Next

                    ' Divides by the number of samples taken, 2*elsmooth+1, to get the mean linear
                    ' magnitude.
                    c_r_i_l_l_a = c_r_i_l_l_a / (2 * elsmooth + 1)


                    ' The test uses r from the last smoothing sample. Otherwise the mean is
                    ' converted to dB with 20·Log10.
                    If r <= 0 Then
                        difaseaux = 0
                    Else
                        difaseaux = 20 * Math.Log10(c_r_i_l_l_a)
                    End If

                    c_r_i_l_l_a = 0

                    ' Levels are clamped to the range 0.1 to 200 dB before plotting.
                    If difaseaux > 200 Then
                        difaseaux = 200
                    End If

                    If difaseaux <= 0 Then
                        difaseaux = 0.1
                    End If

                    ' Maps dB to a pixel row, with nivel_db_abajo at the bottom edge and
                    ' factorzoom_db dB per pixel. For example, height 400, 90 dB, floor 50 and
                    ' zoom 0.25 give 400 − 160 = 240.
                    f = Math.Round(respfrecuencia.Height - (difaseaux - nivel_db_abajo) / factorzoom_db)

                    ' On the first column the previous row is set to the current one, so the first
                    ' segment is a single point and does not join the previous mic's curve.
                    If bx = 0 Then
                        misma_diferencia_de_fase = f
                    End If

                    ' Joins the previous column's row to this one, drawing the curve as connected
                    ' segments.
                    g.DrawLine(pluma, bx - 1, misma_diferencia_de_fase, bx, f)
                    misma_diferencia_de_fase = f

                    y_instantanea = 0
                    x_instantanea = 0

                    ola = False
                Next

            End If
            ' Advances to the next mic slot; the loop ends after slot 10.
            c = c + 1

        Loop Until c > 10
        g.DrawImage(img, 0, 0)
        ' Assigning the bitmap back to the picture box makes it show the new drawing.
        respfrecuencia.Image = img
        pluma.Dispose()
        g.Dispose()

    End Sub

    ''Dibuja una rejilla para el grafico de respuesta de frecuencia
    Public Sub dibujar_grilla_frecuencia()
        Dim colorinicial As Color
        ' Draws straight onto the bitmap already shown in respfrecuencia, the same bitmap the
        ' response curves are drawn into later.
        Dim img As Bitmap = CType(respfrecuencia.Image, Bitmap)
        Dim g As Graphics = Graphics.FromImage(img)
        Dim m As Integer
        ' A pen width of 0 draws one-pixel lines in GDI+. The colour is set to DarkGray before any
        ' line is drawn.
        Dim p As New Pen(colorinicial, 0)

        If dibujar_rejillas_respuesta_de_frecuencia = True Then

            p.Color = Color.DarkGray

            ' Horizontal lines every 20 pixels, from row 20 to 10 pixels above the bottom. The
            ' line length comes from PictureBox1's width.
            For m = 20 To respfrecuencia.Height - 10 Step 20
                g.DrawLine(p, 0, m, PictureBox1.Width, m)
            Next

            ' Vertical lines every 100 pixels, starting at x = 50 and stopping 50 pixels before
            ' the right edge. The line height comes from PictureBox1.
            For m = 50 To respfrecuencia.Width - 50 Step 100
                g.DrawLine(p, m, 0, m, PictureBox1.Height)
            Next

        End If
        g.DrawImage(img, 0, 0)
        respfrecuencia.Image = img
        p.Dispose()
        g.Dispose()

    End Sub

    'Panning dentro del grafico de respuesta de frecuencia
    Private Sub respfrecuencia_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles respfrecuencia.MouseMove

        ' A left-button drag pans the graph; any other move only reads out values under the
        ' pointer.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then

            respfrecuencia.Cursor = Cursors.Hand
            ' While dragging, the label shows the horizontal pixel offset from the stored start
            ' position instead of a frequency.
            frecinmediata.Text = e.X - memoria_frecuencia_x

            ' The left-edge frequency moves by one unit per pixel of drag, in the opposite
            ' direction to the pointer, starting from the stored reference value.
            frecuencia_izquierda = comparacion_frecuencia_x - e.X + memoria_frecuencia_x

            ' The view never starts below 20 Hz.
            If frecuencia_izquierda < 20 Then
                frecuencia_izquierda = 20
            End If

            ' The right edge sits a fixed number of octaves above the left. For example, with
            ' octavas 10 and a left edge of 20, the right edge is 20480.
            frecuencia_derecha = frecuencia_izquierda * 2 ^ octavas

            ' If the window would pass 20480 Hz, it is pinned to end exactly there and the left
            ' edge is moved back by the same octave span.
            If frecuencia_derecha > 20480 Then
                frecuencia_izquierda = 20480 / 2 ^ octavas
                frecuencia_derecha = 20480
            End If

            Call actualiza_rejilla_frecuencia()

            ' Vertical drag shifts the dB floor by half the pixel distance; dragging upward lowers
            ' the floor.
            nivel_db_abajo = comparacion_frecuencia_y - (memoria_frecuencia_y - e.Y) / 2

            ' The floor is kept at 0 dB or above.
            If nivel_db_abajo < 0 Then

                nivel_db_abajo = 0
            End If

            ' The top is kept at floor plus dynamic range, and capped at 193 dB. When capped, the
            ' floor is moved down so that the span stays the same.
            nivel_db_arriba = nivel_db_abajo + rango_dinamico_db
            If nivel_db_arriba > 193 Then
                nivel_db_arriba = 193
                nivel_db_abajo = 193 - rango_dinamico_db
            End If
            Call actualiza_rejilla_db()

            ' The graph is cleared and rebuilt after every drag step so the curves match the new
            ' window.
            borrar_respfrecuencia()
            GENERADOR_respuesta()

        Else

            respfrecuencia.Cursor = Cursors.Cross
            ' Inverse of the log axis used when plotting: the pixel column gives
            ' frecuencia_izquierda × raiz_n_de_2^x, rounded to whole Hz.
            frecuencia_ahora = Math.Round(frecuencia_izquierda * raiz_n_de_2 ^ e.X)
            frecinmediata.Text = frecuencia_ahora & " Hz."

            ' Inverse of the dB-to-row mapping used for the curves, so the value matches the curve
            ' under the pointer.
            nivel_ahora_db = ((respfrecuencia.Height - e.Y) * factorzoom_db) + nivel_db_abajo

            ' Passes the frequency under the pointer on for an immediate level readout, with 1 as
            ' the second argument.
            GENERADOR_Nps_inmediato(frecuencia_ahora, 1)

        End If


    End Sub

#End Region

End Class
