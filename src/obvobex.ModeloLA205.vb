Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region " CONFIGURACION LA-205"

    ''' <summary>
    ''' Fills the LA-205 model: weight, crossover, maximum level, the two outline drawings and the
    ''' level table, then turns that table into a relative, gap-free, mirrored one. The steps at the
    ''' end must run in this order: normalize, then average the odd indices, then mirror.
    ''' </summary>
    Private Sub zzz_configuracion_la205()
        ' Every assignment below writes into the same la205 object in place, and nothing is
        ' returned. The arrays it indexes must already be sized for the highest indices used here:
        ' vertex 10, pair 11, angulamiento 8, frecuencia 31, and a third reduccion index of 72,
        ' which only the final mirroring loop reaches.
        la205.name = "LA-205"

        'DIAMETROS ANGULAMIENTOS
        la205.reductor.correccion_guia_de_onda = True

        'PESO
        la205.peso = 12.0

        'CROSS OVER
        la205.hpf.inicializar(250, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)

        'MAX_SPL
        la205.max_spl = 127


        'DIBUJO DEL triaxial visto desde el CENTRO
        Dim diametro As Single = 0.16
        ' diametro2 is the X distance from the front face (X = 0) back to vertices 3 and 4, with a
        ' negative sign.
        Dim diametro2 As Single = 0.3
        ' prof sets the vertical span between vertices 3 and 4. Keeping it no larger than diametro
        ' keeps the back face within the height of the front.
        Dim prof As Single = 0.12

        ' Both counts are plain numbers set by hand before the coordinates. Nothing in this method
        ' derives them from the vertices or pairs assigned below, so adding a vertex or a pair
        ' here also needs a matching edit to these two values.
        la205.imagen.numero_de_puntos = 5
        la205.imagen.numero_de_lineas = 6
        'CENTRO
        la205.imagen.vertice(0).X = 0
        ' Vertex 0 is half way between vertex 1 (Y = 0) and vertex 2 (Y = -0.16), at Y = -0.08.
        ' The reference line from vertex 5 uses the same height.
        la205.imagen.vertice(0).Y = -diametro / 2
        ' Vertex 1 at the origin is the top of the front face. Together with vertex 2 it spans the
        ' full diametro of 0.16 on the X = 0 line.
        la205.imagen.vertice(1).X = 0
        la205.imagen.vertice(1).Y = 0

        ' Vertex 2 is the bottom of the front face, at Y = -0.16. Every front-face Y is zero or
        ' negative, so the outline lies at and below Y = 0.
        la205.imagen.vertice(2).X = 0
        la205.imagen.vertice(2).Y = -diametro


        ' Vertices 3 and 4 share X = -0.3, so the outline runs from the front face at X = 0 back
        ' along negative X. Changing diametro2 moves the whole back face without altering its
        ' height.
        la205.imagen.vertice(3).X = -diametro2
        ' The back face is centred on the same height as the front. With 0.16 and 0.12, vertex 3
        ' sits at Y = -0.02 and vertex 4 at Y = -0.14, and their midpoint is -0.08, the same as
        ' vertex 0.
        la205.imagen.vertice(3).Y = -(diametro - prof) / 2
        la205.imagen.vertice(4).X = -diametro2
        ' Vertex 4 is vertex 3 moved down by prof: -0.02 - 0.12 = -0.14. The back face is
        ' therefore exactly prof tall whatever diametro is.
        la205.imagen.vertice(4).Y = -(diametro - prof) / 2 - prof

        'linea de referencia del CENTR
        la205.imagen.vertice(5).X = 100
        ' X = 100 places the far end of the centre reference line well beyond the outline, at the
        ' same height as vertex 0.
        la205.imagen.vertice(5).Y = -diametro / 2

        'dibujo de driver w15 w20
        la205.imagen.vertice(6).X = 0.08
        ' Vertices 6, 7 and 8 are fixed numbers and are not derived from diametro, diametro2 or
        ' prof, so they stay put when those three values change.
        la205.imagen.vertice(6).Y = -0.349
        ' Vertices 7 and 8 share X = -0.304, which is 0.004 further back than the back face at
        ' -0.3. Together they form a vertical edge from Y = -0.03 down to Y = -0.319, a height of
        ' 0.289.
        la205.imagen.vertice(7).X = -0.304
        la205.imagen.vertice(7).Y = -0.03
        ' Vertex 8 at Y = -0.319 lies 0.159 below the bottom of the front face (-0.16), so the
        ' second shape reaches well below the first outline.
        la205.imagen.vertice(8).X = -0.304
        la205.imagen.vertice(8).Y = -0.319

        'parche
        la205.imagen.vertice(9).X = 100
        ' Vertices 9 and 10 copy vertex 0, so they must be assigned after it. Vertex 9 lands on
        ' (100, -0.08), the same point as vertex 5, and vertex 10 equals vertex 0. Pair 11
        ' therefore draws over the same segment as pair 6.
        la205.imagen.vertice(9).Y = la205.imagen.vertice(0).Y
        la205.imagen.vertice(10).X = la205.imagen.vertice(0).X
        la205.imagen.vertice(10).Y = la205.imagen.vertice(0).Y

        'PARES DE PUNTOS
        la205.imagen.par_de_puntos(1).numero_1 = 0
        ' Pair numbering starts at 1, and pair 1 joins vertex 0 to itself.
        la205.imagen.par_de_puntos(1).numero_2 = 0

        ' Pair 2 joins vertex 1 to vertex 2, which is the front face from Y = 0 to Y = -0.16.
        la205.imagen.par_de_puntos(2).numero_1 = 1
        la205.imagen.par_de_puntos(2).numero_2 = 2

        ' Pairs 3, 4 and 5 close the first outline. They run from the top front corner to the
        ' upper back corner, down the back face, then from the lower back corner to the bottom
        ' front corner. With pair 2 they form a closed four-sided shape.
        la205.imagen.par_de_puntos(3).numero_1 = 1
        la205.imagen.par_de_puntos(3).numero_2 = 3

        la205.imagen.par_de_puntos(4).numero_1 = 3
        la205.imagen.par_de_puntos(4).numero_2 = 4

        la205.imagen.par_de_puntos(5).numero_1 = 4
        la205.imagen.par_de_puntos(5).numero_2 = 2

        'linea de referencia del CENTRO
        la205.imagen.par_de_puntos(6).numero_1 = 0
        ' Pair 6 runs from vertex 0 at (0, -0.08) to vertex 5 at (100, -0.08), which is a
        ' horizontal line at the mid height of the front face.
        la205.imagen.par_de_puntos(6).numero_2 = 5

        'driver
        la205.imagen.par_de_puntos(7).numero_1 = 2
        ' Pairs 7 to 10 trace a second four-sided shape. It runs from vertex 2 to vertex 8, up to
        ' vertex 7, across to vertex 1, and back down the front face to vertex 2.
        la205.imagen.par_de_puntos(7).numero_2 = 8

        ' Pair 8 is the back edge of the second shape, the vertical line at X = -0.304.
        la205.imagen.par_de_puntos(8).numero_1 = 8
        la205.imagen.par_de_puntos(8).numero_2 = 7

        ' Pair 9 runs from the upper back corner of the second shape, (-0.304, -0.03), to vertex 1
        ' at the origin.
        la205.imagen.par_de_puntos(9).numero_1 = 7
        la205.imagen.par_de_puntos(9).numero_2 = 1

        ' Pair 10 joins the same two vertices as pair 2, so the front-face segment appears twice
        ' in the pair list.
        la205.imagen.par_de_puntos(10).numero_1 = 1
        la205.imagen.par_de_puntos(10).numero_2 = 2

        'parche
        la205.imagen.par_de_puntos(11).numero_1 = 9
        la205.imagen.par_de_puntos(11).numero_2 = 10


        ' Vertices 0 to 5 repeat the coordinates of the first drawing, so a change to diametro,
        ' diametro2 or prof moves both drawings.
        la205.imagen_instalacion.numero_de_puntos = 10
        la205.imagen_instalacion.numero_de_lineas = 7

        la205.imagen_instalacion.vertice(0).X = 0
        la205.imagen_instalacion.vertice(0).Y = -0.172

        ' These two assignments overwrite the values set just above. Vertex 0 therefore ends at
        ' (0, -0.08), not at (0, -0.172), which matches vertex 0 of the first drawing.
        la205.imagen_instalacion.vertice(0).X = 0
        la205.imagen_instalacion.vertice(0).Y = -diametro / 2

        'CENTRO
        la205.imagen_instalacion.vertice(1).X = 0
        ' Vertices 1 to 4 use the same expressions as in imagen. With the current values, the
        ' front face spans Y = 0 to -0.16 at X = 0, and the back face spans Y = -0.02 to -0.14 at
        ' X = -0.3.
        la205.imagen_instalacion.vertice(1).Y = 0

        la205.imagen_instalacion.vertice(2).X = 0
        la205.imagen_instalacion.vertice(2).Y = -diametro


        la205.imagen_instalacion.vertice(3).X = -diametro2
        la205.imagen_instalacion.vertice(3).Y = -(diametro - prof) / 2
        la205.imagen_instalacion.vertice(4).X = -diametro2
        la205.imagen_instalacion.vertice(4).Y = -(diametro - prof) / 2 - prof

        'linea de referencia del CENTR
        la205.imagen_instalacion.vertice(5).X = 100
        ' This is the same centre reference endpoint as vertex 5 of the first drawing, (100,
        ' -0.08).
        la205.imagen_instalacion.vertice(5).Y = -diametro / 2

        ' Vertices 8 and 9 sit 0.015 above the Y = 0 line of vertex 1, one at the back (X = -0.3)
        ' and one at the front. Vertex 10 is the lower back corner, at (-0.3, -0.16).
        la205.imagen_instalacion.vertice(8).X = -diametro2
        ' Vertex 8 takes its X from diametro2, so it follows the back face if the depth changes.
        ' Its Y of 0.015 is a fixed number and does not follow diametro.
        la205.imagen_instalacion.vertice(8).Y = 0.015
        la205.imagen_instalacion.vertice(9).X = 0
        la205.imagen_instalacion.vertice(9).Y = 0.015
        ' Vertex 10 uses both diametro2 and diametro, so it moves when either value changes. With
        ' the current values it coincides with neither vertex 3 nor vertex 4.
        la205.imagen_instalacion.vertice(10).X = -diametro2
        la205.imagen_instalacion.vertice(10).Y = -diametro


        ' Called after every vertex of this drawing is assigned. The first drawing gets no such
        ' call here.
        la205.imagen_instalacion.actualizar_puntos()

        ' The count of eight matches the entries filled below, which use indices 1 to 8.
        la205.numero_de_angulamientos = 8

        ' Indices start at 1 and each value is the index minus one, giving 0 to 7 for the 8
        ' entries declared above.
        la205.angulamiento(1) = 0
        la205.angulamiento(2) = 1
        la205.angulamiento(3) = 2
        la205.angulamiento(4) = 3
        la205.angulamiento(5) = 4
        la205.angulamiento(6) = 5
        la205.angulamiento(7) = 6
        ' This is the last entry. Adding a ninth would also need numero_de_angulamientos raised to
        ' 9 so that the count and the filled indices stay in step.
        la205.angulamiento(8) = 7

        'REDUCCIONES LA205'

        'reduccion guia de onda

        la205.reductor.numero_de_frecuencias = 31

        ' These are the 31 third-octave band centres from 20 Hz to 20 kHz, in ascending order.
        ' Band index b in reduccion refers to these entries, so reordering them requires
        ' reordering every table block as well.
        la205.reductor.frecuencia(1) = 20
        la205.reductor.frecuencia(2) = 25
        la205.reductor.frecuencia(3) = 31.5
        ' These are the rounded nominal centres, so ratios between neighbours vary slightly: 25 /
        ' 20 = 1.25, while 31.5 / 25 = 1.26.
        la205.reductor.frecuencia(4) = 40
        la205.reductor.frecuencia(5) = 50
        la205.reductor.frecuencia(6) = 63
        la205.reductor.frecuencia(7) = 80
        ' Bands 1 to 8 cover 20 to 100 Hz. This is the range where each block of reduccion holds
        ' one value or stays within a few hundredths of it.
        la205.reductor.frecuencia(8) = 100
        la205.reductor.frecuencia(9) = 125
        la205.reductor.frecuencia(10) = 160
        la205.reductor.frecuencia(11) = 200
        ' Band 12 is 250 Hz, the same frequency that the high-pass crossover is set to above.
        la205.reductor.frecuencia(12) = 250
        la205.reductor.frecuencia(13) = 315
        la205.reductor.frecuencia(14) = 400
        la205.reductor.frecuencia(15) = 500
        la205.reductor.frecuencia(16) = 630
        la205.reductor.frecuencia(17) = 800
        ' Band 18, 1000 Hz, has 17 bands below it and 13 above it in this list.
        la205.reductor.frecuencia(18) = 1000
        la205.reductor.frecuencia(19) = 1250
        la205.reductor.frecuencia(20) = 1600
        la205.reductor.frecuencia(21) = 2000
        la205.reductor.frecuencia(22) = 2500
        la205.reductor.frecuencia(23) = 3150
        la205.reductor.frecuencia(24) = 4000
        la205.reductor.frecuencia(25) = 5000
        la205.reductor.frecuencia(26) = 6300
        la205.reductor.frecuencia(27) = 8000
        la205.reductor.frecuencia(28) = 10000
        la205.reductor.frecuencia(29) = 12500
        la205.reductor.frecuencia(30) = 16000
        ' Band 31 at 20000 Hz is the last entry. numero_de_frecuencias and every loop bound of 31
        ' below must match this final index.
        la205.reductor.frecuencia(31) = 20000

        ' The flag already holds True from the first assignment at the top of the method, so this
        ' line leaves its value unchanged.
        la205.reductor.correccion_guia_de_onda = True
        ' reduccion(1, b, a) is indexed as band b, matching frecuencia(b), and even index a from 0
        ' to 36. Each block of 31 rows holds one value of a. Only the first index 1 is filled
        ' here. The values are absolute levels. Adding the same amount to every cell changes
        ' nothing after normalization, but any cell raised above 104.29 shifts the whole table.
        la205.reductor.reduccion(1, 1, 0) = 87.17
        ' Block 0 starts at 87.17. After normalization its flat low bands all become 87.17 -
        ' 104.29 = -17.12.
        la205.reductor.reduccion(1, 2, 0) = 87.17
        la205.reductor.reduccion(1, 3, 0) = 87.17
        la205.reductor.reduccion(1, 4, 0) = 87.17
        la205.reductor.reduccion(1, 5, 0) = 87.17
        la205.reductor.reduccion(1, 6, 0) = 87.17
        la205.reductor.reduccion(1, 7, 0) = 87.17
        la205.reductor.reduccion(1, 8, 0) = 87.17
        ' In every block, bands 1 to 7 repeat a single value, and band 8 differs by at most a few
        ' hundredths. Below 125 Hz the table is therefore flat for each index.
        la205.reductor.reduccion(1, 9, 0) = 86.66
        ' Every block rises from band 9 to band 10. The rise ranges from 1.77 (block 32) to 5.67
        ' (block 2). Here it is 92.25 - 86.66 = 5.59.
        la205.reductor.reduccion(1, 10, 0) = 92.25
        la205.reductor.reduccion(1, 11, 0) = 93.3
        la205.reductor.reduccion(1, 12, 0) = 97.72
        la205.reductor.reduccion(1, 13, 0) = 100.98
        la205.reductor.reduccion(1, 14, 0) = 100.79
        la205.reductor.reduccion(1, 15, 0) = 100.22
        ' Band 16 (630 Hz) is below band 17 in blocks 0 to 28, and above it in blocks 30 to 36.
        la205.reductor.reduccion(1, 16, 0) = 97.81
        la205.reductor.reduccion(1, 17, 0) = 100.8
        la205.reductor.reduccion(1, 18, 0) = 99.63
        la205.reductor.reduccion(1, 19, 0) = 100.75
        la205.reductor.reduccion(1, 20, 0) = 98.25
        la205.reductor.reduccion(1, 21, 0) = 98.6
        la205.reductor.reduccion(1, 22, 0) = 100.39
        la205.reductor.reduccion(1, 23, 0) = 99.09
        la205.reductor.reduccion(1, 24, 0) = 100.28
        la205.reductor.reduccion(1, 25, 0) = 100.78
        la205.reductor.reduccion(1, 26, 0) = 101.1
        la205.reductor.reduccion(1, 27, 0) = 101.33
        la205.reductor.reduccion(1, 28, 0) = 100.92
        ' Bands 29 and 30 of block 0, at 103.92 and 104.29, are the two largest cells in the whole
        ' table. This block alone therefore decides maxima_reduccion.
        la205.reductor.reduccion(1, 29, 0) = 103.92
        la205.reductor.reduccion(1, 30, 0) = 104.29
        ' This band drops to 88.01 from 104.29 one band lower. After normalization it becomes
        ' 88.01 - 104.29 = -16.28.
        la205.reductor.reduccion(1, 31, 0) = 88.01


        ' Block 2 starts at 86.72, 0.45 below block 0, so its low bands normalize to -17.57
        ' instead of -17.12.
        la205.reductor.reduccion(1, 1, 2) = 86.72
        la205.reductor.reduccion(1, 2, 2) = 86.72
        la205.reductor.reduccion(1, 3, 2) = 86.72
        la205.reductor.reduccion(1, 4, 2) = 86.72
        la205.reductor.reduccion(1, 5, 2) = 86.72
        la205.reductor.reduccion(1, 6, 2) = 86.72
        la205.reductor.reduccion(1, 7, 2) = 86.72
        la205.reductor.reduccion(1, 8, 2) = 86.65
        la205.reductor.reduccion(1, 9, 2) = 86.33
        la205.reductor.reduccion(1, 10, 2) = 92
        la205.reductor.reduccion(1, 11, 2) = 92.96
        la205.reductor.reduccion(1, 12, 2) = 96.84
        la205.reductor.reduccion(1, 13, 2) = 100.78
        la205.reductor.reduccion(1, 14, 2) = 101.08
        la205.reductor.reduccion(1, 15, 2) = 100.36
        la205.reductor.reduccion(1, 16, 2) = 98.01
        la205.reductor.reduccion(1, 17, 2) = 101.27
        la205.reductor.reduccion(1, 18, 2) = 100.07
        la205.reductor.reduccion(1, 19, 2) = 100.79
        la205.reductor.reduccion(1, 20, 2) = 97.99
        la205.reductor.reduccion(1, 21, 2) = 98.31
        la205.reductor.reduccion(1, 22, 2) = 100.1
        la205.reductor.reduccion(1, 23, 2) = 98.95
        la205.reductor.reduccion(1, 24, 2) = 99.43
        la205.reductor.reduccion(1, 25, 2) = 98.77
        la205.reductor.reduccion(1, 26, 2) = 99.63
        la205.reductor.reduccion(1, 27, 2) = 98.29
        la205.reductor.reduccion(1, 28, 2) = 96.65
        la205.reductor.reduccion(1, 29, 2) = 98.62
        la205.reductor.reduccion(1, 30, 2) = 96.47
        ' This is the lowest cell of block 2, and it normalizes to 68.2 - 104.29 = -36.09.
        la205.reductor.reduccion(1, 31, 2) = 68.2


        ' Above band 20 the blocks fall off faster as the index grows. Band 30 is 104.29 in block
        ' 0, 96.47 in block 2, 87.18 in block 4 and 79.93 in block 6.
        la205.reductor.reduccion(1, 1, 4) = 86.71
        la205.reductor.reduccion(1, 2, 4) = 86.71
        la205.reductor.reduccion(1, 3, 4) = 86.71
        la205.reductor.reduccion(1, 4, 4) = 86.71
        la205.reductor.reduccion(1, 5, 4) = 86.71
        la205.reductor.reduccion(1, 6, 4) = 86.71
        la205.reductor.reduccion(1, 7, 4) = 86.71
        la205.reductor.reduccion(1, 8, 4) = 86.71
        la205.reductor.reduccion(1, 9, 4) = 86.53
        la205.reductor.reduccion(1, 10, 4) = 91.71
        la205.reductor.reduccion(1, 11, 4) = 92.71
        la205.reductor.reduccion(1, 12, 4) = 96.93
        la205.reductor.reduccion(1, 13, 4) = 100.62
        la205.reductor.reduccion(1, 14, 4) = 100.52
        la205.reductor.reduccion(1, 15, 4) = 99.78
        la205.reductor.reduccion(1, 16, 4) = 97.88
        la205.reductor.reduccion(1, 17, 4) = 100.95
        la205.reductor.reduccion(1, 18, 4) = 99.01
        la205.reductor.reduccion(1, 19, 4) = 100.43
        la205.reductor.reduccion(1, 20, 4) = 97.19
        la205.reductor.reduccion(1, 21, 4) = 97.31
        la205.reductor.reduccion(1, 22, 4) = 98.44
        la205.reductor.reduccion(1, 23, 4) = 96.56
        la205.reductor.reduccion(1, 24, 4) = 95.04
        la205.reductor.reduccion(1, 25, 4) = 90.19
        la205.reductor.reduccion(1, 26, 4) = 93.62
        la205.reductor.reduccion(1, 27, 4) = 90.42
        la205.reductor.reduccion(1, 28, 4) = 86.7
        la205.reductor.reduccion(1, 29, 4) = 88.4
        la205.reductor.reduccion(1, 30, 4) = 87.18
        la205.reductor.reduccion(1, 31, 4) = 78.92


        ' At 88.34, block 6 has the highest low-band value in the table. Its bands 1 to 7
        ' therefore normalize to -15.95, the least negative low-band cells.
        la205.reductor.reduccion(1, 1, 6) = 88.34
        la205.reductor.reduccion(1, 2, 6) = 88.34
        la205.reductor.reduccion(1, 3, 6) = 88.34
        la205.reductor.reduccion(1, 4, 6) = 88.34
        la205.reductor.reduccion(1, 5, 6) = 88.34
        la205.reductor.reduccion(1, 6, 6) = 88.34
        la205.reductor.reduccion(1, 7, 6) = 88.34
        la205.reductor.reduccion(1, 8, 6) = 88.4
        la205.reductor.reduccion(1, 9, 6) = 86.53
        la205.reductor.reduccion(1, 10, 6) = 91.72
        la205.reductor.reduccion(1, 11, 6) = 93.38
        la205.reductor.reduccion(1, 12, 6) = 96.33
        la205.reductor.reduccion(1, 13, 6) = 100.11
        la205.reductor.reduccion(1, 14, 6) = 100.36
        la205.reductor.reduccion(1, 15, 6) = 99.48
        la205.reductor.reduccion(1, 16, 6) = 96.82
        la205.reductor.reduccion(1, 17, 6) = 100.36
        la205.reductor.reduccion(1, 18, 6) = 98.41
        la205.reductor.reduccion(1, 19, 6) = 99
        la205.reductor.reduccion(1, 20, 6) = 96.03
        la205.reductor.reduccion(1, 21, 6) = 95.56
        la205.reductor.reduccion(1, 22, 6) = 96.16
        la205.reductor.reduccion(1, 23, 6) = 93.56
        la205.reductor.reduccion(1, 24, 6) = 87.96
        la205.reductor.reduccion(1, 25, 6) = 84.83
        la205.reductor.reduccion(1, 26, 6) = 91.33
        la205.reductor.reduccion(1, 27, 6) = 87.26
        la205.reductor.reduccion(1, 28, 6) = 78.09
        la205.reductor.reduccion(1, 29, 6) = 85.46
        la205.reductor.reduccion(1, 30, 6) = 79.93
        ' Band 31 (81.13) is above band 30 (79.93) in this block. The normalized curve therefore
        ' rises at the last band: -23.16 against -24.36.
        la205.reductor.reduccion(1, 31, 6) = 81.13

        la205.reductor.reduccion(1, 1, 8) = 86.26
        la205.reductor.reduccion(1, 2, 8) = 86.26
        la205.reductor.reduccion(1, 3, 8) = 86.26
        la205.reductor.reduccion(1, 4, 8) = 86.26
        la205.reductor.reduccion(1, 5, 8) = 86.26
        la205.reductor.reduccion(1, 6, 8) = 86.26
        la205.reductor.reduccion(1, 7, 8) = 86.26
        la205.reductor.reduccion(1, 8, 8) = 86.13
        la205.reductor.reduccion(1, 9, 8) = 86.11
        la205.reductor.reduccion(1, 10, 8) = 91.76
        la205.reductor.reduccion(1, 11, 8) = 91.92
        la205.reductor.reduccion(1, 12, 8) = 96.8
        la205.reductor.reduccion(1, 13, 8) = 100.09
        la205.reductor.reduccion(1, 14, 8) = 99.34
        la205.reductor.reduccion(1, 15, 8) = 99.2
        la205.reductor.reduccion(1, 16, 8) = 95.69
        la205.reductor.reduccion(1, 17, 8) = 99.03
        la205.reductor.reduccion(1, 18, 8) = 96.66
        la205.reductor.reduccion(1, 19, 8) = 97.62
        la205.reductor.reduccion(1, 20, 8) = 94.83
        la205.reductor.reduccion(1, 21, 8) = 93.85
        la205.reductor.reduccion(1, 22, 8) = 92.89
        la205.reductor.reduccion(1, 23, 8) = 88.54
        la205.reductor.reduccion(1, 24, 8) = 78.94
        la205.reductor.reduccion(1, 25, 8) = 85.16
        la205.reductor.reduccion(1, 26, 8) = 91.34
        la205.reductor.reduccion(1, 27, 8) = 84.1
        la205.reductor.reduccion(1, 28, 8) = 73.22
        la205.reductor.reduccion(1, 29, 8) = 75.24
        la205.reductor.reduccion(1, 30, 8) = 76.06
        ' This normalizes to 66.99 - 104.29 = -37.3.
        la205.reductor.reduccion(1, 31, 8) = 66.99

        la205.reductor.reduccion(1, 1, 10) = 87.23
        la205.reductor.reduccion(1, 2, 10) = 87.23
        la205.reductor.reduccion(1, 3, 10) = 87.23
        la205.reductor.reduccion(1, 4, 10) = 87.23
        la205.reductor.reduccion(1, 5, 10) = 87.23
        la205.reductor.reduccion(1, 6, 10) = 87.23
        la205.reductor.reduccion(1, 7, 10) = 87.23
        la205.reductor.reduccion(1, 8, 10) = 87.23
        ' Band 9 also equals 87.23 here, so this block stays flat up to 125 Hz.
        la205.reductor.reduccion(1, 9, 10) = 87.23
        la205.reductor.reduccion(1, 10, 10) = 91.18
        la205.reductor.reduccion(1, 11, 10) = 91.54
        la205.reductor.reduccion(1, 12, 10) = 96.03
        la205.reductor.reduccion(1, 13, 10) = 99.26
        la205.reductor.reduccion(1, 14, 10) = 98.65
        la205.reductor.reduccion(1, 15, 10) = 98.42
        la205.reductor.reduccion(1, 16, 10) = 94.91
        la205.reductor.reduccion(1, 17, 10) = 98.01
        la205.reductor.reduccion(1, 18, 10) = 95.28
        la205.reductor.reduccion(1, 19, 10) = 95.82
        la205.reductor.reduccion(1, 20, 10) = 93.88
        la205.reductor.reduccion(1, 21, 10) = 92.19
        la205.reductor.reduccion(1, 22, 10) = 89.17
        la205.reductor.reduccion(1, 23, 10) = 87.04
        la205.reductor.reduccion(1, 24, 10) = 81.2
        la205.reductor.reduccion(1, 25, 10) = 82.27
        ' Band 26 (6300 Hz) at 92.92 is 10.65 above band 25 and 18.04 above band 27. Normalization
        ' keeps this local peak at its relative height, -11.37.
        la205.reductor.reduccion(1, 26, 10) = 92.92
        la205.reductor.reduccion(1, 27, 10) = 74.88
        la205.reductor.reduccion(1, 28, 10) = 74.06
        la205.reductor.reduccion(1, 29, 10) = 70.11
        la205.reductor.reduccion(1, 30, 10) = 75.88
        la205.reductor.reduccion(1, 31, 10) = 69.69


        la205.reductor.reduccion(1, 1, 12) = 86.61
        la205.reductor.reduccion(1, 2, 12) = 86.61
        la205.reductor.reduccion(1, 3, 12) = 86.61
        la205.reductor.reduccion(1, 4, 12) = 86.61
        la205.reductor.reduccion(1, 5, 12) = 86.61
        la205.reductor.reduccion(1, 6, 12) = 86.61
        la205.reductor.reduccion(1, 7, 12) = 86.61
        la205.reductor.reduccion(1, 8, 12) = 86.6
        la205.reductor.reduccion(1, 9, 12) = 85.02
        la205.reductor.reduccion(1, 10, 12) = 90.5
        la205.reductor.reduccion(1, 11, 12) = 91.24
        la205.reductor.reduccion(1, 12, 12) = 95.33
        la205.reductor.reduccion(1, 13, 12) = 99.02
        la205.reductor.reduccion(1, 14, 12) = 97.93
        la205.reductor.reduccion(1, 15, 12) = 97.85
        la205.reductor.reduccion(1, 16, 12) = 94.41
        la205.reductor.reduccion(1, 17, 12) = 96.76
        la205.reductor.reduccion(1, 18, 12) = 94.16
        la205.reductor.reduccion(1, 19, 12) = 94.54
        la205.reductor.reduccion(1, 20, 12) = 91.43
        la205.reductor.reduccion(1, 21, 12) = 90.81
        la205.reductor.reduccion(1, 22, 12) = 87.21
        la205.reductor.reduccion(1, 23, 12) = 86.21
        la205.reductor.reduccion(1, 24, 12) = 82.9
        la205.reductor.reduccion(1, 25, 12) = 78.9
        ' Band 26 again stands above its neighbours here, at 91.06 against 78.9 and 76.32. Odd
        ' index 11 averages it with block 10: (-11.37 + -13.23) / 2 = -12.3.
        la205.reductor.reduccion(1, 26, 12) = 91.06
        la205.reductor.reduccion(1, 27, 12) = 76.32
        la205.reductor.reduccion(1, 28, 12) = 68.5
        la205.reductor.reduccion(1, 29, 12) = 70.64
        la205.reductor.reduccion(1, 30, 12) = 69.85
        la205.reductor.reduccion(1, 31, 12) = 67.84

        la205.reductor.reduccion(1, 1, 14) = 86.43
        la205.reductor.reduccion(1, 2, 14) = 86.43
        la205.reductor.reduccion(1, 3, 14) = 86.43
        la205.reductor.reduccion(1, 4, 14) = 86.43
        la205.reductor.reduccion(1, 5, 14) = 86.43
        la205.reductor.reduccion(1, 6, 14) = 86.43
        la205.reductor.reduccion(1, 7, 14) = 86.43
        la205.reductor.reduccion(1, 8, 14) = 86.32
        la205.reductor.reduccion(1, 9, 14) = 85.02
        la205.reductor.reduccion(1, 10, 14) = 90.13
        la205.reductor.reduccion(1, 11, 14) = 91.07
        la205.reductor.reduccion(1, 12, 14) = 93.23
        la205.reductor.reduccion(1, 13, 14) = 98.22
        la205.reductor.reduccion(1, 14, 14) = 96.69
        la205.reductor.reduccion(1, 15, 14) = 96.75
        la205.reductor.reduccion(1, 16, 14) = 93.94
        la205.reductor.reduccion(1, 17, 14) = 95.62
        la205.reductor.reduccion(1, 18, 14) = 93.97
        la205.reductor.reduccion(1, 19, 14) = 93.4
        la205.reductor.reduccion(1, 20, 14) = 88.73
        la205.reductor.reduccion(1, 21, 14) = 88.27
        la205.reductor.reduccion(1, 22, 14) = 85.13
        la205.reductor.reduccion(1, 23, 14) = 83.68
        la205.reductor.reduccion(1, 24, 14) = 77.82
        la205.reductor.reduccion(1, 25, 14) = 80.48
        la205.reductor.reduccion(1, 26, 14) = 86.98
        la205.reductor.reduccion(1, 27, 14) = 80.19
        ' This normalizes to 65.11 - 104.29 = -39.18.
        la205.reductor.reduccion(1, 28, 14) = 65.11
        la205.reductor.reduccion(1, 29, 14) = 66.78
        la205.reductor.reduccion(1, 30, 14) = 68.4
        la205.reductor.reduccion(1, 31, 14) = 68.3

        la205.reductor.reduccion(1, 1, 16) = 86.51
        la205.reductor.reduccion(1, 2, 16) = 86.51
        la205.reductor.reduccion(1, 3, 16) = 86.51
        la205.reductor.reduccion(1, 4, 16) = 86.51
        la205.reductor.reduccion(1, 5, 16) = 86.51
        la205.reductor.reduccion(1, 6, 16) = 86.51
        la205.reductor.reduccion(1, 7, 16) = 86.51
        la205.reductor.reduccion(1, 8, 16) = 86.48
        la205.reductor.reduccion(1, 9, 16) = 84.64
        la205.reductor.reduccion(1, 10, 16) = 88.9
        la205.reductor.reduccion(1, 11, 16) = 90.53
        la205.reductor.reduccion(1, 12, 16) = 92.48
        la205.reductor.reduccion(1, 13, 16) = 97.65
        la205.reductor.reduccion(1, 14, 16) = 95.59
        la205.reductor.reduccion(1, 15, 16) = 96.26
        la205.reductor.reduccion(1, 16, 16) = 93.7
        la205.reductor.reduccion(1, 17, 16) = 94.6
        la205.reductor.reduccion(1, 18, 16) = 92.43
        la205.reductor.reduccion(1, 19, 16) = 92.09
        la205.reductor.reduccion(1, 20, 16) = 85.35
        la205.reductor.reduccion(1, 21, 16) = 86.41
        la205.reductor.reduccion(1, 22, 16) = 83.51
        la205.reductor.reduccion(1, 23, 16) = 82.44
        la205.reductor.reduccion(1, 24, 16) = 75.7
        la205.reductor.reduccion(1, 25, 16) = 78.6
        la205.reductor.reduccion(1, 26, 16) = 85.08
        la205.reductor.reduccion(1, 27, 16) = 77.62
        la205.reductor.reduccion(1, 28, 16) = 64.82
        la205.reductor.reduccion(1, 29, 16) = 66.68
        la205.reductor.reduccion(1, 30, 16) = 68.7
        ' This normalizes to 62.9 - 104.29 = -41.39.
        la205.reductor.reduccion(1, 31, 16) = 62.9

        la205.reductor.reduccion(1, 1, 18) = 86.42
        la205.reductor.reduccion(1, 2, 18) = 86.42
        la205.reductor.reduccion(1, 3, 18) = 86.42
        la205.reductor.reduccion(1, 4, 18) = 86.42
        la205.reductor.reduccion(1, 5, 18) = 86.42
        la205.reductor.reduccion(1, 6, 18) = 86.42
        la205.reductor.reduccion(1, 7, 18) = 86.42
        la205.reductor.reduccion(1, 8, 18) = 86.23
        la205.reductor.reduccion(1, 9, 18) = 84.06
        la205.reductor.reduccion(1, 10, 18) = 88.85
        la205.reductor.reduccion(1, 11, 18) = 90.34
        la205.reductor.reduccion(1, 12, 18) = 91.24
        la205.reductor.reduccion(1, 13, 18) = 97.21
        la205.reductor.reduccion(1, 14, 18) = 94.84
        la205.reductor.reduccion(1, 15, 18) = 93.95
        la205.reductor.reduccion(1, 16, 18) = 93.17
        la205.reductor.reduccion(1, 17, 18) = 94.69
        la205.reductor.reduccion(1, 18, 18) = 90.79
        la205.reductor.reduccion(1, 19, 18) = 89.74
        la205.reductor.reduccion(1, 20, 18) = 83.86
        la205.reductor.reduccion(1, 21, 18) = 83.51
        la205.reductor.reduccion(1, 22, 18) = 81.1
        la205.reductor.reduccion(1, 23, 18) = 82.64
        la205.reductor.reduccion(1, 24, 18) = 78.66
        la205.reductor.reduccion(1, 25, 18) = 77.97
        la205.reductor.reduccion(1, 26, 18) = 81.89
        la205.reductor.reduccion(1, 27, 18) = 73.85
        la205.reductor.reduccion(1, 28, 18) = 64.95
        la205.reductor.reduccion(1, 29, 18) = 59.95
        la205.reductor.reduccion(1, 30, 18) = 64.5
        ' This is the lowest cell of block 18. It normalizes to 58.74 - 104.29 = -45.55.
        la205.reductor.reduccion(1, 31, 18) = 58.74


        la205.reductor.reduccion(1, 1, 20) = 86.42
        la205.reductor.reduccion(1, 2, 20) = 86.42
        la205.reductor.reduccion(1, 3, 20) = 86.42
        la205.reductor.reduccion(1, 4, 20) = 86.42
        la205.reductor.reduccion(1, 5, 20) = 86.42
        la205.reductor.reduccion(1, 6, 20) = 86.42
        la205.reductor.reduccion(1, 7, 20) = 86.42
        la205.reductor.reduccion(1, 8, 20) = 86.23
        la205.reductor.reduccion(1, 9, 20) = 84.09
        la205.reductor.reduccion(1, 10, 20) = 88.27
        la205.reductor.reduccion(1, 11, 20) = 90
        la205.reductor.reduccion(1, 12, 20) = 91.08
        la205.reductor.reduccion(1, 13, 20) = 96.77
        la205.reductor.reduccion(1, 14, 20) = 94.26
        la205.reductor.reduccion(1, 15, 20) = 94.93
        la205.reductor.reduccion(1, 16, 20) = 92.64
        la205.reductor.reduccion(1, 17, 20) = 94.92
        ' Bands 18 and 19 hold the same value, 88.43, so their normalized cells are also equal, at
        ' -15.86.
        la205.reductor.reduccion(1, 18, 20) = 88.43
        la205.reductor.reduccion(1, 19, 20) = 88.43
        la205.reductor.reduccion(1, 20, 20) = 84.53
        la205.reductor.reduccion(1, 21, 20) = 79.95
        la205.reductor.reduccion(1, 22, 20) = 80.52
        la205.reductor.reduccion(1, 23, 20) = 80.16
        la205.reductor.reduccion(1, 24, 20) = 74.91
        la205.reductor.reduccion(1, 25, 20) = 78
        la205.reductor.reduccion(1, 26, 20) = 78.38
        la205.reductor.reduccion(1, 27, 20) = 71.14
        la205.reductor.reduccion(1, 28, 20) = 63.05
        la205.reductor.reduccion(1, 29, 20) = 63.6
        la205.reductor.reduccion(1, 30, 20) = 62.46
        ' This normalizes to 52.09 - 104.29 = -52.2.
        la205.reductor.reduccion(1, 31, 20) = 52.09

        la205.reductor.reduccion(1, 1, 22) = 86.59
        la205.reductor.reduccion(1, 2, 22) = 86.59
        la205.reductor.reduccion(1, 3, 22) = 86.59
        la205.reductor.reduccion(1, 4, 22) = 86.59
        la205.reductor.reduccion(1, 5, 22) = 86.59
        la205.reductor.reduccion(1, 6, 22) = 86.59
        la205.reductor.reduccion(1, 7, 22) = 86.59
        la205.reductor.reduccion(1, 8, 22) = 86.56
        la205.reductor.reduccion(1, 9, 22) = 83.75
        la205.reductor.reduccion(1, 10, 22) = 87.95
        la205.reductor.reduccion(1, 11, 22) = 89.89
        la205.reductor.reduccion(1, 12, 22) = 91.02
        la205.reductor.reduccion(1, 13, 22) = 96.76
        la205.reductor.reduccion(1, 14, 22) = 93.46
        la205.reductor.reduccion(1, 15, 22) = 94.12
        la205.reductor.reduccion(1, 16, 22) = 90.93
        la205.reductor.reduccion(1, 17, 22) = 94.51
        la205.reductor.reduccion(1, 18, 22) = 89.99
        la205.reductor.reduccion(1, 19, 22) = 87.12
        la205.reductor.reduccion(1, 20, 22) = 79.68
        la205.reductor.reduccion(1, 21, 22) = 81.27
        la205.reductor.reduccion(1, 22, 22) = 80.55
        la205.reductor.reduccion(1, 23, 22) = 76.52
        la205.reductor.reduccion(1, 24, 22) = 73.26
        la205.reductor.reduccion(1, 25, 22) = 75.63
        la205.reductor.reduccion(1, 26, 22) = 79.09
        la205.reductor.reduccion(1, 27, 22) = 71.41
        la205.reductor.reduccion(1, 28, 22) = 59.96
        la205.reductor.reduccion(1, 29, 22) = 60.07
        la205.reductor.reduccion(1, 30, 22) = 57.25
        ' This is 0.01 below the same band in block 20. Odd index 21 between them gets (-52.2 +
        ' -52.21) / 2 = -52.205.
        la205.reductor.reduccion(1, 31, 22) = 52.08

        la205.reductor.reduccion(1, 1, 24) = 85.97
        la205.reductor.reduccion(1, 2, 24) = 85.97
        la205.reductor.reduccion(1, 3, 24) = 85.97
        la205.reductor.reduccion(1, 4, 24) = 85.97
        la205.reductor.reduccion(1, 5, 24) = 85.97
        la205.reductor.reduccion(1, 6, 24) = 85.97
        la205.reductor.reduccion(1, 7, 24) = 85.97
        la205.reductor.reduccion(1, 8, 24) = 86.02
        la205.reductor.reduccion(1, 9, 24) = 83.74
        la205.reductor.reduccion(1, 10, 24) = 87.55
        la205.reductor.reduccion(1, 11, 24) = 90.07
        la205.reductor.reduccion(1, 12, 24) = 90.91
        la205.reductor.reduccion(1, 13, 24) = 96.82
        la205.reductor.reduccion(1, 14, 24) = 92.87
        la205.reductor.reduccion(1, 15, 24) = 93.5
        la205.reductor.reduccion(1, 16, 24) = 89.25
        la205.reductor.reduccion(1, 17, 24) = 93.32
        la205.reductor.reduccion(1, 18, 24) = 87.16
        la205.reductor.reduccion(1, 19, 24) = 86.31
        la205.reductor.reduccion(1, 20, 24) = 78.56
        la205.reductor.reduccion(1, 21, 24) = 80.97
        la205.reductor.reduccion(1, 22, 24) = 81.02
        la205.reductor.reduccion(1, 23, 24) = 75.43
        ' Band 24 dips to 69.25 between 75.43 and 75.35, and normalizes to -35.04.
        la205.reductor.reduccion(1, 24, 24) = 69.25
        la205.reductor.reduccion(1, 25, 24) = 75.35
        la205.reductor.reduccion(1, 26, 24) = 77.87
        la205.reductor.reduccion(1, 27, 24) = 70.54
        la205.reductor.reduccion(1, 28, 24) = 64.02
        la205.reductor.reduccion(1, 29, 24) = 58.4
        la205.reductor.reduccion(1, 30, 24) = 61.17
        la205.reductor.reduccion(1, 31, 24) = 52.15

        la205.reductor.reduccion(1, 1, 26) = 87.16
        la205.reductor.reduccion(1, 2, 26) = 87.16
        la205.reductor.reduccion(1, 3, 26) = 87.16
        la205.reductor.reduccion(1, 4, 26) = 87.16
        la205.reductor.reduccion(1, 5, 26) = 87.16
        la205.reductor.reduccion(1, 6, 26) = 87.16
        la205.reductor.reduccion(1, 7, 26) = 87.16
        la205.reductor.reduccion(1, 8, 26) = 87.18
        la205.reductor.reduccion(1, 9, 26) = 83.82
        la205.reductor.reduccion(1, 10, 26) = 87.03
        la205.reductor.reduccion(1, 11, 26) = 90.17
        la205.reductor.reduccion(1, 12, 26) = 91.05
        la205.reductor.reduccion(1, 13, 26) = 96.86
        la205.reductor.reduccion(1, 14, 26) = 92.83
        la205.reductor.reduccion(1, 15, 26) = 92.27
        la205.reductor.reduccion(1, 16, 26) = 87.57
        la205.reductor.reduccion(1, 17, 26) = 91.29
        la205.reductor.reduccion(1, 18, 26) = 85.59
        la205.reductor.reduccion(1, 19, 26) = 86.1
        la205.reductor.reduccion(1, 20, 26) = 79.64
        la205.reductor.reduccion(1, 21, 26) = 83.64
        la205.reductor.reduccion(1, 22, 26) = 79.43
        la205.reductor.reduccion(1, 23, 26) = 78.53
        la205.reductor.reduccion(1, 24, 26) = 75.34
        la205.reductor.reduccion(1, 25, 26) = 74.22
        ' Band 26 here (71.53) is below band 25 (74.22). In blocks 10 and 12, by contrast, band 26
        ' is above both of its neighbours.
        la205.reductor.reduccion(1, 26, 26) = 71.53
        la205.reductor.reduccion(1, 27, 26) = 64.58
        la205.reductor.reduccion(1, 28, 26) = 57.93
        la205.reductor.reduccion(1, 29, 26) = 56.35
        la205.reductor.reduccion(1, 30, 26) = 58.87
        la205.reductor.reduccion(1, 31, 26) = 49.96

        la205.reductor.reduccion(1, 1, 28) = 86.87
        la205.reductor.reduccion(1, 2, 28) = 86.87
        la205.reductor.reduccion(1, 3, 28) = 86.87
        la205.reductor.reduccion(1, 4, 28) = 86.87
        la205.reductor.reduccion(1, 5, 28) = 86.87
        la205.reductor.reduccion(1, 6, 28) = 86.87
        la205.reductor.reduccion(1, 7, 28) = 86.87
        la205.reductor.reduccion(1, 8, 28) = 86.95
        la205.reductor.reduccion(1, 9, 28) = 84.4
        la205.reductor.reduccion(1, 10, 28) = 87.66
        la205.reductor.reduccion(1, 11, 28) = 90.62
        la205.reductor.reduccion(1, 12, 28) = 91.9
        la205.reductor.reduccion(1, 13, 28) = 97.04
        la205.reductor.reduccion(1, 14, 28) = 93.22
        la205.reductor.reduccion(1, 15, 28) = 90.99
        la205.reductor.reduccion(1, 16, 28) = 87.91
        la205.reductor.reduccion(1, 17, 28) = 88.65
        la205.reductor.reduccion(1, 18, 28) = 86.37
        la205.reductor.reduccion(1, 19, 28) = 85.1
        la205.reductor.reduccion(1, 20, 28) = 79.58
        la205.reductor.reduccion(1, 21, 28) = 82.48
        la205.reductor.reduccion(1, 22, 28) = 78.69
        la205.reductor.reduccion(1, 23, 28) = 72.51
        la205.reductor.reduccion(1, 24, 28) = 74.08
        la205.reductor.reduccion(1, 25, 28) = 69
        la205.reductor.reduccion(1, 26, 28) = 73.93
        la205.reductor.reduccion(1, 27, 28) = 67.46
        la205.reductor.reduccion(1, 28, 28) = 58.65
        la205.reductor.reduccion(1, 29, 28) = 59.27
        la205.reductor.reduccion(1, 30, 28) = 53.1
        ' This normalizes to 49.85 - 104.29 = -54.44.
        la205.reductor.reduccion(1, 31, 28) = 49.85

        la205.reductor.reduccion(1, 1, 30) = 87.08
        la205.reductor.reduccion(1, 2, 30) = 87.08
        la205.reductor.reduccion(1, 3, 30) = 87.08
        la205.reductor.reduccion(1, 4, 30) = 87.08
        la205.reductor.reduccion(1, 5, 30) = 87.08
        la205.reductor.reduccion(1, 6, 30) = 87.08
        la205.reductor.reduccion(1, 7, 30) = 87.08
        la205.reductor.reduccion(1, 8, 30) = 86.98
        la205.reductor.reduccion(1, 9, 30) = 85.12
        la205.reductor.reduccion(1, 10, 30) = 87.74
        la205.reductor.reduccion(1, 11, 30) = 90.22
        la205.reductor.reduccion(1, 12, 30) = 93.09
        la205.reductor.reduccion(1, 13, 30) = 96.86
        la205.reductor.reduccion(1, 14, 30) = 93.57
        la205.reductor.reduccion(1, 15, 30) = 92.31
        la205.reductor.reduccion(1, 16, 30) = 89.81
        la205.reductor.reduccion(1, 17, 30) = 87.71
        la205.reductor.reduccion(1, 18, 30) = 86.56
        la205.reductor.reduccion(1, 19, 30) = 81.92
        la205.reductor.reduccion(1, 20, 30) = 74.06
        la205.reductor.reduccion(1, 21, 30) = 80.1
        la205.reductor.reduccion(1, 22, 30) = 79.16
        la205.reductor.reduccion(1, 23, 30) = 67.43
        la205.reductor.reduccion(1, 24, 30) = 65.89
        la205.reductor.reduccion(1, 25, 30) = 65.69
        la205.reductor.reduccion(1, 26, 30) = 63.92
        la205.reductor.reduccion(1, 27, 30) = 65.78
        la205.reductor.reduccion(1, 28, 30) = 53.83
        la205.reductor.reduccion(1, 29, 30) = 58.32
        la205.reductor.reduccion(1, 30, 30) = 53.01
        ' This normalizes to 47.28 - 104.29 = -57.01.
        la205.reductor.reduccion(1, 31, 30) = 47.28

        la205.reductor.reduccion(1, 1, 32) = 87.51
        la205.reductor.reduccion(1, 2, 32) = 87.51
        la205.reductor.reduccion(1, 3, 32) = 87.51
        la205.reductor.reduccion(1, 4, 32) = 87.51
        la205.reductor.reduccion(1, 5, 32) = 87.51
        la205.reductor.reduccion(1, 6, 32) = 87.51
        la205.reductor.reduccion(1, 7, 32) = 87.51
        la205.reductor.reduccion(1, 8, 32) = 87.44
        la205.reductor.reduccion(1, 9, 32) = 85.28
        la205.reductor.reduccion(1, 10, 32) = 87.05
        la205.reductor.reduccion(1, 11, 32) = 90.84
        la205.reductor.reduccion(1, 12, 32) = 93.99
        la205.reductor.reduccion(1, 13, 32) = 96.72
        la205.reductor.reduccion(1, 14, 32) = 93.83
        la205.reductor.reduccion(1, 15, 32) = 91.92
        la205.reductor.reduccion(1, 16, 32) = 91.08
        la205.reductor.reduccion(1, 17, 32) = 90.3
        la205.reductor.reduccion(1, 18, 32) = 87.99
        la205.reductor.reduccion(1, 19, 32) = 79.59
        la205.reductor.reduccion(1, 20, 32) = 78.08
        la205.reductor.reduccion(1, 21, 32) = 77.21
        la205.reductor.reduccion(1, 22, 32) = 79.86
        la205.reductor.reduccion(1, 23, 32) = 74.16
        la205.reductor.reduccion(1, 24, 32) = 70.48
        la205.reductor.reduccion(1, 25, 32) = 65.51
        la205.reductor.reduccion(1, 26, 32) = 70.29
        la205.reductor.reduccion(1, 27, 32) = 66.73
        la205.reductor.reduccion(1, 28, 32) = 59.4
        la205.reductor.reduccion(1, 29, 32) = 56.35
        la205.reductor.reduccion(1, 30, 32) = 51.52
        ' Becomes the most negative cell after normalization: 45.42 - 104.29 = -58.87.
        la205.reductor.reduccion(1, 31, 32) = 45.42

        la205.reductor.reduccion(1, 1, 34) = 86.08
        la205.reductor.reduccion(1, 2, 34) = 86.08
        la205.reductor.reduccion(1, 3, 34) = 86.08
        la205.reductor.reduccion(1, 4, 34) = 86.08
        la205.reductor.reduccion(1, 5, 34) = 86.08
        la205.reductor.reduccion(1, 6, 34) = 86.08
        la205.reductor.reduccion(1, 7, 34) = 86.08
        la205.reductor.reduccion(1, 8, 34) = 86.05
        la205.reductor.reduccion(1, 9, 34) = 84.33
        la205.reductor.reduccion(1, 10, 34) = 89.91
        la205.reductor.reduccion(1, 11, 34) = 91.55
        la205.reductor.reduccion(1, 12, 34) = 94.55
        la205.reductor.reduccion(1, 13, 34) = 96.85
        la205.reductor.reduccion(1, 14, 34) = 93.87
        la205.reductor.reduccion(1, 15, 34) = 91.8
        la205.reductor.reduccion(1, 16, 34) = 91.99
        la205.reductor.reduccion(1, 17, 34) = 91.16
        la205.reductor.reduccion(1, 18, 34) = 88.65
        la205.reductor.reduccion(1, 19, 34) = 81.9
        la205.reductor.reduccion(1, 20, 34) = 81.65
        la205.reductor.reduccion(1, 21, 34) = 80.08
        la205.reductor.reduccion(1, 22, 34) = 76.48
        la205.reductor.reduccion(1, 23, 34) = 70.74
        la205.reductor.reduccion(1, 24, 34) = 70.16
        ' Band 25 (74.86) sits above both band 24 (70.16) and band 26 (69.4) in this block.
        la205.reductor.reduccion(1, 25, 34) = 74.86
        la205.reductor.reduccion(1, 26, 34) = 69.4
        la205.reductor.reduccion(1, 27, 34) = 61.69
        la205.reductor.reduccion(1, 28, 34) = 59.99
        la205.reductor.reduccion(1, 29, 34) = 54.94
        la205.reductor.reduccion(1, 30, 34) = 53.69
        la205.reductor.reduccion(1, 31, 34) = 46.68

        ' Block 36 is the last measured index and the mirror axis. The final loop writes it onto
        ' itself, so its values appear once, while every other index appears twice, at a and at 72
        ' - a. Odd index 35 is averaged from block 34 and this block.
        la205.reductor.reduccion(1, 1, 36) = 86.44
        la205.reductor.reduccion(1, 2, 36) = 86.44
        la205.reductor.reduccion(1, 3, 36) = 86.44
        la205.reductor.reduccion(1, 4, 36) = 86.44
        la205.reductor.reduccion(1, 5, 36) = 86.44
        la205.reductor.reduccion(1, 6, 36) = 86.44
        la205.reductor.reduccion(1, 7, 36) = 86.44
        la205.reductor.reduccion(1, 8, 36) = 86.45
        la205.reductor.reduccion(1, 9, 36) = 84.88
        la205.reductor.reduccion(1, 10, 36) = 87.51
        la205.reductor.reduccion(1, 11, 36) = 90.55
        la205.reductor.reduccion(1, 12, 36) = 93.65
        la205.reductor.reduccion(1, 13, 36) = 96.36
        la205.reductor.reduccion(1, 14, 36) = 95.01
        la205.reductor.reduccion(1, 15, 36) = 90.67
        la205.reductor.reduccion(1, 16, 36) = 92
        la205.reductor.reduccion(1, 17, 36) = 91.24
        la205.reductor.reduccion(1, 18, 36) = 89.1
        la205.reductor.reduccion(1, 19, 36) = 83
        la205.reductor.reduccion(1, 20, 36) = 81.82
        la205.reductor.reduccion(1, 21, 36) = 79.78
        la205.reductor.reduccion(1, 22, 36) = 73.56
        la205.reductor.reduccion(1, 23, 36) = 74.77
        la205.reductor.reduccion(1, 24, 36) = 71.31
        la205.reductor.reduccion(1, 25, 36) = 76.04
        la205.reductor.reduccion(1, 26, 36) = 67.66
        la205.reductor.reduccion(1, 27, 36) = 64.07
        la205.reductor.reduccion(1, 28, 36) = 58.45
        la205.reductor.reduccion(1, 29, 36) = 53.83
        la205.reductor.reduccion(1, 30, 36) = 55.67
        la205.reductor.reduccion(1, 31, 36) = 51.23

        'Normalizacion
        Dim maxima_reduccion As Single
        ' a is the index in the third position of reduccion, and b is the band index.
        Dim a, b As Integer
        ' Starts well below every measured value (the lowest is 45.42), so the first cell scanned
        ' always replaces it.
        maxima_reduccion = -1000
        ' Only even indices 0 to 36 are scanned, because they are the only measured cells at this
        ' point. The bounds 31 and 36 are fixed here and in the loops below, so they must be
        ' changed together with numero_de_frecuencias and with the last measured index.
        For b = 1 To 31
            ' Step 2 reads indices 0, 2, ... 36, which is 19 values per band and 589 cells in all.
            ' Odd indices are skipped, so nothing they hold affects the maximum.
            For a = 0 To 36 Step 2
                ' When two cells share the maximum, the strict comparison keeps the first one
                ' found. The stored value is the same either way, so ties do not change the
                ' result.
                If la205.reductor.reduccion(1, b, a) > maxima_reduccion Then maxima_reduccion = la205.reductor.reduccion(1, b, a)
            Next a
        Next b

        ' Subtracts the maximum so that the loudest cell becomes 0 and every other cell is zero or
        ' negative. With this data the maximum is 104.29 (band 30, index 0), so 87.17 becomes
        ' -17.12 and 51.23 becomes -53.06. Only even indices are shifted, so this loop must run
        ' before the odd ones are filled.
        For b = 1 To 31
            ' The bounds and step are the same as in the scan, so exactly the cells that produced
            ' the maximum are the ones shifted.
            For a = 0 To 36 Step 2
                ' maxima_reduccion is only read here, so every cell shifts by the same amount.
                ' After this loop the largest even cell is exactly 0.
                la205.reductor.reduccion(1, b, a) = la205.reductor.reduccion(1, b, a) - maxima_reduccion
            Next a
        Next b

        '****PARA LOS PAR COMPLETO EL PROMEDIO DEL ANGULO ANTERIOR Y POSTERIOR
        'le saco el promedio luego del ajuste
        For b = 1 To 31
            ' Each odd index gets the mean of its two even neighbours, a-1 and a+1. Both of those
            ' are already normalized, so the result is on the same relative scale. If this ran
            ' before the loop at 814, the odd cells would keep absolute levels while the even ones
            ' became relative.
            For a = 1 To 35 Step 2
                ' Worked example for band 1, index 1: (87.17 - 104.29 + 86.72 - 104.29) / 2 =
                ' (-17.12 + -17.57) / 2 = -17.345.
                la205.reductor.reduccion(1, b, a) = (la205.reductor.reduccion(1, b, (a + 1)) + la205.reductor.reduccion(1, b, (a - 1))) / 2
            Next a
        Next b
        ' This copy includes the odd indices, so it must run after the averaging loop. Run
        ' earlier, it would mirror odd cells that have not been filled yet.
        For b = 1 To 31
            ' a covers every index from 0 to 36, odd and even. The 37 source cells per band
            ' therefore produce 36 new cells at 37 to 72, plus the self-copy at 36.
            For a = 0 To 36
                ' Mirrors the table about index 36: a=0 goes to 72, a=2 to 70 and a=35 to 37, and
                ' a=36 writes onto itself. Any earlier content at 37 to 72 is overwritten. The
                ' third dimension of reduccion must therefore reach at least 72.
                la205.reductor.reduccion(1, b, 72 - a) = la205.reductor.reduccion(1, b, a)
            Next a
        Next b


    End Sub

#End Region

End Class
