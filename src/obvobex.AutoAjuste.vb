' Searches by brute force for the set of box angles in a line array that gives the highest mean
' summed level over the drawn audience surface. It also holds the form's per-box handlers for
' gain, delay, mute and polarity. auto_ajuste tries every combination of a tilt for the first box
' and relative splays for the last four active boxes, rebuilding the box chain for each one. At
' every surface point it sums the complex pressure of all active boxes and subwoofers at six test
' frequencies. The winning angles are written back, the chain is rebuilt and the form's controls
' are refilled from speaker state. The handlers change one box's setting and call
' variacion_respuesta_frecuencia to recompute the response.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the statistical auto-angle search. It needs at least four boxes in numerodeclusters and
    ''' a drawn surface in piso(1); if either is missing it shows a message and returns before
    ''' anything is changed. The search is exhaustive, so its cost is the product of the loop ranges
    ''' set up below, times the number of surface points, times six frequencies, times the active
    ''' boxes and subwoofers.
    ''' </summary>
    Sub auto_ajuste()

        If numerodeclusters.Value < 4 Then
            MsgBox("Error: El Auto-Ajuste Estadístico necesita un Array de 4 o más bafles")
            Exit Sub
        End If

        If Not piso(1).estado Then
            MsgBox("Error: La función de Auto-angulación requiere que haya ingresado una superficie. Para ello, vaya al control -Dibujar- y elija -Dibuja Superficie-")
            Exit Sub
        End If

        ' The search runs synchronously on this thread, so Refresh here repaints the form before
        ' it starts.
        array.Close()
        Refresh()

        Dim frecuencia As Double
        Dim indice() As Single
        Dim maximo As Single
        Dim coseno As Double
        Dim nopasapor As Boolean
        Dim imagenArreglo As Bitmap
        Dim penCubreporcion As System.Drawing.Pen
        Dim i1, i3, i4, i7, contezy, contezx As Integer
        Dim graf1 As Graphics
        Dim colorweno As System.Drawing.Color
        Dim pares As Integer
        Dim ysup, yinf As Integer
        Dim totalpunto, suman, suma1, suma2 As Double
        Dim numonda1, numonda2 As Integer
        Dim contenta As Integer
        Dim numsuba As Integer
        Dim difh, difv As Double
        Dim altoacentrosuperior As Integer
        Dim frecuencia_minima, frecuencia_maxima, frecuencia_total As Double
        Dim limiteinferior, limitesuperior As Double
        Dim rf1, rf2, rf3, rf4 As Double
        Dim trianguloizquierda(), trianguloderecha() As Double
        Dim apuntax(), intensidadaireplano(), intensidadaireplano2() As Double
        Dim BP() As punto
        Dim anglaseg4() As Single
        Dim niveles() As Single
        Dim nva, numzonas As Integer
        Dim contzx As Integer
        Dim puntocalculo As New punto
        Dim total_de_planos_reproduccion(20) As Double
        Dim areadefinitectuJ2 As Double = 0.00000000001
        For contezy = 1 To 20
            total_de_planos_reproduccion(contezy) = 1
        Next


        'INICIO PUNTERO GRÁFICO
        imagenArreglo = PictureBox1.Image
        ' A Graphics over PictureBox1's image is handed to borrar_campo, and the object it returns
        ' is disposed at once.
        graf1 = Graphics.FromImage(imagenArreglo)
        graf1 = borrar_campo(graf1)
        graf1.Dispose()
        colorweno = Color.White
        penCubreporcion = New System.Drawing.Pen(colorweno, 1)

        ReDim trianguloizquierda(20)
        ReDim trianguloderecha(20)

        i3 = 1
        i4 = 1
        suma1 = 0
        suma2 = 0
        nopasapor = False
        i1 = 0
        frecuencia = Val(cajafrecuencia.Text)

        ReDim apuntax(20)
        ReDim intensidadaireplano(20)
        ReDim intensidadaireplano2(20)

        ' numsuba records the selected band width in sixths of an octave: 1/6 gives 1, 1/3 gives
        ' 2, 1/2 gives 3, one octave gives 6 and two octaves give 12. Any other text gives 0.
        If anchobanda.Text = "1/6 Octava" Then
            numsuba = 1
        ElseIf anchobanda.Text = "1/3 Octava" Then
            numsuba = 2
        ElseIf anchobanda.Text = "1/2 Octava" Then
            numsuba = 3
        ElseIf anchobanda.Text = "1 Octava" Then
            numsuba = 6
        ElseIf anchobanda.Text = "2 Octavas" Then
            numsuba = 12
        Else
            numsuba = 0
        End If

        frecuencia = Val(cajafrecuencia.Text)

        pares = CType(frecuencia, Integer)


        Dim frec(24) As Single

        Dim dosalaunmedio As Single
        dosalaunmedio = 1.0594631

        ' These are the six test frequencies, from 400 Hz to 10 kHz. Each candidate angle set is
        ' scored by the average of the summed level over all six. Only slots 1 to 6 are read.
        frec(1) = 400
        frec(2) = 800
        frec(3) = 1600
        frec(4) = 3200
        frec(5) = 5000
        frec(6) = 10000

        ReDim niveles(20)
        Dim nivel As Single

        nivel = 0

        Dim angtotal As Integer
        Dim imax2, imin2, jmax2, jfab2, kmax2, xii, contfila As Integer
        Dim numrot As Integer
        ' numrot is how many angles are tried for the fourth-from-last active box. With exactly
        ' four speakers that box is not set inside the loop, so a single pass is enough.
        numrot = 6

        If numerodealtavoces = 4 Then
            numrot = 1
        End If

        Dim cincoalvalordegrados As Integer

        Dim contador4 As Integer

        ' These are the candidate relative splays for each tuned box, in 1.5 degree steps from 0
        ' to 7.5, indexed 1 to 6 by the loop counters. indice(1) will hold the best first-box tilt
        ' and indice(2) to indice(5) the best splays.
        ReDim anglaseg4(6)
        ReDim indice(5)

        ' The first box is tilted from -10 to 10 degrees in 1 degree steps, which is 21 values.
        cincoalvalordegrados = -10
        angtotal = 10
        ' BP gets 1001 fresh points. The two surfaces' points are copied in from index 1, so
        ' together they must fit in 1000 slots.
        ReDim BP(1000)
        For xii = 0 To 1000

            BP(xii) = New punto

        Next

        Dim nencaja As Integer
        ' nva starts at 0, so piso(1)'s points fill BP(1..n1) and piso(2)'s follow from n1+1.
        ' Afterwards nva, and so numzonas, is the total point count. Example: 40 and 25 steps give
        ' points 1 to 65.
        For nencaja = 1 To 2
            For contfila = 1 To piso(nencaja).numero_de_pasos

                BP(contfila + nva).x = piso(nencaja).punto(contfila).x
                BP(contfila + nva).y = piso(nencaja).punto(contfila).y
            Next
            nva = nva + piso(nencaja).numero_de_pasos
        Next


        numzonas = nva

        anglaseg4(1) = 0
        anglaseg4(2) = 1.5
        anglaseg4(3) = 3
        anglaseg4(4) = 4.5
        anglaseg4(5) = 6
        anglaseg4(6) = 7.5

        ' The chain is rebuilt flat. The first box keeps its on-screen location, every rotation is
        ' zeroed, and each next box starts at the previous box's p4, which actualizarp recomputes.
        ' This loop writes into speaker(16), so at least 16 slots must exist.
        speaker(1).x = speaker(1).imagen.ubicacion.X
        speaker(1).y = speaker(1).imagen.ubicacion.Y
        For xii = 1 To 15
            speaker(xii).imagen.rotacion = 0
            speaker(xii).actualizarp()
            speaker(xii + 1).x = speaker(xii).p4.x
            speaker(xii + 1).y = speaker(xii).p4.y
        Next
        speaker(16).actualizarp()

        ' contezx counts the active boxes, and altoacentrosuperior points at the fourth from last
        ' of them, the first of the four whose splay is searched. Example: 10 active boxes give 7,
        ' so boxes 7 to 10 are tuned and boxes 2 to 6 stay straight.
        For contezy = 1 To 16
            If speaker(contezy).estado Then
                contezx = contezx + 1
            End If
        Next

        altoacentrosuperior = contezx - 3

        ProgressBar1.Visible = True
        ProgressBar1.Minimum = 1
        ' The bar takes one step per angle combination. With numrot 6 this is 21*6*6*6*6 = 27216
        ' combinations; with numrot 1 it is 4536.
        ProgressBar1.Maximum = (angtotal - cincoalvalordegrados + 1) * numrot * 6 * 6 * 6
        ProgressBar1.Value = 1
        ProgressBar1.Step = 1

        'inicio cambio
        For imin2 = cincoalvalordegrados To angtotal

            For jfab2 = 1 To numrot

                For jmax2 = 1 To 6

                    For imax2 = 1 To 6

                        For kmax2 = 1 To 6

                            ProgressBar1.PerformStep()  'update loading bar
                            ' Rotations set here are relative to the previous box. The chain loop
                            ' below makes them absolute by adding the previous box's value, so
                            ' every combination must reset them first or the offsets would pile
                            ' up.
                            speaker(1).imagen.rotacion = imin2

                            For contador4 = 2 To altoacentrosuperior - 1

                                speaker(contador4).imagen.rotacion = 0

                            Next

                            ''''''''''''''''''
                            ''seis clusders'''
                            ''''''''''''''''''


                            If numerodealtavoces <> 4 Then
                                speaker(altoacentrosuperior).imagen.rotacion = anglaseg4(jfab2)
                            End If
                            speaker(altoacentrosuperior + 1).imagen.rotacion = anglaseg4(jmax2)
                            speaker(altoacentrosuperior + 2).imagen.rotacion = anglaseg4(imax2)
                            speaker(altoacentrosuperior + 3).imagen.rotacion = anglaseg4(kmax2)

                            speaker(1).actualizarp()


                            ' Each box is placed at the previous box's p4 and its rotation is made
                            ' cumulative. The order matters because box n-1's actualizarp must run
                            ' before box n reads p4. Example: a previous absolute angle of -2 and
                            ' an own splay of 1.5 give -0.5; a next own splay of 3 then gives 2.5.
                            For contador4 = 2 To 16
                                speaker(contador4).x = speaker(contador4 - 1).p4.x
                                speaker(contador4).y = speaker(contador4 - 1).p4.y

                                speaker(contador4).imagen.rotacion = speaker(contador4 - 1).imagen.rotacion + speaker(contador4).imagen.rotacion

                                speaker(contador4).actualizarp()
                            Next

                            ' Each surface point is scored on its own. suman collects the
                            ' six-frequency total for the point, and coseno collects the sum of
                            ' the point averages.
                            For contzx = 1 To numzonas

                                puntocalculo.x = BP(contzx).x
                                puntocalculo.y = BP(contzx).y

                                For contezy = 1 To 6

                                    frecuencia = frec(contezy)


                                    ' This brackets the test frequency in the one-third-octave
                                    ' table: yinf and ysup are the band edges and contenta is the
                                    ' column used for interpolation. Example: 400 Hz falls in the
                                    ' 315 to 400 band with contenta 13, 5000 Hz gives 4000 to 5000
                                    ' with contenta 24, and 10000 Hz gives 8000 to 10000 with
                                    ' contenta 27. Below 20 Hz or above 20 kHz nothing matches and
                                    ' the previous values stay.
                                    If frecuencia >= 20 And frecuencia <= 25 Then
                                        ysup = 25
                                        yinf = 20
                                        contenta = 1
                                    ElseIf frecuencia > 25 And frecuencia <= 31 Then
                                        ysup = 31
                                        yinf = 25
                                        contenta = 2
                                    ElseIf frecuencia > 31 And frecuencia <= 40 Then
                                        ysup = 40
                                        yinf = 31
                                        contenta = 3
                                    ElseIf frecuencia > 40 And frecuencia <= 50 Then
                                        ysup = 50
                                        yinf = 40
                                        contenta = 4
                                    ElseIf frecuencia > 50 And frecuencia <= 63 Then
                                        ysup = 63
                                        yinf = 50
                                        contenta = 5
                                    ElseIf frecuencia > 63 And frecuencia <= 80 Then
                                        ysup = 80
                                        yinf = 63
                                        contenta = 6
                                    ElseIf frecuencia > 80 And frecuencia <= 100 Then
                                        ysup = 100
                                        yinf = 80
                                        contenta = 7
                                    ElseIf frecuencia > 100 And frecuencia <= 125 Then
                                        ysup = 125
                                        yinf = 100
                                        contenta = 8
                                    ElseIf frecuencia > 125 And frecuencia <= 160 Then
                                        ysup = 160
                                        yinf = 125
                                        contenta = 9
                                    ElseIf frecuencia > 160 And frecuencia <= 200 Then
                                        ysup = 200
                                        yinf = 160
                                        contenta = 10
                                    ElseIf frecuencia > 200 And frecuencia <= 250 Then
                                        ysup = 250
                                        yinf = 200
                                        contenta = 11
                                    ElseIf frecuencia > 250 And frecuencia <= 315 Then
                                        ysup = 315
                                        yinf = 250
                                        contenta = 12
                                    ElseIf frecuencia > 315 And frecuencia <= 400 Then
                                        ysup = 400
                                        yinf = 315
                                        contenta = 13
                                    ElseIf frecuencia > 400 And frecuencia <= 500 Then
                                        ysup = 500
                                        yinf = 400
                                        contenta = 14
                                    ElseIf frecuencia > 500 And frecuencia <= 630 Then
                                        ysup = 630
                                        yinf = 500
                                        contenta = 15
                                    ElseIf frecuencia > 630 And frecuencia <= 800 Then
                                        ysup = 800
                                        yinf = 630
                                        contenta = 16
                                    ElseIf frecuencia > 800 And frecuencia <= 1000 Then
                                        ysup = 1000
                                        yinf = 800
                                        contenta = 17
                                    ElseIf frecuencia > 1000 And frecuencia <= 1250 Then
                                        ysup = 1250
                                        yinf = 1000
                                        contenta = 18
                                    ElseIf frecuencia > 1250 And frecuencia <= 1600 Then
                                        ysup = 1600
                                        yinf = 1250
                                        contenta = 19
                                    ElseIf frecuencia > 1600 And frecuencia <= 2000 Then
                                        ysup = 2000
                                        yinf = 1600
                                        contenta = 20
                                    ElseIf frecuencia > 2000 And frecuencia <= 2500 Then
                                        ysup = 2500
                                        yinf = 2000
                                        contenta = 21
                                    ElseIf frecuencia > 2500 And frecuencia <= 3150 Then
                                        ysup = 3150
                                        yinf = 2500
                                        contenta = 22
                                    ElseIf frecuencia > 3150 And frecuencia <= 4000 Then
                                        ysup = 4000
                                        yinf = 3150
                                        contenta = 23
                                    ElseIf frecuencia > 4000 And frecuencia <= 5000 Then
                                        ysup = 5000
                                        yinf = 4000
                                        contenta = 24
                                    ElseIf frecuencia > 5000 And frecuencia <= 6300 Then
                                        ysup = 6300
                                        yinf = 5000
                                        contenta = 25
                                    ElseIf frecuencia > 6300 And frecuencia <= 8000 Then
                                        ysup = 8000
                                        yinf = 6300
                                        contenta = 26
                                    ElseIf frecuencia > 8000 And frecuencia <= 10000 Then
                                        ysup = 10000
                                        yinf = 8000
                                        contenta = 27
                                    ElseIf frecuencia > 10000 And frecuencia <= 12500 Then
                                        ysup = 12500
                                        yinf = 10000
                                        contenta = 28
                                    ElseIf frecuencia > 12500 And frecuencia <= 16000 Then
                                        ysup = 16000
                                        yinf = 12500
                                        contenta = 29
                                    ElseIf frecuencia > 16000 And frecuencia <= 20000 Then
                                        ysup = 20000
                                        yinf = 16000
                                        contenta = 30
                                    End If




                                    numonda1 = contenta
                                    numonda2 = contenta + 1
                                    frecuencia_minima = yinf
                                    frecuencia_maxima = ysup
                                    frecuencia_total = frecuencia

                                    i7 = 1

                                    ' This is the straight-line distance from each active box's
                                    ' reference point pr to the point. It is stored on the box for
                                    ' the amplitude and phase steps below.
                                    Do While i7 <= numeromaximodealtavoces

                                        If speaker(i7).estado Then

                                            speaker(i7).distancia = Sqrt((speaker(i7).pr.x - puntocalculo.x) ^ 2 + (speaker(i7).pr.y - puntocalculo.y) ^ 2)
                                            If speaker(i7).distancia < 0.5 Then
                                                nopasapor = True
                                            End If

                                        End If

                                        i7 = i7 + 1

                                    Loop

                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos
                                        If subbajo(i7).estado Then
                                            subbajo(i7).distancia = Sqrt((subbajo(i7).pr.x - puntocalculo.x) ^ 2 + (subbajo(i7).pr.y - puntocalculo.y) ^ 2)
                                            If subbajo(i7).distancia < 0.5 Then
                                                nopasapor = True
                                            End If

                                        End If
                                        i7 = i7 + 1
                                    Loop

                                    i7 = 1
                                    ' The direction from box to point is built as an angle in
                                    ' radians, quadrant by quadrant, using Atan of the absolute
                                    ' slope. The cases with difh equal to zero are handled
                                    ' separately, so the slope is never divided by zero. Example:
                                    ' difh -1 and difv 1 give pi minus pi/4, which is 135 degrees.
                                    Do While i7 <= numeromaximodealtavoces '''''''''''''angulo

                                        If speaker(i7).estado Then

                                            difh = puntocalculo.x - speaker(i7).pr.x
                                            difv = puntocalculo.y - speaker(i7).pr.y

                                            If difh < 0 And difv > 0 Then
                                                speaker(i7).angulo = 180 * PI / 180 - Atan(Abs(difv / difh))
                                            ElseIf difh > 0 And difv > 0 Then
                                                speaker(i7).angulo = Atan(Abs(difv / difh))
                                            ElseIf difh > 0 And difv < 0 Then
                                                speaker(i7).angulo = 360 * PI / 180 - Atan(Abs(difv / difh))
                                            ElseIf difh < 0 And difv < 0 Then
                                                speaker(i7).angulo = 180 * PI / 180 + Atan(Abs(difv / difh))
                                            ElseIf difh = 0 And difv > 0 Then
                                                speaker(i7).angulo = PI / 2
                                            ElseIf difh = 0 And difv < 0 Then
                                                speaker(i7).angulo = 3 * PI / 2
                                            ElseIf difh > 0 And difv = 0 Then
                                                speaker(i7).angulo = 0
                                            ElseIf difh < 0 And difv = 0 Then
                                                speaker(i7).angulo = 180 * PI / 180
                                            ElseIf difh = 0 And difv = 0 Then
                                                speaker(i7).angulo = 0
                                            End If
                                            ' The angle is converted to degrees and offset by the
                                            ' box rotation, so it is measured against the box's
                                            ' own axis. It is then wrapped once into the range 0
                                            ' to 360.
                                            speaker(i7).angulo = speaker(i7).angulo * 180 / PI + speaker(i7).imagen.rotacion

                                            If speaker(i7).angulo >= 360 Then
                                                speaker(i7).angulo = speaker(i7).angulo - 360
                                            End If

                                            If speaker(i7).angulo < 0 Then
                                                speaker(i7).angulo = 360 + speaker(i7).angulo
                                            End If

                                            ' Angles fall into 5 degree bins: indicepolar from 0
                                            ' to 71 picks the polar column, and the angle lies
                                            ' between limiteinferior and limitesuperior. Example:
                                            ' 137 degrees gives index 27 with limits 135 and 140.
                                            speaker(i7).indicepolar = Truncate(speaker(i7).angulo / 5)

                                            limiteinferior = speaker(i7).indicepolar * 5
                                            limitesuperior = limiteinferior + 5

                                            ' This is bilinear interpolation in the
                                            ' Reduccion_polar table, across the bands contenta and
                                            ' contenta+1 and the angle bins index and index+1. The
                                            ' higher band is weighted by frecuencia minus yinf, so
                                            ' at f equal to ysup only the contenta+1 column
                                            ' counts. At 137 degrees the lower bin gets weight 3
                                            ' and the higher bin weight 2. The sum is then divided
                                            ' by the band width times 5.
                                            If speaker(i7).indicepolar < 72 Then

                                                rf1 = Reduccion_polar(contenta, speaker(i7).indicepolar)
                                                rf2 = Reduccion_polar(contenta + 1, speaker(i7).indicepolar)
                                                rf3 = Reduccion_polar(contenta, (speaker(i7).indicepolar + 1))
                                                rf4 = Reduccion_polar(contenta + 1, (speaker(i7).indicepolar + 1))

                                                speaker(i7).reduccion_angulo = ((frecuencia_total - frecuencia_minima) * rf2 + (frecuencia_maxima - frecuencia_total) * rf1) * (limitesuperior - speaker(i7).angulo) + ((frecuencia_total - frecuencia_minima) * rf4 + (frecuencia_maxima - frecuencia_total) * rf3) * (speaker(i7).angulo - limiteinferior)
                                                speaker(i7).reduccion_angulo = speaker(i7).reduccion_angulo / ((frecuencia_maxima - frecuencia_minima) * (limitesuperior - limiteinferior))

                                            Else
                                                ' An index of 72 or more ends the whole search at
                                                ' once. The pen is released and the routine returns
                                                ' without writing any best result, leaving the boxes
                                                ' at the last combination tried.
                                                penCubreporcion.Dispose()
                                                Exit Sub

                                            End If

                                        End If

                                        i7 = i7 + 1

                                    Loop
                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos

                                        ' The subwoofer frequency reduction is a linear
                                        ' interpolation between bands numonda1 and numonda2 of
                                        ' reduccion_frecuencia_bajos, with the same weighting as
                                        ' above. It is computed for every subwoofer slot, active
                                        ' or not.
                                        subbajo(i7).reduccion_frecuencia = ((frecuencia_total - frecuencia_minima) * reduccion_frecuencia_bajos(numonda2) + (frecuencia_maxima - frecuencia_total) * reduccion_frecuencia_bajos(numonda1)) / (frecuencia_maxima - frecuencia_minima)

                                        i7 = i7 + 1
                                    Loop


                                    i7 = 1
                                    Do While i7 <= numeromaximodealtavoces

                                        ' Boxes below the upper crossover fall off by pendiente
                                        ' per octave, computed as -pendiente times log2 of cut
                                        ' over f. Example: pendiente 24, a cut of 800 Hz and f of
                                        ' 400 Hz give -24.
                                        If frecuencia < fdecorterealsuperior Then
                                            speaker(i7).reduccion_crossover = -pendiente * Log(fdecorterealsuperior / frecuencia) / Log(2)
                                        Else
                                            speaker(i7).reduccion_crossover = 0
                                        End If

                                        i7 = i7 + 1
                                    Loop

                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos

                                        ' Subwoofers are cut the same way, but above the lower
                                        ' crossover frequency.
                                        If frecuencia > fdecorterealinferior Then
                                            subbajo(i7).reduccion_crossover = -pendiente * Log(frecuencia / fdecorterealinferior) / Log(2)
                                        Else
                                            subbajo(i7).reduccion_crossover = 0
                                        End If

                                        i7 = i7 + 1
                                    Loop

                                    i7 = 1
                                    ' Gains and reductions are in dB; 10^(dB/20) turns them into
                                    ' linear pressure, which is divided by distance for 1/r
                                    ' spreading. The result is multiplied by mute, which is 0 or
                                    ' 1. A box exactly on the point gets the fixed value 100000
                                    ' instead of a division by zero. Example: a total of -6 dB at
                                    ' 2 m gives about 0.501/2 = 0.25.
                                    Do While i7 <= numeromaximodealtavoces
                                        If speaker(i7).estado Then
                                            If speaker(i7).distancia = 0 Then
                                                speaker(i7).amplitud = 100000
                                            Else
                                                speaker(i7).amplitud = 10 ^ ((speaker(i7).gain + speaker(i7).reduccion_angulo + speaker(i7).reduccion_crossover + speaker(i7).gain_master) / 20) / speaker(i7).distancia
                                                speaker(i7).amplitud = speaker(i7).amplitud * speaker(i7).mute
                                            End If
                                        End If
                                        i7 = i7 + 1
                                    Loop
                                    '''''''''''
                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos
                                        If subbajo(i7).estado Then
                                            If subbajo(i7).distancia = 0 Then
                                                subbajo(i7).amplitud = 100000
                                            Else
                                                subbajo(i7).amplitud = 10 ^ ((subbajo(i7).gain + subbajo(i7).reduccion_crossover + subbajo(i7).reduccion_frecuencia + subbajo(i7).gain_master) / 20) / subbajo(i7).distancia
                                                subbajo(i7).amplitud = subbajo(i7).amplitud * subbajo(i7).mute
                                            End If
                                        End If
                                        i7 = i7 + 1
                                    Loop
                                    '''''''''
                                    i7 = 1
                                    Do While i7 <= numeromaximodealtavoces
                                        If speaker(i7).estado Then
                                            ' Phase is the path length in wavelengths times 2 pi,
                                            ' where the delay in ms becomes extra metres at 340
                                            ' m/s. Example: 1 m with no delay at 400 Hz gives 2 pi
                                            ' / 0.85, about 7.39 rad. Above 1 kHz, dividing by
                                            ' f/1000 makes the result equal to the phase at 1 kHz.
                                            ' Polarity then adds 0 or pi.
                                            speaker(i7).angulodefase = ((speaker(i7).distancia + 340 * (speaker(i7).delay + speaker(i7).delay_master) / 1000) * 2 * PI) / (340 / frecuencia)
                                            If frecuencia > 1000 Then
                                                speaker(i7).angulodefase = speaker(i7).angulodefase / (frecuencia / 1000)
                                            End If
                                            speaker(i7).angulodefase = speaker(i7).angulodefase + speaker(i7).polaridad
                                        End If
                                        i7 = i7 + 1
                                    Loop
                                    '''''''''
                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos
                                        If subbajo(i7).estado Then
                                            ' Subwoofers use the same phase formula, without the 1
                                            ' kHz cap.
                                            subbajo(i7).angulodefase = subbajo(i7).polaridad + ((subbajo(i7).distancia + 340 * (subbajo(i7).delay + subbajo(i7).delay_master) / 1000) * 2 * PI) / (340 / frecuencia)
                                        End If
                                        i7 = i7 + 1
                                    Loop
                                    '''''''''
                                    i7 = 1
                                    ' These loops build the real and imaginary parts of the
                                    ' complex sum over all active boxes and subwoofers. totalpunto
                                    ' is its magnitude, so boxes in phase add up and boxes out of
                                    ' phase cancel.
                                    Do While i7 <= numeromaximodealtavoces
                                        If speaker(i7).estado Then
                                            suma1 = suma1 + speaker(i7).amplitud * cos(speaker(i7).angulodefase)
                                        End If

                                        i7 = i7 + 1
                                    Loop
                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos
                                        If subbajo(i7).estado Then
                                            suma1 = suma1 + subbajo(i7).amplitud * cos(subbajo(i7).angulodefase)
                                        End If

                                        i7 = i7 + 1
                                    Loop

                                    i7 = 1
                                    Do While i7 <= numeromaximodealtavoces
                                        If speaker(i7).estado Then
                                            suma2 = suma2 + speaker(i7).amplitud * sin(speaker(i7).angulodefase)
                                        End If

                                        i7 = i7 + 1
                                    Loop
                                    i7 = 1
                                    Do While i7 <= numeromaximodesubbajos
                                        If subbajo(i7).estado Then
                                            suma2 = suma2 + subbajo(i7).amplitud * sin(subbajo(i7).angulodefase)
                                        End If

                                        i7 = i7 + 1
                                    Loop


                                    totalpunto = Sqrt(suma2 ^ 2 + suma1 ^ 2)
                                    ' The accumulators must be cleared for each frequency, or the
                                    ' next frequency's sum would include this one.
                                    suma1 = 0
                                    suma2 = 0
                                    nopasapor = False
                                    suman = suman + totalpunto
                                Next
                                ' This is the average over the six frequencies for this point. It
                                ' is added into coseno, and suman is cleared for the next point.
                                suman = suman / 6
                                coseno = coseno + suman
                                suman = 0
                            Next

                            ' The mean over all surface points is the score. Only a strictly
                            ' greater score replaces the stored best, so on ties the first
                            ' combination found wins; maximo starts at 0.
                            coseno = coseno / numzonas

                            If coseno > maximo Then

                                maximo = coseno

                                indice(1) = imin2
                                ' With numrot 1 this is always anglaseg4(1), which is 0.
                                indice(2) = anglaseg4(jfab2)
                                indice(3) = anglaseg4(jmax2)
                                indice(4) = anglaseg4(imax2)
                                indice(5) = anglaseg4(kmax2)

                            End If

                            ' coseno is reset so the next combination starts its sum from zero.
                            coseno = 0
                        Next

                    Next

                Next

            Next

        Next

        'FIN CAMBIO


        speaker(1).imagen.rotacion = indice(1)
        ' This applies the best combination. The first box takes the winning tilt, and
        ' arrayelipsis takes the same overall tilt. rotacion_propia keeps each box's own relative
        ' splay for display.
        speaker(1).imagen.rotacion_propia = 0

        arrayelipsis.rotaciontotal = indice(1)

        For contador4 = 2 To altoacentrosuperior - 1

            speaker(contador4).imagen.rotacion = 0
            speaker(contador4).imagen.rotacion_propia = 0

        Next


        ' rotacion receives the relative splay here and becomes absolute in the chain loop below,
        ' while rotacion_propia keeps the relative value. With four speakers indice(2) is 0.
        If numerodealtavoces <> 4 Then
            speaker(altoacentrosuperior).imagen.rotacion = indice(2)
        End If

        speaker(altoacentrosuperior + 1).imagen.rotacion = indice(3)
        speaker(altoacentrosuperior + 2).imagen.rotacion = indice(4)
        speaker(altoacentrosuperior + 3).imagen.rotacion = indice(5)

        speaker(altoacentrosuperior).imagen.rotacion_propia = indice(2)
        speaker(altoacentrosuperior + 1).imagen.rotacion_propia = indice(3)
        speaker(altoacentrosuperior + 2).imagen.rotacion_propia = indice(4)
        speaker(altoacentrosuperior + 3).imagen.rotacion_propia = indice(5)

        speaker(1).actualizarp()


        ' This is the same chain rebuild as inside the search, now with the winning angles.
        For contador4 = 2 To 16
            speaker(contador4).x = speaker(contador4 - 1).p4.x
            speaker(contador4).y = speaker(contador4 - 1).p4.y

            speaker(contador4).imagen.rotacion = speaker(contador4 - 1).imagen.rotacion + speaker(contador4).imagen.rotacion

            speaker(contador4).actualizarp()
        Next


        ' Boxes after the tuned four have their own rotation cleared and the chain rebuilt for
        ' them. Each therefore takes the absolute angle of the box before it, which is the last
        ' tuned box's angle.
        For contador4 = altoacentrosuperior + 4 To 16

            speaker(contador4).imagen.rotacion = 0
            speaker(contador4).imagen.rotacion_propia = 0

        Next

        For contador4 = altoacentrosuperior + 4 To 16

            speaker(contador4).x = speaker(contador4 - 1).p4.x
            speaker(contador4).y = speaker(contador4 - 1).p4.y

            speaker(contador4).imagen.rotacion = speaker(contador4 - 1).imagen.rotacion + speaker(contador4).imagen.rotacion


            speaker(contador4).actualizarp()
        Next

        ' The response is recomputed with the new geometry before the controls are refilled.
        variacion_respuesta_frecuencia()

        Dim epr As Integer

        ' Speaker state is pushed back into the per-box controls. Icons are set here only for
        ' muted or inverted boxes; the others keep their current image.
        For epr = 1 To numeromaximodealtavoces

            If speaker(epr).mute = 0 Then
                mutes(epr).Image = bodega.muteon.Image
            End If

            If speaker(epr).polaridad = PI Then
                fases(epr).Image = bodega.faseinv.Image
            End If

            ganancia(epr).Value = speaker(epr).gain
            delay(epr).Value = speaker(epr).delay


        Next



        For i3 = 1 To numeromaximodealtavoces

            If speaker(i3).estado Then

                coordenadax(i3).Text = speaker(i3).x
                coordenaday(i3).Text = speaker(i3).y

            End If

        Next

        ' Setting this control can raise numerodeclusters_ValueChanged, which rebuilds the array
        ' from the count unless controles_deshabilitados is set.
        numerodeclusters.Value = numerodealtavoces

        For i3 = 1 To numeromaximodealtavoces

            ' The text boxes show each box's relative splay, not its absolute rotation.
            rotaciones(i3).Text = speaker(i3).imagen.rotacion_propia

        Next
        rotaciontotal.Value = arrayelipsis.rotaciontotal
        penCubreporcion.Dispose()


    End Sub



    ''' <summary>
    ''' This is the shared handler for all sixteen gain controls. The control's Tag carries the box
    ''' index, read through late binding. It writes the gain and recomputes the response. It does
    ''' nothing while controles_deshabilitados is set, so filling the controls in code under that
    ''' flag writes nothing back.
    ''' </summary>
    Private Sub cambia_ganancia_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles gain1.ValueChanged, gain2.ValueChanged, gain3.ValueChanged, gain4.ValueChanged, gain5.ValueChanged, gain6.ValueChanged, gain7.ValueChanged, gain8.ValueChanged, gain9.ValueChanged, gain10.ValueChanged, gain11.ValueChanged, gain12.ValueChanged, gain13.ValueChanged, gain14.ValueChanged, gain15.ValueChanged, gain16.ValueChanged
        If controles_deshabilitados Then Exit Sub
        Dim ijcualbajohay As Integer = CType(sender.tag, Integer)
        line_array.speaker(ijcualbajohay).gain = sender.Value
        variacion_respuesta_frecuencia()

    End Sub

    ''' <summary>
    ''' The new value is read from delay(index) rather than from sender, so delay(i) must be the
    ''' control whose Tag is i.
    ''' </summary>
    Private Sub cambia_delay_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles delay1.ValueChanged, delay2.ValueChanged, delay3.ValueChanged, delay4.ValueChanged, delay5.ValueChanged, delay6.ValueChanged, delay7.ValueChanged, delay8.ValueChanged, delay9.ValueChanged, delay10.ValueChanged, delay11.ValueChanged, delay12.ValueChanged, delay13.ValueChanged, delay14.ValueChanged, delay15.ValueChanged, delay16.ValueChanged
        If controles_deshabilitados Then Exit Sub
        Dim ijcualbajohay As Integer = CType(sender.tag, Integer)
        line_array.speaker(ijcualbajohay).delay = delay(ijcualbajohay).Value
        variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Fills the coordinate boxes for active boxes and blanks them for inactive ones, so values
    ''' from a box that is no longer active are not left showing.
    ''' </summary>
    Sub actualizarcoordenadas_array_resmald()

        For i3 As Integer = 1 To numeromaximodealtavoces

            If speaker(i3).estado Then


                coordenadax(i3).Text = speaker(i3).x
                coordenaday(i3).Text = speaker(i3).y

            Else
                coordenadax(i3).Text = ""
                coordenaday(i3).Text = ""


            End If

        Next

    End Sub

    ''' <summary>
    ''' Toggles mute between 1 and 0. The value multiplies each box's amplitude, so 0 removes the
    ''' box from the sum. The controles_deshabilitados flag is not checked here.
    ''' </summary>
    Private Sub mute_array(ByVal sender As Object, ByVal e As System.EventArgs) Handles mute1.Click, mute2.Click, mute3.Click, mute4.Click, mute5.Click, mute6.Click, mute7.Click, mute8.Click, mute9.Click, mute10.Click, mute11.Click, mute12.Click, mute13.Click, mute14.Click, mute15.Click, mute16.Click
        Dim ijcualbajohay As Integer = CType(sender.tag, Integer)
        If line_array.speaker(ijcualbajohay).mute = 1 Then
            line_array.speaker(ijcualbajohay).mute = 0
            mutes(ijcualbajohay).Image = bodega.muteon.Image
        Else
            line_array.speaker(ijcualbajohay).mute = 1
            mutes(ijcualbajohay).Image = bodega.muteoff.Image
        End If
        variacion_respuesta_frecuencia()

    End Sub

    ''' <summary>
    ''' The box is found by comparing sender with each fases entry rather than by reading Tag.
    ''' Polarity toggles between 0 and pi; pi is added to the phase, which negates the box's
    ''' contribution to the sum.
    ''' </summary>
    Private Sub cambiodepolaridad_altavozarray(ByVal sender As Object, ByVal e As System.EventArgs) Handles fase1.Click, fase2.Click, fase3.Click, fase4.Click, fase5.Click, fase6.Click, fase7.Click, fase8.Click, fase9.Click, fase10.Click, fase11.Click, fase12.Click, fase13.Click, fase14.Click, fase15.Click, fase16.Click
        For i3 As Integer = 1 To numeromaximodealtavoces
            If sender.Equals(fases(i3)) Then
                If speaker(i3).polaridad = 0 Then
                    speaker(i3).polaridad = PI
                    fases(i3).Image = bodega.faseinv.Image
                Else
                    speaker(i3).polaridad = 0
                    fases(i3).Image = bodega.faseok.Image
                End If
            End If

        Next
        variacion_respuesta_frecuencia()

    End Sub

    ''' <summary>
    ''' Picks the search by tipo_de_auto_angulamiento: 1 runs the statistical auto_ajuste and 2 runs
    ''' auto_ajuste_geometrico. Any other value does nothing.
    ''' </summary>
    Private Sub autoangulamiento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles autoangulamiento.Click

        If tipo_de_auto_angulamiento = 1 Then

            auto_ajuste()

        ElseIf tipo_de_auto_angulamiento = 2 Then

            auto_ajuste_geometrico()

        End If

    End Sub

    ''' <summary>
    ''' Applies a new box count: it rebuilds the points, coordinates and response, then sets the
    ''' installation zoom and horizontal origin.
    ''' </summary>
    Private Sub numerodeclusters_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numerodeclusters.ValueChanged
        If controles_deshabilitados Then Exit Sub


        line_array.numero_de_speakers = sender.value
        line_array.actualizar_puntos()
        actualizarcoordenadas_array()
        variacion_respuesta_frecuencia()

        ' Zoom grows with the box count and has a floor of 1: 16 boxes give about 3.02 and 4 boxes
        ' give 1. superx is 100 plus 20 for each box beyond six, with a floor of 100: 16 boxes
        ' give 300 and 4 boxes give 100.
        zoom_actual_instalacion = line_array.numero_de_speakers / 5.3
        If zoom_actual_instalacion < 1 Then zoom_actual_instalacion = 1
        factorzoom_instalacion = zoom_actual_instalacion
        superx_instalacion = 100 + (line_array.numero_de_speakers - 6) * 20
        If superx_instalacion < 100 Then superx_instalacion = 100
        actualizaydibuja_instalacion()
        actualizarejillas_instalacion()

    End Sub

End Class
