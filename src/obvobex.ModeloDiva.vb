Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the diva profile in place: name, level, two filters, an outline of seven points and
    ''' five lines, and a band-by-slot table. The table ends normalised to a peak of zero, with odd
    ''' slots interpolated and slots 37 to 72 mirrored from slots 0 to 36. Each call rewrites every
    ''' measured slot before deriving the rest, so repeated calls give the same result.
    ''' </summary>
    Sub zzz_configuracion_diva()

        'Esta subrutina de seguridad parece que se ha eliminado del programa principal
        '30/10/2013
        'Es prácticamente una rutina de la famailia de "zzz_error_..."
        'Se deja como una referencia de reductores reales con los que se ha trabajado

        With diva
            ' The name is stored as a plain string, and no later step in this routine reads it
            ' back.
            .nombre = "DiVA 4.6"
            ' The attenuation table below never reads this value; it is normalised to its own peak
            ' instead.
            .max_spl = 126
            ' The type is set before the filters are initialised, and nothing further down in this
            ' routine reads it.
            .tipo = 1
            ' The high-pass corner, 100 Hz, is band 8 of the table below, and the low-pass corner,
            ' 20000 Hz, is its last band, 31.
            .hpf.inicializar(100, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
            ' The high-pass above and this low-pass differ in alignment, slope and last argument.
            ' The high-pass is a Butterworth at 24 dB per octave, and this one is a Linkwitz-Riley
            ' at only 6 dB per octave, so changing one call leaves the other as it is.
            .lpf.inicializar(20000, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_6dB_OCT, Cross_over.SUBBAJO)

            ' These counts match the highest indices filled below, vertices 1 to 7 and pairs 1 to
            ' 5, so adding a point or line means changing them together.
            .imagen.numero_de_puntos = 7
            .imagen.numero_de_lineas = 5

            ' The front edge spans Y from -0.41 to 0.41, half of 0.82 each way. The back sits at X
            ' = -0.33 and the inner line at X = -0.05, all in the drawing's own units.
            Dim altura As Single = 0.82
            Dim profundidad As Single = 0.33
            Dim superior As Single = 0.05


            ' Acceso a los puntos
            .imagen.vertice(1).X = 0
            ' Vertex 1 is the origin, the midpoint of the front edge, and none of the five pairs
            ' uses it.
            .imagen.vertice(1).Y = 0

            ' Vertex 2 is (0, 0.41), the positive-Y end of the front edge. Pairs 1 and 4 meet
            ' here.
            .imagen.vertice(2).X = 0
            .imagen.vertice(2).Y = altura / 2

            ' Vertex 3 is (0, -0.41), the other end of the front edge. Pairs 1 and 2 meet here.
            .imagen.vertice(3).X = 0
            .imagen.vertice(3).Y = -altura / 2

            ' Depth runs toward negative X, so the body lies behind the front edge at X = 0.
            .imagen.vertice(4).X = -profundidad
            ' Vertex 4 is (-0.33, -0.41), the corner where the bottom edge meets the back edge.
            .imagen.vertice(4).Y = -altura / 2

            ' Vertex 5 is (-0.33, 0.41), which closes the rectangle opposite vertex 3.
            .imagen.vertice(5).X = -profundidad
            .imagen.vertice(5).Y = altura / 2

            ' Vertices 6 and 7 share X = -0.05 and span the full height, so the inner line runs
            ' parallel to the front edge, 0.05 behind it. Its ends touch the top and bottom edges
            ' of the outline.
            .imagen.vertice(6).X = -superior
            .imagen.vertice(6).Y = -altura / 2

            .imagen.vertice(7).X = -superior
            .imagen.vertice(7).Y = altura / 2

            ' Pairs 1 to 4 close the outline from 2 to 3 to 4 to 5 and back to 2, while pair 5 is
            ' the separate inner line. The pairs hold vertex numbers, so renumbering a vertex
            ' means updating them here.
            .imagen.par_de_puntos(1).numero_1 = 2
            ' Pair 1 is the front edge at X = 0, running 0.82 long from (0, 0.41) to (0, -0.41).
            .imagen.par_de_puntos(1).numero_2 = 3
            .imagen.par_de_puntos(2).numero_1 = 3
            ' Pair 2 is the edge at Y = -0.41, running 0.33 long from the front at X = 0 back to X
            ' = -0.33.
            .imagen.par_de_puntos(2).numero_2 = 4
            .imagen.par_de_puntos(3).numero_1 = 4
            ' Pair 3 is the back edge at X = -0.33, the same 0.82 length as the front edge.
            .imagen.par_de_puntos(3).numero_2 = 5
            .imagen.par_de_puntos(4).numero_1 = 5
            ' Pair 4 runs along Y = 0.41 back to vertex 2, which closes the outline into a 0.33 by
            ' 0.82 rectangle.
            .imagen.par_de_puntos(4).numero_2 = 2
            ' Pair 5 joins (-0.05, -0.41) to (-0.05, 0.41) and shares no vertex with pairs 1 to 4.
            .imagen.par_de_puntos(5).numero_1 = 6
            .imagen.par_de_puntos(5).numero_2 = 7

            ' Called once all seven vertices and five pairs hold their final values.
            .imagen.actualizar_puntos()

            ' The loops below hard-code 1 To 31 and never read this count, so the two must change
            ' together.
            .reductor.numero_de_frecuencias = 31

            ' This one-based band index is used by every loop below. Band 17 is 800 Hz, 18 is 1000
            ' Hz, 19 is 1250 Hz, 20 is 1600 Hz and 31 is 20000 Hz.
            .reductor.frecuencia(1) = 20
            ' Consecutive bands grow by about 1.26 times, the third-octave step, so ten bands make
            ' a factor of ten. Band 8 is 100 Hz, band 18 is 1000 Hz and band 28 is 10000 Hz.
            .reductor.frecuencia(2) = 25
            .reductor.frecuencia(3) = 31.5
            .reductor.frecuencia(4) = 40
            .reductor.frecuencia(5) = 50
            .reductor.frecuencia(6) = 63
            .reductor.frecuencia(7) = 80
            .reductor.frecuencia(8) = 100
            .reductor.frecuencia(9) = 125
            .reductor.frecuencia(10) = 160
            .reductor.frecuencia(11) = 200
            .reductor.frecuencia(12) = 250
            .reductor.frecuencia(13) = 315
            .reductor.frecuencia(14) = 400
            .reductor.frecuencia(15) = 500
            .reductor.frecuencia(16) = 630
            .reductor.frecuencia(17) = 800
            .reductor.frecuencia(18) = 1000
            .reductor.frecuencia(19) = 1250
            .reductor.frecuencia(20) = 1600
            .reductor.frecuencia(21) = 2000
            .reductor.frecuencia(22) = 2500
            .reductor.frecuencia(23) = 3150
            .reductor.frecuencia(24) = 4000
            .reductor.frecuencia(25) = 5000
            .reductor.frecuencia(26) = 6300
            .reductor.frecuencia(27) = 8000
            .reductor.frecuencia(28) = 10000
            .reductor.frecuencia(29) = 12500
            .reductor.frecuencia(30) = 16000
            .reductor.frecuencia(31) = 20000


            ' DATOS TOMADOS CADA GRADO ... 
            'Medidos: 0, 1, 2, ... , 36
            'Frecuencias:mediciones cada tercio de octava

            ' VERTICAL
            .reductor.reduccion(1, 1, 0) = 86.5
            ' Slot 0 is the reference row for the later floor. Each of bands 18 to 20 is kept
            ' within 12 of its own slot 0 value over slots 0 to 8.
            .reductor.reduccion(1, 2, 0) = 86.5
            .reductor.reduccion(1, 3, 0) = 86.5
            .reductor.reduccion(1, 4, 0) = 86.5
            .reductor.reduccion(1, 5, 0) = 90.6
            .reductor.reduccion(1, 6, 0) = 92.09
            .reductor.reduccion(1, 7, 0) = 92
            .reductor.reduccion(1, 8, 0) = 85.81
            .reductor.reduccion(1, 9, 0) = 85.34
            .reductor.reduccion(1, 10, 0) = 93.09
            .reductor.reduccion(1, 11, 0) = 91.88
            .reductor.reduccion(1, 12, 0) = 88
            ' As the table peak, this entry becomes exactly 0 after the shift. The mirror copies
            ' that zero to slot 72, so those are the only two zeros in the final table.
            .reductor.reduccion(1, 13, 0) = 95.91
            .reductor.reduccion(1, 14, 0) = 86.25
            .reductor.reduccion(1, 15, 0) = 91.99
            .reductor.reduccion(1, 16, 0) = 88.88
            .reductor.reduccion(1, 17, 0) = 89.17
            ' The slot 0 values of bands 18 to 20 set the floors applied later. 82.11 normalises
            ' to -13.80, giving a floor of -25.80. Both 89.82 entries normalise to -6.09, giving a
            ' floor of -18.09.
            .reductor.reduccion(1, 18, 0) = 82.11
            .reductor.reduccion(1, 19, 0) = 89.82
            .reductor.reduccion(1, 20, 0) = 89.82
            .reductor.reduccion(1, 21, 0) = 91.49
            .reductor.reduccion(1, 22, 0) = 90.75
            .reductor.reduccion(1, 23, 0) = 89.87
            .reductor.reduccion(1, 24, 0) = 86.51
            .reductor.reduccion(1, 25, 0) = 87.64
            .reductor.reduccion(1, 26, 0) = 89.41
            .reductor.reduccion(1, 27, 0) = 90.73
            .reductor.reduccion(1, 28, 0) = 89.33
            .reductor.reduccion(1, 29, 0) = 86.74
            .reductor.reduccion(1, 30, 0) = 92.49
            .reductor.reduccion(1, 31, 0) = 83.83

            ' Only even third indices from 0 to 36 are entered by hand. The odd ones are filled
            ' later by averaging, and slots 37 to 72 by mirroring. The first index is 1 in every
            ' access in this routine. Within each slot block, bands 1 to 4 (20 to 40 Hz) share one
            ' level.
            .reductor.reduccion(1, 1, 2) = 86.71
            .reductor.reduccion(1, 2, 2) = 86.71
            .reductor.reduccion(1, 3, 2) = 86.71
            .reductor.reduccion(1, 4, 2) = 86.71
            .reductor.reduccion(1, 5, 2) = 90.37
            .reductor.reduccion(1, 6, 2) = 92.73
            .reductor.reduccion(1, 7, 2) = 92.16
            .reductor.reduccion(1, 8, 2) = 85.94
            .reductor.reduccion(1, 9, 2) = 85.46
            .reductor.reduccion(1, 10, 2) = 92.95
            .reductor.reduccion(1, 11, 2) = 91.82
            .reductor.reduccion(1, 12, 2) = 88.15
            ' At 95.70 this is the entry closest to the peak and becomes -0.21. Slot 1 of band 13
            ' is then (0 + -0.21) / 2, about -0.11, and the mirror copies it to slot 71.
            .reductor.reduccion(1, 13, 2) = 95.7
            .reductor.reduccion(1, 14, 2) = 87.02
            .reductor.reduccion(1, 15, 2) = 91.96
            .reductor.reduccion(1, 16, 2) = 88.23
            .reductor.reduccion(1, 17, 2) = 88.07
            .reductor.reduccion(1, 18, 2) = 79.2
            .reductor.reduccion(1, 19, 2) = 86.89
            .reductor.reduccion(1, 20, 2) = 86.07
            .reductor.reduccion(1, 21, 2) = 86.64
            .reductor.reduccion(1, 22, 2) = 81.41
            .reductor.reduccion(1, 23, 2) = 83.81
            .reductor.reduccion(1, 24, 2) = 83.33
            .reductor.reduccion(1, 25, 2) = 84.08
            .reductor.reduccion(1, 26, 2) = 82.75
            .reductor.reduccion(1, 27, 2) = 89.47
            .reductor.reduccion(1, 28, 2) = 84.68
            .reductor.reduccion(1, 29, 2) = 80.24
            .reductor.reduccion(1, 30, 2) = 95.05
            .reductor.reduccion(1, 31, 2) = 80.86

            ' Slot 4 lies inside the floor range of bands 18 to 20. Band 20 here, 79.9, normalises
            ' to -16.01, which is above its -18.09 floor, so it is left alone. The mirror later
            ' copies this whole block to slot 68.
            .reductor.reduccion(1, 1, 4) = 87.04
            .reductor.reduccion(1, 2, 4) = 87.04
            .reductor.reduccion(1, 3, 4) = 87.04
            .reductor.reduccion(1, 4, 4) = 87.04
            .reductor.reduccion(1, 5, 4) = 90.43
            .reductor.reduccion(1, 6, 4) = 92.49
            .reductor.reduccion(1, 7, 4) = 92.62
            .reductor.reduccion(1, 8, 4) = 86.45
            .reductor.reduccion(1, 9, 4) = 85.3
            .reductor.reduccion(1, 10, 4) = 92.64
            .reductor.reduccion(1, 11, 4) = 91.02
            .reductor.reduccion(1, 12, 4) = 88.5
            .reductor.reduccion(1, 13, 4) = 94.75
            .reductor.reduccion(1, 14, 4) = 85.77
            .reductor.reduccion(1, 15, 4) = 91.04
            .reductor.reduccion(1, 16, 4) = 86.15
            .reductor.reduccion(1, 17, 4) = 83.05
            .reductor.reduccion(1, 18, 4) = 81.11
            ' Slot 3 is averaged before the floor runs, so it uses this unfloored value. Band 19
            ' slot 3 is (-9.02 + -26.62) / 2 = -17.82, which is already above the -18.09 floor and
            ' stays as computed.
            .reductor.reduccion(1, 19, 4) = 69.29
            .reductor.reduccion(1, 20, 4) = 79.9
            .reductor.reduccion(1, 21, 4) = 81.83
            .reductor.reduccion(1, 22, 4) = 81.7
            .reductor.reduccion(1, 23, 4) = 67.65
            .reductor.reduccion(1, 24, 4) = 74.49
            .reductor.reduccion(1, 25, 4) = 79
            .reductor.reduccion(1, 26, 4) = 72.36
            .reductor.reduccion(1, 27, 4) = 84.69
            .reductor.reduccion(1, 28, 4) = 87.82
            .reductor.reduccion(1, 29, 4) = 85.08
            .reductor.reduccion(1, 30, 4) = 91.9
            .reductor.reduccion(1, 31, 4) = 75.68

            ' Slot 6 serves two roles. The floor loop reaches it for bands 18 to 20. It is also
            ' the ceiling that the cap loop copies from for bands 20 to 31 over slots 8 to 20, so
            ' these values bound twelve bands across thirteen slots.
            .reductor.reduccion(1, 1, 6) = 86.69
            .reductor.reduccion(1, 2, 6) = 86.69
            .reductor.reduccion(1, 3, 6) = 86.69
            .reductor.reduccion(1, 4, 6) = 86.69
            .reductor.reduccion(1, 5, 6) = 90.47
            .reductor.reduccion(1, 6, 6) = 91.45
            .reductor.reduccion(1, 7, 6) = 92.02
            .reductor.reduccion(1, 8, 6) = 85.85
            .reductor.reduccion(1, 9, 6) = 85.54
            .reductor.reduccion(1, 10, 6) = 92.69
            .reductor.reduccion(1, 11, 6) = 90.53
            .reductor.reduccion(1, 12, 6) = 88.32
            .reductor.reduccion(1, 13, 6) = 93.41
            .reductor.reduccion(1, 14, 6) = 84.47
            .reductor.reduccion(1, 15, 6) = 89.69
            .reductor.reduccion(1, 16, 6) = 81.55
            .reductor.reduccion(1, 17, 6) = 69.6
            .reductor.reduccion(1, 18, 6) = 81.46
            .reductor.reduccion(1, 19, 6) = 78.87
            ' Band 20 at 75.78 normalises to -20.13 and is the one slot 6 value the floor raises,
            ' to -18.09. Slot 5 is averaged first, (-16.01 + -20.13) / 2 = -18.07, which sits just
            ' above the floor and survives.
            .reductor.reduccion(1, 20, 6) = 75.78
            .reductor.reduccion(1, 21, 6) = 76.27
            .reductor.reduccion(1, 22, 6) = 77.69
            .reductor.reduccion(1, 23, 6) = 77
            .reductor.reduccion(1, 24, 6) = 75.2
            .reductor.reduccion(1, 25, 6) = 76.66
            .reductor.reduccion(1, 26, 6) = 81.12
            .reductor.reduccion(1, 27, 6) = 86.95
            .reductor.reduccion(1, 28, 6) = 82.75
            .reductor.reduccion(1, 29, 6) = 81.77
            .reductor.reduccion(1, 30, 6) = 79.14
            .reductor.reduccion(1, 31, 6) = 70.19

            ' Slot 8 is the only slot that both the floor (bands 18 to 20) and the cap (bands 20
            ' to 31) reach. Band 25 here, 80.46, normalises to -15.45 and is capped to its slot 6
            ' value of -19.25.
            .reductor.reduccion(1, 1, 8) = 86.27
            .reductor.reduccion(1, 2, 8) = 86.27
            .reductor.reduccion(1, 3, 8) = 86.27
            .reductor.reduccion(1, 4, 8) = 86.27
            .reductor.reduccion(1, 5, 8) = 90.03
            .reductor.reduccion(1, 6, 8) = 91.22
            .reductor.reduccion(1, 7, 8) = 91.81
            .reductor.reduccion(1, 8, 8) = 85.98
            .reductor.reduccion(1, 9, 8) = 85.22
            .reductor.reduccion(1, 10, 8) = 92.04
            .reductor.reduccion(1, 11, 8) = 90.03
            .reductor.reduccion(1, 12, 8) = 87.61
            .reductor.reduccion(1, 13, 8) = 91.84
            .reductor.reduccion(1, 14, 8) = 82.55
            .reductor.reduccion(1, 15, 8) = 87.23
            .reductor.reduccion(1, 16, 8) = 74.35
            .reductor.reduccion(1, 17, 8) = 77.14
            .reductor.reduccion(1, 18, 8) = 80.5
            .reductor.reduccion(1, 19, 8) = 79.78
            ' Band 20 at 78.74 normalises to -17.17. That clears the floor, but the cap lowers it
            ' to the floored slot 6 value of -18.09. Slot 7 is averaged from -20.13 and -17.17
            ' into -18.65 and then raised by the floor to -18.09, while the cap, starting at slot
            ' 8, never touches it.
            .reductor.reduccion(1, 20, 8) = 78.74
            .reductor.reduccion(1, 21, 8) = 78.29
            .reductor.reduccion(1, 22, 8) = 83.36
            .reductor.reduccion(1, 23, 8) = 68.92
            .reductor.reduccion(1, 24, 8) = 79.96
            .reductor.reduccion(1, 25, 8) = 80.46
            .reductor.reduccion(1, 26, 8) = 83.4
            .reductor.reduccion(1, 27, 8) = 72.84
            .reductor.reduccion(1, 28, 8) = 72.01
            .reductor.reduccion(1, 29, 8) = 79.34
            .reductor.reduccion(1, 30, 8) = 76.71
            .reductor.reduccion(1, 31, 8) = 80.43

            ' Slot 10 is inside the cap range. Mirroring then places it at slot 62, so any capped
            ' value here reappears there unchanged.
            .reductor.reduccion(1, 1, 10) = 86.55
            .reductor.reduccion(1, 2, 10) = 86.55
            .reductor.reduccion(1, 3, 10) = 86.55
            .reductor.reduccion(1, 4, 10) = 86.55
            .reductor.reduccion(1, 5, 10) = 90.39
            .reductor.reduccion(1, 6, 10) = 92.43
            .reductor.reduccion(1, 7, 10) = 92.16
            .reductor.reduccion(1, 8, 10) = 85.62
            .reductor.reduccion(1, 9, 10) = 85.31
            .reductor.reduccion(1, 10, 10) = 91.22
            .reductor.reduccion(1, 11, 10) = 88.11
            .reductor.reduccion(1, 12, 10) = 87.25
            .reductor.reduccion(1, 13, 10) = 90.12
            .reductor.reduccion(1, 14, 10) = 81.24
            .reductor.reduccion(1, 15, 10) = 85.41
            .reductor.reduccion(1, 16, 10) = 69.71
            .reductor.reduccion(1, 17, 10) = 79.49
            .reductor.reduccion(1, 18, 10) = 79.42
            .reductor.reduccion(1, 19, 10) = 76.88
            .reductor.reduccion(1, 20, 10) = 74.5
            .reductor.reduccion(1, 21, 10) = 81.63
            .reductor.reduccion(1, 22, 10) = 84.3
            .reductor.reduccion(1, 23, 10) = 75.23
            .reductor.reduccion(1, 24, 10) = 82
            ' Band 25 at 92.65 normalises to -3.26, high for this slot. The cap pulls it down to
            ' the band's slot 6 value of -19.25.
            .reductor.reduccion(1, 25, 10) = 92.65
            .reductor.reduccion(1, 26, 10) = 81.28
            .reductor.reduccion(1, 27, 10) = 78.24
            .reductor.reduccion(1, 28, 10) = 81.08
            .reductor.reduccion(1, 29, 10) = 81.01
            .reductor.reduccion(1, 30, 10) = 79.32
            .reductor.reduccion(1, 31, 10) = 74.03

            ' Band 24 here, 86.67, normalises to -9.24. It is capped to its slot 6 value of
            ' -20.71. Band 31, at 62.08 or -33.83, is already below its -25.72 ceiling and is
            ' kept.
            .reductor.reduccion(1, 1, 12) = 86.65
            .reductor.reduccion(1, 2, 12) = 86.65
            .reductor.reduccion(1, 3, 12) = 86.65
            .reductor.reduccion(1, 4, 12) = 86.65
            .reductor.reduccion(1, 5, 12) = 90.6
            .reductor.reduccion(1, 6, 12) = 91.65
            .reductor.reduccion(1, 7, 12) = 92.28
            .reductor.reduccion(1, 8, 12) = 86.67
            .reductor.reduccion(1, 9, 12) = 86.09
            .reductor.reduccion(1, 10, 12) = 90.66
            .reductor.reduccion(1, 11, 12) = 86.96
            .reductor.reduccion(1, 12, 12) = 86.76
            .reductor.reduccion(1, 13, 12) = 87.66
            .reductor.reduccion(1, 14, 12) = 79.56
            .reductor.reduccion(1, 15, 12) = 83.07
            .reductor.reduccion(1, 16, 12) = 73.66
            .reductor.reduccion(1, 17, 12) = 78.65
            .reductor.reduccion(1, 18, 12) = 80.5
            .reductor.reduccion(1, 19, 12) = 69.65
            .reductor.reduccion(1, 20, 12) = 75.79
            .reductor.reduccion(1, 21, 12) = 84.96
            .reductor.reduccion(1, 22, 12) = 73.31
            .reductor.reduccion(1, 23, 12) = 74.02
            .reductor.reduccion(1, 24, 12) = 86.67
            .reductor.reduccion(1, 25, 12) = 77.79
            .reductor.reduccion(1, 26, 12) = 78.54
            .reductor.reduccion(1, 27, 12) = 72.43
            .reductor.reduccion(1, 28, 12) = 69.9
            .reductor.reduccion(1, 29, 12) = 79.59
            .reductor.reduccion(1, 30, 12) = 67.23
            .reductor.reduccion(1, 31, 12) = 62.08

            ' The cap only ever lowers values. Band 24 at 87.77 becomes -8.14 and is lowered to
            ' -20.71. Band 28 at 67.81 becomes -28.10, well under its slot 6 value of -13.16, and
            ' stays.
            .reductor.reduccion(1, 1, 14) = 86.53
            .reductor.reduccion(1, 2, 14) = 86.53
            .reductor.reduccion(1, 3, 14) = 86.53
            .reductor.reduccion(1, 4, 14) = 86.53
            .reductor.reduccion(1, 5, 14) = 90.44
            .reductor.reduccion(1, 6, 14) = 90.87
            .reductor.reduccion(1, 7, 14) = 91.78
            .reductor.reduccion(1, 8, 14) = 85.78
            .reductor.reduccion(1, 9, 14) = 85.24
            .reductor.reduccion(1, 10, 14) = 90.2
            .reductor.reduccion(1, 11, 14) = 86.01
            .reductor.reduccion(1, 12, 14) = 86.6
            .reductor.reduccion(1, 13, 14) = 85.38
            .reductor.reduccion(1, 14, 14) = 78.77
            .reductor.reduccion(1, 15, 14) = 80.12
            .reductor.reduccion(1, 16, 14) = 74.95
            .reductor.reduccion(1, 17, 14) = 77.01
            .reductor.reduccion(1, 18, 14) = 78.96
            .reductor.reduccion(1, 19, 14) = 67.54
            .reductor.reduccion(1, 20, 14) = 76.45
            .reductor.reduccion(1, 21, 14) = 82.8
            .reductor.reduccion(1, 22, 14) = 75.03
            .reductor.reduccion(1, 23, 14) = 71.61
            .reductor.reduccion(1, 24, 14) = 87.77
            .reductor.reduccion(1, 25, 14) = 74.38
            .reductor.reduccion(1, 26, 14) = 77.65
            .reductor.reduccion(1, 27, 14) = 76.32
            .reductor.reduccion(1, 28, 14) = 67.81
            .reductor.reduccion(1, 29, 14) = 72.11
            .reductor.reduccion(1, 30, 14) = 80.24
            .reductor.reduccion(1, 31, 14) = 70.82

            ' Bands 1 to 19 are outside the cap, so for them slots 8 to 20 change only by the
            ' shift. Band 13 here, 81.99, ends at -13.92. The mirror copies this block to slot 56.
            .reductor.reduccion(1, 1, 16) = 86.66
            .reductor.reduccion(1, 2, 16) = 86.66
            .reductor.reduccion(1, 3, 16) = 86.66
            .reductor.reduccion(1, 4, 16) = 86.66
            .reductor.reduccion(1, 5, 16) = 90.64
            .reductor.reduccion(1, 6, 16) = 91.22
            .reductor.reduccion(1, 7, 16) = 91.96
            .reductor.reduccion(1, 8, 16) = 86.43
            .reductor.reduccion(1, 9, 16) = 85.8
            .reductor.reduccion(1, 10, 16) = 89.8
            .reductor.reduccion(1, 11, 16) = 84.84
            .reductor.reduccion(1, 12, 16) = 86.35
            .reductor.reduccion(1, 13, 16) = 81.99
            .reductor.reduccion(1, 14, 16) = 80.13
            .reductor.reduccion(1, 15, 16) = 80.24
            .reductor.reduccion(1, 16, 16) = 75.51
            .reductor.reduccion(1, 17, 16) = 75.68
            .reductor.reduccion(1, 18, 16) = 78.02
            .reductor.reduccion(1, 19, 16) = 68.33
            .reductor.reduccion(1, 20, 16) = 77.12
            .reductor.reduccion(1, 21, 16) = 81.77
            .reductor.reduccion(1, 22, 16) = 74.54
            .reductor.reduccion(1, 23, 16) = 65.08
            .reductor.reduccion(1, 24, 16) = 79.97
            .reductor.reduccion(1, 25, 16) = 72.79
            .reductor.reduccion(1, 26, 16) = 73.42
            .reductor.reduccion(1, 27, 16) = 69.2
            .reductor.reduccion(1, 28, 16) = 73.63
            .reductor.reduccion(1, 29, 16) = 73.94
            .reductor.reduccion(1, 30, 16) = 64.04
            .reductor.reduccion(1, 31, 16) = 65.99

            ' Band 31 at 55.19 normalises to -40.72, below its ceiling of -25.72, so the cap
            ' leaves it. The block mirrors to slot 54.
            .reductor.reduccion(1, 1, 18) = 86.71
            .reductor.reduccion(1, 2, 18) = 86.71
            .reductor.reduccion(1, 3, 18) = 86.71
            .reductor.reduccion(1, 4, 18) = 86.71
            .reductor.reduccion(1, 5, 18) = 90.18
            .reductor.reduccion(1, 6, 18) = 92.23
            .reductor.reduccion(1, 7, 18) = 92.02
            .reductor.reduccion(1, 8, 18) = 86.47
            .reductor.reduccion(1, 9, 18) = 85.81
            .reductor.reduccion(1, 10, 18) = 89.63
            .reductor.reduccion(1, 11, 18) = 85.27
            .reductor.reduccion(1, 12, 18) = 86.6
            .reductor.reduccion(1, 13, 18) = 79.91
            .reductor.reduccion(1, 14, 18) = 77.75
            .reductor.reduccion(1, 15, 18) = 77.94
            .reductor.reduccion(1, 16, 18) = 75
            .reductor.reduccion(1, 17, 18) = 73.44
            .reductor.reduccion(1, 18, 18) = 76.6
            .reductor.reduccion(1, 19, 18) = 67.78
            .reductor.reduccion(1, 20, 18) = 76.21
            .reductor.reduccion(1, 21, 18) = 76.9
            .reductor.reduccion(1, 22, 18) = 69.76
            .reductor.reduccion(1, 23, 18) = 65.64
            .reductor.reduccion(1, 24, 18) = 74.17
            .reductor.reduccion(1, 25, 18) = 65.96
            .reductor.reduccion(1, 26, 18) = 69.42
            .reductor.reduccion(1, 27, 18) = 67.17
            .reductor.reduccion(1, 28, 18) = 62.92
            .reductor.reduccion(1, 29, 18) = 71.45
            .reductor.reduccion(1, 30, 18) = 62.1
            .reductor.reduccion(1, 31, 18) = 55.19

            ' Slot 20 is the last one the cap reaches. Band 24 at 76.36 becomes -19.55 and is
            ' lowered to -20.71. Band 30 at 71.19 becomes -24.72 and stays, being under its -16.77
            ' ceiling.
            .reductor.reduccion(1, 1, 20) = 86.65
            .reductor.reduccion(1, 2, 20) = 86.65
            .reductor.reduccion(1, 3, 20) = 86.65
            .reductor.reduccion(1, 4, 20) = 86.65
            .reductor.reduccion(1, 5, 20) = 89.86
            .reductor.reduccion(1, 6, 20) = 91.21
            .reductor.reduccion(1, 7, 20) = 91.96
            .reductor.reduccion(1, 8, 20) = 86.93
            .reductor.reduccion(1, 9, 20) = 85.5
            .reductor.reduccion(1, 10, 20) = 89.26
            .reductor.reduccion(1, 11, 20) = 86.01
            .reductor.reduccion(1, 12, 20) = 87.11
            .reductor.reduccion(1, 13, 20) = 84.51
            .reductor.reduccion(1, 14, 20) = 75.93
            .reductor.reduccion(1, 15, 20) = 77.35
            .reductor.reduccion(1, 16, 20) = 74.82
            .reductor.reduccion(1, 17, 20) = 70
            .reductor.reduccion(1, 18, 20) = 76.52
            .reductor.reduccion(1, 19, 20) = 67.07
            .reductor.reduccion(1, 20, 20) = 71.54
            .reductor.reduccion(1, 21, 20) = 76.56
            .reductor.reduccion(1, 22, 20) = 69.47
            .reductor.reduccion(1, 23, 20) = 61.28
            .reductor.reduccion(1, 24, 20) = 76.36
            .reductor.reduccion(1, 25, 20) = 70.13
            .reductor.reduccion(1, 26, 20) = 71.56
            .reductor.reduccion(1, 27, 20) = 63.65
            .reductor.reduccion(1, 28, 20) = 63.58
            .reductor.reduccion(1, 29, 20) = 68.67
            .reductor.reduccion(1, 30, 20) = 71.19
            .reductor.reduccion(1, 31, 20) = 58.66

            ' From slot 22 on, no clamp applies. Band 24 here, 79.83, keeps -16.08 even though it
            ' is above its slot 6 value. Slot 21 was averaged from the still uncapped slot 20
            ' before capping: (-19.55 + -16.08) / 2, about -17.82. It lies outside the cap range,
            ' so that value stands.
            .reductor.reduccion(1, 1, 22) = 86.73
            .reductor.reduccion(1, 2, 22) = 86.73
            .reductor.reduccion(1, 3, 22) = 86.73
            .reductor.reduccion(1, 4, 22) = 86.73
            .reductor.reduccion(1, 5, 22) = 90.04
            .reductor.reduccion(1, 6, 22) = 92.11
            .reductor.reduccion(1, 7, 22) = 92.4
            .reductor.reduccion(1, 8, 22) = 87.67
            .reductor.reduccion(1, 9, 22) = 85.87
            .reductor.reduccion(1, 10, 22) = 89.58
            .reductor.reduccion(1, 11, 22) = 87.12
            .reductor.reduccion(1, 12, 22) = 87.7
            .reductor.reduccion(1, 13, 22) = 84.09
            .reductor.reduccion(1, 14, 22) = 79.52
            .reductor.reduccion(1, 15, 22) = 77.09
            .reductor.reduccion(1, 16, 22) = 76.18
            .reductor.reduccion(1, 17, 22) = 69.35
            .reductor.reduccion(1, 18, 22) = 74.49
            .reductor.reduccion(1, 19, 22) = 69.96
            .reductor.reduccion(1, 20, 22) = 73.9
            .reductor.reduccion(1, 21, 22) = 75.33
            .reductor.reduccion(1, 22, 22) = 72.07
            .reductor.reduccion(1, 23, 22) = 62.32
            .reductor.reduccion(1, 24, 22) = 79.83
            .reductor.reduccion(1, 25, 22) = 73.72
            .reductor.reduccion(1, 26, 22) = 70.4
            .reductor.reduccion(1, 27, 22) = 67.59
            .reductor.reduccion(1, 28, 22) = 68.74
            .reductor.reduccion(1, 29, 22) = 67.84
            .reductor.reduccion(1, 30, 22) = 74.26
            .reductor.reduccion(1, 31, 22) = 59.08

            ' For slots 22 to 36, only the shift and the band 18 rebuild alter these entries. Band
            ' 1 at 86.74 ends at -9.17, which also lands in slot 48.
            .reductor.reduccion(1, 1, 24) = 86.74
            .reductor.reduccion(1, 2, 24) = 86.74
            .reductor.reduccion(1, 3, 24) = 86.74
            .reductor.reduccion(1, 4, 24) = 86.74
            .reductor.reduccion(1, 5, 24) = 90.2
            .reductor.reduccion(1, 6, 24) = 91.23
            .reductor.reduccion(1, 7, 24) = 92.22
            .reductor.reduccion(1, 8, 24) = 87.76
            .reductor.reduccion(1, 9, 24) = 85.89
            .reductor.reduccion(1, 10, 24) = 89
            .reductor.reduccion(1, 11, 24) = 88.23
            .reductor.reduccion(1, 12, 24) = 86.98
            .reductor.reduccion(1, 13, 24) = 86.37
            .reductor.reduccion(1, 14, 24) = 79.89
            .reductor.reduccion(1, 15, 24) = 78.05
            .reductor.reduccion(1, 16, 24) = 76.19
            .reductor.reduccion(1, 17, 24) = 71.73
            .reductor.reduccion(1, 18, 24) = 72.71
            .reductor.reduccion(1, 19, 24) = 69.69
            .reductor.reduccion(1, 20, 24) = 75.28
            .reductor.reduccion(1, 21, 24) = 75.36
            .reductor.reduccion(1, 22, 24) = 72.53
            .reductor.reduccion(1, 23, 24) = 63.4
            .reductor.reduccion(1, 24, 24) = 72.65
            .reductor.reduccion(1, 25, 24) = 72.76
            .reductor.reduccion(1, 26, 24) = 64.93
            .reductor.reduccion(1, 27, 24) = 65.05
            .reductor.reduccion(1, 28, 24) = 64.57
            .reductor.reduccion(1, 29, 24) = 73.26
            .reductor.reduccion(1, 30, 24) = 64.28
            .reductor.reduccion(1, 31, 24) = 61.67

            ' This block is copied to slot 46. Band 26 at 73.48 ends at -22.43 in both places.
            .reductor.reduccion(1, 1, 26) = 86.39
            .reductor.reduccion(1, 2, 26) = 86.39
            .reductor.reduccion(1, 3, 26) = 86.39
            .reductor.reduccion(1, 4, 26) = 86.39
            .reductor.reduccion(1, 5, 26) = 90.18
            .reductor.reduccion(1, 6, 26) = 91.2
            .reductor.reduccion(1, 7, 26) = 92.51
            .reductor.reduccion(1, 8, 26) = 88.46
            .reductor.reduccion(1, 9, 26) = 85.78
            .reductor.reduccion(1, 10, 26) = 89.63
            .reductor.reduccion(1, 11, 26) = 89.46
            .reductor.reduccion(1, 12, 26) = 86.94
            .reductor.reduccion(1, 13, 26) = 87.22
            .reductor.reduccion(1, 14, 26) = 79.28
            .reductor.reduccion(1, 15, 26) = 76.8
            .reductor.reduccion(1, 16, 26) = 76.38
            .reductor.reduccion(1, 17, 26) = 74.56
            .reductor.reduccion(1, 18, 26) = 72.83
            .reductor.reduccion(1, 19, 26) = 70.76
            .reductor.reduccion(1, 20, 26) = 72.46
            .reductor.reduccion(1, 21, 26) = 73.44
            .reductor.reduccion(1, 22, 26) = 70.27
            .reductor.reduccion(1, 23, 26) = 61.85
            .reductor.reduccion(1, 24, 26) = 71.63
            .reductor.reduccion(1, 25, 26) = 72.89
            .reductor.reduccion(1, 26, 26) = 73.48
            .reductor.reduccion(1, 27, 26) = 63.89
            .reductor.reduccion(1, 28, 26) = 71.57
            .reductor.reduccion(1, 29, 26) = 69.99
            .reductor.reduccion(1, 30, 26) = 64.93
            .reductor.reduccion(1, 31, 26) = 63.66

            ' The mirror copies this block to slot 44. Band 28 at 59.07 ends at -36.84.
            .reductor.reduccion(1, 1, 28) = 86.82
            .reductor.reduccion(1, 2, 28) = 86.82
            .reductor.reduccion(1, 3, 28) = 86.82
            .reductor.reduccion(1, 4, 28) = 86.82
            .reductor.reduccion(1, 5, 28) = 90.13
            .reductor.reduccion(1, 6, 28) = 90.77
            .reductor.reduccion(1, 7, 28) = 92.75
            .reductor.reduccion(1, 8, 28) = 89.03
            .reductor.reduccion(1, 9, 28) = 86.31
            .reductor.reduccion(1, 10, 28) = 89.68
            .reductor.reduccion(1, 11, 28) = 90.28
            .reductor.reduccion(1, 12, 28) = 85.26
            .reductor.reduccion(1, 13, 28) = 88.64
            .reductor.reduccion(1, 14, 28) = 79.24
            .reductor.reduccion(1, 15, 28) = 76.38
            .reductor.reduccion(1, 16, 28) = 75.71
            .reductor.reduccion(1, 17, 28) = 74.2
            .reductor.reduccion(1, 18, 28) = 73.97
            .reductor.reduccion(1, 19, 28) = 69.57
            .reductor.reduccion(1, 20, 28) = 75.17
            .reductor.reduccion(1, 21, 28) = 69.81
            .reductor.reduccion(1, 22, 28) = 69.04
            .reductor.reduccion(1, 23, 28) = 63.42
            .reductor.reduccion(1, 24, 28) = 69.75
            .reductor.reduccion(1, 25, 28) = 67.15
            .reductor.reduccion(1, 26, 28) = 74.64
            .reductor.reduccion(1, 27, 28) = 64.86
            .reductor.reduccion(1, 28, 28) = 59.07
            .reductor.reduccion(1, 29, 28) = 73.41
            .reductor.reduccion(1, 30, 28) = 71.16
            .reductor.reduccion(1, 31, 28) = 58.47

            ' Slot 30 maps to slot 42. Band 7 at 93.1 ends at -2.81, one of the values nearest the
            ' peak this far from slot 0.
            .reductor.reduccion(1, 1, 30) = 86.51
            .reductor.reduccion(1, 2, 30) = 86.51
            .reductor.reduccion(1, 3, 30) = 86.51
            .reductor.reduccion(1, 4, 30) = 86.51
            .reductor.reduccion(1, 5, 30) = 90.3
            .reductor.reduccion(1, 6, 30) = 92.2
            .reductor.reduccion(1, 7, 30) = 93.1
            .reductor.reduccion(1, 8, 30) = 89.8
            .reductor.reduccion(1, 9, 30) = 87.32
            .reductor.reduccion(1, 10, 30) = 90.49
            .reductor.reduccion(1, 11, 30) = 90.88
            .reductor.reduccion(1, 12, 30) = 84.89
            .reductor.reduccion(1, 13, 30) = 89.96
            .reductor.reduccion(1, 14, 30) = 78.12
            .reductor.reduccion(1, 15, 30) = 75.46
            .reductor.reduccion(1, 16, 30) = 75.24
            .reductor.reduccion(1, 17, 30) = 71.49
            .reductor.reduccion(1, 18, 30) = 65.82
            .reductor.reduccion(1, 19, 30) = 69.7
            .reductor.reduccion(1, 20, 30) = 74.67
            .reductor.reduccion(1, 21, 30) = 72.75
            .reductor.reduccion(1, 22, 30) = 66.08
            .reductor.reduccion(1, 23, 30) = 59.72
            .reductor.reduccion(1, 24, 30) = 68.76
            .reductor.reduccion(1, 25, 30) = 66.2
            .reductor.reduccion(1, 26, 30) = 68.27
            .reductor.reduccion(1, 27, 30) = 69.14
            .reductor.reduccion(1, 28, 30) = 68.22
            .reductor.reduccion(1, 29, 30) = 67.58
            .reductor.reduccion(1, 30, 30) = 66.48
            .reductor.reduccion(1, 31, 30) = 59.44

            ' Slot 32 maps to slot 40. Band 27 at 55.84 ends at -40.07.
            .reductor.reduccion(1, 1, 32) = 86.63
            .reductor.reduccion(1, 2, 32) = 86.63
            .reductor.reduccion(1, 3, 32) = 86.63
            .reductor.reduccion(1, 4, 32) = 86.63
            .reductor.reduccion(1, 5, 32) = 90.1
            .reductor.reduccion(1, 6, 32) = 91.12
            .reductor.reduccion(1, 7, 32) = 93.07
            .reductor.reduccion(1, 8, 32) = 89.87
            .reductor.reduccion(1, 9, 32) = 87.01
            .reductor.reduccion(1, 10, 32) = 89.98
            .reductor.reduccion(1, 11, 32) = 91.55
            .reductor.reduccion(1, 12, 32) = 83.82
            .reductor.reduccion(1, 13, 32) = 89.81
            .reductor.reduccion(1, 14, 32) = 76.97
            .reductor.reduccion(1, 15, 32) = 75.57
            .reductor.reduccion(1, 16, 32) = 72.42
            .reductor.reduccion(1, 17, 32) = 61.63
            .reductor.reduccion(1, 18, 32) = 69.88
            .reductor.reduccion(1, 19, 32) = 66.37
            .reductor.reduccion(1, 20, 32) = 73.95
            .reductor.reduccion(1, 21, 32) = 70.05
            .reductor.reduccion(1, 22, 32) = 70.32
            .reductor.reduccion(1, 23, 32) = 56.43
            .reductor.reduccion(1, 24, 32) = 65.25
            .reductor.reduccion(1, 25, 32) = 60.08
            .reductor.reduccion(1, 26, 32) = 70.43
            .reductor.reduccion(1, 27, 32) = 55.84
            .reductor.reduccion(1, 28, 32) = 64.66
            .reductor.reduccion(1, 29, 32) = 70.77
            .reductor.reduccion(1, 30, 32) = 63.1
            .reductor.reduccion(1, 31, 32) = 57.51

            ' Slot 34 maps to slot 38. Band 31 at 54.97 ends at -40.94. Slot 35 is then (-40.94 +
            ' -47.64) / 2 = -44.29, and the mirror copies it to slot 37.
            .reductor.reduccion(1, 1, 34) = 86.2
            .reductor.reduccion(1, 2, 34) = 86.2
            .reductor.reduccion(1, 3, 34) = 86.2
            .reductor.reduccion(1, 4, 34) = 86.2
            .reductor.reduccion(1, 5, 34) = 90.48
            .reductor.reduccion(1, 6, 34) = 92.42
            .reductor.reduccion(1, 7, 34) = 93.35
            .reductor.reduccion(1, 8, 34) = 90.01
            .reductor.reduccion(1, 9, 34) = 86.52
            .reductor.reduccion(1, 10, 34) = 90.13
            .reductor.reduccion(1, 11, 34) = 91.94
            .reductor.reduccion(1, 12, 34) = 82.44
            .reductor.reduccion(1, 13, 34) = 90.38
            .reductor.reduccion(1, 14, 34) = 76.51
            .reductor.reduccion(1, 15, 34) = 76.45
            .reductor.reduccion(1, 16, 34) = 72.86
            .reductor.reduccion(1, 17, 34) = 69.23
            .reductor.reduccion(1, 18, 34) = 70.66
            .reductor.reduccion(1, 19, 34) = 69.19
            .reductor.reduccion(1, 20, 34) = 69.58
            .reductor.reduccion(1, 21, 34) = 69.86
            .reductor.reduccion(1, 22, 34) = 70.47
            .reductor.reduccion(1, 23, 34) = 67.78
            .reductor.reduccion(1, 24, 34) = 67.79
            .reductor.reduccion(1, 25, 34) = 63.77
            .reductor.reduccion(1, 26, 34) = 63.27
            .reductor.reduccion(1, 27, 34) = 62.44
            .reductor.reduccion(1, 28, 34) = 66.25
            .reductor.reduccion(1, 29, 34) = 58.74
            .reductor.reduccion(1, 30, 34) = 59.58
            .reductor.reduccion(1, 31, 34) = 54.97

            ' Slot 36 is the mirror axis and copies onto itself. Band 31 at 48.27 is the smallest
            ' entry in the table and ends at -47.64. No later step writes anything lower, since
            ' the cap's ceilings stay at or above -25.72 and the band 18 means fall between
            ' existing values.
            .reductor.reduccion(1, 1, 36) = 86.36
            .reductor.reduccion(1, 2, 36) = 86.36
            .reductor.reduccion(1, 3, 36) = 86.36
            .reductor.reduccion(1, 4, 36) = 86.36
            .reductor.reduccion(1, 5, 36) = 90.21
            .reductor.reduccion(1, 6, 36) = 91.06
            .reductor.reduccion(1, 7, 36) = 93.41
            .reductor.reduccion(1, 8, 36) = 90.5
            .reductor.reduccion(1, 9, 36) = 86.44
            .reductor.reduccion(1, 10, 36) = 90.15
            .reductor.reduccion(1, 11, 36) = 92.22
            .reductor.reduccion(1, 12, 36) = 81.46
            .reductor.reduccion(1, 13, 36) = 90.19
            .reductor.reduccion(1, 14, 36) = 76.57
            .reductor.reduccion(1, 15, 36) = 76.73
            .reductor.reduccion(1, 16, 36) = 73.13
            .reductor.reduccion(1, 17, 36) = 72.37
            .reductor.reduccion(1, 18, 36) = 68.8
            .reductor.reduccion(1, 19, 36) = 75.82
            .reductor.reduccion(1, 20, 36) = 74.38
            .reductor.reduccion(1, 21, 36) = 68.75
            .reductor.reduccion(1, 22, 36) = 73.39
            .reductor.reduccion(1, 23, 36) = 70.36
            .reductor.reduccion(1, 24, 36) = 73.35
            .reductor.reduccion(1, 25, 36) = 73.95
            .reductor.reduccion(1, 26, 36) = 71.87
            .reductor.reduccion(1, 27, 36) = 67.47
            .reductor.reduccion(1, 28, 36) = 65.99
            .reductor.reduccion(1, 29, 36) = 66.32
            .reductor.reduccion(1, 30, 36) = 65.24
            .reductor.reduccion(1, 31, 36) = 48.27


            ' Calculo la reduccion maxima
            Dim rmax As Single = -1000

            ' At this point only the even slots 0 to 36 hold measurements, so the odd ones are
            ' left out of the search and cannot set the peak. The start value of -1000 lies below
            ' every entry in the table. For this table the result is 95.91, from band 13 (315 Hz)
            ' at slot 0.
            For i = 1 To 31
                For j = 0 To 36 Step 2
                    ' With the strict comparison a tie keeps the earlier entry. Only the value is
                    ' stored, not its position, so ties make no difference to the result.
                    If (.reductor.reduccion(1, i, j) > rmax) Then rmax = .reductor.reduccion(1, i, j)
                Next j
            Next i

            ' Ajuste a valor maximo
            For i = 1 To 31
                ' The step of 2 matches the peak search. Odd slots are not shifted here, because
                ' the next loop overwrites every one of slots 1 to 35.
                For j = 0 To 36 Step 2
                    ' This shift must come before the odd slots are filled. They are averaged from
                    ' these already-shifted neighbours. If the order were swapped, they would keep
                    ' raw levels some 90 units above everything else. Every measured value ends at
                    ' or below zero. With the peak of 95.91, band 1 at slot 0 goes from 86.5 to
                    ' about -9.41.
                    .reductor.reduccion(1, i, j) = .reductor.reduccion(1, i, j) - rmax
                Next j
            Next i

            ' Interpolleitio
            For i = 1 To 31
                ' The loop stops at 35, since slot 37 would need slot 38, which holds no data yet.
                ' Slots 37 to 71 get their values from the mirror instead.
                For j = 1 To 35 Step 2
                    ' Each odd slot becomes the mean of its two measured neighbours, so j - 1 and
                    ' j + 1 stay inside 0 to 36. For band 1, slot 1 is (-9.41 + -9.20) / 2, about
                    ' -9.31.
                    .reductor.reduccion(1, i, j) = (.reductor.reduccion(1, i, j + 1) + .reductor.reduccion(1, i, j - 1)) / 2
                Next j
            Next i

            ' Acoto inferiormente (-12) el comportamiento vertical de las frecuencias 1000 a 1600 Hz
            For i = 18 To 20
                ' Stepping by 1 also floors the interpolated odd slots 1 to 7. In these slots band
                ' 18 never drops below its -25.80 floor, so the loop changes only bands 19 and 20.
                For j = 0 To 8 Step 1
                    ' Floor for bands 18 to 20 (1000 to 1600 Hz) over slots 0 to 8, covering both
                    ' measured and interpolated slots. No value may fall more than 12 below the
                    ' slot 0 value of the same band, and slot 0 itself never changes. For band 19,
                    ' slot 0 is about -6.09, so slot 4 at about -26.62 is raised to -18.09.
                    If (.reductor.reduccion(1, i, j) < .reductor.reduccion(1, i, 0) - 12) Then .reductor.reduccion(1, i, j) = .reductor.reduccion(1, i, 0) - 12
                Next j
            Next i

            ' Cap for bands 20 to 31 (1600 Hz to 20000 Hz) over slots 8 to 20: no value may exceed
            ' the same band's slot 6 value. The floor loop runs first, so slot 6 of band 20 is
            ' already floored, and capping its slot 8 cannot push it below that floor. For band
            ' 31, slot 8 at about -15.48 is lowered to the slot 6 value, about -25.72.
            For i = 20 To 31
                For j = 8 To 20 Step 1
                    ' Odd slots 9 to 19 were averaged from uncapped neighbours and are then capped
                    ' on their own. Band 25 slot 9, (-15.45 + -3.26) / 2, about -9.36, ends at
                    ' -19.25.
                    If (.reductor.reduccion(1, i, j) > .reductor.reduccion(1, i, 6)) Then .reductor.reduccion(1, i, j) = .reductor.reduccion(1, i, 6)
                Next j
            Next i

            ' Obtengo la parte superior
            For i = 1 To 31
                ' Reads come from slots 0 to 36 and writes go to slots 72 down to 36. They meet
                ' only at slot 36, which copies onto itself, so no read sees a value written
                ' earlier in this loop and the loop order does not matter.
                For j = 0 To 36 Step 1
                    ' Copies slots 0 to 36 into slots 72 down to 36, making each band symmetric
                    ' about slot 36. Slot 70 takes slot 2, slot 37 takes slot 35, and slot 36 maps
                    ' onto itself. This has to run after the normalising, interpolating and
                    ' clamping so the copies carry final values. The third index reaches 72 here.
                    .reductor.reduccion(1, i, 72 - j) = .reductor.reduccion(1, i, j)
                Next j
            Next i

            ' Interpolleito la semiordenada 9
            For k = 0 To 72
                ' Band 18 (1000 Hz) is rebuilt at all 73 slots, 0 to 72, as the mean of the 800 Hz
                ' and 1250 Hz bands. This replaces every value it held before this point. It runs
                ' after the mirror, and bands 17 and 19 are already symmetric about slot 36, so
                ' band 18 ends symmetric as well.
                .reductor.reduccion(1, 18, k) = (.reductor.reduccion(1, 17, k) + .reductor.reduccion(1, 19, k)) / 2
            Next k

        End With

    End Sub
End Class
