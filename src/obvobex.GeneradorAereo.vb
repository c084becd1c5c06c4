' Paints an aerial sound-level map into the vista_aerea picture and sets up the tables and pen
' colours it relies on. generadorfantastico_aereo samples the picture every vel pixels and turns
' each sample into a world point at the height set by altura. At that point it sums every active
' speaker and subbajo as a phasor, over a set of frequencies around cajafrecuencia. It averages
' the resulting levels and fills the pixel block with a palette colour. Per-point results are
' written into fields of the shared speaker and subbajo arrays, and the subbajo level correction
' reads the reduccion_frecuencia_bajos table filled by configurador_reduccionfrecuencia_subbajos.
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets every drawing pen and color_dibujos to white when indicador is 1 and to black when it
    ''' is 2; any other value leaves all colours as they were.
    ''' </summary>
    Public Sub seleccionar_colores_dibujo(ByVal indicador As Integer)
        If indicador = 1 Then
            lapiz_array.Color = Color.White
            lapiz_sub.Color = Color.White
            lapiz_superficies.Color = Color.White
            lapiz_lineas.Color = Color.White
            lapiz_humanos.Color = Color.White
            lapiz_microfonos.Color = Color.White
            lapiz_cuadradito_seleccion.Color = Color.White
            color_dibujos = Color.White
        ElseIf indicador = 2 Then
            lapiz_array.Color = Color.Black
            lapiz_sub.Color = Color.Black
            lapiz_superficies.Color = Color.Black
            lapiz_lineas.Color = Color.Black
            lapiz_humanos.Color = Color.Black
            lapiz_microfonos.Color = Color.Black
            lapiz_cuadradito_seleccion.Color = Color.Black
            color_dibujos = Color.Black
        End If
    End Sub
#Region "Variacion_respuesta_frecuencia"

    ''' <summary>
    ''' Each sample's level is computed at every frequency of the band, converted to a level value,
    ''' averaged, and then turned into a colour. Per-source distances, angles, amplitudes and phases
    ''' are stored back into speaker(z) and subbajo(z), so those fields hold the last point computed
    ''' once this returns.
    ''' </summary>
    Private Sub generadorfantastico_aereo()
        Dim Cb, Cf As Double
        Dim Cg1 As Double
        Dim factorreduccion1, factorreduccion2 As Double
        Dim factorreduccion3, factorreduccion4 As Double
        Dim graphicsobject As Graphics
        Dim colordelinea As Color
        Dim contradordenivelacion() As Double
        Dim coordenadas_y(), coordenada_x() As Double
        Dim frecadibujar(), frecadibujarf(), frecadibujaraf() As Double
        Dim Sumatoriadexy As Double
        Dim frecuencias() As Single
        Dim datox As Bitmap
        Dim cont_freq As Integer
        Dim minu, mas As Integer
        Dim z As Integer
        Dim anglemayor, anglemenor As Double
        Dim nivel_pixel As Double
        Dim contadornumerico As Integer
        Dim finalx, finalz As Double
        Dim colorindice As Double
        Dim reducciones() As Single
        Dim p3d As New punto3d
        Dim errorsupuesto As Double
        Dim ancho_de_banda_n As Integer

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ' The bar advances vel per sampled row, so with Maximum equal to the picture height it
        ' reaches the end after the last row.
        ProgressBar1.Maximum = vista_aerea.Height
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1 * vel

        ReDim contradordenivelacion(20)

        errorsupuesto = 0.00000000001

        For I = 1 To 20
            contradordenivelacion(I) = 1
        Next

        ' The map is painted into a copy of the PictureBox's current image, which is then shown.
        datox = New Bitmap(vista_aerea.Image)
        graphicsobject = Graphics.FromImage(datox)
        colordelinea = Color.White
        Dim lapizcito As New Pen(colordelinea, 1)

        ReDim coordenadas_y(20), coordenada_x(20)
        contadornumerico = 1
        cont_freq = 1
        Dim sumatoriay, sumatoriax As Double
        sumatoriax = 0
        sumatoriay = 0
        Dim seenciende, seapaga As Boolean
        seapaga = False
        Dim gear_engine As Integer = 0


        Dim frec As Double = Val(cajafrecuencia.Text)
        Dim frecafilar, frecaenganchar As Integer


        ReDim frecadibujar(20), frecadibujarf(20), frecadibujaraf(20)


        ' ancho_de_banda_n is how many ratio steps are taken on each side of the centre frequency,
        ' so 2*n+1 frequencies are averaged: 1/3 Oct. gives 5, 1 Oct. gives 13, and unmatched text
        ' gives 0, a single frequency.
        If anchobanda.Text = "1/6 Oct." Then
            ancho_de_banda_n = 1
        ElseIf anchobanda.Text = "1/3 Oct." Then
            ancho_de_banda_n = 2
        ElseIf anchobanda.Text = "1/2 Oct." Then
            ancho_de_banda_n = 3
        ElseIf anchobanda.Text = "1 Oct." Then
            ancho_de_banda_n = 6
        ElseIf anchobanda.Text = "2 Oct." Then
            ancho_de_banda_n = 12
        ElseIf anchobanda.Text = "Banda Ancha/Wideband" Then
            ancho_de_banda_n = 12
        Else
            ancho_de_banda_n = 0
        End If

        frec = Val(cajafrecuencia.Text)
        Dim y As Integer
        y = CInt(frec)
        ReDim frecuencias(24)
        ' Each step multiplies or divides by this ratio, and twelve steps come to a factor of 2
        ' within float precision. With frec = 1000 and n = 1 the frequencies used are 1000, about
        ' 1059.5 and about 943.9, taken from indices 0 to 2.
        Dim relacion_frec As Single = 1.0594630943592953#

        ' Entries alternate above and below the centre, so indices 0 to 2n always form a band
        ' centred on frec. The loop at the pixel level reads only those first 2n+1 entries.
        frecuencias(0) = CSng(frec)
        frecuencias(1) = CSng(frec * relacion_frec)
        frecuencias(2) = CSng(frec / relacion_frec)
        frecuencias(3) = CSng(frec * relacion_frec ^ 2)
        frecuencias(4) = CSng(frec / relacion_frec ^ 2)
        frecuencias(5) = CSng(frec * relacion_frec ^ 3)
        frecuencias(6) = CSng(frec / relacion_frec ^ 3)
        frecuencias(7) = CSng(frec * relacion_frec ^ 4)
        frecuencias(8) = CSng(frec / relacion_frec ^ 4)
        frecuencias(9) = CSng(frec * relacion_frec ^ 5)
        frecuencias(10) = CSng(frec / relacion_frec ^ 5)
        frecuencias(11) = CSng(frec * relacion_frec ^ 6)
        frecuencias(12) = CSng(frec / relacion_frec ^ 6)
        frecuencias(13) = CSng(frec * relacion_frec ^ 7)
        frecuencias(14) = CSng(frec / relacion_frec ^ 7)
        frecuencias(15) = CSng(frec * relacion_frec ^ 8)
        frecuencias(16) = CSng(frec / relacion_frec ^ 8)
        frecuencias(17) = CSng(frec * relacion_frec ^ 9)
        frecuencias(18) = CSng(frec / relacion_frec ^ 9)
        frecuencias(19) = CSng(frec * relacion_frec ^ 10)
        frecuencias(20) = CSng(frec / relacion_frec ^ 10)
        frecuencias(21) = CSng(frec * relacion_frec ^ 11)
        frecuencias(22) = CSng(frec / relacion_frec ^ 11)
        frecuencias(23) = CSng(frec * relacion_frec ^ 12)
        frecuencias(24) = CSng(frec / relacion_frec ^ 12)

        ' Wideband replaces the whole list with fixed values from 40 to 12500, and with n = 12 all
        ' 25 entries are averaged regardless of the typed frequency.
        If anchobanda.Text = "Banda Ancha/Wideband" Then
            frecuencias(0) = 40.0!
            frecuencias(1) = 80.0!
            frecuencias(2) = 100.0!
            frecuencias(3) = 125.0!
            frecuencias(4) = 160.0!
            frecuencias(5) = 200.0!
            frecuencias(6) = 250.0!
            frecuencias(7) = 315.0!
            frecuencias(8) = 400.0!
            frecuencias(9) = 630.0!
            frecuencias(10) = 800.0!
            frecuencias(11) = 1000.0!
            frecuencias(12) = 1250.0!
            frecuencias(13) = 1600.0!
            frecuencias(14) = 2000.0!
            frecuencias(15) = 2500.0!
            frecuencias(16) = 3150.0!
            frecuencias(17) = 4000.0!
            frecuencias(18) = 5000.0!
            frecuencias(19) = 5000.0!
            frecuencias(20) = 5000.0!
            frecuencias(21) = 6300.0!
            frecuencias(22) = 8000.0!
            frecuencias(23) = 10000.0!
            frecuencias(24) = 12500.0!
        End If

        ReDim reducciones(20)

        Dim nivel_pixel_aproximado As Single
        nivel_pixel_aproximado = 0

        ' Rows are sampled every vel pixels; the row loop and the column loop both include the
        ' last index, so a picture of height 400 with vel 4 gives rows 0, 4, …, 400.
        For contador = 0 To vista_aerea.Height Step vel
            ProgressBar1.PerformStep()
            For contadorx = 0 To vista_aerea.Width Step vel

                ' The bounds are recomputed from ancho_de_banda_n on each pass, so indices 0 to 2n
                ' of frecuencias are visited.
                For i = 0 To ancho_de_banda_n * 2
                    frec = frecuencias(i)

                    ' Pixel to world: divide by 10, flip the vertical axis so z grows upward, then
                    ' apply zoom and offset. For column 200, factorzoom_aereo 2 and
                    ' xizquierdo_aereo -5, x = 200/10/2 - 5 = 5.
                    p3d.x = contadorx / 10.0
                    p3d.z = (vista_aerea.Height - contador) / 10.0
                    p3d.x = p3d.x / factorzoom_aereo + xizquierdo_aereo
                    p3d.z = p3d.z / factorzoom_aereo + zabajo_aereo
                    p3d.y = altura.Value

                    ' Picks the band that contains frec: frecafilar is its lower edge,
                    ' frecaenganchar its upper edge, and gear_engine its column in the polar and
                    ' subbajo tables. Outside 20 to 20000 no branch matches and the values from
                    ' the previous pass remain.
                    If frec >= 20.0 And frec <= 25.0 Then
                        frecaenganchar = 25
                        frecafilar = 20
                        gear_engine = 1
                    ElseIf frec > 25.0 And frec <= 31.0 Then
                        frecaenganchar = 31
                        frecafilar = 25
                        gear_engine = 2
                    ElseIf frec > 31.0 And frec <= 40.0 Then
                        frecaenganchar = 40
                        frecafilar = 31
                        gear_engine = 3
                    ElseIf frec > 40.0 And frec <= 50.0 Then
                        frecaenganchar = 50
                        frecafilar = 40
                        gear_engine = 4
                    ElseIf frec > 50.0 And frec <= 63.0 Then
                        frecaenganchar = 63
                        frecafilar = 50
                        gear_engine = 5
                    ElseIf frec > 63.0 And frec <= 80.0 Then
                        frecaenganchar = 80
                        frecafilar = 63
                        gear_engine = 6
                    ElseIf frec > 80.0 And frec <= 100.0 Then
                        frecaenganchar = 100
                        frecafilar = 80
                        gear_engine = 7
                    ElseIf frec > 100.0 And frec <= 125.0 Then
                        frecaenganchar = 125
                        frecafilar = 100
                        gear_engine = 8
                    ElseIf frec > 125.0 And frec <= 160.0 Then
                        frecaenganchar = 160
                        frecafilar = 125
                        gear_engine = 9
                    ElseIf frec > 160.0 And frec <= 200.0 Then
                        frecaenganchar = 200
                        frecafilar = 160
                        gear_engine = 10
                    ElseIf frec > 200.0 And frec <= 250.0 Then
                        frecaenganchar = 250
                        frecafilar = 200
                        gear_engine = 11
                    ElseIf frec > 250.0 And frec <= 315.0 Then
                        frecaenganchar = 315
                        frecafilar = 250
                        gear_engine = 12
                    ElseIf frec > 315.0 And frec <= 400.0 Then
                        frecaenganchar = 400
                        frecafilar = 315
                        gear_engine = 13
                    ElseIf frec > 400.0 And frec <= 500.0 Then
                        frecaenganchar = 500
                        frecafilar = 400
                        gear_engine = 14
                    ElseIf frec > 500.0 And frec <= 630.0 Then
                        frecaenganchar = 630
                        frecafilar = 500
                        gear_engine = 15
                    ElseIf frec > 630.0 And frec <= 800.0 Then
                        frecaenganchar = 800
                        frecafilar = 630
                        gear_engine = 16
                    ElseIf frec > 800.0 And frec <= 1000.0 Then
                        frecaenganchar = 1000
                        frecafilar = 800
                        gear_engine = 17
                    ElseIf frec > 1000.0 And frec <= 1250.0 Then
                        frecaenganchar = 1250
                        frecafilar = 1000
                        gear_engine = 18
                    ElseIf frec > 1250.0 And frec <= 1600.0 Then
                        frecaenganchar = 1600
                        frecafilar = 1250
                        gear_engine = 19
                    ElseIf frec > 1600.0 And frec <= 2000.0 Then
                        frecaenganchar = 2000
                        frecafilar = 1600
                        gear_engine = 20
                    ElseIf frec > 2000.0 And frec <= 2500.0 Then
                        frecaenganchar = 2500
                        frecafilar = 2000
                        gear_engine = 21
                    ElseIf frec > 2500.0 And frec <= 3150.0 Then
                        frecaenganchar = 3150
                        frecafilar = 2500
                        gear_engine = 22
                    ElseIf frec > 3150.0 And frec <= 4000.0 Then
                        frecaenganchar = 4000
                        frecafilar = 3150
                        gear_engine = 23
                    ElseIf frec > 4000.0 And frec <= 5000.0 Then
                        frecaenganchar = 5000
                        frecafilar = 4000
                        gear_engine = 24
                    ElseIf frec > 5000.0 And frec <= 6300.0 Then
                        frecaenganchar = 6300
                        frecafilar = 5000
                        gear_engine = 25
                    ElseIf frec > 6300.0 And frec <= 8000.0 Then
                        frecaenganchar = 8000
                        frecafilar = 6300
                        gear_engine = 26
                    ElseIf frec > 8000.0 And frec <= 10000.0 Then
                        frecaenganchar = 10000
                        frecafilar = 8000
                        gear_engine = 27
                    ElseIf frec > 10000.0 And frec <= 12500.0 Then
                        frecaenganchar = 12500
                        frecafilar = 10000
                        gear_engine = 28
                    ElseIf frec > 12500.0 And frec <= 16000.0 Then
                        frecaenganchar = 16000
                        frecafilar = 12500
                        gear_engine = 29
                    ElseIf frec > 16000.0 And frec <= 20000.0 Then
                        frecaenganchar = 20000
                        frecafilar = 16000
                        gear_engine = 30
                    End If
                    ' The current frequency is interpolated linearly between table column
                    ' gear_engine at Cb and column gear_engine+1 at Cf. For frec = 1100 (band 1000
                    ' to 1250, column 18) the weights are 0.6 on column 18 and 0.4 on column 19.
                    minu = gear_engine
                    mas = gear_engine + 1
                    Cb = frecafilar
                    Cf = frecaenganchar
                    Cg1 = frec
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            ' The distance takes the X and Y of the speaker's first image point
                            ' against the point's x and its height y, and adds the point's z
                            ' squared unchanged.
                            speaker(z).distancia = Math.Sqrt((speaker(z).imagen.p(0).X - p3d.x) ^ 2 + (speaker(z).imagen.p(0).Y - p3d.y) ^ 2 + (p3d.z) ^ 2)
                            If speaker(z).distancia < 0.5 Then
                                ' seenciende marks a point within 0.5 of any active source at any
                                ' frequency of the band; it stays set until the pixel has been
                                ' painted, so such points are drawn black.
                                seenciende = True
                            End If
                        End If
                    Next
                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            subbajo(z).distancia = Math.Sqrt((subbajo(z).imagen.ubicacion.X - p3d.x) ^ 2 + (subbajo(z).imagen.ubicacion.Y - p3d.y) ^ 2 + (p3d.z) ^ 2)
                            If subbajo(z).distancia < 0.5 Then
                                seenciende = True
                            End If
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            finalx = (p3d.x - speaker(z).imagen.p(0).X)
                            finalz = (p3d.y - speaker(z).imagen.p(0).Y)

                            ' Builds the angle from the speaker to the point, from 0 to 2π, by
                            ' quadrant from the x offset and the height offset, with the axis
                            ' cases handled separately so Atan never divides by zero.
                            If finalx < 0 And finalz > 0 Then
                                speaker(z).angulo = PI - Math.Atan(Math.Abs(finalz / finalx))
                            ElseIf finalx > 0 And finalz > 0 Then
                                speaker(z).angulo = Math.Atan(Math.Abs(finalz / finalx))
                            ElseIf finalx > 0 And finalz < 0 Then
                                speaker(z).angulo = 2 * PI - Math.Atan(Math.Abs(finalz / finalx))
                            ElseIf finalx < 0 And finalz < 0 Then
                                speaker(z).angulo = PI + Math.Atan(Math.Abs(finalz / finalx))
                            ElseIf finalx = 0 And finalz > 0 Then
                                speaker(z).angulo = PI / 2
                            ElseIf finalx = 0 And finalz < 0 Then
                                speaker(z).angulo = 3 * PI / 2
                            ElseIf finalx > 0 And finalz = 0 Then
                                speaker(z).angulo = 0
                            ElseIf finalx < 0 And finalz = 0 Then
                                speaker(z).angulo = PI
                            ElseIf finalx = 0 And finalz = 0 Then
                                speaker(z).angulo = 0
                            End If
                            ' Converts to degrees and adds the speaker's rotation, then wraps once
                            ' into 0 to 360; a rotation that pushes the sum beyond one extra turn
                            ' is not wrapped further.
                            speaker(z).angulo = speaker(z).angulo * 180 / PI + speaker(z).imagen.rotacion
                            If speaker(z).angulo > 360 Then
                                speaker(z).angulo = speaker(z).angulo - 360
                            End If
                            If speaker(z).angulo < 0 Then
                                speaker(z).angulo = 360 + speaker(z).angulo
                            End If
                            ' Polar data is stored every 5 degrees: an angle of 47 gives index 9,
                            ' with a lower edge of 45 and an upper edge of 50.
                            speaker(z).indicepolar = Math.Truncate(speaker(z).angulo / 5)
                            anglemenor = speaker(z).indicepolar * 5
                            anglemayor = anglemenor + 5
                            factorreduccion1 = Reduccion_polar(gear_engine, speaker(z).indicepolar)
                            factorreduccion2 = Reduccion_polar(gear_engine + 1, speaker(z).indicepolar)
                            factorreduccion3 = Reduccion_polar(gear_engine, speaker(z).indicepolar + 1)
                            factorreduccion4 = Reduccion_polar(gear_engine + 1, speaker(z).indicepolar + 1)
                            ' Bilinear interpolation over frequency and angle: each
                            ' frequency-interpolated value is weighted by how near the angle is to
                            ' the other edge. For 47 degrees that is (50-47)/5 = 0.6 on index 9
                            ' and 0.4 on index 10, all divided by the band width times 5.
                            speaker(z).reduccion_angulo = ((Cg1 - Cb) * factorreduccion2 + (Cf - Cg1) * factorreduccion1) * (anglemayor - speaker(z).angulo) + ((Cg1 - Cb) * factorreduccion4 + (Cf - Cg1) * factorreduccion3) * (speaker(z).angulo - anglemenor)
                            speaker(z).reduccion_angulo = (speaker(z).reduccion_angulo) / ((Cf - Cb) * (anglemayor - anglemenor))
                        End If
                    Next
                    For z = 1 To numeromaximodesubbajos
                        ' Each subbajo gets a level correction interpolated between
                        ' reduccion_frecuencia_bajos(minu) and (mas) with the same frequency
                        ' weights; it depends only on frequency, not on direction.
                        subbajo(z).reduccion_frecuencia = ((Cg1 - Cb) * reduccion_frecuencia_bajos(mas) + (Cf - Cg1) * reduccion_frecuencia_bajos(minu)) / (Cf - Cb)
                    Next

                    ' Above-cut attenuation for speakers below fdecorterealsuperior is pendiente
                    ' per octave: with pendiente 24, a cut at 100 and frec at 50, one octave gives
                    ' -24.
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If frec < fdecorterealsuperior Then
                            speaker(z).reduccion_crossover = -(pendiente * Math.Log(fdecorterealsuperior / frec) / Math.Log(2))
                        Else
                            speaker(z).reduccion_crossover = 0
                        End If
                    Next

                    ' subbajo is attenuated the same way above fdecorterealinferior, growing by
                    ' pendiente for each octave of frec over the cut.
                    For z = 1 To numeromaximodesubbajos
                        If frec > fdecorterealinferior Then
                            subbajo(z).reduccion_crossover = -(pendiente * Math.Log(frec / fdecorterealinferior) / Math.Log(2))
                        Else
                            subbajo(z).reduccion_crossover = 0
                        End If
                    Next
                    ' The sum of gains and reductions, in dB, becomes a linear factor by
                    ' 10^(dB/20) and is divided by distance; a point exactly on the source gets a
                    ' fixed 100000 to avoid dividing by zero.
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            If speaker(z).distancia = 0 Then
                                speaker(z).amplitud = 100000
                            Else
                                speaker(z).amplitud = (10 ^ ((speaker(z).gain + speaker(z).reduccion_angulo + speaker(z).reduccion_crossover + speaker(z).gain_master) / 20)) / speaker(z).distancia
                                speaker(z).amplitud = speaker(z).amplitud * speaker(z).mute
                            End If
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            If subbajo(z).distancia = 0 Then
                                subbajo(z).amplitud = 100000
                            Else
                                subbajo(z).amplitud = ((10 ^ ((subbajo(z).gain + subbajo(z).reduccion_crossover + subbajo(z).reduccion_frecuencia + subbajo(z).gain_master) / 20)) / subbajo(z).distancia)
                                subbajo(z).amplitud = subbajo(z).amplitud * subbajo(z).mute
                            End If
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            ' Phase is the acoustic path in metres, distance plus delay in ms
                            ' times 340/1000, divided by the wavelength 340/frec and times 2π.
                            ' polaridad is then added directly as a phase offset in radians.
                            speaker(z).angulodefase = (speaker(z).distancia + (340 * (speaker(z).delay + speaker(z).delay_master) / 1000)) * 2 * PI / (340 / frec)
                            ' For speakers only, above 1000 Hz the phase is scaled down by
                            ' frec/1000, so 2000 Hz gets half the phase the plain formula gives.
                            If frec > 1000 Then
                                speaker(z).angulodefase = speaker(z).angulodefase / (frec / 1000)
                            End If
                            speaker(z).angulodefase = speaker(z).angulodefase + speaker(z).polaridad
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            subbajo(z).angulodefase = subbajo(z).polaridad + (((subbajo(z).distancia + (340 * (subbajo(z).delay + subbajo(z).delay_master) / 1000)) * 2 * PI) / (340 / frec))


                        End If

                    Next

                    ' Amplitudes and phases of every active source are summed as cosine and sine
                    ' parts, so sources in phase add and sources out of phase cancel.
                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            Sumatoriax = Sumatoriax + (speaker(z).amplitud * Math.Cos(speaker(z).angulodefase))
                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            Sumatoriax = Sumatoriax + (subbajo(z).amplitud * Math.Cos(subbajo(z).angulodefase))
                        End If
                    Next

                    For z = 1 To arrayelipsis.numeromaximodealtavoces
                        If speaker(z).estado = True Then
                            Sumatoriay = Sumatoriay + (speaker(z).amplitud * Math.Sin(speaker(z).angulodefase))

                        End If
                    Next

                    For z = 1 To numeromaximodesubbajos
                        If subbajo(z).estado = True Then
                            Sumatoriay = Sumatoriay + (subbajo(z).amplitud * Math.Sin(subbajo(z).angulodefase))
                        End If
                    Next

                    Sumatoriadexy = Math.Sqrt(Sumatoriay ^ 2 + Sumatoriax ^ 2)
                    ' The magnitude becomes a level in tenths of a unit offset by 40: a magnitude
                    ' of 1 gives 400 and 0.1 gives 200. The sums are cleared for the next
                    ' frequency.
                    nivel_pixel = Math.Round(10 * (40 + 20 * Math.Log10((Sumatoriadexy))))

                    nivel_pixel_aproximado = nivel_pixel_aproximado + nivel_pixel
                    Sumatoriay = 0
                    Sumatoriax = 0

                Next

                ' The band average is taken on these level values rather than on summed power;
                ' with n = 0 it is just the single frequency's level.
                nivel_pixel = nivel_pixel_aproximado / (2 * ancho_de_banda_n + 1)
                nivel_pixel_aproximado = 0
                ' Default palette: 0 to 399 indexes colornps directly, negative levels use
                ' colornpscero, and 400 or more use colorpotente.
                If colores_cambiados = False Then
                    If seenciende = True Then
                        lapizcito.Color = Color.Black
                    ElseIf nivel_pixel < 400.0 And nivel_pixel >= 0 Then
                        lapizcito.Color = colornps(nivel_pixel)
                    ElseIf nivel_pixel < 0 Then
                        lapizcito.Color = colornpscero
                    Else
                        lapizcito.Color = colorpotente
                    End If
                Else
                    ' With the alternative palette the level is split into steps of 50 and clamped
                    ' to entries 1 to 9: a level of 275 gives entry 6.
                    colorindice = Math.Truncate(nivel_pixel / 50) + 1
                    If colorindice > 9 Then
                        colorindice = 9
                    End If
                    If colorindice < 1 Then
                        colorindice = 1
                    End If
                    lapizcito.Color = colorescambiados(colorindice)
                End If


                ' Fills the block the sample stands for with vel×vel short lines fanning out from
                ' the sample's corner, so the picture looks filled even though only every vel-th
                ' pixel was computed.
                For cont_freq = 1 To vel
                    For contadornumerico = 1 To vel
                        graphicsobject.DrawLine(lapizcito, contadorx, contador, contadorx + 1 + contadornumerico - 1, contador + cont_freq - 1)
                    Next
                Next
                ' The near-source flag is cleared here and not inside the frequency loop, so it
                ' covers the whole band for one pixel only.
                Sumatoriay = 0
                Sumatoriax = 0
                seenciende = False
            Next
        Next


        graphicsobject.DrawImage(datox, 0, 0)
        ' The picture box now shows the new bitmap; the grid is drawn afterwards so it sits on top
        ' of the freshly painted map.
        vista_aerea.Image = datox


        If grilladibujada = True Then
            dibujargrilla()
        End If


    End Sub

    ''' <summary>
    ''' Fills the subbajo level corrections by table column, matching the gear_engine numbering of
    ''' the band selection: column 7 (80 to 100) is 0, lower columns fall off steeply, and from
    ''' column 8 on the value stays at -1.83.
    ''' </summary>
    Private Sub configurador_reduccionfrecuencia_subbajos()

        reduccion_frecuencia_bajos(1) = -(22.54)
        reduccion_frecuencia_bajos(2) = -(17.49)
        reduccion_frecuencia_bajos(3) = -(11.39)
        reduccion_frecuencia_bajos(4) = -(5.68)
        reduccion_frecuencia_bajos(5) = -(2.13)
        reduccion_frecuencia_bajos(6) = -(0.07)
        reduccion_frecuencia_bajos(7) = 0.0
        reduccion_frecuencia_bajos(8) = -(1.83)
        ' Filling up to 31 covers the mas = gear_engine + 1 lookup used for the top band, column
        ' 30.
        For I = 9 To 31
            reduccion_frecuencia_bajos(I) = -(1.83)
        Next
    End Sub

    ''' <summary>
    ''' Clears the frequency response, rebuilds it through GENERADOR_respuesta only when
    ''' automaticamente is set, and then redraws with DIBUJADOR(False) in either case.
    ''' </summary>
    Public Sub variacion_respuesta_frecuencia()

        borrar_respfrecuencia()
        If automaticamente = True Then
            GENERADOR_respuesta()
        End If
        DIBUJADOR(False)

    End Sub


#End Region

End Class
