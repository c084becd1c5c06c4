' Draws a computed frequency-response curve for each active microphone onto the respfrecuencia
' picture. GENERADOR_respuesta walks the picture's pixel columns and maps each one to a log-spaced
' frequency. It can also average neighbouring frequencies for smoothing. For each frequency it
' computes every source's level and phase at the microphone from its distance, directivity table,
' crossover filters, air absorption, gain, delay and polarity. The sources are summed as phasors,
' the magnitude is converted to dB and mapped to a pixel row, and consecutive columns are joined
' with line segments. The shared mic, subbajo and line_array collections are updated in place
' (distancia, angulo, amplitud, angulodefase) as part of the calculation.
Imports System.Math

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region "Generador de respuesta en frecuencia"

    ''' <summary>
    ''' Recomputes and redraws the whole graph from form fields only, with no arguments and no
    ''' return value. When it finishes, each source's distancia, angulo, indicepolar, reduccion_*
    ''' terms, amplitud and angulodefase hold the values for the last frequency processed.
    ''' </summary>
    Private Sub GENERADOR_respuesta()
        Dim yA As Integer
        Dim yT As Integer
        Dim yH As Integer
        Dim yHsiguiente As Integer
        Dim j As Integer 'contador auxiliar
        Dim auxp1 As Double
        Dim auxpm1 As Double
        Dim auxpm12 As Double
        Dim cuadrantesuperiorx As Single
        Dim cuadrantesuperiory As Single
        Dim a As Double



        Dim auxilar_min(20) As Double
        Dim indiceauxiliar As Integer

        Dim promediode_cruces As Single
        Dim promedio_de_cruces() As Single
        Dim voltaje_db_entrada As Single

        Dim frecuencia_promedio As String
        Dim texto_auxiliar As String
        Dim limite_superior As String
        Dim limite_inferior As String
        Dim leyenda As String
        Dim DistanciaP2 As Double

        Dim picturewidth As Integer
        Dim pictureheigh As Integer
        Dim color_de_linea As Color

        Dim background As Bitmap
        Dim pntGraph As Graphics
        Dim mipen As Pen
        Dim anteriory As Integer
        Dim y_actual As Integer
        Dim valores_auxiliares() As Double
        Dim anguloauxiliardefase() As Single
        Dim ap As Single
        Dim k As Integer
        Dim frecuencia As Double
        Dim aprob As Integer
        Dim auxiliar As Integer
        Dim RESPUESTA_UNIFICAR() As Single
        Dim punto_mic As punto
        Dim i As Integer



        Dim altavoz_cercano As Boolean
        Dim k1, k2, k3 As Double
        Dim ki, kf As Double
        Dim constantedeseante As Double
        Dim constante_minima As Double = 0.00000000001


        ReDim promedio_de_cruces(750)


        leyenda = ""
        limite_superior = "2000"
        limite_inferior = "-5000"
        texto_auxiliar = ""
        frecuencia_promedio = ""

        ' Called before respfrecuencia.Image is read, so the curves are drawn over the image that
        ' this call leaves in the control.
        dibujar_grilla_frecuencia()

        ' CType only casts, so drawing through pntGraph changes the control's own bitmap rather
        ' than a copy.
        background = CType(respfrecuencia.Image, Bitmap)
        picturewidth = 1
        pictureheigh = 1
        Dim sumatoria_x As Single = 0
        Dim sumatoria_y As Single = 0
        altavoz_cercano = False

        ReDim valores_auxiliares(20)
        ReDim anguloauxiliardefase(20)
        ReDim RESPUESTA_UNIFICAR(20)
        pntGraph = Graphics.FromImage(background)
        DistanciaP2 = 0

        color_de_linea = Color.Blue
        ' Created once for all curves; its colour is replaced by each microphone's colour before
        ' that microphone's curve is drawn.
        mipen = New Pen(color_de_linea, 2)

        ' ap is the ratio between neighbouring smoothing points: rejilla(1..8) are the column
        ' frequency multiplied and divided by ap^1 to ap^4. For example, at 1000 Hz rejilla(1) is
        ' about 1029.3 and rejilla(2) about 971.5.
        ap = 1.0293022F
        Dim rejilla(8) As Single
        Dim masomenos1tercioactivo As Integer

        ' masomenos1tercioactivo is the number of ap steps taken on each side of the column
        ' frequency. The inner loop then averages 2·m+1 points: 1, 3, 5 or 9. Any other text
        ' leaves it at the Integer default 0, which means no smoothing.
        If elijesmoothing.Text = "0" Then
            masomenos1tercioactivo = 0

        ElseIf elijesmoothing.Text = "1/12 Oct." Then
            masomenos1tercioactivo = 1

        ElseIf elijesmoothing.Text = "1/6 Oct." Then
            masomenos1tercioactivo = 2

        ElseIf elijesmoothing.Text = "1/3 Oct." Then
            masomenos1tercioactivo = 4
        End If

        auxiliar = 0
        promediode_cruces = 0
        punto_mic = New punto()

        ' Only microphones 1 to 10 with estado set are drawn, each in its own colour and with its
        ' own full pass over all columns, so their curves overlap on one image.
        For aprob = 1 To 10
            If mic(aprob).estado = True Then
                mipen.Color = mic(aprob).color

                ' The last column is Width-2, so every segment drawn at 595 stays inside the
                ' picture.
                For k = 0 To (respfrecuencia.Width - 2)

                    ' Each column step multiplies the frequency by raiz_n_de_2, so column 0 sits
                    ' at frecuencia_izquierda and the axis is logarithmic.
                    rejilla(0) = frecuencia_izquierda * raiz_n_de_2 ^ k

                    rejilla(1) = rejilla(0) * ap
                    rejilla(2) = rejilla(0) / ap
                    rejilla(3) = rejilla(0) * ap ^ 2
                    rejilla(4) = rejilla(0) / ap ^ 2
                    rejilla(5) = rejilla(0) * ap ^ 3
                    rejilla(6) = rejilla(0) / ap ^ 3
                    rejilla(7) = rejilla(0) * ap ^ 4
                    rejilla(8) = rejilla(0) / ap ^ 4

                    ' Because the indices are taken in order 0..2m, the points come in ×ap, ÷ap
                    ' pairs around the centre. With m=1, for example, the points are rejilla(0),
                    ' rejilla(1) and rejilla(2), which keeps the average symmetric.
                    For auxiliar = 0 To (masomenos1tercioactivo * 2)

                        frecuencia = rejilla(auxiliar)

                        punto_mic.x = mic(aprob).diafragma.x
                        punto_mic.y = mic(aprob).diafragma.y

                        ' Fixed band table: it finds the band [yT, yA] that holds the frequency,
                        ' with an exclusive lower edge except for the first band, and its index
                        ' 1..30. For example, 90 Hz gives yT=80, yA=100, index 7. Frequencies
                        ' outside 5–20000 match no branch and keep the previous values.
                        If frecuencia >= 5 And frecuencia <= 25 Then
                            yA = 25
                            yT = 20
                            indiceauxiliar = 1

                        ElseIf frecuencia > 25 And frecuencia <= 31 Then
                            yA = 31
                            yT = 25

                            indiceauxiliar = 2
                        ElseIf frecuencia > 31 And frecuencia <= 40 Then
                            yA = 40
                            yT = 31

                            indiceauxiliar = 3
                        ElseIf frecuencia > 40 And frecuencia <= 50 Then
                            yA = 50
                            yT = 40

                            indiceauxiliar = 4
                        ElseIf frecuencia > 50 And frecuencia <= 63 Then
                            yA = 63
                            yT = 50

                            indiceauxiliar = 5
                        ElseIf frecuencia > 63 And frecuencia <= 80 Then
                            yA = 80
                            yT = 63

                            indiceauxiliar = 6
                        ElseIf frecuencia > 80 And frecuencia <= 100 Then
                            yA = 100
                            yT = 80

                            indiceauxiliar = 7
                        ElseIf frecuencia > 100 And frecuencia <= 125 Then
                            yA = 125
                            yT = 100

                            indiceauxiliar = 8
                        ElseIf frecuencia > 125 And frecuencia <= 160 Then
                            yA = 160
                            yT = 125

                            indiceauxiliar = 9
                        ElseIf frecuencia > 160 And frecuencia <= 200 Then
                            yA = 200
                            yT = 160

                            indiceauxiliar = 10
                        ElseIf frecuencia > 200 And frecuencia <= 250 Then
                            yA = 250
                            yT = 200

                            indiceauxiliar = 11
                        ElseIf frecuencia > 250 And frecuencia <= 315 Then
                            yA = 315
                            yT = 250

                            indiceauxiliar = 12
                        ElseIf frecuencia > 315 And frecuencia <= 400 Then
                            yA = 400
                            yT = 315

                            indiceauxiliar = 13
                        ElseIf frecuencia > 400 And frecuencia <= 500 Then
                            yA = 500
                            yT = 400

                            indiceauxiliar = 14
                        ElseIf frecuencia > 500 And frecuencia <= 630 Then
                            yA = 630
                            yT = 500

                            indiceauxiliar = 15
                        ElseIf frecuencia > 630 And frecuencia <= 800 Then
                            yA = 800
                            yT = 630

                            indiceauxiliar = 16
                        ElseIf frecuencia > 800 And frecuencia <= 1000 Then
                            yA = 1000
                            yT = 800

                            indiceauxiliar = 17
                        ElseIf frecuencia > 1000 And frecuencia <= 1250 Then
                            yA = 1250
                            yT = 1000

                            indiceauxiliar = 18
                        ElseIf frecuencia > 1250 And frecuencia <= 1600 Then
                            yA = 1600
                            yT = 1250

                            indiceauxiliar = 19
                        ElseIf frecuencia > 1600 And frecuencia <= 2000 Then
                            yA = 2000
                            yT = 1600

                            indiceauxiliar = 20
                        ElseIf frecuencia > 2000 And frecuencia <= 2500 Then
                            yA = 2500
                            yT = 2000

                            indiceauxiliar = 21
                        ElseIf frecuencia > 2500 And frecuencia <= 3150 Then
                            yA = 3150
                            yT = 2500

                            indiceauxiliar = 22
                        ElseIf frecuencia > 3150 And frecuencia <= 4000 Then
                            yA = 4000
                            yT = 3150

                            indiceauxiliar = 23
                        ElseIf frecuencia > 4000 And frecuencia <= 5000 Then
                            yA = 5000
                            yT = 4000

                            indiceauxiliar = 24
                        ElseIf frecuencia > 5000 And frecuencia <= 6300 Then
                            yA = 6300
                            yT = 5000

                            indiceauxiliar = 25
                        ElseIf frecuencia > 6300 And frecuencia <= 8000 Then
                            yA = 8000
                            yT = 6300

                            indiceauxiliar = 26
                        ElseIf frecuencia > 8000 And frecuencia <= 10000 Then
                            yA = 10000
                            yT = 8000

                            indiceauxiliar = 27
                        ElseIf frecuencia > 10000 And frecuencia <= 12500 Then
                            yA = 12500
                            yT = 10000

                            indiceauxiliar = 28
                        ElseIf frecuencia > 12500 And frecuencia <= 16000 Then
                            yA = 16000
                            yT = 12500

                            indiceauxiliar = 29
                        ElseIf frecuencia > 16000 And frecuencia <= 20000 Then
                            yA = 20000
                            yT = 16000

                            indiceauxiliar = 30
                        End If
                        ' yH is the table index that goes with the band's lower edge yT, and
                        ' yHsiguiente the one that goes with the upper edge yA.
                        yH = indiceauxiliar
                        yHsiguiente = indiceauxiliar + 1


                        auxpm1 = yT
                        auxp1 = yA
                        auxpm12 = frecuencia

                        ' Linear interpolation of tipo-0 subwoofer responses between the two band
                        ' edges: weight (f−yT)/(yA−yT) on the upper value and (yA−f)/(yA−yT) on
                        ' the lower. At 90 Hz in 80..100, both weights are 0.5. Other types get 0
                        ' here and take their directivity term at 401 instead.
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).tipo = 0 Then
                                subbajo(i).reduccion_frecuencia = ((auxpm12 - auxpm1) * subbajo(i).reductor.reduccion(1, yHsiguiente, 0) + (auxp1 - auxpm12) * subbajo(i).reductor.reduccion(1, yH, 0)) / (auxp1 - auxpm1)

                            Else
                                subbajo(i).reduccion_frecuencia = 0
                            End If
                        Next
                        ' Same interpolation for the line-array subwoofers, but every one reads
                        ' the shared modelSub.respuesta table, while the tipo check is per unit.
                        For i = 1 To line_array.numero_de_subbajos
                            If line_array.subbajo(i).tipo = 0 Then
                                line_array.subbajo(i).reduccion_frecuencia = ((auxpm12 - auxpm1) * line_array.modelSub.respuesta(yHsiguiente) + (auxp1 - auxpm12) * line_array.modelSub.respuesta(yH)) / (auxp1 - auxpm1)

                            Else
                                line_array.subbajo(i).reduccion_frecuencia = 0
                            End If
                        Next

                        'VOY A RECORRER TODOS LOS ALTAVOCES Y BUSCAR CUAL ESTÁ MÁS CERCA DEL MICRO
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                line_array.speaker(i).distancia = Math.Sqrt((line_array.speaker(i).imagen.p(0).x - punto_mic.x) ^ 2 + (line_array.speaker(i).imagen.p(0).y - punto_mic.y) ^ 2)
                                If line_array.speaker(i).distancia < 0.5 Then
                                    altavoz_cercano = True
                                End If
                            End If
                        Next

                        ' Subwoofer distance is measured from imagen.ubicacion, while its angle at
                        ' 418 is measured from imagen.p(0).
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).estado = True Then
                                subbajo(i).distancia = Math.Sqrt((subbajo(i).imagen.ubicacion.x - punto_mic.x) ^ 2 + (subbajo(i).imagen.ubicacion.y - punto_mic.y) ^ 2)
                                If subbajo(i).distancia < 0.5 Then
                                    altavoz_cercano = True
                                End If
                            End If
                        Next
                        ' No estado check here: every line-array subwoofer up to
                        ' numero_de_subbajos gets a distance.
                        For i = 1 To line_array.numero_de_subbajos

                            line_array.subbajo(i).distancia = Math.Sqrt((line_array.subbajo(i).imagen.ubicacion.x - punto_mic.x) ^ 2 + (line_array.subbajo(i).imagen.ubicacion.y - punto_mic.y) ^ 2)
                            If line_array.subbajo(i).distancia < 0.5 Then
                                altavoz_cercano = True
                            End If

                        Next

                        ' Looks up the frequency again in speaker 1's own table of intervals
                        ' (frecuencia(i), frecuencia(i+1)] and overrides yA, yT and
                        ' indiceauxiliar. If no interval matches, the fixed-table values from 139
                        ' stay. Every line-array speaker is then evaluated with this one table.
                        For i = 1 To line_array.speaker(1).reductor.numero_de_frecuencias - 1
                            If frecuencia > line_array.speaker(1).reductor.frecuencia(i) And frecuencia <= line_array.speaker(1).reductor.frecuencia(i + 1) Then
                                yA = line_array.speaker(1).reductor.frecuencia(i + 1)
                                yT = line_array.speaker(1).reductor.frecuencia(i)
                                indiceauxiliar = i
                            End If
                        Next

                        yH = indiceauxiliar
                        yHsiguiente = indiceauxiliar + 1
                        auxpm1 = yT
                        auxp1 = yA
                        auxpm12 = frecuencia

                        ' Angle of the speaker-to-microphone vector from the positive x axis in
                        ' [0, 2π), built by quadrant from the atan of |dy/dx|. For example, dx=−1,
                        ' dy=1 gives π−atan(1) = 135°. A microphone on the speaker's point gives
                        ' 0.
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                cuadrantesuperiorx = (punto_mic.x - line_array.speaker(i).imagen.p(0).x)
                                cuadrantesuperiory = (punto_mic.y - line_array.speaker(i).imagen.p(0).y)

                                If cuadrantesuperiorx < 0 And cuadrantesuperiory > 0 Then
                                    line_array.speaker(i).angulo = Math.PI - Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))   'angulo-->con respecto al eje positivo de las x segun el punto mas cercano
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory > 0 Then
                                    line_array.speaker(i).angulo = Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory < 0 Then
                                    line_array.speaker(i).angulo = Math.PI * 2 - Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx < 0 And cuadrantesuperiory < 0 Then
                                    line_array.speaker(i).angulo = Math.PI + Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory > 0 Then
                                    line_array.speaker(i).angulo = Math.PI / 2
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory < 0 Then
                                    line_array.speaker(i).angulo = 3 * Math.PI / 2
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory = 0 Then
                                    line_array.speaker(i).angulo = 0
                                ElseIf cuadrantesuperiorx < 0 And cuadrantesuperiory = 0 Then
                                    line_array.speaker(i).angulo = Math.PI
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory = 0 Then
                                    line_array.speaker(i).angulo = 0
                                End If
                                ' Converts to degrees, adds the speaker's rotation and wraps the
                                ' result by one turn. For example, 135 + 300 = 435 becomes 75.
                                line_array.speaker(i).angulo = line_array.speaker(i).angulo * 180 / Math.PI + line_array.speaker(i).imagen.rotacion
                                If line_array.speaker(i).angulo > 360 Then
                                    line_array.speaker(i).angulo = line_array.speaker(i).angulo - 360
                                End If
                                If line_array.speaker(i).angulo < 0 Then
                                    line_array.speaker(i).angulo = 360 + line_array.speaker(i).angulo
                                End If
                                ' Directivity data is in 5° columns. For example, 37° gives
                                ' indicepolar 7, ki=35, kf=40.
                                line_array.speaker(i).indicepolar = Truncate(line_array.speaker(i).angulo / 5)
                                ki = line_array.speaker(i).indicepolar * 5
                                kf = ki + 5
                                ' The four table corners, all from speaker 1's reductor: k1 is
                                ' (lower band, ki), k2 is (upper band, ki), k3 is (lower band, kf)
                                ' and a is (upper band, kf).
                                k1 = line_array.speaker(1).reductor.reduccion(1, indiceauxiliar, line_array.speaker(i).indicepolar)
                                k2 = line_array.speaker(1).reductor.reduccion(1, indiceauxiliar + 1, line_array.speaker(i).indicepolar)
                                k3 = line_array.speaker(1).reductor.reduccion(1, indiceauxiliar, line_array.speaker(i).indicepolar + 1)
                                a = line_array.speaker(1).reductor.reduccion(1, indiceauxiliar + 1, line_array.speaker(i).indicepolar + 1)

                                ' Bilinear interpolation over frequency and angle; the numerator
                                ' is built here and divided by both spans at 397. At 90 Hz in
                                ' 80..100 and 37°, the frequency weights are 0.5/0.5 and the angle
                                ' weights are 0.6 on the ki column and 0.4 on the kf column.
                                line_array.speaker(i).reduccion_angulo = ((auxpm12 - auxpm1) * k2 + (auxp1 - auxpm12) * k1) * (kf - line_array.speaker(i).angulo) + ((auxpm12 - auxpm1) * a + (auxp1 - auxpm12) * k3) * (line_array.speaker(i).angulo - ki)

                                line_array.speaker(i).reduccion_angulo = line_array.speaker(i).reduccion_angulo / ((auxp1 - auxpm1) * (kf - ki))

                            End If
                        Next
                        ' Reset at every frequency so that only active tipo-1 subwoofers carry an
                        ' angle term. Each of these uses its own reductor table for the band
                        ' search, with the same (f(j), f(j+1)] rule as at 342.
                        For i = 1 To numeromaximodesubbajos
                            subbajo(i).reduccion_angulo = 0
                            If subbajo(i).estado = True And subbajo(i).tipo = 1 Then
                                For j = 1 To subbajo(i).reductor.numero_de_frecuencias - 1
                                    If frecuencia > subbajo(i).reductor.frecuencia(j) And frecuencia <= subbajo(i).reductor.frecuencia(j + 1) Then
                                        yA = subbajo(i).reductor.frecuencia(j + 1)
                                        yT = subbajo(i).reductor.frecuencia(j)
                                        indiceauxiliar = j
                                    End If
                                Next

                                yH = indiceauxiliar
                                yHsiguiente = indiceauxiliar + 1
                                auxpm1 = yT
                                auxp1 = yA
                                auxpm12 = frecuencia

                                ' Same quadrant, rotation and 5° bilinear scheme as the line-array
                                ' speakers above, applied to the subwoofer's own table.
                                cuadrantesuperiorx = (punto_mic.x - subbajo(i).imagen.p(0).x)
                                cuadrantesuperiory = (punto_mic.y - subbajo(i).imagen.p(0).y)

                                If cuadrantesuperiorx < 0 And cuadrantesuperiory > 0 Then
                                    subbajo(i).angulo = PI - Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))   'angulo-->con respecto al eje positivo de las x segun el punto mas cercano
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory > 0 Then
                                    subbajo(i).angulo = Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory < 0 Then
                                    subbajo(i).angulo = PI * 2 - Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx < 0 And cuadrantesuperiory < 0 Then
                                    subbajo(i).angulo = PI + Atan(Abs(cuadrantesuperiory / cuadrantesuperiorx))
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory > 0 Then
                                    subbajo(i).angulo = PI / 2
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory < 0 Then
                                    subbajo(i).angulo = 3 * PI / 2
                                ElseIf cuadrantesuperiorx > 0 And cuadrantesuperiory = 0 Then
                                    subbajo(i).angulo = 0
                                ElseIf cuadrantesuperiorx < 0 And cuadrantesuperiory = 0 Then
                                    subbajo(i).angulo = PI
                                ElseIf cuadrantesuperiorx = 0 And cuadrantesuperiory = 0 Then
                                    subbajo(i).angulo = 0
                                End If
                                subbajo(i).angulo = subbajo(i).angulo * 180 / Math.PI + subbajo(i).imagen.rotacion
                                If subbajo(i).angulo > 360 Then
                                    subbajo(i).angulo = subbajo(i).angulo - 360
                                End If
                                If subbajo(i).angulo < 0 Then
                                    subbajo(i).angulo = 360 + subbajo(i).angulo
                                End If
                                subbajo(i).indicepolar = Truncate(subbajo(i).angulo / 5)
                                ki = subbajo(i).indicepolar * 5
                                kf = ki + 5
                                k1 = subbajo(i).reductor.reduccion(1, indiceauxiliar, subbajo(i).indicepolar)
                                k2 = subbajo(i).reductor.reduccion(1, indiceauxiliar + 1, subbajo(i).indicepolar)
                                k3 = subbajo(i).reductor.reduccion(1, indiceauxiliar, subbajo(i).indicepolar + 1)
                                a = subbajo(i).reductor.reduccion(1, indiceauxiliar + 1, subbajo(i).indicepolar + 1)

                                subbajo(i).reduccion_angulo = ((auxpm12 - auxpm1) * k2 + (auxp1 - auxpm12) * k1) * (kf - subbajo(i).angulo) + ((auxpm12 - auxpm1) * a + (auxp1 - auxpm12) * k3) * (subbajo(i).angulo - ki)

                                subbajo(i).reduccion_angulo = subbajo(i).reduccion_angulo / ((auxp1 - auxpm1) * (kf - ki))
                            End If
                        Next

                        ' Filter attenuation is read for every speaker slot, active or not, and
                        ' later added to the dB sum.
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            line_array.speaker(i).reduccion_crossover = line_array.speaker(i).hpf.Attenuation(frecuencia)
                        Next
                        'reduccion por cada uno de los altavoces
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            ' Air absorption is added only when Config.atenuacionDelAire is set.
                            ' It depends on frequency, temperature, humidity and the distance
                            ' found at 316; otherwise the term is 0.
                            If Config.atenuacionDelAire Then
                                DistanciaP2 = Calculador.atenuacion_por_aire(frecuencia, Config.temperatura, Config.humedad, line_array.speaker(i).distancia)
                            Else
                                DistanciaP2 = 0
                            End If
                            line_array.speaker(i).reduccion_del_aire = DistanciaP2
                        Next
                        ' Subwoofers combine high-pass and low-pass attenuation by adding them as
                        ' dB terms.
                        For i = 1 To numeromaximodesubbajos
                            subbajo(i).reduccion_crossover = subbajo(i).hpf.Attenuation(frecuencia)
                            subbajo(i).reduccion_crossover = subbajo(i).reduccion_crossover + subbajo(i).lpf.Attenuation(frecuencia)

                        Next
                        ' Line-array subwoofers all use the shared modelSub filters, so each one
                        ' gets the same crossover term at a given frequency.
                        For i = 1 To line_array.numero_de_subbajos
                            line_array.subbajo(i).reduccion_crossover = line_array.modelSub.hpf.Attenuation(frecuencia)
                            line_array.subbajo(i).reduccion_crossover = line_array.subbajo(i).reduccion_crossover + line_array.modelSub.lpf.Attenuation(frecuencia)

                        Next

                        ' Amplitude is 10^(L/20 − log10 d) = 10^(L/20)/d, where L is the sum of
                        ' the dB terms. For example, L=120 and d=10 give 10^5. A zero distance
                        ' uses a fixed 100000 instead of dividing by zero, and mute scales the
                        ' result.
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                If line_array.speaker(i).distancia = 0 Then
                                    line_array.speaker(i).amplitud = 100000
                                Else
                                    line_array.speaker(i).amplitud = 10 ^ ((line_array.speaker(i).max_spl + line_array.speaker(i).gain + line_array.speaker(i).reduccion_angulo + line_array.speaker(i).reduccion_crossover + line_array.speaker(i).reduccion_del_aire + line_array.speaker(i).gain_master) / 20 - Math.Log10(line_array.speaker(i).distancia))
                                    line_array.speaker(i).amplitud = line_array.speaker(i).amplitud * line_array.speaker(i).mute
                                End If
                            End If
                        Next

                        ' Subwoofer levels add reduccion_frecuencia and reduccion_angulo (for each
                        ' type, one of them is 0 from 298 or 401) and have no air-absorption term.
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).estado = True Then
                                If subbajo(i).distancia = 0 Then
                                    subbajo(i).amplitud = 100000
                                Else
                                    subbajo(i).amplitud = 10 ^ ((subbajo(i).max_spl + subbajo(i).gain + subbajo(i).reduccion_frecuencia + subbajo(i).reduccion_crossover + subbajo(i).gain_master + subbajo(i).reduccion_angulo) / 20 - Math.Log10(subbajo(i).distancia))
                                    subbajo(i).amplitud = subbajo(i).amplitud * subbajo(i).mute
                                End If
                            End If
                        Next
                        ' Line-array subwoofers again have no estado check, so all of them take
                        ' part in the sum.
                        For i = 1 To line_array.numero_de_subbajos
                            If line_array.subbajo(i).distancia = 0 Then
                                line_array.subbajo(i).amplitud = 100000
                            Else
                                line_array.subbajo(i).amplitud = 10 ^ ((line_array.subbajo(i).max_spl + line_array.subbajo(i).gain + line_array.subbajo(i).reduccion_frecuencia + line_array.subbajo(i).reduccion_crossover + line_array.subbajo(i).gain_master + line_array.subbajo(i).reduccion_angulo) / 20 - Math.Log10(line_array.subbajo(i).distancia))
                                line_array.subbajo(i).amplitud = line_array.subbajo(i).amplitud * line_array.subbajo(i).mute
                            End If
                        Next

                        ' Phase is the path length times 2π divided by the wavelength 340/f. The
                        ' path length is distance plus delay, with delay in ms turned into metres
                        ' at 340 m/s. For example, d=3.4 m, no delay and f=100 give 2π, and each
                        ' 10 ms of delay adds 3.4 m.
                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                line_array.speaker(i).angulodefase = (line_array.speaker(i).distancia + 340 * (line_array.speaker(i).delay + line_array.speaker(i).delay_master) / 1000) * 2 * PI / (340 / frecuencia)
                                ' Above 1000 Hz, dividing by f/1000 cancels the frequency factor,
                                ' so speakers get the phase they would have at 1000 Hz. For
                                ' example, 2000 Hz yields the same angle as 1000 Hz.
                                If frecuencia > 1000 Then
                                    line_array.speaker(i).angulodefase = line_array.speaker(i).angulodefase / (frecuencia / 1000)
                                End If

                                ' polaridad is added directly to the phase, in the same radians.
                                line_array.speaker(i).angulodefase = line_array.speaker(i).angulodefase + line_array.speaker(i).polaridad
                            End If
                        Next
                        ' Subwoofers have no 1000 Hz cap, so their phase keeps growing with
                        ' frequency.
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).estado = True Then
                                subbajo(i).angulodefase = subbajo(i).polaridad + (subbajo(i).distancia + 340 * (subbajo(i).delay + subbajo(i).delay_master) / 1000) * 2 * PI / (340 / frecuencia)
                            End If
                        Next

                        For i = 1 To line_array.numero_de_subbajos
                            line_array.subbajo(i).angulodefase = line_array.subbajo(i).polaridad + (line_array.subbajo(i).distancia + 340 * (line_array.subbajo(i).delay + line_array.subbajo(i).delay_master) / 1000) * 2 * PI / (340 / frecuencia)
                        Next


                        'BEGIN CALCULAR LA SUMATORIA


                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                ' Phasor sum: each active source adds amplitude·cos(phase) to the
                                ' x part and amplitude·sin(phase) to the y part, so sources partly
                                ' cancel or reinforce according to their phase difference.
                                sumatoria_x = sumatoria_x + line_array.speaker(i).amplitud * (Cos(line_array.speaker(i).angulodefase))
                            End If
                        Next
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).estado = True Then
                                sumatoria_x = sumatoria_x + subbajo(i).amplitud * (Cos(subbajo(i).angulodefase))
                            End If
                        Next
                        For i = 1 To line_array.numero_de_subbajos
                            sumatoria_x = sumatoria_x + line_array.subbajo(i).amplitud * (Cos(line_array.subbajo(i).angulodefase))
                        Next

                        For i = 1 To arrayelipsis.numeromaximodealtavoces
                            If line_array.speaker(i).estado = True Then
                                sumatoria_y = sumatoria_y + line_array.speaker(i).amplitud * (Sin(line_array.speaker(i).angulodefase))
                            End If
                        Next
                        For i = 1 To numeromaximodesubbajos
                            If subbajo(i).estado = True Then
                                sumatoria_y = sumatoria_y + subbajo(i).amplitud * (Sin(subbajo(i).angulodefase))
                            End If
                        Next
                        For i = 1 To line_array.numero_de_subbajos
                            sumatoria_y = sumatoria_y + line_array.subbajo(i).amplitud * (Sin(line_array.subbajo(i).angulodefase))
                        Next
                        ' Magnitude of the summed phasor, added in linear units (not dB) to the
                        ' smoothing accumulator. The x and y parts are cleared so the next
                        ' smoothing point starts from zero.
                        voltaje_db_entrada = Sqrt(sumatoria_y ^ 2 + sumatoria_x ^ 2)
                        promediode_cruces = promediode_cruces + voltaje_db_entrada
                        sumatoria_x = 0
                        sumatoria_y = 0

                    Next

                    ' Linear average over the 2m+1 smoothing points; it is taken before the
                    ' conversion to dB.
                    promediode_cruces = promediode_cruces / (2 * masomenos1tercioactivo + 1)

                    ' The guard tests the magnitude of the last smoothing point. When it is zero,
                    ' the level becomes 0 and is then raised to 0.1 at 586.
                    If voltaje_db_entrada <= 0 Then
                        'no proceso 
                        constantedeseante = 0
                    Else
                        ' For example, an average of 100000 gives 20·log10(100000) = 100 dB.
                        constantedeseante = 20 * Log10(promediode_cruces)
                    End If
                    ' Cleared so the next column averages only its own points.
                    promediode_cruces = 0

                    ' Keeps the level in (0, 200] before it is mapped to a pixel row.
                    If constantedeseante > 200 Then
                        constantedeseante = 200
                    End If

                    If constantedeseante <= 0 Then
                        constantedeseante = 0.1
                    End If
                    ' Higher levels give smaller y, which is higher on screen. For example, Height
                    ' 400, level 100, nivel_db_abajo 60 and factorzoom_db 0.25 give 400 − 160 =
                    ' 240.
                    y_actual = CInt(Math.Round((respfrecuencia.Height() - (constantedeseante - nivel_db_abajo) / factorzoom_db)))
                    ' k restarts at 0 for each microphone, so each curve begins with a flat stub
                    ' from x=−1 instead of joining the previous microphone's last point.
                    If k = 0 Then
                        anteriory = y_actual
                    End If


                    ' Joins the previous column's point to this one, so the curve is a polyline
                    ' with one segment per column.
                    pntGraph.DrawLine(mipen, k - 1, anteriory, k, y_actual)
                    anteriory = y_actual

                    sumatoria_y = 0
                    sumatoria_x = 0
                    ' The accumulators and the proximity flag are cleared before the next column.
                    altavoz_cercano = False


                Next
            End If
        Next


        pntGraph.DrawImage(background, 0, 0)
        ' The Graphics and Pen were created once before the microphone loop and are released only
        ' after every curve is drawn. The drawn bitmap is then set back as the control's image.
        pntGraph.Dispose()
        mipen.Dispose()
        respfrecuencia.Image = background

    End Sub

#End Region

End Class
