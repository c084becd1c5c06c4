Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the ST-112A data into st112: name, weight, high-pass filter, maximum level, outline
    ''' and mounting drawings, tilt steps, band list and measured levels. The last three loops
    ''' rewrite the level table in place. A second call still gives the same result, because every
    ''' measured entry is assigned again from its literal before those loops run.
    ''' </summary>
    Private Sub zzz_configuracion_st112()
        ' Every value in this method is written into the shared st112 field. The method returns
        ' nothing, and its result is the state it leaves in st112 for the rest of the form to
        ' read.
        st112.name = "ST-112A"
        ' correccion_guia_de_onda is set True here and again after the band list. Both assignments
        ' give the same value, so nothing that runs between them sees a different flag.
        st112.reductor.correccion_guia_de_onda = True
        st112.peso = 41
        ' inicializar receives the literal 90 together with the Cross_over constants
        ' TYPE_BUTTERWORTH, SLOPE_24dB_OCT and SPEAKER. None of these is derived from the band
        ' list or the table set further down.
        st112.hpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        ' max_spl is a separate literal. The normalisation at the end of the method takes its
        ' reference from the peak of the measured table, 110.43, and never reads max_spl, so
        ' changing one leaves the other untouched.
        st112.max_spl = 130.6

        ' wheight drives the outline height: the Y of vertices 0, 2, 4, 5, 6, 7 and 8 follow it.
        ' In the mounting drawing only vertex 10 uses it.
        Dim wheight As Single = 0.35
        Dim width As Single = 0.33
        Dim deep As Single = 0.25

        ' Vertices are counted from 0 and this method writes indexes 0 through 10.
        ' numero_de_puntos therefore equals the highest vertex index written.
        st112.imagen.numero_de_puntos = 10
        ' Pairs are written at indexes 1 through 11, so numero_de_lineas equals both the highest
        ' pair index and the number of pairs assigned.
        st112.imagen.numero_de_lineas = 11
        ' The top edge is at Y = 0 and the bottom at Y = -wheight. Vertex 0 therefore sits at
        ' mid-height, -0.175 for wheight 0.35.
        st112.imagen.vertice(0).X = 0 : st112.imagen.vertice(0).Y = -wheight / 2
        ' Vertex 1 is the top end of the X = 0 edge. Pair 2 starts here, pair 9 ends here, and
        ' pair 10 joins it to vertex 2.
        st112.imagen.vertice(1).X = 0 : st112.imagen.vertice(1).Y = 0
        ' Vertex 2 moves by the full change in wheight, as does vertex 6. Vertices 0, 4, 5, 7 and
        ' 8, and through vertex 0 also vertices 9 and 10, move by half of it.
        st112.imagen.vertice(2).X = 0 : st112.imagen.vertice(2).Y = -wheight
        ' Vertex 3 is the top of the section 0.08 wide that pairs 2, 3 and 6 close against the X =
        ' 0 edge. Vertex 6, directly below it, is the bottom of that section.
        st112.imagen.vertice(3).X = 0.08 : st112.imagen.vertice(3).Y = 0
        ' Vertices 4 and 5 span 0.185 centred on the height. With wheight 0.35 they sit at Y =
        ' -0.0825 and Y = -0.2675.
        st112.imagen.vertice(4).X = 0.112 : st112.imagen.vertice(4).Y = -(wheight - 0.185) / 2
        ' Below a wheight of 0.185 the term (wheight - 0.185) / 2 turns negative, so vertex 4
        ' rises above the top edge. With wheight 0.15, vertex 4 sits at 0.0175 and vertex 5 at
        ' -0.1675, and the 0.185 span between them is kept.
        st112.imagen.vertice(5).X = 0.112 : st112.imagen.vertice(5).Y = -(wheight - 0.185) / 2 - 0.185
        ' Vertex 6 shares the bottom Y of vertex 2. This keeps pair 6 horizontal for any wheight
        ' and makes pair 3 a vertical edge of length wheight at X = 0.08.
        st112.imagen.vertice(6).X = 0.08 : st112.imagen.vertice(6).Y = -wheight
        ' Vertices 7 and 8 span 0.289 centred on the height. With wheight 0.35 they sit at Y =
        ' -0.0305 and Y = -0.3195.
        st112.imagen.vertice(7).X = -0.304 : st112.imagen.vertice(7).Y = -(wheight - 0.289) / 2
        ' Vertex 8 is vertex 7's expression minus 0.289, so pair 8 is always 0.289 long. Below a
        ' wheight of 0.289 the back span is taller than the front. With wheight 0.25, vertex 7
        ' sits at 0.0195, above Y = 0, and vertex 8 at -0.2695, below the bottom at -0.25, so
        ' pairs 7 and 9 slope the other way.
        st112.imagen.vertice(8).X = -0.304 : st112.imagen.vertice(8).Y = -0.289 - (wheight - 0.289) / 2
        ' Vertex 9 lies at X = 100 at the same height as vertex 0, so pair 11 (vertex 9 to vertex
        ' 10) draws a horizontal line from the mid-height point far out along X. Its Y is read
        ' from vertex 0 at this moment, so vertex 0 must be set first. A later change to vertex 0
        ' is not picked up here.
        st112.imagen.vertice(9).X = 100 : st112.imagen.vertice(9).Y = st112.imagen.vertice(0).Y
        ' Vertex 10 takes vertex 0's values as they are at this point. It is the other end of pair
        ' 11.
        st112.imagen.vertice(10).X = st112.imagen.vertice(0).X : st112.imagen.vertice(10).Y = st112.imagen.vertice(0).Y
        ' Pairs are numbered from 1, and each names two vertex numbers counted from 0. Pairs 2, 3
        ' and 6 trace 1-3-6-2, the part from X = 0 to 0.08. Pairs 7 to 9 trace 2-8-7-1, which
        ' narrows to 0.289 at X = -0.304. Pair 10 draws the edge at X = 0.
        st112.imagen.par_de_puntos(1).numero_1 = 0 : st112.imagen.par_de_puntos(1).numero_2 = 0
        ' Pair 2 is the top edge of the front section, from (0, 0) to (0.08, 0).
        st112.imagen.par_de_puntos(2).numero_1 = 1 : st112.imagen.par_de_puntos(2).numero_2 = 3
        st112.imagen.par_de_puntos(3).numero_1 = 3 : st112.imagen.par_de_puntos(3).numero_2 = 6
        ' Pairs 4 and 5, like pair 1, name vertex 0 at both ends, so each joins a point to itself.
        st112.imagen.par_de_puntos(4).numero_1 = 0 : st112.imagen.par_de_puntos(4).numero_2 = 0
        st112.imagen.par_de_puntos(5).numero_1 = 0 : st112.imagen.par_de_puntos(5).numero_2 = 0
        ' Pair 6 runs back along the bottom from vertex 6 to vertex 2. Together with pairs 2, 3
        ' and 10 it closes the front section.
        st112.imagen.par_de_puntos(6).numero_1 = 6 : st112.imagen.par_de_puntos(6).numero_2 = 2
        ' Pair 7 runs from the bottom front corner at (0, -wheight) to (-0.304, -0.3195). With
        ' wheight 0.35 it rises by 0.0305 over 0.304 of X.
        st112.imagen.par_de_puntos(7).numero_1 = 2 : st112.imagen.par_de_puntos(7).numero_2 = 8
        ' Pair 8 is the back edge at X = -0.304. Its length is 0.289 for any wheight, because the
        ' Y values of vertices 7 and 8 always differ by exactly that amount.
        st112.imagen.par_de_puntos(8).numero_1 = 8 : st112.imagen.par_de_puntos(8).numero_2 = 7
        ' Pair 9 returns from vertex 7 to the top front corner. Its ends differ in Y by (wheight -
        ' 0.289) / 2, which is 0.0305 with wheight 0.35, so it mirrors pair 7.
        st112.imagen.par_de_puntos(9).numero_1 = 7 : st112.imagen.par_de_puntos(9).numero_2 = 1
        ' Pair 10 links the end of the trace 1-3-6-2 with the start of 2-8-7-1. Both closed traces
        ' therefore share the X = 0 edge.
        st112.imagen.par_de_puntos(10).numero_1 = 1 : st112.imagen.par_de_puntos(10).numero_2 = 2
        ' Both ends of pair 11 sit at Y = -wheight / 2, so the line stays horizontal for any
        ' wheight. With 0.35 it spans X from 0 to 100 at Y = -0.175.
        st112.imagen.par_de_puntos(11).numero_1 = 9 : st112.imagen.par_de_puntos(11).numero_2 = 10



        'Imagen de instalacion del conjunto de ST-112A (ST-112A y Mounting)
        st112.imagen_instalacion.numero_de_puntos = 10
        ' These counts are literals of their own. They are not taken from the outline counts
        ' above, which are 10 and 11.
        st112.imagen_instalacion.numero_de_lineas = 7
        ' Vertex 0 here is the literal -0.172, not -wheight / 2 as in the outline. The mounting
        ' drawing's middle line therefore does not move with wheight.
        st112.imagen_instalacion.vertice(0).X = 0 : st112.imagen_instalacion.vertice(0).Y = -0.172
        ' Vertices 1 to 4 form a rectangle 0.24 wide and 0.334 tall, with corners at X = 0 and
        ' 0.24 and at Y = 0 and -0.334.
        st112.imagen_instalacion.vertice(1).X = 0 : st112.imagen_instalacion.vertice(1).Y = 0
        st112.imagen_instalacion.vertice(2).X = 0 : st112.imagen_instalacion.vertice(2).Y = -0.334
        st112.imagen_instalacion.vertice(3).X = 0.24 : st112.imagen_instalacion.vertice(3).Y = 0
        st112.imagen_instalacion.vertice(4).X = 0.24 : st112.imagen_instalacion.vertice(4).Y = -0.334
        ' Vertices 6 and 7 span 0.24 at X = -0.355, from -0.052 to -0.292. Their midpoint, -0.172,
        ' is the same height as vertex 0 and vertex 5.
        st112.imagen_instalacion.vertice(6).X = -0.355 : st112.imagen_instalacion.vertice(6).Y = -0.052
        st112.imagen_instalacion.vertice(7).X = -0.355 : st112.imagen_instalacion.vertice(7).Y = -0.292
        ' Vertex 5 copies its Y (-0.172) from vertex 0, so vertex 0 must be assigned before this
        ' line. This places the far X = 100 point at that height.
        st112.imagen_instalacion.vertice(5).X = 100 : st112.imagen_instalacion.vertice(5).Y = st112.imagen_instalacion.vertice(0).Y
        ' Vertices 8 and 9 sit 0.01 above Y = 0. Their X values, -0.304 and 0.112, repeat the X of
        ' outline vertices 7 and 8 and of outline vertices 4 and 5, but as literals, so a change
        ' to the outline is not carried over here.
        st112.imagen_instalacion.vertice(8).X = -0.304 : st112.imagen_instalacion.vertice(8).Y = 0.01
        st112.imagen_instalacion.vertice(9).X = 0.112 : st112.imagen_instalacion.vertice(9).Y = 0.01
        ' This is the only mounting vertex tied to wheight, giving Y = -0.35 with the current
        ' value. The other mounting coordinates are literals and stay put if wheight changes.
        st112.imagen_instalacion.vertice(10).X = -0.304 : st112.imagen_instalacion.vertice(10).Y = -wheight
        ' actualizar_puntos is called once, after every mounting vertex from 0 to 10 holds its
        ' final value. A new or moved vertex must be assigned above this line to be part of what
        ' the call sees.
        st112.imagen_instalacion.actualizar_puntos()


        ' The eight tilt steps are stored from index 1. Step k holds k - 1, giving values 0 to 7.
        st112.numero_de_angulamientos = 8
        ' In this method the angle index of reduccion comes from literals and loop counters, not
        ' from these steps.
        st112.angulamiento(1) = 0
        st112.angulamiento(2) = 1
        st112.angulamiento(3) = 2
        st112.angulamiento(4) = 3
        st112.angulamiento(5) = 4
        st112.angulamiento(6) = 5
        st112.angulamiento(7) = 6
        st112.angulamiento(8) = 7

        ' The 31 bands are the nominal one-third-octave centres from 20 Hz to 20 kHz. The band
        ' index is also the second index of reduccion. Inserting or removing a band therefore
        ' shifts every row of the table, and the literal 31 in the final loops must change too.
        st112.reductor.numero_de_frecuencias = 31
        ' Three bands are set per line. Every third band roughly doubles (20, 40, 80), and every
        ' tenth band is ten times higher (100, 1000, 10000).
        st112.reductor.frecuencia(1) = 20 : st112.reductor.frecuencia(2) = 25 : st112.reductor.frecuencia(3) = 31.5
        st112.reductor.frecuencia(4) = 40 : st112.reductor.frecuencia(5) = 50 : st112.reductor.frecuencia(6) = 63
        st112.reductor.frecuencia(7) = 80 : st112.reductor.frecuencia(8) = 100 : st112.reductor.frecuencia(9) = 125
        st112.reductor.frecuencia(10) = 160 : st112.reductor.frecuencia(11) = 200 : st112.reductor.frecuencia(12) = 250
        st112.reductor.frecuencia(13) = 315 : st112.reductor.frecuencia(14) = 400 : st112.reductor.frecuencia(15) = 500
        st112.reductor.frecuencia(16) = 630 : st112.reductor.frecuencia(17) = 800 : st112.reductor.frecuencia(18) = 1000
        ' Band 18 is 1000, so row 18 of every measured block below belongs to 1000.
        st112.reductor.frecuencia(19) = 1250 : st112.reductor.frecuencia(20) = 1600 : st112.reductor.frecuencia(21) = 2000
        st112.reductor.frecuencia(22) = 2500 : st112.reductor.frecuencia(23) = 3150 : st112.reductor.frecuencia(24) = 4000
        st112.reductor.frecuencia(25) = 5000 : st112.reductor.frecuencia(26) = 6300 : st112.reductor.frecuencia(27) = 8000
        st112.reductor.frecuencia(28) = 10000 : st112.reductor.frecuencia(29) = 12500 : st112.reductor.frecuencia(30) = 16000
        st112.reductor.frecuencia(31) = 20000

        ' This repeats the True assignment made just after the name, so the flag's final value is
        ' the same whichever of the two runs last.
        st112.reductor.correccion_guia_de_onda = True

        ' The measured table is reduccion(1, band, angle), and every access here uses 1 as the
        ' first index. The band index 1..31 matches frecuencia above. The angle index appears only
        ' in even steps from 0 to 36, one block per angle. Odd indexes and 37..72 are not written
        ' here; they are derived at the end. All entries are absolute levels until the
        ' normalisation below, so added or changed rows must use the same scale as the rest.
        st112.reductor.reduccion(1, 1, 0) = 76.41
        st112.reductor.reduccion(1, 2, 0) = 80.89
        st112.reductor.reduccion(1, 3, 0) = 85.52
        st112.reductor.reduccion(1, 4, 0) = 90.22
        st112.reductor.reduccion(1, 5, 0) = 93.73
        st112.reductor.reduccion(1, 6, 0) = 94.98
        st112.reductor.reduccion(1, 7, 0) = 94.19
        st112.reductor.reduccion(1, 8, 0) = 101.86
        st112.reductor.reduccion(1, 9, 0) = 106.87
        st112.reductor.reduccion(1, 10, 0) = 105.06
        st112.reductor.reduccion(1, 11, 0) = 101.12
        st112.reductor.reduccion(1, 12, 0) = 99.76
        st112.reductor.reduccion(1, 13, 0) = 102.32
        st112.reductor.reduccion(1, 14, 0) = 103.19
        st112.reductor.reduccion(1, 15, 0) = 103.13
        st112.reductor.reduccion(1, 16, 0) = 101.5
        st112.reductor.reduccion(1, 17, 0) = 100.3
        st112.reductor.reduccion(1, 18, 0) = 100.25
        st112.reductor.reduccion(1, 19, 0) = 102.35
        st112.reductor.reduccion(1, 20, 0) = 101.19
        st112.reductor.reduccion(1, 21, 0) = 102.22
        st112.reductor.reduccion(1, 22, 0) = 104.16
        ' 110.43 is the largest value in the table, so it becomes exactly 0 after the subtraction.
        ' Through the mirror loop, band 23 at index 72 is 0 as well. Raising any other entry above
        ' it would move the reference and shift every normalised value.
        st112.reductor.reduccion(1, 23, 0) = 110.43
        st112.reductor.reduccion(1, 24, 0) = 107.04
        st112.reductor.reduccion(1, 25, 0) = 104.38
        st112.reductor.reduccion(1, 26, 0) = 108.83
        st112.reductor.reduccion(1, 27, 0) = 109.5
        st112.reductor.reduccion(1, 28, 0) = 105.71
        st112.reductor.reduccion(1, 29, 0) = 107.64
        st112.reductor.reduccion(1, 30, 0) = 105.08
        ' After normalisation, band 31 at index 0 becomes 93.54 - 110.43 = -16.89.
        st112.reductor.reduccion(1, 31, 0) = 93.54

        ' This is the block for angle index 2. Band 1 here is 76.58, which normalises to -33.85,
        ' the value used in the index 1 interpolation example.
        st112.reductor.reduccion(1, 1, 2) = 76.58
        st112.reductor.reduccion(1, 2, 2) = 81.09
        st112.reductor.reduccion(1, 3, 2) = 85.81
        st112.reductor.reduccion(1, 4, 2) = 90.19
        st112.reductor.reduccion(1, 5, 2) = 93.9
        st112.reductor.reduccion(1, 6, 2) = 94.94
        st112.reductor.reduccion(1, 7, 2) = 94.24
        st112.reductor.reduccion(1, 8, 2) = 101.88
        st112.reductor.reduccion(1, 9, 2) = 106.93
        st112.reductor.reduccion(1, 10, 2) = 104.87
        st112.reductor.reduccion(1, 11, 2) = 100.73
        st112.reductor.reduccion(1, 12, 2) = 99.78
        st112.reductor.reduccion(1, 13, 2) = 102.21
        st112.reductor.reduccion(1, 14, 2) = 103.02
        st112.reductor.reduccion(1, 15, 2) = 103.09
        st112.reductor.reduccion(1, 16, 2) = 100.98
        st112.reductor.reduccion(1, 17, 2) = 100.17
        st112.reductor.reduccion(1, 18, 2) = 99.79
        st112.reductor.reduccion(1, 19, 2) = 101.1
        st112.reductor.reduccion(1, 20, 2) = 100.32
        st112.reductor.reduccion(1, 21, 2) = 101.38
        st112.reductor.reduccion(1, 22, 2) = 101.95
        ' Band 23 drops from 110.43 at index 0 to 106.82 here, which is -3.61 after normalisation.
        st112.reductor.reduccion(1, 23, 2) = 106.82
        st112.reductor.reduccion(1, 24, 2) = 100.61
        st112.reductor.reduccion(1, 25, 2) = 98.13
        st112.reductor.reduccion(1, 26, 2) = 101.82
        st112.reductor.reduccion(1, 27, 2) = 105.39
        st112.reductor.reduccion(1, 28, 2) = 102.63
        st112.reductor.reduccion(1, 29, 2) = 102.58
        st112.reductor.reduccion(1, 30, 2) = 102.78
        st112.reductor.reduccion(1, 31, 2) = 80.98

        st112.reductor.reduccion(1, 1, 4) = 77.33
        st112.reductor.reduccion(1, 2, 4) = 81.1
        st112.reductor.reduccion(1, 3, 4) = 85.63
        st112.reductor.reduccion(1, 4, 4) = 90.04
        st112.reductor.reduccion(1, 5, 4) = 93.76
        st112.reductor.reduccion(1, 6, 4) = 94.94
        st112.reductor.reduccion(1, 7, 4) = 93.9
        st112.reductor.reduccion(1, 8, 4) = 101.6
        st112.reductor.reduccion(1, 9, 4) = 106.9
        st112.reductor.reduccion(1, 10, 4) = 104.68
        st112.reductor.reduccion(1, 11, 4) = 100.4
        st112.reductor.reduccion(1, 12, 4) = 100.1
        st112.reductor.reduccion(1, 13, 4) = 102.35
        st112.reductor.reduccion(1, 14, 4) = 103.04
        st112.reductor.reduccion(1, 15, 4) = 101.79
        st112.reductor.reduccion(1, 16, 4) = 100.33
        st112.reductor.reduccion(1, 17, 4) = 99.17
        st112.reductor.reduccion(1, 18, 4) = 98.28
        st112.reductor.reduccion(1, 19, 4) = 99.37
        st112.reductor.reduccion(1, 20, 4) = 95.72
        st112.reductor.reduccion(1, 21, 4) = 96.28
        st112.reductor.reduccion(1, 22, 4) = 96.77
        ' Band 23 at index 4 is 92.67, which normalises to -17.76.
        st112.reductor.reduccion(1, 23, 4) = 92.67
        st112.reductor.reduccion(1, 24, 4) = 97.39
        st112.reductor.reduccion(1, 25, 4) = 97.2
        st112.reductor.reduccion(1, 26, 4) = 92.82
        st112.reductor.reduccion(1, 27, 4) = 92.03
        st112.reductor.reduccion(1, 28, 4) = 86.29
        st112.reductor.reduccion(1, 29, 4) = 96.45
        st112.reductor.reduccion(1, 30, 4) = 89.41
        st112.reductor.reduccion(1, 31, 4) = 78.46

        st112.reductor.reduccion(1, 1, 6) = 76.85
        st112.reductor.reduccion(1, 2, 6) = 80.9
        st112.reductor.reduccion(1, 3, 6) = 85.43
        st112.reductor.reduccion(1, 4, 6) = 89.94
        st112.reductor.reduccion(1, 5, 6) = 93.4
        st112.reductor.reduccion(1, 6, 6) = 94.2
        st112.reductor.reduccion(1, 7, 6) = 93.78
        st112.reductor.reduccion(1, 8, 6) = 101.11
        ' 107.23 for band 9 is the highest value in the index 6 block. It normalises to -3.2 and
        ' not to 0, because the reference is the peak of the whole table, not the peak of each
        ' block.
        st112.reductor.reduccion(1, 9, 6) = 107.23
        st112.reductor.reduccion(1, 10, 6) = 104.1
        st112.reductor.reduccion(1, 11, 6) = 99.86
        st112.reductor.reduccion(1, 12, 6) = 99.65
        st112.reductor.reduccion(1, 13, 6) = 101.61
        st112.reductor.reduccion(1, 14, 6) = 103.76
        st112.reductor.reduccion(1, 15, 6) = 100.72
        st112.reductor.reduccion(1, 16, 6) = 99.5
        st112.reductor.reduccion(1, 17, 6) = 97.46
        st112.reductor.reduccion(1, 18, 6) = 96.32
        st112.reductor.reduccion(1, 19, 6) = 95.56
        st112.reductor.reduccion(1, 20, 6) = 91.72
        st112.reductor.reduccion(1, 21, 6) = 94.89
        st112.reductor.reduccion(1, 22, 6) = 93.41
        st112.reductor.reduccion(1, 23, 6) = 96.1
        st112.reductor.reduccion(1, 24, 6) = 88.58
        st112.reductor.reduccion(1, 25, 6) = 85.54
        st112.reductor.reduccion(1, 26, 6) = 89.2
        st112.reductor.reduccion(1, 27, 6) = 86.77
        st112.reductor.reduccion(1, 28, 6) = 88.42
        st112.reductor.reduccion(1, 29, 6) = 89.27
        st112.reductor.reduccion(1, 30, 6) = 87.27
        st112.reductor.reduccion(1, 31, 6) = 77.48

        st112.reductor.reduccion(1, 1, 8) = 76.11
        st112.reductor.reduccion(1, 2, 8) = 80.69
        st112.reductor.reduccion(1, 3, 8) = 85.55
        st112.reductor.reduccion(1, 4, 8) = 89.66
        st112.reductor.reduccion(1, 5, 8) = 93.26
        st112.reductor.reduccion(1, 6, 8) = 94.02
        st112.reductor.reduccion(1, 7, 8) = 93.37
        st112.reductor.reduccion(1, 8, 8) = 100.2
        st112.reductor.reduccion(1, 9, 8) = 106.39
        st112.reductor.reduccion(1, 10, 8) = 104.19
        st112.reductor.reduccion(1, 11, 8) = 99.5
        st112.reductor.reduccion(1, 12, 8) = 98.22
        st112.reductor.reduccion(1, 13, 8) = 100.6
        st112.reductor.reduccion(1, 14, 8) = 102.84
        st112.reductor.reduccion(1, 15, 8) = 99.77
        st112.reductor.reduccion(1, 16, 8) = 96.58
        st112.reductor.reduccion(1, 17, 8) = 95.47
        st112.reductor.reduccion(1, 18, 8) = 92.82
        st112.reductor.reduccion(1, 19, 8) = 91.26
        st112.reductor.reduccion(1, 20, 8) = 93.83
        st112.reductor.reduccion(1, 21, 8) = 94.53
        st112.reductor.reduccion(1, 22, 8) = 88.71
        st112.reductor.reduccion(1, 23, 8) = 94.56
        st112.reductor.reduccion(1, 24, 8) = 91.63
        st112.reductor.reduccion(1, 25, 8) = 82
        st112.reductor.reduccion(1, 26, 8) = 94.18
        st112.reductor.reduccion(1, 27, 8) = 91.66
        st112.reductor.reduccion(1, 28, 8) = 89.64
        st112.reductor.reduccion(1, 29, 8) = 91.08
        st112.reductor.reduccion(1, 30, 8) = 95.73
        ' Band 31 at index 8 is 66.08, which normalises to -44.35.
        st112.reductor.reduccion(1, 31, 8) = 66.08

        st112.reductor.reduccion(1, 1, 10) = 76.45
        st112.reductor.reduccion(1, 2, 10) = 80.77
        st112.reductor.reduccion(1, 3, 10) = 85.62
        st112.reductor.reduccion(1, 4, 10) = 90.02
        st112.reductor.reduccion(1, 5, 10) = 93.66
        st112.reductor.reduccion(1, 6, 10) = 94.61
        st112.reductor.reduccion(1, 7, 10) = 93.42
        st112.reductor.reduccion(1, 8, 10) = 99.12
        st112.reductor.reduccion(1, 9, 10) = 105.93
        st112.reductor.reduccion(1, 10, 10) = 103.96
        st112.reductor.reduccion(1, 11, 10) = 98.24
        st112.reductor.reduccion(1, 12, 10) = 98.54
        st112.reductor.reduccion(1, 13, 10) = 99.44
        st112.reductor.reduccion(1, 14, 10) = 101.68
        st112.reductor.reduccion(1, 15, 10) = 98.63
        st112.reductor.reduccion(1, 16, 10) = 95.38
        st112.reductor.reduccion(1, 17, 10) = 91.51
        st112.reductor.reduccion(1, 18, 10) = 90.27
        st112.reductor.reduccion(1, 19, 10) = 87.05
        st112.reductor.reduccion(1, 20, 10) = 93.18
        st112.reductor.reduccion(1, 21, 10) = 91.02
        st112.reductor.reduccion(1, 22, 10) = 88.6
        st112.reductor.reduccion(1, 23, 10) = 91.11
        st112.reductor.reduccion(1, 24, 10) = 88.77
        st112.reductor.reduccion(1, 25, 10) = 88.05
        st112.reductor.reduccion(1, 26, 10) = 91.4
        st112.reductor.reduccion(1, 27, 10) = 94.96
        st112.reductor.reduccion(1, 28, 10) = 89.15
        st112.reductor.reduccion(1, 29, 10) = 94.32
        st112.reductor.reduccion(1, 30, 10) = 90.64
        st112.reductor.reduccion(1, 31, 10) = 73.68

        ' 81.35 is the highest band 1 value in any block and normalises to -29.08. With index 10
        ' at 76.45, or -33.98, odd index 11 for band 1 becomes (-33.98 + -29.08) / 2 = -31.53.
        st112.reductor.reduccion(1, 1, 12) = 81.35
        st112.reductor.reduccion(1, 2, 12) = 81.08
        st112.reductor.reduccion(1, 3, 12) = 85.66
        st112.reductor.reduccion(1, 4, 12) = 90.03
        st112.reductor.reduccion(1, 5, 12) = 93.96
        st112.reductor.reduccion(1, 6, 12) = 94.94
        st112.reductor.reduccion(1, 7, 12) = 93.33
        st112.reductor.reduccion(1, 8, 12) = 97.92
        st112.reductor.reduccion(1, 9, 12) = 105.47
        st112.reductor.reduccion(1, 10, 12) = 103.35
        st112.reductor.reduccion(1, 11, 12) = 96.88
        st112.reductor.reduccion(1, 12, 12) = 98.49
        st112.reductor.reduccion(1, 13, 12) = 99.29
        st112.reductor.reduccion(1, 14, 12) = 99.79
        st112.reductor.reduccion(1, 15, 12) = 94.96
        st112.reductor.reduccion(1, 16, 12) = 91.29
        st112.reductor.reduccion(1, 17, 12) = 89.92
        st112.reductor.reduccion(1, 18, 12) = 84.51
        st112.reductor.reduccion(1, 19, 12) = 83.96
        st112.reductor.reduccion(1, 20, 12) = 91.73
        st112.reductor.reduccion(1, 21, 12) = 85.09
        st112.reductor.reduccion(1, 22, 12) = 88.81
        st112.reductor.reduccion(1, 23, 12) = 87.44
        st112.reductor.reduccion(1, 24, 12) = 94.61
        st112.reductor.reduccion(1, 25, 12) = 87.81
        st112.reductor.reduccion(1, 26, 12) = 84.09
        st112.reductor.reduccion(1, 27, 12) = 88.06
        st112.reductor.reduccion(1, 28, 12) = 85.65
        st112.reductor.reduccion(1, 29, 12) = 88.88
        st112.reductor.reduccion(1, 30, 12) = 89.4
        st112.reductor.reduccion(1, 31, 12) = 62.69

        st112.reductor.reduccion(1, 1, 14) = 76.81
        st112.reductor.reduccion(1, 2, 14) = 80.89
        st112.reductor.reduccion(1, 3, 14) = 85.51
        st112.reductor.reduccion(1, 4, 14) = 89.95
        st112.reductor.reduccion(1, 5, 14) = 93.78
        st112.reductor.reduccion(1, 6, 14) = 94.22
        st112.reductor.reduccion(1, 7, 14) = 93.17
        st112.reductor.reduccion(1, 8, 14) = 96.59
        st112.reductor.reduccion(1, 9, 14) = 104.62
        st112.reductor.reduccion(1, 10, 14) = 102.54
        st112.reductor.reduccion(1, 11, 14) = 95.94
        st112.reductor.reduccion(1, 12, 14) = 97.15
        st112.reductor.reduccion(1, 13, 14) = 97.96
        st112.reductor.reduccion(1, 14, 14) = 97.93
        st112.reductor.reduccion(1, 15, 14) = 91.86
        st112.reductor.reduccion(1, 16, 14) = 87.82
        st112.reductor.reduccion(1, 17, 14) = 88.32
        ' Band 18 at index 14 is 79.82, which normalises to -30.61.
        st112.reductor.reduccion(1, 18, 14) = 79.82
        st112.reductor.reduccion(1, 19, 14) = 84.01
        st112.reductor.reduccion(1, 20, 14) = 86.97
        st112.reductor.reduccion(1, 21, 14) = 79.78
        st112.reductor.reduccion(1, 22, 14) = 85.89
        st112.reductor.reduccion(1, 23, 14) = 87.66
        st112.reductor.reduccion(1, 24, 14) = 80.96
        st112.reductor.reduccion(1, 25, 14) = 83.37
        st112.reductor.reduccion(1, 26, 14) = 79.75
        st112.reductor.reduccion(1, 27, 14) = 81.03
        st112.reductor.reduccion(1, 28, 14) = 84.46
        st112.reductor.reduccion(1, 29, 14) = 80.17
        st112.reductor.reduccion(1, 30, 14) = 85.57
        st112.reductor.reduccion(1, 31, 14) = 75.97

        st112.reductor.reduccion(1, 1, 16) = 76.45
        st112.reductor.reduccion(1, 2, 16) = 80.76
        st112.reductor.reduccion(1, 3, 16) = 85.41
        st112.reductor.reduccion(1, 4, 16) = 89.93
        st112.reductor.reduccion(1, 5, 16) = 93.55
        st112.reductor.reduccion(1, 6, 16) = 94.79
        st112.reductor.reduccion(1, 7, 16) = 93.12
        st112.reductor.reduccion(1, 8, 16) = 95.07
        st112.reductor.reduccion(1, 9, 16) = 103.77
        st112.reductor.reduccion(1, 10, 16) = 102.09
        st112.reductor.reduccion(1, 11, 16) = 93.62
        st112.reductor.reduccion(1, 12, 16) = 95.53
        st112.reductor.reduccion(1, 13, 16) = 95.55
        st112.reductor.reduccion(1, 14, 16) = 93.76
        st112.reductor.reduccion(1, 15, 16) = 91.47
        st112.reductor.reduccion(1, 16, 16) = 83.98
        st112.reductor.reduccion(1, 17, 16) = 85.48
        st112.reductor.reduccion(1, 18, 16) = 75.65
        st112.reductor.reduccion(1, 19, 16) = 82.89
        st112.reductor.reduccion(1, 20, 16) = 85.52
        st112.reductor.reduccion(1, 21, 16) = 80.61
        st112.reductor.reduccion(1, 22, 16) = 83.43
        st112.reductor.reduccion(1, 23, 16) = 83.73
        st112.reductor.reduccion(1, 24, 16) = 84.42
        st112.reductor.reduccion(1, 25, 16) = 83.32
        st112.reductor.reduccion(1, 26, 16) = 84.19
        st112.reductor.reduccion(1, 27, 16) = 83.11
        st112.reductor.reduccion(1, 28, 16) = 75.98
        st112.reductor.reduccion(1, 29, 16) = 77.65
        st112.reductor.reduccion(1, 30, 16) = 77.69
        st112.reductor.reduccion(1, 31, 16) = 68.97

        st112.reductor.reduccion(1, 1, 18) = 78.02
        st112.reductor.reduccion(1, 2, 18) = 80.83
        st112.reductor.reduccion(1, 3, 18) = 85.14
        st112.reductor.reduccion(1, 4, 18) = 90.05
        st112.reductor.reduccion(1, 5, 18) = 93.34
        st112.reductor.reduccion(1, 6, 18) = 93.92
        st112.reductor.reduccion(1, 7, 18) = 93.06
        st112.reductor.reduccion(1, 8, 18) = 93.28
        st112.reductor.reduccion(1, 9, 18) = 102.95
        st112.reductor.reduccion(1, 10, 18) = 101.5
        st112.reductor.reduccion(1, 11, 18) = 93.35
        st112.reductor.reduccion(1, 12, 18) = 94.69
        st112.reductor.reduccion(1, 13, 18) = 94.94
        st112.reductor.reduccion(1, 14, 18) = 95.61
        st112.reductor.reduccion(1, 15, 18) = 89.2
        st112.reductor.reduccion(1, 16, 18) = 80.23
        st112.reductor.reduccion(1, 17, 18) = 83.01
        st112.reductor.reduccion(1, 18, 18) = 77.43
        st112.reductor.reduccion(1, 19, 18) = 83.13
        st112.reductor.reduccion(1, 20, 18) = 81.27
        st112.reductor.reduccion(1, 21, 18) = 79.1
        st112.reductor.reduccion(1, 22, 18) = 79.47
        st112.reductor.reduccion(1, 23, 18) = 83.5
        st112.reductor.reduccion(1, 24, 18) = 87.59
        st112.reductor.reduccion(1, 25, 18) = 78.25
        st112.reductor.reduccion(1, 26, 18) = 81.16
        st112.reductor.reduccion(1, 27, 18) = 85.25
        st112.reductor.reduccion(1, 28, 18) = 78.65
        ' Band 29 at index 18 is 71.03, which normalises to -39.4.
        st112.reductor.reduccion(1, 29, 18) = 71.03
        st112.reductor.reduccion(1, 30, 18) = 74.96
        st112.reductor.reduccion(1, 31, 18) = 63.4

        st112.reductor.reduccion(1, 1, 20) = 77.43
        st112.reductor.reduccion(1, 2, 20) = 81.49
        st112.reductor.reduccion(1, 3, 20) = 85.35
        st112.reductor.reduccion(1, 4, 20) = 89.86
        st112.reductor.reduccion(1, 5, 20) = 93.58
        st112.reductor.reduccion(1, 6, 20) = 94.16
        st112.reductor.reduccion(1, 7, 20) = 92.86
        st112.reductor.reduccion(1, 8, 20) = 91.31
        st112.reductor.reduccion(1, 9, 20) = 101.93
        st112.reductor.reduccion(1, 10, 20) = 100.96
        st112.reductor.reduccion(1, 11, 20) = 93.21
        st112.reductor.reduccion(1, 12, 20) = 93.8
        st112.reductor.reduccion(1, 13, 20) = 92.98
        st112.reductor.reduccion(1, 14, 20) = 93.89
        st112.reductor.reduccion(1, 15, 20) = 88.06
        st112.reductor.reduccion(1, 16, 20) = 84.18
        st112.reductor.reduccion(1, 17, 20) = 82.25
        st112.reductor.reduccion(1, 18, 20) = 77.61
        st112.reductor.reduccion(1, 19, 20) = 83.91
        st112.reductor.reduccion(1, 20, 20) = 81.57
        st112.reductor.reduccion(1, 21, 20) = 76.78
        st112.reductor.reduccion(1, 22, 20) = 79.34
        st112.reductor.reduccion(1, 23, 20) = 75.65
        st112.reductor.reduccion(1, 24, 20) = 74.41
        st112.reductor.reduccion(1, 25, 20) = 75.85
        st112.reductor.reduccion(1, 26, 20) = 81.4
        st112.reductor.reduccion(1, 27, 20) = 78.15
        st112.reductor.reduccion(1, 28, 20) = 76.57
        st112.reductor.reduccion(1, 29, 20) = 71.2
        st112.reductor.reduccion(1, 30, 20) = 69.79
        ' Band 31 at index 20 is 61.49, which normalises to -48.94.
        st112.reductor.reduccion(1, 31, 20) = 61.49

        st112.reductor.reduccion(1, 1, 22) = 77.16
        st112.reductor.reduccion(1, 2, 22) = 81.29
        st112.reductor.reduccion(1, 3, 22) = 85.67
        st112.reductor.reduccion(1, 4, 22) = 90.16
        st112.reductor.reduccion(1, 5, 22) = 93.84
        st112.reductor.reduccion(1, 6, 22) = 94
        st112.reductor.reduccion(1, 7, 22) = 92.98
        st112.reductor.reduccion(1, 8, 22) = 90.33
        st112.reductor.reduccion(1, 9, 22) = 101.07
        st112.reductor.reduccion(1, 10, 22) = 100.57
        st112.reductor.reduccion(1, 11, 22) = 93.56
        st112.reductor.reduccion(1, 12, 22) = 92.2
        st112.reductor.reduccion(1, 13, 22) = 92.03
        st112.reductor.reduccion(1, 14, 22) = 96.14
        st112.reductor.reduccion(1, 15, 22) = 86.9
        st112.reductor.reduccion(1, 16, 22) = 86.83
        st112.reductor.reduccion(1, 17, 22) = 81.82
        st112.reductor.reduccion(1, 18, 22) = 77.83
        st112.reductor.reduccion(1, 19, 22) = 83.16
        st112.reductor.reduccion(1, 20, 22) = 83.84
        st112.reductor.reduccion(1, 21, 22) = 76.66
        st112.reductor.reduccion(1, 22, 22) = 78.1
        st112.reductor.reduccion(1, 23, 22) = 83.6
        st112.reductor.reduccion(1, 24, 22) = 82.09
        st112.reductor.reduccion(1, 25, 22) = 75.07
        st112.reductor.reduccion(1, 26, 22) = 81.49
        st112.reductor.reduccion(1, 27, 22) = 82.27
        st112.reductor.reduccion(1, 28, 22) = 76.78
        st112.reductor.reduccion(1, 29, 22) = 76.77
        st112.reductor.reduccion(1, 30, 22) = 74.73
        st112.reductor.reduccion(1, 31, 22) = 60.43

        st112.reductor.reduccion(1, 1, 24) = 78.38
        st112.reductor.reduccion(1, 2, 24) = 82.02
        st112.reductor.reduccion(1, 3, 24) = 85.97
        st112.reductor.reduccion(1, 4, 24) = 90.3
        st112.reductor.reduccion(1, 5, 24) = 94.19
        st112.reductor.reduccion(1, 6, 24) = 94.17
        st112.reductor.reduccion(1, 7, 24) = 93.01
        st112.reductor.reduccion(1, 8, 24) = 89.63
        st112.reductor.reduccion(1, 9, 24) = 99.92
        st112.reductor.reduccion(1, 10, 24) = 98.38
        st112.reductor.reduccion(1, 11, 24) = 94.46
        st112.reductor.reduccion(1, 12, 24) = 89.25
        st112.reductor.reduccion(1, 13, 24) = 90.42
        st112.reductor.reduccion(1, 14, 24) = 96.46
        st112.reductor.reduccion(1, 15, 24) = 84.67
        st112.reductor.reduccion(1, 16, 24) = 88.29
        st112.reductor.reduccion(1, 17, 24) = 83.17
        st112.reductor.reduccion(1, 18, 24) = 74.95
        st112.reductor.reduccion(1, 19, 24) = 76.07
        st112.reductor.reduccion(1, 20, 24) = 78.72
        st112.reductor.reduccion(1, 21, 24) = 79.41
        ' 67.79 for band 22 sits well below its neighbours 79.41 and 79.7. The final loops work
        ' only across angles, so this entry is interpolated and mirrored as stored, with no
        ' smoothing across bands.
        st112.reductor.reduccion(1, 22, 24) = 67.79
        st112.reductor.reduccion(1, 23, 24) = 79.7
        st112.reductor.reduccion(1, 24, 24) = 80.85
        st112.reductor.reduccion(1, 25, 24) = 76.02
        st112.reductor.reduccion(1, 26, 24) = 78.06
        st112.reductor.reduccion(1, 27, 24) = 83.14
        st112.reductor.reduccion(1, 28, 24) = 76.41
        st112.reductor.reduccion(1, 29, 24) = 74.54
        st112.reductor.reduccion(1, 30, 24) = 75.94
        ' Band 31 at index 24 is 59.66, which normalises to -50.77.
        st112.reductor.reduccion(1, 31, 24) = 59.66

        st112.reductor.reduccion(1, 1, 26) = 81.16
        st112.reductor.reduccion(1, 2, 26) = 81.9
        st112.reductor.reduccion(1, 3, 26) = 86.96
        st112.reductor.reduccion(1, 4, 26) = 90.34
        st112.reductor.reduccion(1, 5, 26) = 93.65
        st112.reductor.reduccion(1, 6, 26) = 93.84
        st112.reductor.reduccion(1, 7, 26) = 93.1
        st112.reductor.reduccion(1, 8, 26) = 89.32
        st112.reductor.reduccion(1, 9, 26) = 99.62
        st112.reductor.reduccion(1, 10, 26) = 99.59
        st112.reductor.reduccion(1, 11, 26) = 95.45
        st112.reductor.reduccion(1, 12, 26) = 86.66
        st112.reductor.reduccion(1, 13, 26) = 87.01
        st112.reductor.reduccion(1, 14, 26) = 94.63
        st112.reductor.reduccion(1, 15, 26) = 82.54
        st112.reductor.reduccion(1, 16, 26) = 86.46
        st112.reductor.reduccion(1, 17, 26) = 82.04
        st112.reductor.reduccion(1, 18, 26) = 75
        st112.reductor.reduccion(1, 19, 26) = 73.12
        st112.reductor.reduccion(1, 20, 26) = 81.28
        st112.reductor.reduccion(1, 21, 26) = 82.8
        st112.reductor.reduccion(1, 22, 26) = 76.17
        st112.reductor.reduccion(1, 23, 26) = 81.39
        st112.reductor.reduccion(1, 24, 26) = 83.59
        st112.reductor.reduccion(1, 25, 26) = 80.67
        st112.reductor.reduccion(1, 26, 26) = 82.17
        st112.reductor.reduccion(1, 27, 26) = 76.74
        st112.reductor.reduccion(1, 28, 26) = 76.77
        st112.reductor.reduccion(1, 29, 26) = 75.79
        st112.reductor.reduccion(1, 30, 26) = 77.87
        ' Band 31 at index 26 is 56.26, which normalises to -54.17.
        st112.reductor.reduccion(1, 31, 26) = 56.26

        st112.reductor.reduccion(1, 1, 28) = 77.8
        st112.reductor.reduccion(1, 2, 28) = 82.33
        st112.reductor.reduccion(1, 3, 28) = 85.95
        st112.reductor.reduccion(1, 4, 28) = 90.53
        st112.reductor.reduccion(1, 5, 28) = 94.12
        st112.reductor.reduccion(1, 6, 28) = 94.89
        st112.reductor.reduccion(1, 7, 28) = 93.73
        st112.reductor.reduccion(1, 8, 28) = 89.72
        st112.reductor.reduccion(1, 9, 28) = 98.36
        st112.reductor.reduccion(1, 10, 28) = 99.34
        st112.reductor.reduccion(1, 11, 28) = 96
        st112.reductor.reduccion(1, 12, 28) = 86.14
        st112.reductor.reduccion(1, 13, 28) = 84.33
        st112.reductor.reduccion(1, 14, 28) = 94.12
        st112.reductor.reduccion(1, 15, 28) = 78.23
        st112.reductor.reduccion(1, 16, 28) = 84.7
        st112.reductor.reduccion(1, 17, 28) = 78.83
        st112.reductor.reduccion(1, 18, 28) = 74.87
        st112.reductor.reduccion(1, 19, 28) = 77.82
        st112.reductor.reduccion(1, 20, 28) = 81.14
        st112.reductor.reduccion(1, 21, 28) = 81.11
        st112.reductor.reduccion(1, 22, 28) = 76.14
        st112.reductor.reduccion(1, 23, 28) = 77.23
        st112.reductor.reduccion(1, 24, 28) = 80.75
        st112.reductor.reduccion(1, 25, 28) = 73.71
        st112.reductor.reduccion(1, 26, 28) = 78.27
        st112.reductor.reduccion(1, 27, 28) = 79.41
        st112.reductor.reduccion(1, 28, 28) = 76.74
        st112.reductor.reduccion(1, 29, 28) = 78.13
        st112.reductor.reduccion(1, 30, 28) = 73.27
        st112.reductor.reduccion(1, 31, 28) = 54.65

        st112.reductor.reduccion(1, 1, 30) = 76.87
        st112.reductor.reduccion(1, 2, 30) = 80.82
        st112.reductor.reduccion(1, 3, 30) = 85.58
        st112.reductor.reduccion(1, 4, 30) = 90.96
        st112.reductor.reduccion(1, 5, 30) = 93.82
        st112.reductor.reduccion(1, 6, 30) = 95.06
        st112.reductor.reduccion(1, 7, 30) = 93.53
        st112.reductor.reduccion(1, 8, 30) = 90.3
        st112.reductor.reduccion(1, 9, 30) = 97.69
        st112.reductor.reduccion(1, 10, 30) = 99.12
        st112.reductor.reduccion(1, 11, 30) = 96.66
        st112.reductor.reduccion(1, 12, 30) = 86.63
        st112.reductor.reduccion(1, 13, 30) = 85.01
        st112.reductor.reduccion(1, 14, 30) = 93.55
        st112.reductor.reduccion(1, 15, 30) = 76.26
        st112.reductor.reduccion(1, 16, 30) = 82.46
        st112.reductor.reduccion(1, 17, 30) = 76.68
        st112.reductor.reduccion(1, 18, 30) = 73.2
        st112.reductor.reduccion(1, 19, 30) = 78.23
        st112.reductor.reduccion(1, 20, 30) = 83.88
        st112.reductor.reduccion(1, 21, 30) = 76.21
        st112.reductor.reduccion(1, 22, 30) = 72.74
        st112.reductor.reduccion(1, 23, 30) = 76.73
        st112.reductor.reduccion(1, 24, 30) = 79.3
        st112.reductor.reduccion(1, 25, 30) = 76.23
        st112.reductor.reduccion(1, 26, 30) = 75.86
        st112.reductor.reduccion(1, 27, 30) = 79.94
        st112.reductor.reduccion(1, 28, 30) = 75.33
        st112.reductor.reduccion(1, 29, 30) = 67.7
        st112.reductor.reduccion(1, 30, 30) = 70.67
        ' Band 31 at index 30 is 53.22, which normalises to -57.21.
        st112.reductor.reduccion(1, 31, 30) = 53.22

        st112.reductor.reduccion(1, 1, 32) = 79.1
        st112.reductor.reduccion(1, 2, 32) = 81.67
        st112.reductor.reduccion(1, 3, 32) = 85.67
        st112.reductor.reduccion(1, 4, 32) = 90.24
        st112.reductor.reduccion(1, 5, 32) = 93.81
        st112.reductor.reduccion(1, 6, 32) = 94.96
        st112.reductor.reduccion(1, 7, 32) = 93.15
        st112.reductor.reduccion(1, 8, 32) = 90.17
        st112.reductor.reduccion(1, 9, 32) = 96.89
        st112.reductor.reduccion(1, 10, 32) = 98.84
        st112.reductor.reduccion(1, 11, 32) = 97.23
        st112.reductor.reduccion(1, 12, 32) = 89.48
        st112.reductor.reduccion(1, 13, 32) = 86.9
        st112.reductor.reduccion(1, 14, 32) = 93.01
        st112.reductor.reduccion(1, 15, 32) = 82.55
        st112.reductor.reduccion(1, 16, 32) = 86.13
        st112.reductor.reduccion(1, 17, 32) = 78.87
        st112.reductor.reduccion(1, 18, 32) = 68.19
        st112.reductor.reduccion(1, 19, 32) = 74.33
        st112.reductor.reduccion(1, 20, 32) = 80.95
        st112.reductor.reduccion(1, 21, 32) = 76.68
        st112.reductor.reduccion(1, 22, 32) = 75.92
        st112.reductor.reduccion(1, 23, 32) = 75.95
        st112.reductor.reduccion(1, 24, 32) = 78.96
        st112.reductor.reduccion(1, 25, 32) = 75.11
        st112.reductor.reduccion(1, 26, 32) = 75.17
        st112.reductor.reduccion(1, 27, 32) = 77.18
        st112.reductor.reduccion(1, 28, 32) = 70.93
        st112.reductor.reduccion(1, 29, 32) = 69.43
        st112.reductor.reduccion(1, 30, 32) = 68.66
        ' Band 31 at index 32 is 49.12, which normalises to -61.31.
        st112.reductor.reduccion(1, 31, 32) = 49.12

        st112.reductor.reduccion(1, 1, 34) = 77.37
        st112.reductor.reduccion(1, 2, 34) = 81.71
        st112.reductor.reduccion(1, 3, 34) = 85.18
        st112.reductor.reduccion(1, 4, 34) = 89.4
        st112.reductor.reduccion(1, 5, 34) = 92.45
        st112.reductor.reduccion(1, 6, 34) = 93.98
        st112.reductor.reduccion(1, 7, 34) = 92.7
        st112.reductor.reduccion(1, 8, 34) = 91.11
        st112.reductor.reduccion(1, 9, 34) = 96.25
        st112.reductor.reduccion(1, 10, 34) = 98.89
        st112.reductor.reduccion(1, 11, 34) = 97.62
        st112.reductor.reduccion(1, 12, 34) = 91.16
        st112.reductor.reduccion(1, 13, 34) = 87.68
        st112.reductor.reduccion(1, 14, 34) = 91.94
        st112.reductor.reduccion(1, 15, 34) = 84
        st112.reductor.reduccion(1, 16, 34) = 87.91
        st112.reductor.reduccion(1, 17, 34) = 83.44
        st112.reductor.reduccion(1, 18, 34) = 68.31
        st112.reductor.reduccion(1, 19, 34) = 72.36
        st112.reductor.reduccion(1, 20, 34) = 75.52
        st112.reductor.reduccion(1, 21, 34) = 74.41
        st112.reductor.reduccion(1, 22, 34) = 72.41
        st112.reductor.reduccion(1, 23, 34) = 74.02
        st112.reductor.reduccion(1, 24, 34) = 73.73
        st112.reductor.reduccion(1, 25, 34) = 70.49
        st112.reductor.reduccion(1, 26, 34) = 72.94
        st112.reductor.reduccion(1, 27, 34) = 72.72
        st112.reductor.reduccion(1, 28, 34) = 66.06
        st112.reductor.reduccion(1, 29, 34) = 62.23
        st112.reductor.reduccion(1, 30, 34) = 64.39
        ' Band 31 at index 34 is 48.67, which normalises to -61.76. With index 36 at -62.28, the
        ' interpolated index 35 is -62.02, and the mirror copies that value to index 37.
        st112.reductor.reduccion(1, 31, 34) = 48.67

        ' Index 36 is the last measured block. The odd interpolation reads it as the upper
        ' neighbour of index 35, and the mirror loop writes it onto itself.
        st112.reductor.reduccion(1, 1, 36) = 77.15
        st112.reductor.reduccion(1, 2, 36) = 80.92
        st112.reductor.reduccion(1, 3, 36) = 85
        st112.reductor.reduccion(1, 4, 36) = 89.28
        st112.reductor.reduccion(1, 5, 36) = 93.1
        st112.reductor.reduccion(1, 6, 36) = 94.77
        st112.reductor.reduccion(1, 7, 36) = 92.68
        st112.reductor.reduccion(1, 8, 36) = 91.67
        st112.reductor.reduccion(1, 9, 36) = 95.24
        st112.reductor.reduccion(1, 10, 36) = 98.91
        st112.reductor.reduccion(1, 11, 36) = 98.04
        st112.reductor.reduccion(1, 12, 36) = 93.01
        st112.reductor.reduccion(1, 13, 36) = 89.68
        st112.reductor.reduccion(1, 14, 36) = 90.32
        st112.reductor.reduccion(1, 15, 36) = 81.99
        st112.reductor.reduccion(1, 16, 36) = 88.96
        st112.reductor.reduccion(1, 17, 36) = 85.34
        st112.reductor.reduccion(1, 18, 36) = 72.04
        st112.reductor.reduccion(1, 19, 36) = 76.85
        st112.reductor.reduccion(1, 20, 36) = 81.44
        st112.reductor.reduccion(1, 21, 36) = 72.57
        st112.reductor.reduccion(1, 22, 36) = 74.44
        st112.reductor.reduccion(1, 23, 36) = 75.68
        st112.reductor.reduccion(1, 24, 36) = 73.62
        st112.reductor.reduccion(1, 25, 36) = 72.78
        st112.reductor.reduccion(1, 26, 36) = 68.19
        st112.reductor.reduccion(1, 27, 36) = 67.17
        st112.reductor.reduccion(1, 28, 36) = 71.27
        st112.reductor.reduccion(1, 29, 36) = 64.45
        st112.reductor.reduccion(1, 30, 36) = 60.2
        ' 48.15 is the lowest value in the table. After normalisation the full range runs from
        ' -62.28 here to 0 at band 23, index 0.
        st112.reductor.reduccion(1, 31, 36) = 48.15
        ' Finds the loudest measured value over the 31 bands and the 19 even angle indexes 0..36.
        ' Only even indexes are scanned because the odd ones are not filled until after this. For
        ' this table the peak is 110.43, at band 23 and angle index 0. Starting at -1000 lets any
        ' level in the table win. The peak is kept only in this local, so the absolute scale of
        ' the table is gone once the method returns.
        Dim max As Single = -1000
        ' The bounds 31 and 36 are literals here and in the loops below, so they have to change
        ' together with numero_de_frecuencias and with the range of measured angle indexes.
        For indice_frecuencia As Integer = 1 To 31
            ' Angles are scanned in steps of 2 over 0 to 36. That gives 19 values per band and 589
            ' entries in all.
            For indice_angulo As Integer = 0 To 36 Step 2
                ' The comparison is strict, so on a tie the first entry found stays as max: lowest
                ' band first, then lowest angle. The value used is the same either way.
                If st112.reductor.reduccion(1, indice_frecuencia, indice_angulo) > max Then
                    max = st112.reductor.reduccion(1, indice_frecuencia, indice_angulo)
                End If
            Next
        Next

        ' Subtracts the peak so the loudest point becomes 0 and every other entry is zero or
        ' negative. For example, band 1 at angle index 0 goes from 76.41 to -34.02. Only even
        ' indexes are shifted, and the odd ones are derived from them afterwards.
        For indice_frecuencia As Integer = 1 To 31
            ' max no longer changes here, so every entry is shifted by the same amount whatever
            ' the loop order. Each entry is read and written exactly once.
            For indice_angulo As Integer = 0 To 36 Step 2
                st112.reductor.reduccion(1, indice_frecuencia, indice_angulo) = _
                st112.reductor.reduccion(1, indice_frecuencia, indice_angulo) - max
            Next
        Next

        ' Fills each odd angle index with the average of its two even neighbours, which are
        ' measured and already normalised. The average is taken on the level values themselves.
        ' For band 1 and index 1: (-33.85 + -34.02) / 2 = -33.935. This must run after the
        ' subtraction above, because that loop shifts only even indexes. Run earlier, the odd
        ' entries would keep absolute levels. Indexes run from 1 to 35, so a - 1 and a + 1 stay
        ' within 0..36.
        For indice_frecuencia As Integer = 1 To 31
            ' This loop writes only odd indexes and reads only even ones. No value it produces is
            ' read again within the loop, so the iteration order does not matter.
            For indice_angulo As Integer = 1 To 35 Step 2
                ' For band 23 at index 1: (-3.61 + 0) / 2 = -1.805, the average of indexes 2 and
                ' 0.
                st112.reductor.reduccion(1, indice_frecuencia, indice_angulo) = _
                (st112.reductor.reduccion(1, indice_frecuencia, indice_angulo + 1) + _
                st112.reductor.reduccion(1, indice_frecuencia, indice_angulo - 1)) / 2
            Next
        Next

        ' Mirrors the half set about index 36: entry 72 - a takes entry a, so 72 copies 0, 71
        ' copies 1, 40 copies 32, and 36 is written onto itself. The loop reads only 0..36 and
        ' writes only 36..72, so no copied value is read again. It must run after the
        ' interpolation above, or the odd entries 37..71 would receive values that were never
        ' filled. The reduccion array must hold angle indexes up to 72.
        For indice_frecuencia As Integer = 1 To 31
            ' The range covers both even and odd indexes from 0 to 36, so the interpolated odd
            ' entries are mirrored too. When indice_angulo is 36 the entry is both read and
            ' written, which leaves it unchanged.
            For indice_angulo As Integer = 0 To 36
                ' For band 31, index 38 takes index 34's -61.76 and index 72 takes index 0's
                ' -16.89.
                st112.reductor.reduccion(1, indice_frecuencia, 72 - indice_angulo) = _
                st112.reductor.reduccion(1, indice_frecuencia, indice_angulo)
            Next
        Next

    End Sub

End Class
