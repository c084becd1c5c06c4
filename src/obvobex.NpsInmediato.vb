' Computes, for each enabled microphone, the sound pressure level at one frequency by summing
' phasors from the line-array speakers, the standalone subbajos and the line array's own subs, and
' writes the rounded dB value into the matching nps_inmediato text box. The level routine runs in
' stages that share fields on the source objects: band lookup and frequency interpolation,
' distances to the mic diaphragm, polar angles with bilinear frequency/angle interpolation, filter
' and air losses, then amplitude, phase and the complex sum. Each stage writes fields (distancia,
' reduccion_*, amplitud, angulodefase) that a later stage reads, so the stages must keep this
' order for each microphone. The mouse handler snapshots cursor and view fields at press time,
' choosing which ones by the drawing and measuring flags.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Bitmap
Imports System.Math
Imports System.Drawing.Printing

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' frecuencia is declared without a type, so it arrives as Object: the &gt; 20000 test is
    ''' late-bound and CDbl later turns it into a Double. Nothing is returned. The result goes to
    ''' nps_inmediato(1..10).Text, one box per microphone slot. As a side effect, each source's
    ''' distancia, angulo, reduccion_*, amplitud and angulodefase fields are left holding the values
    ''' for the last enabled microphone processed.
    ''' </summary>
    Private Sub GENERADOR_Nps_inmediato(ByVal frecuencia, ByVal numero_de_microfono)

        Dim reduccion_1 As Double
        Dim modulo, suma_modulo As Single
        Dim angulo_inferior As Double
        Dim referencias() As Double
        Dim atenuacion_aire, reduccion_2, angulo_superior, reduccion_3 As Double
        Dim color_linea As Color
        Dim indice_octava, contador_mic As Integer
        Dim reduccion_4, frecuencia_num, frec_menor, frec_mayor As Double
        Dim texto1, texto2 As String
        Dim frecuencias_tercio(), valores() As Single
        Dim frec_actual As Double
        Dim indice_frecuencia As Integer
        Dim grafico As Graphics
        Dim imagen As Bitmap

        ' The band tables below end at 20000 Hz, so above that all ten level boxes are blanked and
        ' nothing else runs.
        If frecuencia > 20000 Then

            For contador = 1 To 10
                nps_inmediato(contador).Text = ""
            Next
            Exit Sub

        End If

        atenuacion_aire = 0
        Dim indice_inferior, indice_superior, indice, indice_sub As Integer
        Dim references(20) As Double
        Dim nivel As Double
        Dim minimo_texto, maximo_texto As String
        Dim lapiz As Pen
        Dim texto3 As String
        Dim micro As punto
        Dim dx, dy, factor_tercio As Single
        Dim banda_superior, banda_inferior As Integer
        Dim fases_x(), fases_y() As Single
        Dim muy_cerca As Boolean
        Dim conteo As Integer
        Dim neg2 As Double = 0.00000000001

        valores = New Single(750) {}
        texto3 = ""
        maximo_texto = "2000"
        minimo_texto = "-5000"
        texto2 = ""
        texto1 = ""
        imagen = respfrecuencia.Image
        indice = 1
        indice_sub = 1
        Dim suma_real As Single = 0
        Dim suma_imag As Single = 0
        muy_cerca = False
        referencias = New Double(20) {}
        fases_x = New Single(20) {}
        fases_y = New Single(20) {}
        ' Graphics.FromImage throws if respfrecuencia holds no image, so the picture box must
        ' already have one when this runs. The Graphics and the pen are disposed at the end of the
        ' method.
        grafico = Graphics.FromImage(imagen)
        color_linea = Color.Blue
        lapiz = New Pen(color_linea, 0)
        factor_tercio = 1.0293022F
        frecuencias_tercio = New Single(8) {}
        conteo = 0
        suma_modulo = 0
        micro = New punto

        ' Microphones occupy slots 1 to 10 of mic. Only those whose estado is True get a level;
        ' the boxes of disabled microphones keep whatever they showed before.
        For contador_mic = 1 To 10

            If mic(contador_mic).estado Then

                lapiz.Color = mic(contador_mic).color
                frecuencias_tercio(0) = frecuencia_izquierda * raiz_n_de_2 ^ indice_octava
                frecuencias_tercio(1) = frecuencias_tercio(0) * factor_tercio
                frecuencias_tercio(2) = frecuencias_tercio(0) / factor_tercio
                frecuencias_tercio(3) = frecuencias_tercio(0) * factor_tercio ^ 2
                frecuencias_tercio(4) = frecuencias_tercio(0) / factor_tercio ^ 2
                frecuencias_tercio(5) = frecuencias_tercio(0) * factor_tercio ^ 3
                frecuencias_tercio(6) = frecuencias_tercio(0) / factor_tercio ^ 3
                frecuencias_tercio(7) = frecuencias_tercio(0) * factor_tercio ^ 4
                frecuencias_tercio(8) = frecuencias_tercio(0) / factor_tercio ^ 4

                frecuencia_num = CDbl(frecuencia)
                ' All distances and angles below are measured from the microphone's diaphragm
                ' point.
                micro.x = mic(contador_mic).diafragma.x
                micro.y = mic(contador_mic).diafragma.y

                ' Fixed third-octave table: the frequency is placed in the band (banda_inferior,
                ' banda_superior], with index 1 for 20–25 Hz up to 30 for 16000–20000 Hz. Exactly
                ' 20 Hz falls in band 1 because the first test is inclusive at both ends. For
                ' example, 90 Hz gives the band 80–100 with index 7.
                If frecuencia_num >= 20 And frecuencia_num <= 25 Then
                    banda_superior = 25
                    banda_inferior = 20
                    indice_frecuencia = 1
                ElseIf frecuencia_num > 25 And frecuencia_num <= 31 Then
                    banda_superior = 31
                    banda_inferior = 25
                    indice_frecuencia = 2
                ElseIf frecuencia_num > 31 And frecuencia_num <= 40 Then
                    banda_superior = 40
                    banda_inferior = 31
                    indice_frecuencia = 3
                ElseIf frecuencia_num > 40 And frecuencia_num <= 50 Then
                    banda_superior = 50
                    banda_inferior = 40
                    indice_frecuencia = 4
                ElseIf frecuencia_num > 50 And frecuencia_num <= 63 Then
                    banda_superior = 63
                    banda_inferior = 50
                    indice_frecuencia = 5
                ElseIf frecuencia_num > 63 And frecuencia_num <= 80 Then
                    banda_superior = 80
                    banda_inferior = 63
                    indice_frecuencia = 6
                ElseIf frecuencia_num > 80 And frecuencia_num <= 100 Then
                    banda_superior = 100
                    banda_inferior = 80
                    indice_frecuencia = 7
                ElseIf frecuencia_num > 100 And frecuencia_num <= 125 Then
                    banda_superior = 125
                    banda_inferior = 100
                    indice_frecuencia = 8
                ElseIf frecuencia_num > 125 And frecuencia_num <= 160 Then
                    banda_superior = 160
                    banda_inferior = 125
                    indice_frecuencia = 9
                ElseIf frecuencia_num > 160 And frecuencia_num <= 200 Then
                    banda_superior = 200
                    banda_inferior = 160
                    indice_frecuencia = 10
                ElseIf frecuencia_num > 200 And frecuencia_num <= 250 Then
                    banda_superior = 250
                    banda_inferior = 200
                    indice_frecuencia = 11
                ElseIf frecuencia_num > 250 And frecuencia_num <= 315 Then
                    banda_superior = 315
                    banda_inferior = 250
                    indice_frecuencia = 12
                ElseIf frecuencia_num > 315 And frecuencia_num <= 400 Then
                    banda_superior = 400
                    banda_inferior = 315
                    indice_frecuencia = 13
                ElseIf frecuencia_num > 400 And frecuencia_num <= 500 Then
                    banda_superior = 500
                    banda_inferior = 400
                    indice_frecuencia = 14
                ElseIf frecuencia_num > 500 And frecuencia_num <= 630 Then
                    banda_superior = 630
                    banda_inferior = 500
                    indice_frecuencia = 15
                ElseIf frecuencia_num > 630 And frecuencia_num <= 800 Then
                    banda_superior = 800
                    banda_inferior = 630
                    indice_frecuencia = 16
                ElseIf frecuencia_num > 800 And frecuencia_num <= 1000 Then
                    banda_superior = 1000
                    banda_inferior = 800
                    indice_frecuencia = 17
                ElseIf frecuencia_num > 1000 And frecuencia_num <= 1250 Then
                    banda_superior = 1250
                    banda_inferior = 1000
                    indice_frecuencia = 18
                ElseIf frecuencia_num > 1250 And frecuencia_num <= 1600 Then
                    banda_superior = 1600
                    banda_inferior = 1250
                    indice_frecuencia = 19
                ElseIf frecuencia_num > 1600 And frecuencia_num <= 2000 Then
                    banda_superior = 2000
                    banda_inferior = 1600
                    indice_frecuencia = 20
                ElseIf frecuencia_num > 2000 And frecuencia_num <= 2500 Then
                    banda_superior = 2500
                    banda_inferior = 2000
                    indice_frecuencia = 21
                ElseIf frecuencia_num > 2500 And frecuencia_num <= 3150 Then
                    banda_superior = 3150
                    banda_inferior = 2500
                    indice_frecuencia = 22
                ElseIf frecuencia_num > 3150 And frecuencia_num <= 4000 Then
                    banda_superior = 4000
                    banda_inferior = 3150
                    indice_frecuencia = 23
                ElseIf frecuencia_num > 4000 And frecuencia_num <= 5000 Then
                    banda_superior = 5000
                    banda_inferior = 4000
                    indice_frecuencia = 24
                ElseIf frecuencia_num > 5000 And frecuencia_num <= 6300 Then
                    banda_superior = 6300
                    banda_inferior = 5000
                    indice_frecuencia = 25
                ElseIf frecuencia_num > 6300 And frecuencia_num <= 8000 Then
                    banda_superior = 8000
                    banda_inferior = 6300
                    indice_frecuencia = 26
                ElseIf frecuencia_num > 8000 And frecuencia_num <= 10000 Then
                    banda_superior = 10000
                    banda_inferior = 8000
                    indice_frecuencia = 27
                ElseIf frecuencia_num > 10000 And frecuencia_num <= 12500 Then
                    banda_superior = 12500
                    banda_inferior = 10000
                    indice_frecuencia = 28
                ElseIf frecuencia_num > 12500 And frecuencia_num <= 16000 Then
                    banda_superior = 16000
                    banda_inferior = 12500
                    indice_frecuencia = 29
                ElseIf frecuencia_num > 16000 And frecuencia_num <= 20000 Then
                    banda_superior = 20000
                    banda_inferior = 16000
                    indice_frecuencia = 30
                End If

                ' Response tables are read at column indice_frecuencia for the lower band edge and
                ' at indice_frecuencia + 1 for the upper edge, so band 30 needs an entry at index
                ' 31.
                indice_inferior = indice_frecuencia
                indice_superior = indice_frecuencia + 1
                frec_menor = banda_inferior
                frec_mayor = banda_superior
                frec_actual = frecuencia_num

                ' Linear interpolation in frequency for tipo 0 subbajos, using the angle-0 column
                ' of each one's own reduccion table. At 90 Hz in the 80–100 band both weights are
                ' 10, so the result is the plain average of entries 7 and 8. At 95 Hz the upper
                ' entry gets weight 15 and the lower one weight 5, and the sum is divided by 20.
                ' Any other tipo gets 0 here; tipo 1 gets its response later through
                ' reduccion_angulo instead.
                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).tipo = 0 Then
                        subbajo(indice).reduccion_frecuencia = ((frec_actual - frec_menor) * subbajo(indice).reductor.reduccion(1, indice_superior, 0) + (frec_mayor - frec_actual) * subbajo(indice).reductor.reduccion(1, indice_inferior, 0)) / (frec_mayor - frec_menor)
                    Else
                        subbajo(indice).reduccion_frecuencia = 0
                    End If
                Next

                ' The same interpolation is applied to the line array's own subs, but they all
                ' share the single response curve of modelSub rather than having their own tables.
                For indice = 1 To line_array.numero_de_subbajos
                    If line_array.subbajo(indice).tipo = 0 Then
                        line_array.subbajo(indice).reduccion_frecuencia = ((frec_actual - frec_menor) * line_array.modelSub.respuesta(indice_superior) + (frec_mayor - frec_actual) * line_array.modelSub.respuesta(indice_inferior)) / (frec_mayor - frec_menor)
                    Else
                        line_array.subbajo(indice).reduccion_frecuencia = 0
                    End If
                Next

                ' Plane distance from each enabled speaker's first image point to the mic. It
                ' feeds the 1/d amplitude, the air loss and the phase below.
                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then
                        line_array.speaker(indice).distancia = Math.Sqrt((line_array.speaker(indice).imagen.p(0).X - micro.x) ^ 2 + (line_array.speaker(indice).imagen.p(0).Y - micro.y) ^ 2)
                        If line_array.speaker(indice).distancia < 0.5 Then
                            muy_cerca = True
                        End If
                    End If
                Next

                ' Standalone subbajos are measured from imagen.ubicacion here, while their angle
                ' further down is taken from imagen.p(0).
                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).estado Then
                        subbajo(indice).distancia = Math.Sqrt((subbajo(indice).imagen.ubicacion.X - micro.x) ^ 2 + (subbajo(indice).imagen.ubicacion.Y - micro.y) ^ 2)
                        If subbajo(indice).distancia < 0.5 Then
                            muy_cerca = True
                        End If
                    End If
                Next

                ' These subs are not filtered by estado here or in any later stage, so every one
                ' up to numero_de_subbajos contributes to the sum.
                For indice = 1 To line_array.numero_de_subbajos
                    line_array.subbajo(indice).distancia = Math.Sqrt((line_array.subbajo(indice).imagen.ubicacion.X - micro.x) ^ 2 + (line_array.subbajo(indice).imagen.ubicacion.Y - micro.y) ^ 2)
                    If line_array.subbajo(indice).distancia < 0.5 Then
                        muy_cerca = True
                    End If
                Next

                ' Second band search, this time over speaker 1's own frequency table: it finds the
                ' interval where frequencia(i) < f <= frequencia(i+1). If no interval matches, the
                ' band and index from the fixed table above stay in place. CInt rounds the band
                ' edges to integers, and speaker 1's table serves every line-array speaker.
                For indice = 1 To line_array.speaker(1).reductor.numero_de_frecuencias - 1
                    If frecuencia_num > line_array.speaker(1).reductor.frecuencia(indice) And frecuencia_num <= line_array.speaker(1).reductor.frecuencia(indice + 1) Then
                        banda_superior = CInt(line_array.speaker(1).reductor.frecuencia(indice + 1))
                        banda_inferior = CInt(line_array.speaker(1).reductor.frecuencia(indice))
                        indice_frecuencia = indice
                    End If
                Next

                indice_inferior = indice_frecuencia
                indice_superior = indice_frecuencia + 1
                frec_menor = banda_inferior
                frec_mayor = banda_superior
                frec_actual = frecuencia_num

                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then

                        dx = micro.x - line_array.speaker(indice).imagen.p(0).X
                        dy = micro.y - line_array.speaker(indice).imagen.p(0).Y

                        ' The quadrant tests rebuild a full 0 to 2π angle from Atan of |dy/dx|,
                        ' with the axis cases handled separately so that dx = 0 never divides. For
                        ' dx = -1 and dy = 1 the angle is π - π/4, which is 135°.
                        If dx < 0 And dy > 0 Then
                            line_array.speaker(indice).angulo = Math.PI - Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx > 0 And dy > 0 Then
                            line_array.speaker(indice).angulo = Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx > 0 And dy < 0 Then
                            line_array.speaker(indice).angulo = 2 * Math.PI - Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx < 0 And dy < 0 Then
                            line_array.speaker(indice).angulo = Math.PI + Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx = 0 And dy > 0 Then
                            line_array.speaker(indice).angulo = Math.PI / 2
                        ElseIf dx = 0 And dy < 0 Then
                            line_array.speaker(indice).angulo = 3 * Math.PI / 2
                        ElseIf dx > 0 And dy = 0 Then
                            line_array.speaker(indice).angulo = 0
                        ElseIf dx < 0 And dy = 0 Then
                            line_array.speaker(indice).angulo = Math.PI
                        ElseIf dx = 0 And dy = 0 Then
                            line_array.speaker(indice).angulo = 0
                        End If

                        ' The radian angle is turned into degrees before imagen.rotacion is added,
                        ' so the rotation is applied in degrees. For example, 135° with a rotation
                        ' of 30 becomes 165°.
                        line_array.speaker(indice).angulo = line_array.speaker(indice).angulo * 180 / Math.PI + line_array.speaker(indice).imagen.rotacion

                        ' Only one wrap is applied in each direction, so the result lands in 0 to
                        ' 360 when the rotation itself lies within ±360. An angle of exactly 360
                        ' is kept as 360.
                        If line_array.speaker(indice).angulo > 360 Then
                            line_array.speaker(indice).angulo = line_array.speaker(indice).angulo - 360
                        End If
                        If line_array.speaker(indice).angulo < 0 Then
                            line_array.speaker(indice).angulo = 360 + line_array.speaker(indice).angulo
                        End If

                        ' Polar data are sampled every 5°. indicepolar is the 5° step at or below
                        ' the angle, and the two bracket angles are the edges of that step. An
                        ' angle of 167.5° gives index 33 and the bracket 165–170. An angle of
                        ' exactly 360 gives index 72, so the table is then read at columns 72 and
                        ' 73.
                        line_array.speaker(indice).indicepolar = CInt(Math.Truncate(line_array.speaker(indice).angulo / 5))
                        angulo_inferior = line_array.speaker(indice).indicepolar * 5
                        angulo_superior = angulo_inferior + 5

                        ' These are the four corners of the frequency/angle cell: reduccion_1 and
                        ' _2 are the lower and upper band at the lower angle, and _3 and _4 are
                        ' the same bands at the upper angle. All four come from speaker 1's table,
                        ' so every speaker shares one directivity pattern.
                        reduccion_1 = line_array.speaker(1).reductor.reduccion(1, indice_frecuencia, line_array.speaker(indice).indicepolar)
                        reduccion_2 = line_array.speaker(1).reductor.reduccion(1, indice_frecuencia + 1, line_array.speaker(indice).indicepolar)
                        reduccion_3 = line_array.speaker(1).reductor.reduccion(1, indice_frecuencia, line_array.speaker(indice).indicepolar + 1)
                        reduccion_4 = line_array.speaker(1).reductor.reduccion(1, indice_frecuencia + 1, line_array.speaker(indice).indicepolar + 1)

                        ' Bilinear interpolation: the frequency blend at each bracket angle is
                        ' weighted by the distance to the opposite angle, and the next line
                        ' divides by the cell area. With f at mid-band and the angle exactly on
                        ' angulo_inferior, the second term is zero and the result is (reduccion_1
                        ' + reduccion_2) / 2.
                        line_array.speaker(indice).reduccion_angulo = ((frec_actual - frec_menor) * reduccion_2 + (frec_mayor - frec_actual) * reduccion_1) * (angulo_superior - line_array.speaker(indice).angulo) + ((frec_actual - frec_menor) * reduccion_4 + (frec_mayor - frec_actual) * reduccion_3) * (line_array.speaker(indice).angulo - angulo_inferior)
                        line_array.speaker(indice).reduccion_angulo = line_array.speaker(indice).reduccion_angulo / ((frec_mayor - frec_menor) * (angulo_superior - angulo_inferior))

                    End If
                Next

                For indice = 1 To numeromaximodesubbajos

                    ' Cleared for every standalone subbajo, enabled or not, so only enabled tipo 1
                    ' subs carry an angle term. This keeps tipo 0 subs from adding a leftover
                    ' value to their amplitude.
                    subbajo(indice).reduccion_angulo = 0

                    If subbajo(indice).estado And subbajo(indice).tipo = 1 Then

                        ' Each tipo 1 subbajo searches its own frequency table and overwrites the
                        ' shared band variables. The speaker loop above has already used those
                        ' variables, so moving this block before it would change the speakers'
                        ' interpolation.
                        For indice_f = 1 To subbajo(indice).reductor.numero_de_frecuencias - 1
                            If frecuencia_num > subbajo(indice).reductor.frecuencia(indice_f) And frecuencia_num <= subbajo(indice).reductor.frecuencia(indice_f + 1) Then
                                banda_superior = CInt(subbajo(indice).reductor.frecuencia(indice_f + 1))
                                banda_inferior = CInt(subbajo(indice).reductor.frecuencia(indice_f))
                                indice_frecuencia = indice_f
                            End If
                        Next

                        indice_inferior = indice_frecuencia
                        indice_superior = indice_frecuencia + 1
                        frec_menor = banda_inferior
                        frec_mayor = banda_superior
                        frec_actual = frecuencia_num

                        ' Same angle, wrap, 5° indexing and bilinear interpolation as for the
                        ' speakers, but measured from imagen.p(0) and read from this subbajo's own
                        ' reductor table.
                        dx = micro.x - subbajo(indice).imagen.p(0).X
                        dy = micro.y - subbajo(indice).imagen.p(0).Y

                        If dx < 0 And dy > 0 Then
                            subbajo(indice).angulo = Math.PI - Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx > 0 And dy > 0 Then
                            subbajo(indice).angulo = Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx > 0 And dy < 0 Then
                            subbajo(indice).angulo = 2 * Math.PI - Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx < 0 And dy < 0 Then
                            subbajo(indice).angulo = Math.PI + Math.Atan(Math.Abs(dy / dx))
                        ElseIf dx = 0 And dy > 0 Then
                            subbajo(indice).angulo = Math.PI / 2
                        ElseIf dx = 0 And dy < 0 Then
                            subbajo(indice).angulo = 3 * Math.PI / 2
                        ElseIf dx > 0 And dy = 0 Then
                            subbajo(indice).angulo = 0
                        ElseIf dx < 0 And dy = 0 Then
                            subbajo(indice).angulo = Math.PI
                        ElseIf dx = 0 And dy = 0 Then
                            subbajo(indice).angulo = 0
                        End If

                        subbajo(indice).angulo = subbajo(indice).angulo * 180 / Math.PI + subbajo(indice).imagen.rotacion

                        If subbajo(indice).angulo > 360 Then
                            subbajo(indice).angulo = subbajo(indice).angulo - 360
                        End If
                        If subbajo(indice).angulo < 0 Then
                            subbajo(indice).angulo = 360 + subbajo(indice).angulo
                        End If

                        subbajo(indice).indicepolar = CInt(Math.Truncate(subbajo(indice).angulo / 5))
                        angulo_inferior = subbajo(indice).indicepolar * 5
                        angulo_superior = angulo_inferior + 5

                        reduccion_1 = subbajo(indice).reductor.reduccion(1, indice_frecuencia, subbajo(indice).indicepolar)
                        reduccion_2 = subbajo(indice).reductor.reduccion(1, indice_frecuencia + 1, subbajo(indice).indicepolar)
                        reduccion_3 = subbajo(indice).reductor.reduccion(1, indice_frecuencia, subbajo(indice).indicepolar + 1)
                        reduccion_4 = subbajo(indice).reductor.reduccion(1, indice_frecuencia + 1, subbajo(indice).indicepolar + 1)

                        subbajo(indice).reduccion_angulo = ((frec_actual - frec_menor) * reduccion_2 + (frec_mayor - frec_actual) * reduccion_1) * (angulo_superior - subbajo(indice).angulo) + ((frec_actual - frec_menor) * reduccion_4 + (frec_mayor - frec_actual) * reduccion_3) * (subbajo(indice).angulo - angulo_inferior)
                        subbajo(indice).reduccion_angulo = subbajo(indice).reduccion_angulo / ((frec_mayor - frec_menor) * (angulo_superior - angulo_inferior))

                    End If
                Next

                ' Filter losses are looked up at the current frequency and later added into the dB
                ' sum. Speakers take only their high-pass attenuation, and this loop covers every
                ' speaker slot whether enabled or not.
                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    line_array.speaker(indice).reduccion_crossover = line_array.speaker(indice).hpf.Attenuation(frecuencia_num)
                Next

                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    ' Air absorption uses the configured temperature and humidity and each
                    ' speaker's distance. It is applied only to line-array speakers and is 0 when
                    ' the Config switch is off.
                    If Config.atenuacionDelAire Then
                        atenuacion_aire = Calculador.atenuacion_por_aire(CSng(frecuencia_num), CSng(Config.temperatura), CSng(Config.humedad), CSng(line_array.speaker(indice).distancia))
                    Else
                        atenuacion_aire = 0
                    End If
                    line_array.speaker(indice).reduccion_del_aire = atenuacion_aire
                Next

                ' Subbajos add their high-pass and low-pass losses together, and get no air term.
                For indice = 1 To numeromaximodesubbajos
                    subbajo(indice).reduccion_crossover = subbajo(indice).hpf.Attenuation(frecuencia_num)
                    subbajo(indice).reduccion_crossover = subbajo(indice).reduccion_crossover + subbajo(indice).lpf.Attenuation(frecuencia_num)
                Next

                For indice = 1 To line_array.numero_de_subbajos
                    ' All of the line array's subs take their filters from modelSub.
                    line_array.subbajo(indice).reduccion_crossover = line_array.modelSub.hpf.Attenuation(frecuencia_num)
                    line_array.subbajo(indice).reduccion_crossover = line_array.subbajo(indice).reduccion_crossover + line_array.modelSub.lpf.Attenuation(frecuencia_num)
                Next

                ' Converts dB to linear pressure with spherical spreading: 10^(dB/20 - log10 d)
                ' equals 10^(dB/20)/d, so doubling the distance costs about 6 dB. A dB sum of 130
                ' at d = 2 gives about 3162278/2 = 1581139, which is 124 dB. At a distance of
                ' exactly 0, log10 would be infinite, so a fixed 100000 is used instead and mute
                ' is not applied.
                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then
                        If line_array.speaker(indice).distancia = 0 Then
                            line_array.speaker(indice).amplitud = 100000
                        Else
                            line_array.speaker(indice).amplitud = 10 ^ ((line_array.speaker(indice).max_spl + line_array.speaker(indice).gain + line_array.speaker(indice).reduccion_angulo + line_array.speaker(indice).reduccion_crossover + line_array.speaker(indice).reduccion_del_aire + line_array.speaker(indice).gain_master) / 20 - Math.Log10(line_array.speaker(indice).distancia))
                            ' mute multiplies the linear amplitude, so a value of 0 removes the
                            ' source from the sum.
                            line_array.speaker(indice).amplitud = line_array.speaker(indice).amplitud * line_array.speaker(indice).mute
                        End If
                    End If
                Next

                ' Subbajos add reduccion_frecuencia and reduccion_angulo; for a given tipo at most
                ' one of them is non-zero.
                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).estado Then
                        If subbajo(indice).distancia = 0 Then
                            subbajo(indice).amplitud = 100000
                        Else
                            subbajo(indice).amplitud = 10 ^ ((subbajo(indice).max_spl + subbajo(indice).gain + subbajo(indice).reduccion_frecuencia + subbajo(indice).reduccion_crossover + subbajo(indice).gain_master + subbajo(indice).reduccion_angulo) / 20 - Math.Log10(subbajo(indice).distancia))
                            subbajo(indice).amplitud = subbajo(indice).amplitud * subbajo(indice).mute
                        End If
                    End If
                Next

                ' Line-array subs also add reduccion_angulo, which nothing in this method sets for
                ' them, so its current value on the object is used.
                For indice = 1 To line_array.numero_de_subbajos
                    If line_array.subbajo(indice).distancia = 0 Then
                        line_array.subbajo(indice).amplitud = 100000
                    Else
                        line_array.subbajo(indice).amplitud = 10 ^ ((line_array.subbajo(indice).max_spl + line_array.subbajo(indice).gain + line_array.subbajo(indice).reduccion_frecuencia + line_array.subbajo(indice).reduccion_crossover + line_array.subbajo(indice).gain_master + line_array.subbajo(indice).reduccion_angulo) / 20 - Math.Log10(line_array.subbajo(indice).distancia))
                        line_array.subbajo(indice).amplitud = line_array.subbajo(indice).amplitud * line_array.subbajo(indice).mute
                    End If
                Next

                ' Phase is path length over wavelength. Delays in milliseconds are turned into
                ' metres at 340 m/s and added to the distance, then multiplied by 2π/(340/f). At
                ' 100 Hz the wavelength is 3.4 m, so a 3.4 m path gives 2π, and an extra 10 ms
                ' adds another 3.4 m, giving 4π.
                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then
                        line_array.speaker(indice).angulodefase = (line_array.speaker(indice).distancia + 340 * (line_array.speaker(indice).delay + line_array.speaker(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_num)
                        ' Above 1 kHz, dividing by f/1000 cancels the frequency factor, so a
                        ' speaker's phase equals its value at 1000 Hz. At 4000 Hz, for example,
                        ' 2π·4000/340 per metre becomes 2π·1000/340. Polarity is added after this
                        ' step, directly in radians, so it is not scaled.
                        If frecuencia_num > 1000 Then
                            line_array.speaker(indice).angulodefase = line_array.speaker(indice).angulodefase / (frecuencia_num / 1000)
                        End If
                        line_array.speaker(indice).angulodefase = line_array.speaker(indice).angulodefase + line_array.speaker(indice).polaridad
                    End If
                Next

                ' Subs use the same path-plus-delay phase without the 1 kHz scaling, with polarity
                ' added in radians.
                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).estado Then
                        subbajo(indice).angulodefase = subbajo(indice).polaridad + (subbajo(indice).distancia + 340 * (subbajo(indice).delay + subbajo(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_num)
                    End If
                Next

                For indice = 1 To line_array.numero_de_subbajos
                    line_array.subbajo(indice).angulodefase = line_array.subbajo(indice).polaridad + (line_array.subbajo(indice).distancia + 340 * (line_array.subbajo(indice).delay + line_array.subbajo(indice).delay_master) / 1000) * 2 * Math.PI / (340 / frecuencia_num)
                Next

                ' Coherent sum: each source is a phasor of length amplitud at angle angulodefase.
                ' Real and imaginary parts are accumulated over the three groups, using the same
                ' estado rules as the amplitude stage.
                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then
                        suma_real = suma_real + line_array.speaker(indice).amplitud * Math.Cos(line_array.speaker(indice).angulodefase)
                    End If
                Next

                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).estado Then
                        suma_real = suma_real + subbajo(indice).amplitud * Math.Cos(subbajo(indice).angulodefase)
                    End If
                Next

                For indice = 1 To line_array.numero_de_subbajos
                    suma_real = suma_real + line_array.subbajo(indice).amplitud * Math.Cos(line_array.subbajo(indice).angulodefase)
                Next

                For indice = 1 To arrayelipsis.numeromaximodealtavoces
                    If line_array.speaker(indice).estado Then
                        suma_imag = suma_imag + line_array.speaker(indice).amplitud * Math.Sin(line_array.speaker(indice).angulodefase)
                    End If
                Next

                For indice = 1 To numeromaximodesubbajos
                    If subbajo(indice).estado Then
                        suma_imag = suma_imag + subbajo(indice).amplitud * Math.Sin(subbajo(indice).angulodefase)
                    End If
                Next

                For indice = 1 To line_array.numero_de_subbajos
                    suma_imag = suma_imag + line_array.subbajo(indice).amplitud * Math.Sin(line_array.subbajo(indice).angulodefase)
                Next

                ' The magnitude of the summed phasor is the combined pressure. Both accumulators
                ' are cleared here so the next microphone starts from zero.
                modulo = Math.Sqrt(suma_imag ^ 2 + suma_real ^ 2)
                suma_modulo = suma_modulo + modulo
                suma_real = 0
                suma_imag = 0

                ' 20·log10 turns the magnitude back into dB. A zero magnitude is shown as 0 dB
                ' instead of taking log10(0), and the result is clamped to 0..200. Two equal
                ' in-phase sources of 1581139 each double the magnitude and raise the level by
                ' about 6 dB, from 124 to 130.
                If modulo <= 0 Then
                    nivel = 0
                Else
                    nivel = 20 * Math.Log10(suma_modulo)
                End If
                suma_modulo = 0

                If nivel > 200 Then
                    nivel = 200
                End If
                If nivel <= 0 Then
                    nivel = 0
                End If

                ' Math.Round rounds halves to the even neighbour by default, so 92.5 shows as 92
                ' and 93.5 as 94.
                nps_inmediato(contador_mic).Text = CStr(Math.Round(nivel))
                suma_imag = 0
                suma_real = 0
                muy_cerca = False

            End If

        Next

        ' The early exit for frequencies over 20000 happens before these objects are created, so
        ' this is the only place they need disposing.
        lapiz.Dispose()
        grafico.Dispose()

    End Sub
    ''' <summary>
    ''' The press point is read from the xahora/yahora fields rather than from e.X and e.Y. In
    ''' drawing, surface-drawing or measuring mode the press becomes the start of linea_utilitaria.
    ''' Otherwise the current xizquierdo/yabajo are copied into the double-underscore fields and the
    ''' press point is stored in xinicio/yinicio.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown


        xapreta = xahora
        yapreta = yahora


        If dibujando = True Or dibujando_superficie = True Or midiendo Then

            linea_utilitaria.x1 = xahora
            linea_utilitaria.y1 = yahora


        Else

            xizquierdo__ = xizquierdo
            yabajo__ = yabajo


            xinicio = xahora
            yinicio = yahora
        End If

    End Sub
End Class
