Imports Microsoft.Win32.Registry
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Loads the fixed LA-112a data into la112a: filter, level, the two outline drawings, rigging
    ''' angles, band centres and the reduction tables. Every field written here gets a literal or a
    ''' value derived from one, and the tables are rewritten before they are shifted. Running the
    ''' method again therefore gives the same result for these fields, and the shifts do not stack.
    ''' </summary>
    Private Sub zzz_configuracion_la112a()
        ' Every statement in this method writes a field of la112a. The only values it reads back
        ' are vertex coordinates it has just set and reductor.numero_de_frecuencias, which bounds
        ' the mirroring loop at the end.
        la112a.name = "LA-112a"

        ' correccion_guia_de_onda is set to True again just before the tables. The later
        ' assignment wins, so changing only this line has no effect by the end of the method.
        la112a.reductor.correccion_guia_de_onda = True
        ' peso and max_spl are plain literals. No later line of this method reads either one, so
        ' they can change without touching the drawing or the table code below.
        la112a.peso = 35.0
        ' The filter is set through a call to inicializar rather than by field writes. It takes 90
        ' first, then three Cross_over constants named for type, slope and SPEAKER. Numerically,
        ' 90 lies between frecuencia(7) = 80 and frecuencia(8) = 100 in the band table below.
        la112a.hpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        la112a.max_spl = 130

        'dibujo en la pantalla
        la112a.imagen.numero_de_puntos = 10
        ' Vertices are filled at indices 0 to 10 and line pairs at 1 to 11. So numero_de_lineas
        ' equals the number of pairs, and numero_de_puntos equals the highest vertex index, not
        ' the count of 11.
        la112a.imagen.numero_de_lineas = 11

        'dibujando el altavoz

        ' cuadrado
        la112a.imagen.vertice(0).X = 0.0
        ' Vertex 0 sits at half the front height: -0.349 / 2 = -0.1745. Vertices 9 and 10 copy
        ' this Y, so changing the height of vertex 2 means updating this value too.
        la112a.imagen.vertice(0).Y = -0.1745
        ' Vertex 1 at the origin is the top end of the baffle line X = 0. imagen_instalacion uses
        ' the same origin, and both outlines place the cabinet at zero or negative Y.
        la112a.imagen.vertice(1).X = 0.0
        la112a.imagen.vertice(1).Y = 0.0
        ' Vertex 2 closes the baffle at Y = -0.349, so the front of imagen spans 0.349 in Y.
        ' Vertex 10 of imagen_instalacion reuses this -0.349 further down.
        la112a.imagen.vertice(2).X = 0.0
        la112a.imagen.vertice(2).Y = -0.349

        ' Vertices 3 to 6 form the front profile in front of the baffle line X = 0, reaching X =
        ' 0.112 between Y = -0.082 and Y = -0.267.
        la112a.imagen.vertice(3).X = 0.08
        ' Vertices 3 and 6 both sit at X = 0.08, one at the top height and one at the bottom
        ' height. That makes pairs 2 and 6 level strokes 0.08 long.
        la112a.imagen.vertice(3).Y = 0.0
        la112a.imagen.vertice(4).X = 0.112
        ' From vertex 3 to vertex 4 the profile steps out by 0.032 in X (0.08 to 0.112) while
        ' dropping 0.082 in Y. The result is a slanted edge rather than a square corner.
        la112a.imagen.vertice(4).Y = -0.082
        la112a.imagen.vertice(5).X = 0.112
        ' Vertex 5 at -0.267 equals -0.349 + 0.082, the mirror of vertex 4 about the midline
        ' -0.1745, so the front profile is symmetric top to bottom. Moving one of these Y values
        ' without the other breaks that symmetry.
        la112a.imagen.vertice(5).Y = -0.267
        la112a.imagen.vertice(6).X = 0.08
        ' Vertex 6 repeats the Y of vertex 2, so pair 6 (vertex 6 to vertex 2) runs level along
        ' the bottom edge.
        la112a.imagen.vertice(6).Y = -0.349

        ' trapecio

        la112a.imagen.vertice(7).X = -0.304
        ' Vertices 7 and 8 are the rear corners at X = -0.304. With vertices 1 and 2 they give a
        ' rear outline that is shorter (-0.03 to -0.319) than the front (0 to -0.349).
        la112a.imagen.vertice(7).Y = -0.03
        ' Vertex 8 shares X = -0.304 with vertex 7. Pair 8 is therefore a vertical rear edge 0.289
        ' long, from -0.03 to -0.319.
        la112a.imagen.vertice(8).X = -0.304
        ' The rear Y values -0.03 and -0.319 average to -0.1745, the same midline as the front.
        ' The trapezoid is therefore symmetric about the height of vertex 0.
        la112a.imagen.vertice(8).Y = -0.319

        ' terminando de cerrar 
        la112a.imagen.vertice(9).X = 100
        ' X = 100 lies far outside the outline, whose widest X is -0.304 to 0.112. Line pair 11
        ' (vertex 9 to 10) is therefore a long horizontal stroke at the height of vertex 0.
        la112a.imagen.vertice(9).Y = la112a.imagen.vertice(0).Y
        ' Vertex 10 copies vertex 0, so both must be assigned before these lines run, as they are.
        la112a.imagen.vertice(10).X = la112a.imagen.vertice(0).X
        ' With both coordinates copied, vertex 10 coincides with vertex 0 at (0, -0.1745), the
        ' midpoint of the baffle.
        la112a.imagen.vertice(10).Y = la112a.imagen.vertice(0).Y

        ' Pair 1 names vertex 0 at both ends, so it spans zero length. This method writes pairs
        ' from index 1 up and never writes par_de_puntos(0).
        la112a.imagen.par_de_puntos(1).numero_1 = 0
        la112a.imagen.par_de_puntos(1).numero_2 = 0
        ' Pairs 2 to 6 trace the front profile 1→3→4→5→6→2. Pairs 7 to 9 trace the rear 2→8→7→1,
        ' and pair 10 draws the baffle 1→2. Vertex numbers here refer to the vertice indices set
        ' above.
        la112a.imagen.par_de_puntos(2).numero_1 = 1
        ' Pair 2 runs from (0, 0) to (0.08, 0), a level stroke along the top of the front profile.
        la112a.imagen.par_de_puntos(2).numero_2 = 3
        la112a.imagen.par_de_puntos(3).numero_1 = 3
        ' Pair 3 is the upper slanted edge, from (0.08, 0) to (0.112, -0.082).
        la112a.imagen.par_de_puntos(3).numero_2 = 4
        la112a.imagen.par_de_puntos(4).numero_1 = 4
        ' Pair 4 is the vertical front face at X = 0.112. It is 0.185 long, from -0.082 to -0.267.
        la112a.imagen.par_de_puntos(4).numero_2 = 5
        la112a.imagen.par_de_puntos(5).numero_1 = 5
        ' Pair 5 is the lower slanted edge back to X = 0.08. It matches pair 3 reflected about the
        ' midline.
        la112a.imagen.par_de_puntos(5).numero_2 = 6
        la112a.imagen.par_de_puntos(6).numero_1 = 6
        ' Pair 6 ends at vertex 2, the bottom of the baffle. Together with pair 10, pairs 2 to 6
        ' close the front polygon 1-3-4-5-6-2.
        la112a.imagen.par_de_puntos(6).numero_2 = 2
        la112a.imagen.par_de_puntos(7).numero_1 = 2
        ' Pair 7 leaves the baffle bottom (0, -0.349) for (-0.304, -0.319). It rises 0.03 over
        ' 0.304 in X, so the bottom of the trapezoid slopes rather than running level.
        la112a.imagen.par_de_puntos(7).numero_2 = 8
        la112a.imagen.par_de_puntos(8).numero_1 = 8
        ' Pair 8 is the rear edge. At 0.289 it is shorter than the 0.349 baffle, which is what
        ' makes the rear shape a trapezoid.
        la112a.imagen.par_de_puntos(8).numero_2 = 7
        la112a.imagen.par_de_puntos(9).numero_1 = 7
        ' Pair 9 returns from (-0.304, -0.03) to the origin, the mirror of pair 7's slope about
        ' the midline.
        la112a.imagen.par_de_puntos(9).numero_2 = 1
        la112a.imagen.par_de_puntos(10).numero_1 = 1
        ' Pair 10 is the one edge that both loops share. Without it, neither the front nor the
        ' rear polygon would be closed along X = 0.
        la112a.imagen.par_de_puntos(10).numero_2 = 2
        ' Pair 11 joins the far point (vertex 9) to the copy of vertex 0 (vertex 10).
        la112a.imagen.par_de_puntos(11).numero_1 = 9
        ' The last pair index written is 11, which equals numero_de_lineas above. An added pair
        ' would leave the two out of step unless numero_de_lineas is raised with it.
        la112a.imagen.par_de_puntos(11).numero_2 = 10

        'angulamiento
        la112a.imagen_instalacion.numero_de_puntos = 10
        ' As with imagen, vertices 0 to 10 are filled while numero_de_puntos is 10. No
        ' par_de_puntos entries for imagen_instalacion are written in this method.
        la112a.imagen_instalacion.numero_de_lineas = 7

        'dibujando el altavoz
        ' cuadrado
        la112a.imagen_instalacion.vertice(0).X = 0
        ' Vertex 0 here is at Y = -0.172, which is not half of this outline's -0.334 height;
        ' vertex 5 copies this Y.
        la112a.imagen_instalacion.vertice(0).Y = -0.172
        ' Vertex 1 at the origin again marks the top of the baffle, the same reference point as in
        ' imagen.
        la112a.imagen_instalacion.vertice(1).X = 0.0
        la112a.imagen_instalacion.vertice(1).Y = 0.0
        la112a.imagen_instalacion.vertice(2).X = 0.0
        ' Vertex 2 puts this baffle's bottom at -0.334. That is 0.015 higher than the -0.349 of
        ' imagen, so the two outlines differ in height.
        la112a.imagen_instalacion.vertice(2).Y = -0.334
        ' This outline is deeper at the front (X = 0.24) and has square front corners, unlike the
        ' stepped front of imagen.
        la112a.imagen_instalacion.vertice(3).X = 0.24
        ' Vertices 3 and 4 share X = 0.24 and take the top and bottom Y of the baffle. Together
        ' with vertices 1 and 2 they bound a rectangle 0.24 by 0.334 in front of X = 0.
        la112a.imagen_instalacion.vertice(3).Y = 0.0
        la112a.imagen_instalacion.vertice(4).X = 0.24
        la112a.imagen_instalacion.vertice(4).Y = -0.334

        ' trapecio
        la112a.imagen_instalacion.vertice(6).X = -0.355
        ' The rear Y values -0.052 and -0.292 average to -0.172, exactly the Y of vertex 0. The
        ' rear edge is therefore centred on that point rather than on the front's midpoint of
        ' -0.167.
        la112a.imagen_instalacion.vertice(6).Y = -0.052
        la112a.imagen_instalacion.vertice(7).X = -0.355
        ' Vertex 7 lies directly below vertex 6 at X = -0.355. That gives a rear edge 0.24 long,
        ' the same length as the front depth set by vertex 3.
        la112a.imagen_instalacion.vertice(7).Y = -0.292

        ' terminando de cerrar la pantalla
        la112a.imagen_instalacion.vertice(5).X = 100
        ' Vertex 5 copies the Y of vertex 0, which is already set above; moving this line before
        ' vertex 0 is assigned would copy a stale value.
        la112a.imagen_instalacion.vertice(5).Y = la112a.imagen_instalacion.vertice(0).Y

        'piso
        la112a.imagen_instalacion.vertice(8).X = -0.304
        ' Vertices 8 and 9 lie at Y = 0.01, just above this outline's top at Y = 0. They span X
        ' from -0.304 to 0.112, the same rear and front extents used in imagen.
        la112a.imagen_instalacion.vertice(8).Y = 0.01
        la112a.imagen_instalacion.vertice(9).X = 0.112
        la112a.imagen_instalacion.vertice(9).Y = 0.01
        la112a.imagen_instalacion.vertice(10).X = -0.304
        ' Vertex 10 combines the rear X of imagen (-0.304) with the baffle-bottom Y of imagen
        ' (-0.349), not this outline's own -0.334.
        la112a.imagen_instalacion.vertice(10).Y = -0.349

        ' Called only after every vertex of imagen_instalacion, including the out-of-order vertex
        ' 5, has its value. Any vertex change belongs above this call.
        la112a.imagen_instalacion.actualizar_puntos()

        'angulamientos 
        la112a.numero_de_angulamientos = 5
        ' Angles rise from 0 to 10 in equal steps of 2.5.
        la112a.angulamiento(1) = 0
        ' angulamiento is filled from index 1, and index 0 is never written here.
        ' numero_de_angulamientos = 5 therefore counts indices 1 to 5.
        la112a.angulamiento(2) = 2.5
        la112a.angulamiento(3) = 5
        la112a.angulamiento(4) = 7.5
        ' The largest angle, 10, is four steps of 2.5 above angulamiento(1). Adding a sixth value
        ' would also need the count above raised to 6.
        la112a.angulamiento(5) = 10

        ' Frecuencias
        la112a.reductor.numero_de_frecuencias = 31
        ' Nominal third-octave centres, each about 1.26 times the one before, from 20 to 20000.
        la112a.reductor.frecuencia(1) = 20
        ' The index here matches the second index of reduccion(1, band, step) below, as the band
        ' headings pair them; index 2 holds 25 and pairs with band 2.
        la112a.reductor.frecuencia(2) = 25
        la112a.reductor.frecuencia(3) = 31.5
        la112a.reductor.frecuencia(4) = 40
        la112a.reductor.frecuencia(5) = 50
        la112a.reductor.frecuencia(6) = 63
        la112a.reductor.frecuencia(7) = 80
        la112a.reductor.frecuencia(8) = 100
        la112a.reductor.frecuencia(9) = 125
        la112a.reductor.frecuencia(10) = 160
        ' Every ten indices the value grows tenfold: index 1 holds 20, index 11 holds 200, index
        ' 21 holds 2000 and index 31 holds 20000.
        la112a.reductor.frecuencia(11) = 200
        la112a.reductor.frecuencia(12) = 250
        la112a.reductor.frecuencia(13) = 315
        la112a.reductor.frecuencia(14) = 400
        la112a.reductor.frecuencia(15) = 500
        la112a.reductor.frecuencia(16) = 630
        la112a.reductor.frecuencia(17) = 800
        ' Index 18 holds 1000. Every three indices the value roughly doubles (500, 630, 800,
        ' 1000), so thirty steps from index 1 to index 31 cover about ten doublings.
        la112a.reductor.frecuencia(18) = 1000
        la112a.reductor.frecuencia(19) = 1250
        la112a.reductor.frecuencia(20) = 1600
        la112a.reductor.frecuencia(21) = 2000
        la112a.reductor.frecuencia(22) = 2500
        la112a.reductor.frecuencia(23) = 3150
        la112a.reductor.frecuencia(24) = 4000
        la112a.reductor.frecuencia(25) = 5000
        la112a.reductor.frecuencia(26) = 6300
        la112a.reductor.frecuencia(27) = 8000
        la112a.reductor.frecuencia(28) = 10000
        la112a.reductor.frecuencia(29) = 12500
        la112a.reductor.frecuencia(30) = 16000
        ' Index 31 is the last entry and matches numero_de_frecuencias. That count, not this
        ' table, sets how many bands the final loop mirrors.
        la112a.reductor.frecuencia(31) = 20000

        ' Same flag as set near the top; this assignment is the one that stands when the method
        ' returns.
        la112a.reductor.correccion_guia_de_onda = True
        ' horizontal
        la112a.reductor.reduccion(1, 1, 0) = -0.00323125
        ' After the shift, step 1 becomes 0.2714712 - 41.55585 = -41.2843788. The mirror loop
        ' later copies that result into step 71.
        la112a.reductor.reduccion(1, 1, 1) = 0.2714712
        la112a.reductor.reduccion(1, 1, 2) = 0.5563425
        la112a.reductor.reduccion(1, 1, 3) = 1.088502
        ' Steps 1 to 5 of band 1 are all positive, with the largest, 1.257007, at step 5. Bands 2
        ' and 3 are also positive over steps 1 to 5, with smaller values at step 5.
        la112a.reductor.reduccion(1, 1, 4) = 1.058297
        la112a.reductor.reduccion(1, 1, 5) = 1.257007
        la112a.reductor.reduccion(1, 1, 6) = -1.285835
        la112a.reductor.reduccion(1, 1, 7) = -10.50596
        ' Step 8 holds band 1's lowest value, -13.39325, which shifts to -54.9491. Since 36 - 28 =
        ' 8, the mirror places its copy at step 64.
        la112a.reductor.reduccion(1, 1, 8) = -13.39325
        la112a.reductor.reduccion(1, 1, 9) = -5.399068
        la112a.reductor.reduccion(1, 1, 10) = -0.5032489
        la112a.reductor.reduccion(1, 1, 11) = -1.007934
        la112a.reductor.reduccion(1, 1, 12) = -0.2400136
        ' Steps 13 and 14 rise above zero in band 1 (4.148924 and 5.155137) between negative
        ' neighbours. The same pair is 2.30 and 3.09 in band 2 and 0.38 and 0.95 in band 3, and
        ' both are negative in band 4.
        la112a.reductor.reduccion(1, 1, 13) = 4.148924
        la112a.reductor.reduccion(1, 1, 14) = 5.155137
        la112a.reductor.reduccion(1, 1, 15) = 0.4144741
        la112a.reductor.reduccion(1, 1, 16) = -2.539813
        la112a.reductor.reduccion(1, 1, 17) = -3.044585
        la112a.reductor.reduccion(1, 1, 18) = -3.041534
        ' From step 19 on, bands 1, 2 and 3 hold nearly equal values; here they are -2.030464,
        ' -2.030154 and -2.029829. After the shift, their rows differ there by about the gaps
        ' between their shift constants.
        la112a.reductor.reduccion(1, 1, 19) = -2.030464
        la112a.reductor.reduccion(1, 1, 20) = -1.920006
        la112a.reductor.reduccion(1, 1, 21) = -3.610776
        la112a.reductor.reduccion(1, 1, 22) = -3.969526
        la112a.reductor.reduccion(1, 1, 23) = -1.820434
        la112a.reductor.reduccion(1, 1, 24) = -1.125628
        la112a.reductor.reduccion(1, 1, 25) = -2.56072
        la112a.reductor.reduccion(1, 1, 26) = -4.133738
        la112a.reductor.reduccion(1, 1, 27) = -6.291696
        ' Step 28, -7.263531, is band 1's lowest value among steps 9 to 36. Since 36 - 8 = 28, its
        ' copy lands at step 44.
        la112a.reductor.reduccion(1, 1, 28) = -7.263531
        la112a.reductor.reduccion(1, 1, 29) = -6.542943
        la112a.reductor.reduccion(1, 1, 30) = -5.688388
        la112a.reductor.reduccion(1, 1, 31) = -4.166237
        la112a.reductor.reduccion(1, 1, 32) = -3.886095
        la112a.reductor.reduccion(1, 1, 33) = -5.920629
        la112a.reductor.reduccion(1, 1, 34) = -6.923145
        la112a.reductor.reduccion(1, 1, 35) = -6.85743
        ' Step 36 is the centre of the mirror: nothing is copied into it and it is copied nowhere.
        ' It ends as -5.723488 - 41.55585 = -47.279338 and appears once in the row.
        la112a.reductor.reduccion(1, 1, 36) = -5.723488

        ' Band 2, frecuencia 25.
        la112a.reductor.reduccion(1, 2, 0) = -0.003234389
        ' Step 1 of band 2 holds 0.2621189, slightly below band 1's 0.2714712. After the 35.24389
        ' shift it becomes -34.9817711.
        la112a.reductor.reduccion(1, 2, 1) = 0.2621189
        la112a.reductor.reduccion(1, 2, 2) = 0.5436774
        la112a.reductor.reduccion(1, 2, 3) = 1.083957
        la112a.reductor.reduccion(1, 2, 4) = 1.033889
        la112a.reductor.reduccion(1, 2, 5) = 0.8168854
        la112a.reductor.reduccion(1, 2, 6) = -1.225926
        la112a.reductor.reduccion(1, 2, 7) = -7.864741
        ' Band 2's lowest value, -9.910821 at step 8, becomes -45.154711 after the shift and is
        ' copied to step 64.
        la112a.reductor.reduccion(1, 2, 8) = -9.910821
        la112a.reductor.reduccion(1, 2, 9) = -4.001236
        la112a.reductor.reduccion(1, 2, 10) = -0.4953198
        la112a.reductor.reduccion(1, 2, 11) = -1.20908
        la112a.reductor.reduccion(1, 2, 12) = -0.8561103
        la112a.reductor.reduccion(1, 2, 13) = 2.297529
        la112a.reductor.reduccion(1, 2, 14) = 3.091642
        la112a.reductor.reduccion(1, 2, 15) = -0.03311256
        la112a.reductor.reduccion(1, 2, 16) = -2.113529
        la112a.reductor.reduccion(1, 2, 17) = -2.877035
        la112a.reductor.reduccion(1, 2, 18) = -3.037835
        la112a.reductor.reduccion(1, 2, 19) = -2.030154
        la112a.reductor.reduccion(1, 2, 20) = -1.919696
        la112a.reductor.reduccion(1, 2, 21) = -3.610437
        la112a.reductor.reduccion(1, 2, 22) = -3.969176
        la112a.reductor.reduccion(1, 2, 23) = -1.820102
        la112a.reductor.reduccion(1, 2, 24) = -1.125302
        la112a.reductor.reduccion(1, 2, 25) = -2.56037
        la112a.reductor.reduccion(1, 2, 26) = -4.133389
        la112a.reductor.reduccion(1, 2, 27) = -6.291402
        la112a.reductor.reduccion(1, 2, 28) = -7.263252
        la112a.reductor.reduccion(1, 2, 29) = -6.54261
        la112a.reductor.reduccion(1, 2, 30) = -5.688023
        la112a.reductor.reduccion(1, 2, 31) = -4.165871
        la112a.reductor.reduccion(1, 2, 32) = -3.885731
        la112a.reductor.reduccion(1, 2, 33) = -5.920273
        la112a.reductor.reduccion(1, 2, 34) = -6.922794
        la112a.reductor.reduccion(1, 2, 35) = -6.857083
        ' Step 36 ends as -5.723142 - 35.24389 = -40.967032. Against band 1's -47.279338 the gap
        ' is 6.312306, close to the 6.31196 between the two shift constants.
        la112a.reductor.reduccion(1, 2, 36) = -5.723142

        ' Band 3, frecuencia 31.5.
        la112a.reductor.reduccion(1, 3, 0) = -0.00333744
        ' Band 3's step 0 above shifts to -0.00333744 - 28.93193 = -28.93526744, which the mirror
        ' then copies to step 72.
        la112a.reductor.reduccion(1, 3, 1) = 0.2519646
        la112a.reductor.reduccion(1, 3, 2) = 0.5304191
        la112a.reductor.reduccion(1, 3, 3) = 1.079451
        la112a.reductor.reduccion(1, 3, 4) = 1.007948
        la112a.reductor.reduccion(1, 3, 5) = 0.3612333
        la112a.reductor.reduccion(1, 3, 6) = -1.163871
        la112a.reductor.reduccion(1, 3, 7) = -5.129348
        ' Step 8 dips to -6.304228, shallower than in bands 1 and 2, and shifts to -35.236158. In
        ' band 3 this dip is no longer the lowest value of the row.
        la112a.reductor.reduccion(1, 3, 8) = -6.304228
        la112a.reductor.reduccion(1, 3, 9) = -2.553576
        la112a.reductor.reduccion(1, 3, 10) = -0.4871352
        la112a.reductor.reduccion(1, 3, 11) = -1.417441
        la112a.reductor.reduccion(1, 3, 12) = -1.494237
        la112a.reductor.reduccion(1, 3, 13) = 0.3795238
        la112a.reductor.reduccion(1, 3, 14) = 0.9549761
        la112a.reductor.reduccion(1, 3, 15) = -0.4967677
        la112a.reductor.reduccion(1, 3, 16) = -1.672044
        la112a.reductor.reduccion(1, 3, 17) = -2.703519
        la112a.reductor.reduccion(1, 3, 18) = -3.034014
        la112a.reductor.reduccion(1, 3, 19) = -2.029829
        la112a.reductor.reduccion(1, 3, 20) = -1.919369
        la112a.reductor.reduccion(1, 3, 21) = -3.610106
        la112a.reductor.reduccion(1, 3, 22) = -3.968845
        la112a.reductor.reduccion(1, 3, 23) = -1.819779
        la112a.reductor.reduccion(1, 3, 24) = -1.124984
        la112a.reductor.reduccion(1, 3, 25) = -2.560056
        la112a.reductor.reduccion(1, 3, 26) = -4.133074
        la112a.reductor.reduccion(1, 3, 27) = -6.291076
        ' Step 28, -7.26292, is band 3's lowest value. It shifts to -36.19485 and is copied to
        ' step 44.
        la112a.reductor.reduccion(1, 3, 28) = -7.26292
        la112a.reductor.reduccion(1, 3, 29) = -6.542284
        la112a.reductor.reduccion(1, 3, 30) = -5.687704
        la112a.reductor.reduccion(1, 3, 31) = -4.165562
        la112a.reductor.reduccion(1, 3, 32) = -3.885425
        la112a.reductor.reduccion(1, 3, 33) = -5.919957
        la112a.reductor.reduccion(1, 3, 34) = -6.922472
        la112a.reductor.reduccion(1, 3, 35) = -6.85676
        ' Step 36 is the mirror centre and ends as -5.722824 - 28.93193 = -34.654754.
        la112a.reductor.reduccion(1, 3, 36) = -5.722824

        ' Band 4, frecuencia 40.
        la112a.reductor.reduccion(1, 4, 0) = -0.003023594
        ' Step 1 holds 0.2442971. Band 4's step 0 above shifts to -0.003023594 - 22.63009 =
        ' -22.633113594.
        la112a.reductor.reduccion(1, 4, 1) = 0.2442971
        la112a.reductor.reduccion(1, 4, 2) = 0.5113376
        la112a.reductor.reduccion(1, 4, 3) = 1.030701
        la112a.reductor.reduccion(1, 4, 4) = 0.931604
        ' Step 5, -0.1093504, is the first negative value in band 4, while bands 1 to 3 are still
        ' positive at this step.
        la112a.reductor.reduccion(1, 4, 5) = -0.1093504
        la112a.reductor.reduccion(1, 4, 6) = -1.07493
        la112a.reductor.reduccion(1, 4, 7) = -2.292508
        ' Step 8, -2.578735, is a much shallower dip than in bands 1 to 3. It shifts to -25.208825
        ' and is copied to step 64.
        la112a.reductor.reduccion(1, 4, 8) = -2.578735
        la112a.reductor.reduccion(1, 4, 9) = -1.067085
        la112a.reductor.reduccion(1, 4, 10) = -0.4921926
        la112a.reductor.reduccion(1, 4, 11) = -1.643943
        la112a.reductor.reduccion(1, 4, 12) = -2.163519
        la112a.reductor.reduccion(1, 4, 13) = -1.612023
        la112a.reductor.reduccion(1, 4, 14) = -1.263608
        la112a.reductor.reduccion(1, 4, 15) = -0.9876063
        la112a.reductor.reduccion(1, 4, 16) = -1.228446
        la112a.reductor.reduccion(1, 4, 17) = -2.538448
        la112a.reductor.reduccion(1, 4, 18) = -3.043568
        la112a.reductor.reduccion(1, 4, 19) = -2.039219
        la112a.reductor.reduccion(1, 4, 20) = -1.923307
        la112a.reductor.reduccion(1, 4, 21) = -3.597134
        la112a.reductor.reduccion(1, 4, 22) = -3.964234
        la112a.reductor.reduccion(1, 4, 23) = -1.872825
        la112a.reductor.reduccion(1, 4, 24) = -1.200899
        la112a.reductor.reduccion(1, 4, 25) = -2.601946
        la112a.reductor.reduccion(1, 4, 26) = -4.155379
        la112a.reductor.reduccion(1, 4, 27) = -6.317912
        ' Step 28, -7.29044, is band 4's lowest value. It shifts to -29.92053 and is copied to
        ' step 44.
        la112a.reductor.reduccion(1, 4, 28) = -7.29044
        la112a.reductor.reduccion(1, 4, 29) = -6.559119
        la112a.reductor.reduccion(1, 4, 30) = -5.706678
        la112a.reductor.reduccion(1, 4, 31) = -4.214219
        la112a.reductor.reduccion(1, 4, 32) = -3.94397
        la112a.reductor.reduccion(1, 4, 33) = -5.964325
        la112a.reductor.reduccion(1, 4, 34) = -6.939921
        la112a.reductor.reduccion(1, 4, 35) = -6.834669
        ' Step 36 is the mirror centre and ends as -5.648572 - 22.63009 = -28.278662.
        la112a.reductor.reduccion(1, 4, 36) = -5.648572

        ' Band 5, frecuencia 50.
        la112a.reductor.reduccion(1, 5, 0) = -0.000503067
        ' Band 5's step 0 becomes -15.297863067 after the shift. Step 1 is only 0.004729273, and
        ' steps 2 to 4 are negative.
        la112a.reductor.reduccion(1, 5, 1) = 0.004729273
        la112a.reductor.reduccion(1, 5, 2) = -0.1619992
        la112a.reductor.reduccion(1, 5, 3) = -0.7838818
        la112a.reductor.reduccion(1, 5, 4) = -0.8450471
        ' Steps 5 and 6 turn positive again (0.2890033 and 0.4996104) after the negative steps 2
        ' to 4. Step 6 shifts to -14.7977496 and is copied to step 66.
        la112a.reductor.reduccion(1, 5, 5) = 0.2890033
        la112a.reductor.reduccion(1, 5, 6) = 0.4996104
        la112a.reductor.reduccion(1, 5, 7) = -0.8744129
        la112a.reductor.reduccion(1, 5, 8) = -1.768795
        la112a.reductor.reduccion(1, 5, 9) = -1.845104
        la112a.reductor.reduccion(1, 5, 10) = -2.087319
        la112a.reductor.reduccion(1, 5, 11) = -2.676647
        la112a.reductor.reduccion(1, 5, 12) = -3.083929
        la112a.reductor.reduccion(1, 5, 13) = -3.318557
        la112a.reductor.reduccion(1, 5, 14) = -3.334173
        la112a.reductor.reduccion(1, 5, 15) = -2.802654
        la112a.reductor.reduccion(1, 5, 16) = -2.783584
        la112a.reductor.reduccion(1, 5, 17) = -3.622984
        la112a.reductor.reduccion(1, 5, 18) = -4.205782
        la112a.reductor.reduccion(1, 5, 19) = -4.568189
        la112a.reductor.reduccion(1, 5, 20) = -4.479228
        la112a.reductor.reduccion(1, 5, 21) = -3.435209
        la112a.reductor.reduccion(1, 5, 22) = -3.222792
        la112a.reductor.reduccion(1, 5, 23) = -4.184934
        la112a.reductor.reduccion(1, 5, 24) = -5.293037
        la112a.reductor.reduccion(1, 5, 25) = -6.914097
        la112a.reductor.reduccion(1, 5, 26) = -7.605992
        la112a.reductor.reduccion(1, 5, 27) = -6.768505
        la112a.reductor.reduccion(1, 5, 28) = -6.39132
        la112a.reductor.reduccion(1, 5, 29) = -6.806263
        la112a.reductor.reduccion(1, 5, 30) = -7.021676
        la112a.reductor.reduccion(1, 5, 31) = -6.69374
        la112a.reductor.reduccion(1, 5, 32) = -6.931287
        la112a.reductor.reduccion(1, 5, 33) = -8.739825
        ' Step 34, -8.947794, is band 5's lowest value. It shifts to -24.245154, and since 36 - 2
        ' = 34 its copy lands at step 38.
        la112a.reductor.reduccion(1, 5, 34) = -8.947794
        la112a.reductor.reduccion(1, 5, 35) = -7.520874
        ' Step 36, -4.45908, sits well above steps 34 and 35. After mirroring, the row climbs into
        ' step 36 and falls again through step 37 (the copy of step 35, -7.520874) and step 38.
        la112a.reductor.reduccion(1, 5, 36) = -4.45908


        ' Band 6, frecuencia 63.
        la112a.reductor.reduccion(1, 6, 0) = 0.004390292
        ' Step 1 becomes -0.3190721 - 9.94634 = -10.2654121. Band 6's step 0 above is positive
        ' before the shift, 0.004390292, and ends as -9.941949708.
        la112a.reductor.reduccion(1, 6, 1) = -0.3190721
        la112a.reductor.reduccion(1, 6, 2) = -0.4964594
        la112a.reductor.reduccion(1, 6, 3) = -0.4383405
        la112a.reductor.reduccion(1, 6, 4) = -0.3956983
        la112a.reductor.reduccion(1, 6, 5) = -0.2254475
        la112a.reductor.reduccion(1, 6, 6) = -0.4565128
        la112a.reductor.reduccion(1, 6, 7) = -1.487518
        la112a.reductor.reduccion(1, 6, 8) = -2.020302
        la112a.reductor.reduccion(1, 6, 9) = -1.713065
        la112a.reductor.reduccion(1, 6, 10) = -1.599162
        la112a.reductor.reduccion(1, 6, 11) = -1.795642
        la112a.reductor.reduccion(1, 6, 12) = -1.974057
        la112a.reductor.reduccion(1, 6, 13) = -2.121806
        la112a.reductor.reduccion(1, 6, 14) = -2.270832
        la112a.reductor.reduccion(1, 6, 15) = -2.404985
        la112a.reductor.reduccion(1, 6, 16) = -2.572371
        la112a.reductor.reduccion(1, 6, 17) = -2.715343
        la112a.reductor.reduccion(1, 6, 18) = -3.036677
        la112a.reductor.reduccion(1, 6, 19) = -3.668111
        la112a.reductor.reduccion(1, 6, 20) = -4.163281
        la112a.reductor.reduccion(1, 6, 21) = -4.472409
        la112a.reductor.reduccion(1, 6, 22) = -4.735973
        la112a.reductor.reduccion(1, 6, 23) = -4.944116
        la112a.reductor.reduccion(1, 6, 24) = -5.147024
        la112a.reductor.reduccion(1, 6, 25) = -5.377086
        la112a.reductor.reduccion(1, 6, 26) = -5.516281
        la112a.reductor.reduccion(1, 6, 27) = -5.466645
        la112a.reductor.reduccion(1, 6, 28) = -5.568654
        la112a.reductor.reduccion(1, 6, 29) = -5.954722
        la112a.reductor.reduccion(1, 6, 30) = -6.197454
        ' Step 31, -6.243747, is band 6's lowest value, only just below step 32's -6.239871. It
        ' shifts to -16.190087 and is copied to step 41.
        la112a.reductor.reduccion(1, 6, 31) = -6.243747
        la112a.reductor.reduccion(1, 6, 32) = -6.239871
        la112a.reductor.reduccion(1, 6, 33) = -6.145078
        la112a.reductor.reduccion(1, 6, 34) = -6.097574
        la112a.reductor.reduccion(1, 6, 35) = -6.098856
        ' Step 36 is the mirror centre and ends as -6.148922 - 9.94634 = -16.095262.
        la112a.reductor.reduccion(1, 6, 36) = -6.148922


        ' Band 7, frecuencia 80.
        la112a.reductor.reduccion(1, 7, 0) = -0.000536512
        ' Step 1, 0.02758594, is the only positive value in band 7. Step 0 above shifts to
        ' -9.302746512.
        la112a.reductor.reduccion(1, 7, 1) = 0.02758594
        la112a.reductor.reduccion(1, 7, 2) = -0.04683611
        la112a.reductor.reduccion(1, 7, 3) = -0.3036486
        la112a.reductor.reduccion(1, 7, 4) = -0.4714561
        la112a.reductor.reduccion(1, 7, 5) = -0.5159107
        la112a.reductor.reduccion(1, 7, 6) = -0.5290472
        la112a.reductor.reduccion(1, 7, 7) = -0.4429447
        la112a.reductor.reduccion(1, 7, 8) = -0.4914744
        la112a.reductor.reduccion(1, 7, 9) = -0.7496268
        la112a.reductor.reduccion(1, 7, 10) = -0.9879709
        la112a.reductor.reduccion(1, 7, 11) = -1.171893
        la112a.reductor.reduccion(1, 7, 12) = -1.401083
        la112a.reductor.reduccion(1, 7, 13) = -1.692683
        la112a.reductor.reduccion(1, 7, 14) = -1.998088
        la112a.reductor.reduccion(1, 7, 15) = -2.357869
        la112a.reductor.reduccion(1, 7, 16) = -2.642405
        la112a.reductor.reduccion(1, 7, 17) = -2.834233
        la112a.reductor.reduccion(1, 7, 18) = -2.982932
        la112a.reductor.reduccion(1, 7, 19) = -3.027197
        la112a.reductor.reduccion(1, 7, 20) = -3.18455
        la112a.reductor.reduccion(1, 7, 21) = -3.498472
        la112a.reductor.reduccion(1, 7, 22) = -3.831285
        la112a.reductor.reduccion(1, 7, 23) = -4.171143
        la112a.reductor.reduccion(1, 7, 24) = -4.560496
        la112a.reductor.reduccion(1, 7, 25) = -5.137992
        la112a.reductor.reduccion(1, 7, 26) = -5.397394
        la112a.reductor.reduccion(1, 7, 27) = -5.100918
        la112a.reductor.reduccion(1, 7, 28) = -5.04493
        la112a.reductor.reduccion(1, 7, 29) = -5.39556
        la112a.reductor.reduccion(1, 7, 30) = -5.664441
        la112a.reductor.reduccion(1, 7, 31) = -6.138843
        la112a.reductor.reduccion(1, 7, 32) = -5.796109
        la112a.reductor.reduccion(1, 7, 33) = -3.541982
        ' Step 34, -2.83727, rises well above step 31 (-6.138843) and step 36 (-6.18844). It
        ' shifts to -12.13948 and is copied to step 38.
        la112a.reductor.reduccion(1, 7, 34) = -2.83727
        la112a.reductor.reduccion(1, 7, 35) = -3.719427
        ' Step 36, -6.18844, is band 7's lowest value and shifts to -15.49065. As the mirror
        ' centre it is not duplicated, so this low point appears once in the row.
        la112a.reductor.reduccion(1, 7, 36) = -6.18844

        ' Band 8, frecuencia 100.
        la112a.reductor.reduccion(1, 8, 0) = -0.000193199
        ' Step 1, 0.009392482, is the only positive value in band 8. It shifts to -3.431307518.
        la112a.reductor.reduccion(1, 8, 1) = 0.009392482
        la112a.reductor.reduccion(1, 8, 2) = -0.03792593
        la112a.reductor.reduccion(1, 8, 3) = -0.1671422
        la112a.reductor.reduccion(1, 8, 4) = -0.2954156
        la112a.reductor.reduccion(1, 8, 5) = -0.4339587
        la112a.reductor.reduccion(1, 8, 6) = -0.5349289
        la112a.reductor.reduccion(1, 8, 7) = -0.5409692
        la112a.reductor.reduccion(1, 8, 8) = -0.6401097
        la112a.reductor.reduccion(1, 8, 9) = -0.8629168
        la112a.reductor.reduccion(1, 8, 10) = -1.121448
        la112a.reductor.reduccion(1, 8, 11) = -1.453325
        la112a.reductor.reduccion(1, 8, 12) = -1.738868
        la112a.reductor.reduccion(1, 8, 13) = -1.915089
        la112a.reductor.reduccion(1, 8, 14) = -2.170462
        la112a.reductor.reduccion(1, 8, 15) = -2.556226
        la112a.reductor.reduccion(1, 8, 16) = -2.910473
        la112a.reductor.reduccion(1, 8, 17) = -3.244609
        la112a.reductor.reduccion(1, 8, 18) = -3.511322
        la112a.reductor.reduccion(1, 8, 19) = -3.649555
        la112a.reductor.reduccion(1, 8, 20) = -3.873961
        la112a.reductor.reduccion(1, 8, 21) = -4.267566
        la112a.reductor.reduccion(1, 8, 22) = -4.545849
        la112a.reductor.reduccion(1, 8, 23) = -4.615891
        la112a.reductor.reduccion(1, 8, 24) = -4.789818
        la112a.reductor.reduccion(1, 8, 25) = -5.146199
        la112a.reductor.reduccion(1, 8, 26) = -5.434552
        la112a.reductor.reduccion(1, 8, 27) = -5.642855
        la112a.reductor.reduccion(1, 8, 28) = -5.787736
        la112a.reductor.reduccion(1, 8, 29) = -5.823327
        la112a.reductor.reduccion(1, 8, 30) = -5.910174
        la112a.reductor.reduccion(1, 8, 31) = -6.100795
        la112a.reductor.reduccion(1, 8, 32) = -6.231274
        la112a.reductor.reduccion(1, 8, 33) = -6.287495
        ' Band 8 falls at every step from step 1 to this step 34, which holds the lowest value,
        ' -6.306504. That value shifts to -9.747204 and is copied to step 38; steps 35 and 36 rise
        ' slightly.
        la112a.reductor.reduccion(1, 8, 34) = -6.306504
        la112a.reductor.reduccion(1, 8, 35) = -6.288699
        ' Step 36 is the mirror centre and ends as -6.234085 - 3.4407 = -9.674785.
        la112a.reductor.reduccion(1, 8, 36) = -6.234085

        ' Band 9, frecuencia 125.
        la112a.reductor.reduccion(1, 9, 0) = -0.001587307
        ' From step 1 to step 36, band 9 falls at every step. Step 1 shifts to 0.09616554 - 4.2496
        ' = -4.15343446.
        la112a.reductor.reduccion(1, 9, 1) = 0.09616554
        la112a.reductor.reduccion(1, 9, 2) = 0.06855305
        la112a.reductor.reduccion(1, 9, 3) = -0.1546674
        la112a.reductor.reduccion(1, 9, 4) = -0.3381653
        la112a.reductor.reduccion(1, 9, 5) = -0.3784569
        la112a.reductor.reduccion(1, 9, 6) = -0.6176867
        la112a.reductor.reduccion(1, 9, 7) = -1.221678
        la112a.reductor.reduccion(1, 9, 8) = -1.657986
        la112a.reductor.reduccion(1, 9, 9) = -1.76859
        la112a.reductor.reduccion(1, 9, 10) = -2.035591
        la112a.reductor.reduccion(1, 9, 11) = -2.567366
        la112a.reductor.reduccion(1, 9, 12) = -3.043861
        la112a.reductor.reduccion(1, 9, 13) = -3.431086
        la112a.reductor.reduccion(1, 9, 14) = -3.8263
        la112a.reductor.reduccion(1, 9, 15) = -4.248068
        la112a.reductor.reduccion(1, 9, 16) = -4.633118
        la112a.reductor.reduccion(1, 9, 17) = -4.90039
        la112a.reductor.reduccion(1, 9, 18) = -5.322052
        la112a.reductor.reduccion(1, 9, 19) = -5.961508
        la112a.reductor.reduccion(1, 9, 20) = -6.621504
        la112a.reductor.reduccion(1, 9, 21) = -7.36796
        la112a.reductor.reduccion(1, 9, 22) = -7.941993
        la112a.reductor.reduccion(1, 9, 23) = -8.214217
        la112a.reductor.reduccion(1, 9, 24) = -8.632834
        la112a.reductor.reduccion(1, 9, 25) = -9.324808
        la112a.reductor.reduccion(1, 9, 26) = -9.876545
        la112a.reductor.reduccion(1, 9, 27) = -10.22362
        la112a.reductor.reduccion(1, 9, 28) = -10.55293
        la112a.reductor.reduccion(1, 9, 29) = -10.8458
        la112a.reductor.reduccion(1, 9, 30) = -11.18462
        la112a.reductor.reduccion(1, 9, 31) = -11.64252
        la112a.reductor.reduccion(1, 9, 32) = -11.98117
        la112a.reductor.reduccion(1, 9, 33) = -12.16163
        la112a.reductor.reduccion(1, 9, 34) = -12.29684
        la112a.reductor.reduccion(1, 9, 35) = -12.38801
        ' Step 36 is both band 9's lowest value and the mirror centre. It ends as -12.43515 -
        ' 4.2496 = -16.68475, and the mirrored half climbs back from there to step 72.
        la112a.reductor.reduccion(1, 9, 36) = -12.43515

        ' Band 10, frecuencia 160.
        la112a.reductor.reduccion(1, 10, 0) = -0.001184179
        ' Steps 1 and 2 of band 10 are positive (0.09190515 and 0.07628461), and step 3 is the
        ' first negative one. Step 1 shifts to -5.01319485.
        la112a.reductor.reduccion(1, 10, 1) = 0.09190515
        la112a.reductor.reduccion(1, 10, 2) = 0.07628461
        la112a.reductor.reduccion(1, 10, 3) = -0.08740805
        la112a.reductor.reduccion(1, 10, 4) = -0.2830707
        la112a.reductor.reduccion(1, 10, 5) = -0.5574178
        la112a.reductor.reduccion(1, 10, 6) = -0.734967
        la112a.reductor.reduccion(1, 10, 7) = -0.693616
        la112a.reductor.reduccion(1, 10, 8) = -0.8304334
        la112a.reductor.reduccion(1, 10, 9) = -1.25901
        la112a.reductor.reduccion(1, 10, 10) = -1.634166
        la112a.reductor.reduccion(1, 10, 11) = -1.913731
        la112a.reductor.reduccion(1, 10, 12) = -2.216954
        la112a.reductor.reduccion(1, 10, 13) = -2.524312
        la112a.reductor.reduccion(1, 10, 14) = -2.8988
        la112a.reductor.reduccion(1, 10, 15) = -3.42529
        la112a.reductor.reduccion(1, 10, 16) = -3.830968
        la112a.reductor.reduccion(1, 10, 17) = -4.049246
        la112a.reductor.reduccion(1, 10, 18) = -4.294847
        la112a.reductor.reduccion(1, 10, 19) = -4.5906
        la112a.reductor.reduccion(1, 10, 20) = -4.87131
        la112a.reductor.reduccion(1, 10, 21) = -5.152449
        la112a.reductor.reduccion(1, 10, 22) = -5.373263
        la112a.reductor.reduccion(1, 10, 23) = -5.519082
        la112a.reductor.reduccion(1, 10, 24) = -5.635849
        la112a.reductor.reduccion(1, 10, 25) = -5.714268
        la112a.reductor.reduccion(1, 10, 26) = -5.790781
        la112a.reductor.reduccion(1, 10, 27) = -5.857326
        la112a.reductor.reduccion(1, 10, 28) = -5.948332
        la112a.reductor.reduccion(1, 10, 29) = -6.10902
        la112a.reductor.reduccion(1, 10, 30) = -6.184056
        ' Steps 31 (-6.100539) and 32 (-6.091581) sit slightly above step 30's -6.184056. After
        ' them the row falls again, to -6.40184 at step 36.
        la112a.reductor.reduccion(1, 10, 31) = -6.100539
        la112a.reductor.reduccion(1, 10, 32) = -6.091581
        la112a.reductor.reduccion(1, 10, 33) = -6.207434
        la112a.reductor.reduccion(1, 10, 34) = -6.29857
        la112a.reductor.reduccion(1, 10, 35) = -6.363371
        ' Step 36, -6.40184, is band 10's lowest value and the mirror centre. It ends as
        ' -11.50694.
        la112a.reductor.reduccion(1, 10, 36) = -6.40184

        ' Band 11, frecuencia 200.
        la112a.reductor.reduccion(1, 11, 0) = -0.002856766
        ' Steps 1 and 2 of band 11 are positive (0.1923752 and 0.1905453). Step 1 shifts to
        ' 0.1923752 - 7.16247 = -6.9700948.
        la112a.reductor.reduccion(1, 11, 1) = 0.1923752
        la112a.reductor.reduccion(1, 11, 2) = 0.1905453
        la112a.reductor.reduccion(1, 11, 3) = -0.1119087
        la112a.reductor.reduccion(1, 11, 4) = -0.3932461
        la112a.reductor.reduccion(1, 11, 5) = -0.6665578
        la112a.reductor.reduccion(1, 11, 6) = -0.8571709
        la112a.reductor.reduccion(1, 11, 7) = -0.8502944
        la112a.reductor.reduccion(1, 11, 8) = -1.024324
        la112a.reductor.reduccion(1, 11, 9) = -1.460204
        la112a.reductor.reduccion(1, 11, 10) = -1.917113
        la112a.reductor.reduccion(1, 11, 11) = -2.383464
        la112a.reductor.reduccion(1, 11, 12) = -2.887127
        la112a.reductor.reduccion(1, 11, 13) = -3.450516
        la112a.reductor.reduccion(1, 11, 14) = -4.007684
        la112a.reductor.reduccion(1, 11, 15) = -4.587179
        la112a.reductor.reduccion(1, 11, 16) = -5.098751
        la112a.reductor.reduccion(1, 11, 17) = -5.547571
        la112a.reductor.reduccion(1, 11, 18) = -5.912691
        la112a.reductor.reduccion(1, 11, 19) = -6.179635
        la112a.reductor.reduccion(1, 11, 20) = -6.395925
        la112a.reductor.reduccion(1, 11, 21) = -6.549166
        la112a.reductor.reduccion(1, 11, 22) = -6.690116
        la112a.reductor.reduccion(1, 11, 23) = -6.857715
        la112a.reductor.reduccion(1, 11, 24) = -6.909992
        ' Step 25, -6.756523, rises from step 24's -6.909992. It shifts to -13.918993 and is
        ' copied to step 47.
        la112a.reductor.reduccion(1, 11, 25) = -6.756523
        la112a.reductor.reduccion(1, 11, 26) = -6.710147
        la112a.reductor.reduccion(1, 11, 27) = -6.841921
        la112a.reductor.reduccion(1, 11, 28) = -6.929824
        la112a.reductor.reduccion(1, 11, 29) = -6.948498
        la112a.reductor.reduccion(1, 11, 30) = -6.96731
        la112a.reductor.reduccion(1, 11, 31) = -6.996255
        la112a.reductor.reduccion(1, 11, 32) = -7.005821
        la112a.reductor.reduccion(1, 11, 33) = -6.967523
        la112a.reductor.reduccion(1, 11, 34) = -6.971305
        la112a.reductor.reduccion(1, 11, 35) = -7.018138
        ' Step 36, -7.108024, is band 11's lowest value and the mirror centre. It ends as
        ' -14.270494.
        la112a.reductor.reduccion(1, 11, 36) = -7.108024

        ' Band 12, frecuencia 250; this band gets no shift in the loop below.
        la112a.reductor.reduccion(1, 12, 0) = 0.000151976
        ' Band 12 has a positive step 0, 0.000151976, and a negative step 1, -0.03296573. These
        ' reach the mirror unchanged, so step 72 ends at 0.000151976 and step 71 at -0.03296573.
        la112a.reductor.reduccion(1, 12, 1) = -0.03296573
        la112a.reductor.reduccion(1, 12, 2) = -0.1138162
        la112a.reductor.reduccion(1, 12, 3) = -0.2355223
        la112a.reductor.reduccion(1, 12, 4) = -0.4275198
        la112a.reductor.reduccion(1, 12, 5) = -0.7958019
        la112a.reductor.reduccion(1, 12, 6) = -0.9698919
        la112a.reductor.reduccion(1, 12, 7) = -0.7347777
        la112a.reductor.reduccion(1, 12, 8) = -0.784282
        la112a.reductor.reduccion(1, 12, 9) = -1.280996
        la112a.reductor.reduccion(1, 12, 10) = -1.737734
        la112a.reductor.reduccion(1, 12, 11) = -2.127494
        la112a.reductor.reduccion(1, 12, 12) = -2.5177
        la112a.reductor.reduccion(1, 12, 13) = -2.895602
        la112a.reductor.reduccion(1, 12, 14) = -3.300687
        la112a.reductor.reduccion(1, 12, 15) = -3.737126
        la112a.reductor.reduccion(1, 12, 16) = -4.19098
        la112a.reductor.reduccion(1, 12, 17) = -4.648919
        la112a.reductor.reduccion(1, 12, 18) = -5.152249
        la112a.reductor.reduccion(1, 12, 19) = -5.665973
        la112a.reductor.reduccion(1, 12, 20) = -6.31573
        la112a.reductor.reduccion(1, 12, 21) = -7.135201
        la112a.reductor.reduccion(1, 12, 22) = -8.020336
        la112a.reductor.reduccion(1, 12, 23) = -9.026349
        la112a.reductor.reduccion(1, 12, 24) = -9.943404
        la112a.reductor.reduccion(1, 12, 25) = -10.72023
        la112a.reductor.reduccion(1, 12, 26) = -11.52518
        la112a.reductor.reduccion(1, 12, 27) = -12.43336
        la112a.reductor.reduccion(1, 12, 28) = -13.20163
        la112a.reductor.reduccion(1, 12, 29) = -13.89046
        ' Step 30, -14.26935, is band 12's lowest value. With no shift it is copied as it stands
        ' to step 42.
        la112a.reductor.reduccion(1, 12, 30) = -14.26935
        la112a.reductor.reduccion(1, 12, 31) = -14.24418
        la112a.reductor.reduccion(1, 12, 32) = -14.10989
        la112a.reductor.reduccion(1, 12, 33) = -13.81321
        la112a.reductor.reduccion(1, 12, 34) = -13.54004
        la112a.reductor.reduccion(1, 12, 35) = -13.2924
        ' Step 36 keeps -13.07028 as the mirror centre. It is higher than step 30, so the row
        ' rises toward the centre on both sides.
        la112a.reductor.reduccion(1, 12, 36) = -13.07028

        ' Band 13, frecuencia 315.
        la112a.reductor.reduccion(1, 13, 0) = -0.00050359
        ' Step 1, 0.04954593, shifts to -4.22575407. Band 13's step 0 above ends as -0.00050359 -
        ' 4.2753 = -4.27580359.
        la112a.reductor.reduccion(1, 13, 1) = 0.04954593
        la112a.reductor.reduccion(1, 13, 2) = 0.02716168
        la112a.reductor.reduccion(1, 13, 3) = -0.0794263
        la112a.reductor.reduccion(1, 13, 4) = -0.2451598
        la112a.reductor.reduccion(1, 13, 5) = -0.5134052
        la112a.reductor.reduccion(1, 13, 6) = -0.7288697
        la112a.reductor.reduccion(1, 13, 7) = -0.8144707
        la112a.reductor.reduccion(1, 13, 8) = -1.016804
        la112a.reductor.reduccion(1, 13, 9) = -1.375057
        la112a.reductor.reduccion(1, 13, 10) = -1.776341
        la112a.reductor.reduccion(1, 13, 11) = -2.243233
        la112a.reductor.reduccion(1, 13, 12) = -2.701895
        la112a.reductor.reduccion(1, 13, 13) = -3.109282
        la112a.reductor.reduccion(1, 13, 14) = -3.593432
        la112a.reductor.reduccion(1, 13, 15) = -4.158526
        la112a.reductor.reduccion(1, 13, 16) = -4.791846
        la112a.reductor.reduccion(1, 13, 17) = -5.503158
        la112a.reductor.reduccion(1, 13, 18) = -6.255991
        la112a.reductor.reduccion(1, 13, 19) = -7.00073
        la112a.reductor.reduccion(1, 13, 20) = -7.914431
        la112a.reductor.reduccion(1, 13, 21) = -9.093954
        la112a.reductor.reduccion(1, 13, 22) = -10.21958
        la112a.reductor.reduccion(1, 13, 23) = -11.37701
        la112a.reductor.reduccion(1, 13, 24) = -12.236
        la112a.reductor.reduccion(1, 13, 25) = -12.82014
        ' Step 26, -13.00631, is band 13's lowest value. It shifts to -17.28161 and is copied to
        ' step 46.
        la112a.reductor.reduccion(1, 13, 26) = -13.00631
        la112a.reductor.reduccion(1, 13, 27) = -12.67879
        la112a.reductor.reduccion(1, 13, 28) = -12.22414
        la112a.reductor.reduccion(1, 13, 29) = -11.549
        la112a.reductor.reduccion(1, 13, 30) = -11.00551
        la112a.reductor.reduccion(1, 13, 31) = -10.65029
        la112a.reductor.reduccion(1, 13, 32) = -10.31811
        la112a.reductor.reduccion(1, 13, 33) = -9.983743
        la112a.reductor.reduccion(1, 13, 34) = -9.719808
        la112a.reductor.reduccion(1, 13, 35) = -9.527095
        ' Step 36 is the mirror centre and ends as -9.405607 - 4.2753 = -13.680907.
        la112a.reductor.reduccion(1, 13, 36) = -9.405607

        ' Band 14, frecuencia 400.
        la112a.reductor.reduccion(1, 14, 0) = 0.001254199
        ' Band 14's step 0 above is positive, 0.001254199, and ends as -3.158245801. Step 1 shifts
        ' to -0.1100743 - 3.1595 = -3.2695743.
        la112a.reductor.reduccion(1, 14, 1) = -0.1100743
        la112a.reductor.reduccion(1, 14, 2) = -0.2980348
        la112a.reductor.reduccion(1, 14, 3) = -0.5842622
        la112a.reductor.reduccion(1, 14, 4) = -0.8801294
        la112a.reductor.reduccion(1, 14, 5) = -1.130128
        la112a.reductor.reduccion(1, 14, 6) = -1.52148
        la112a.reductor.reduccion(1, 14, 7) = -2.147793
        la112a.reductor.reduccion(1, 14, 8) = -2.709533
        la112a.reductor.reduccion(1, 14, 9) = -3.157987
        la112a.reductor.reduccion(1, 14, 10) = -3.635521
        la112a.reductor.reduccion(1, 14, 11) = -4.207702
        la112a.reductor.reduccion(1, 14, 12) = -4.675894
        la112a.reductor.reduccion(1, 14, 13) = -4.947096
        la112a.reductor.reduccion(1, 14, 14) = -5.297716
        la112a.reductor.reduccion(1, 14, 15) = -5.751035
        la112a.reductor.reduccion(1, 14, 16) = -6.230096
        la112a.reductor.reduccion(1, 14, 17) = -6.677492
        la112a.reductor.reduccion(1, 14, 18) = -7.289198
        la112a.reductor.reduccion(1, 14, 19) = -8.166875
        la112a.reductor.reduccion(1, 14, 20) = -8.953083
        la112a.reductor.reduccion(1, 14, 21) = -9.434495
        la112a.reductor.reduccion(1, 14, 22) = -10.33415
        la112a.reductor.reduccion(1, 14, 23) = -11.64573
        la112a.reductor.reduccion(1, 14, 24) = -13.4743
        la112a.reductor.reduccion(1, 14, 25) = -16.03519
        la112a.reductor.reduccion(1, 14, 26) = -18.65189
        la112a.reductor.reduccion(1, 14, 27) = -22.25969
        ' Step 28, -23.45004, is band 14's lowest value. It shifts to -26.60954 and is copied to
        ' step 44.
        la112a.reductor.reduccion(1, 14, 28) = -23.45004
        la112a.reductor.reduccion(1, 14, 29) = -20.98709
        la112a.reductor.reduccion(1, 14, 30) = -18.82202
        la112a.reductor.reduccion(1, 14, 31) = -17.0758
        la112a.reductor.reduccion(1, 14, 32) = -15.61099
        la112a.reductor.reduccion(1, 14, 33) = -14.46868
        la112a.reductor.reduccion(1, 14, 34) = -13.50989
        la112a.reductor.reduccion(1, 14, 35) = -12.7331
        ' Step 36 is the mirror centre and ends as -12.13833 - 3.1595 = -15.29783.
        la112a.reductor.reduccion(1, 14, 36) = -12.13833

        ' Band 15, frecuencia 500.
        la112a.reductor.reduccion(1, 15, 0) = -0.000566603
        ' Step 1, 0.03443498, is positive, and step 2 is the first negative step. Band 15's step 0
        ' above ends as -5.509966603.
        la112a.reductor.reduccion(1, 15, 1) = 0.03443498
        la112a.reductor.reduccion(1, 15, 2) = -0.08186838
        la112a.reductor.reduccion(1, 15, 3) = -0.3827577
        la112a.reductor.reduccion(1, 15, 4) = -0.7645198
        la112a.reductor.reduccion(1, 15, 5) = -1.189571
        la112a.reductor.reduccion(1, 15, 6) = -1.78088
        la112a.reductor.reduccion(1, 15, 7) = -2.595508
        la112a.reductor.reduccion(1, 15, 8) = -3.451341
        la112a.reductor.reduccion(1, 15, 9) = -4.314786
        la112a.reductor.reduccion(1, 15, 10) = -5.2875
        la112a.reductor.reduccion(1, 15, 11) = -6.545083
        la112a.reductor.reduccion(1, 15, 12) = -7.546148
        la112a.reductor.reduccion(1, 15, 13) = -8.185425
        la112a.reductor.reduccion(1, 15, 14) = -8.772643
        la112a.reductor.reduccion(1, 15, 15) = -9.404681
        la112a.reductor.reduccion(1, 15, 16) = -9.762028
        ' Step 17, -9.619158, sits slightly above step 16's -9.762028, a small rise before the row
        ' falls again from step 18.
        la112a.reductor.reduccion(1, 15, 17) = -9.619158
        la112a.reductor.reduccion(1, 15, 18) = -9.722273
        la112a.reductor.reduccion(1, 15, 19) = -10.15823
        la112a.reductor.reduccion(1, 15, 20) = -10.66748
        la112a.reductor.reduccion(1, 15, 21) = -11.22104
        la112a.reductor.reduccion(1, 15, 22) = -11.89528
        la112a.reductor.reduccion(1, 15, 23) = -12.62547
        la112a.reductor.reduccion(1, 15, 24) = -13.63685
        la112a.reductor.reduccion(1, 15, 25) = -14.80311
        la112a.reductor.reduccion(1, 15, 26) = -16.66824
        la112a.reductor.reduccion(1, 15, 27) = -20.16975
        ' Step 28, -22.06015, is band 15's lowest value, just below step 29's -21.99238. It shifts
        ' to -27.56955 and is copied to step 44.
        la112a.reductor.reduccion(1, 15, 28) = -22.06015
        la112a.reductor.reduccion(1, 15, 29) = -21.99238
        la112a.reductor.reduccion(1, 15, 30) = -20.85041
        la112a.reductor.reduccion(1, 15, 31) = -17.83787
        la112a.reductor.reduccion(1, 15, 32) = -15.66529
        la112a.reductor.reduccion(1, 15, 33) = -14.67804
        la112a.reductor.reduccion(1, 15, 34) = -13.9044
        la112a.reductor.reduccion(1, 15, 35) = -13.33386
        la112a.reductor.reduccion(1, 15, 36) = -12.96642

        ' Band 16, frecuencia 630; step 0 here is -0.117, further from 0 than in the other bands.
        la112a.reductor.reduccion(1, 16, 0) = -0.1170892
        ' Band 16's step 0 above ends as -0.1170892 - 4.4281 = -4.5451892. Step 1 shifts to
        ' -4.7484975.
        la112a.reductor.reduccion(1, 16, 1) = -0.3203975
        la112a.reductor.reduccion(1, 16, 2) = -0.608435
        la112a.reductor.reduccion(1, 16, 3) = -0.9727839
        la112a.reductor.reduccion(1, 16, 4) = -1.424429
        la112a.reductor.reduccion(1, 16, 5) = -1.923306
        la112a.reductor.reduccion(1, 16, 6) = -2.432259
        la112a.reductor.reduccion(1, 16, 7) = -3.072453
        la112a.reductor.reduccion(1, 16, 8) = -3.861446
        la112a.reductor.reduccion(1, 16, 9) = -4.749319
        la112a.reductor.reduccion(1, 16, 10) = -5.750606
        la112a.reductor.reduccion(1, 16, 11) = -6.818543
        la112a.reductor.reduccion(1, 16, 12) = -8.085925
        la112a.reductor.reduccion(1, 16, 13) = -9.15617
        la112a.reductor.reduccion(1, 16, 14) = -10.11776
        la112a.reductor.reduccion(1, 16, 15) = -10.68233
        la112a.reductor.reduccion(1, 16, 16) = -10.70732
        la112a.reductor.reduccion(1, 16, 17) = -10.65105
        la112a.reductor.reduccion(1, 16, 18) = -10.4225
        la112a.reductor.reduccion(1, 16, 19) = -10.35943
        la112a.reductor.reduccion(1, 16, 20) = -10.44743
        la112a.reductor.reduccion(1, 16, 21) = -10.7592
        la112a.reductor.reduccion(1, 16, 22) = -11.25636
        la112a.reductor.reduccion(1, 16, 23) = -12.07835
        la112a.reductor.reduccion(1, 16, 24) = -13.18958
        la112a.reductor.reduccion(1, 16, 25) = -14.74228
        la112a.reductor.reduccion(1, 16, 26) = -16.90321
        la112a.reductor.reduccion(1, 16, 27) = -19.15417
        la112a.reductor.reduccion(1, 16, 28) = -22.23366
        ' Step 29, -23.54318, is band 16's lowest value. It shifts to -27.97128, and since 36 - 7
        ' = 29 its copy lands at step 43.
        la112a.reductor.reduccion(1, 16, 29) = -23.54318
        la112a.reductor.reduccion(1, 16, 30) = -22.35684
        la112a.reductor.reduccion(1, 16, 31) = -20.8981
        la112a.reductor.reduccion(1, 16, 32) = -18.86477
        la112a.reductor.reduccion(1, 16, 33) = -17.3393
        la112a.reductor.reduccion(1, 16, 34) = -16.3334
        la112a.reductor.reduccion(1, 16, 35) = -15.84709
        ' Steps 35 and 36 hold the same value, and both shift to -20.27519. The mirror copies step
        ' 35 into step 37, so steps 35, 36 and 37 end equal.
        la112a.reductor.reduccion(1, 16, 36) = -15.84709

        ' Band 17, frecuencia 800.
        la112a.reductor.reduccion(1, 17, 0) = 0.000344051
        ' Band 17's step 0 above is positive, 0.000344051, and ends as -6.918975949. From step 1
        ' the values fall steadily to step 18.
        la112a.reductor.reduccion(1, 17, 1) = -0.06447188
        la112a.reductor.reduccion(1, 17, 2) = -0.3734433
        la112a.reductor.reduccion(1, 17, 3) = -0.9564663
        la112a.reductor.reduccion(1, 17, 4) = -1.72016
        la112a.reductor.reduccion(1, 17, 5) = -2.712608
        la112a.reductor.reduccion(1, 17, 6) = -3.763944
        la112a.reductor.reduccion(1, 17, 7) = -4.903975
        la112a.reductor.reduccion(1, 17, 8) = -6.02616
        la112a.reductor.reduccion(1, 17, 9) = -7.229576
        la112a.reductor.reduccion(1, 17, 10) = -8.186386
        la112a.reductor.reduccion(1, 17, 11) = -8.626626
        la112a.reductor.reduccion(1, 17, 12) = -9.376857
        la112a.reductor.reduccion(1, 17, 13) = -10.51337
        la112a.reductor.reduccion(1, 17, 14) = -11.81709
        la112a.reductor.reduccion(1, 17, 15) = -13.15644
        la112a.reductor.reduccion(1, 17, 16) = -14.9944
        la112a.reductor.reduccion(1, 17, 17) = -18.17236
        ' Step 18, -19.88294, is a local low. The row then climbs to -14.68278 at step 23 before
        ' falling again.
        la112a.reductor.reduccion(1, 17, 18) = -19.88294
        la112a.reductor.reduccion(1, 17, 19) = -19.78098
        la112a.reductor.reduccion(1, 17, 20) = -18.83482
        la112a.reductor.reduccion(1, 17, 21) = -16.33174
        la112a.reductor.reduccion(1, 17, 22) = -14.87365
        la112a.reductor.reduccion(1, 17, 23) = -14.68278
        la112a.reductor.reduccion(1, 17, 24) = -15.17325
        la112a.reductor.reduccion(1, 17, 25) = -16.07126
        la112a.reductor.reduccion(1, 17, 26) = -18.42676
        la112a.reductor.reduccion(1, 17, 27) = -23.8923
        ' Step 28, -26.71996, is band 17's lowest value. It shifts to -33.63928 and is copied to
        ' step 44.
        la112a.reductor.reduccion(1, 17, 28) = -26.71996
        la112a.reductor.reduccion(1, 17, 29) = -25.835
        la112a.reductor.reduccion(1, 17, 30) = -24.43617
        la112a.reductor.reduccion(1, 17, 31) = -22.3239
        la112a.reductor.reduccion(1, 17, 32) = -20.36389
        la112a.reductor.reduccion(1, 17, 33) = -18.32138
        la112a.reductor.reduccion(1, 17, 34) = -16.99359
        la112a.reductor.reduccion(1, 17, 35) = -16.38915
        la112a.reductor.reduccion(1, 17, 36) = -16.50806

        ' Band 18, frecuencia 1000.
        la112a.reductor.reduccion(1, 18, 0) = -0.000355931
        ' Band 18 has the smallest nonzero shift, 1.8113, so its step 0 above ends close to it, at
        ' -1.811655931.
        la112a.reductor.reduccion(1, 18, 1) = -0.0417
        la112a.reductor.reduccion(1, 18, 2) = -0.3774812
        la112a.reductor.reduccion(1, 18, 3) = -1.056077
        la112a.reductor.reduccion(1, 18, 4) = -1.919604
        la112a.reductor.reduccion(1, 18, 5) = -2.939847
        la112a.reductor.reduccion(1, 18, 6) = -4.208928
        la112a.reductor.reduccion(1, 18, 7) = -5.887322
        la112a.reductor.reduccion(1, 18, 8) = -7.443257
        la112a.reductor.reduccion(1, 18, 9) = -8.702891
        la112a.reductor.reduccion(1, 18, 10) = -10.19974
        la112a.reductor.reduccion(1, 18, 11) = -12.07151
        la112a.reductor.reduccion(1, 18, 12) = -13.90891
        la112a.reductor.reduccion(1, 18, 13) = -15.70512
        la112a.reductor.reduccion(1, 18, 14) = -17.4828
        la112a.reductor.reduccion(1, 18, 15) = -19.54879
        la112a.reductor.reduccion(1, 18, 16) = -20.90272
        la112a.reductor.reduccion(1, 18, 17) = -21.04439
        la112a.reductor.reduccion(1, 18, 18) = -21.62203
        la112a.reductor.reduccion(1, 18, 19) = -22.85567
        la112a.reductor.reduccion(1, 18, 20) = -24.05643
        la112a.reductor.reduccion(1, 18, 21) = -24.94641
        la112a.reductor.reduccion(1, 18, 22) = -26.55253
        la112a.reductor.reduccion(1, 18, 23) = -29.97411
        ' Step 24, -31.27898, is band 18's lowest value. It shifts to -33.09028 and is copied to
        ' step 48.
        la112a.reductor.reduccion(1, 18, 24) = -31.27898
        la112a.reductor.reduccion(1, 18, 25) = -29.15413
        la112a.reductor.reduccion(1, 18, 26) = -27.9158
        la112a.reductor.reduccion(1, 18, 27) = -27.92183
        la112a.reductor.reduccion(1, 18, 28) = -28.35862
        la112a.reductor.reduccion(1, 18, 29) = -30.0056
        la112a.reductor.reduccion(1, 18, 30) = -30.07256
        la112a.reductor.reduccion(1, 18, 31) = -27.28895
        la112a.reductor.reduccion(1, 18, 32) = -25.71457
        la112a.reductor.reduccion(1, 18, 33) = -26.30794
        la112a.reductor.reduccion(1, 18, 34) = -26.19741
        la112a.reductor.reduccion(1, 18, 35) = -25.35192
        ' Step 36 is the mirror centre and ends as -23.77145 - 1.8113 = -25.58275.
        la112a.reductor.reduccion(1, 18, 36) = -23.77145

        ' Band 19, frecuencia 1250.
        la112a.reductor.reduccion(1, 19, 0) = 0.002546638
        ' Band 19's step 0 above is positive, 0.002546638, and ends as -2.439953362 after the
        ' shift.
        la112a.reductor.reduccion(1, 19, 1) = -0.2713573
        la112a.reductor.reduccion(1, 19, 2) = -0.8879294
        la112a.reductor.reduccion(1, 19, 3) = -1.816875
        la112a.reductor.reduccion(1, 19, 4) = -3.163022
        la112a.reductor.reduccion(1, 19, 5) = -5.116182
        la112a.reductor.reduccion(1, 19, 6) = -7.033566
        la112a.reductor.reduccion(1, 19, 7) = -8.844993
        la112a.reductor.reduccion(1, 19, 8) = -10.74726
        la112a.reductor.reduccion(1, 19, 9) = -12.93164
        la112a.reductor.reduccion(1, 19, 10) = -14.79154
        la112a.reductor.reduccion(1, 19, 11) = -16.15631
        la112a.reductor.reduccion(1, 19, 12) = -17.53501
        la112a.reductor.reduccion(1, 19, 13) = -19.02988
        la112a.reductor.reduccion(1, 19, 14) = -20.34021
        la112a.reductor.reduccion(1, 19, 15) = -21.38438
        la112a.reductor.reduccion(1, 19, 16) = -22.40666
        la112a.reductor.reduccion(1, 19, 17) = -23.13602
        la112a.reductor.reduccion(1, 19, 18) = -24.53757
        la112a.reductor.reduccion(1, 19, 19) = -27.38123
        la112a.reductor.reduccion(1, 19, 20) = -29.01032
        la112a.reductor.reduccion(1, 19, 21) = -28.72249
        la112a.reductor.reduccion(1, 19, 22) = -28.84562
        la112a.reductor.reduccion(1, 19, 23) = -30.00217
        ' Step 24, -30.17661, is band 19's lowest value. It shifts to -32.61911 and is copied to
        ' step 48.
        la112a.reductor.reduccion(1, 19, 24) = -30.17661
        la112a.reductor.reduccion(1, 19, 25) = -29.27402
        la112a.reductor.reduccion(1, 19, 26) = -27.36891
        la112a.reductor.reduccion(1, 19, 27) = -23.51874
        la112a.reductor.reduccion(1, 19, 28) = -21.02525
        ' Step 29, -19.97194, is a local high between the low near step 24 and the one near step
        ' 35. It shifts to -22.41444 and is copied to step 43.
        la112a.reductor.reduccion(1, 19, 29) = -19.97194
        la112a.reductor.reduccion(1, 19, 30) = -20.37877
        la112a.reductor.reduccion(1, 19, 31) = -23.05237
        la112a.reductor.reduccion(1, 19, 32) = -25.32794
        la112a.reductor.reduccion(1, 19, 33) = -27.43097
        la112a.reductor.reduccion(1, 19, 34) = -28.50295
        la112a.reductor.reduccion(1, 19, 35) = -28.53462
        la112a.reductor.reduccion(1, 19, 36) = -27.52598

        ' Band 20, frecuencia 1600.
        la112a.reductor.reduccion(1, 20, 0) = 0.000766529
        ' Band 20's step 0 above is positive, 0.000766529, and ends as -4.346733471.
        la112a.reductor.reduccion(1, 20, 1) = -0.1057308
        la112a.reductor.reduccion(1, 20, 2) = -0.5695053
        la112a.reductor.reduccion(1, 20, 3) = -1.462762
        la112a.reductor.reduccion(1, 20, 4) = -2.540809
        la112a.reductor.reduccion(1, 20, 5) = -3.76121
        la112a.reductor.reduccion(1, 20, 6) = -5.250926
        la112a.reductor.reduccion(1, 20, 7) = -7.040672
        la112a.reductor.reduccion(1, 20, 8) = -9.045788
        la112a.reductor.reduccion(1, 20, 9) = -11.51402
        la112a.reductor.reduccion(1, 20, 10) = -13.64141
        la112a.reductor.reduccion(1, 20, 11) = -15.14874
        la112a.reductor.reduccion(1, 20, 12) = -16.87535
        la112a.reductor.reduccion(1, 20, 13) = -18.99819
        la112a.reductor.reduccion(1, 20, 14) = -20.99982
        la112a.reductor.reduccion(1, 20, 15) = -22.86568
        la112a.reductor.reduccion(1, 20, 16) = -24.65002
        la112a.reductor.reduccion(1, 20, 17) = -26.50105
        la112a.reductor.reduccion(1, 20, 18) = -27.90345
        la112a.reductor.reduccion(1, 20, 19) = -28.52468
        la112a.reductor.reduccion(1, 20, 20) = -29.51661
        la112a.reductor.reduccion(1, 20, 21) = -31.30071
        la112a.reductor.reduccion(1, 20, 22) = -32.5278
        ' Step 23, -33.71222, is band 20's lowest value. It shifts to -38.05972, and since 36 - 13
        ' = 23 its copy lands at step 49.
        la112a.reductor.reduccion(1, 20, 23) = -33.71222
        la112a.reductor.reduccion(1, 20, 24) = -32.79347
        la112a.reductor.reduccion(1, 20, 25) = -28.48232
        la112a.reductor.reduccion(1, 20, 26) = -25.18788
        la112a.reductor.reduccion(1, 20, 27) = -23.33464
        la112a.reductor.reduccion(1, 20, 28) = -21.77526
        ' Step 29, -19.68403, is the highest value past step 13 in band 20. It shifts to -24.03153
        ' and is copied to step 43.
        la112a.reductor.reduccion(1, 20, 29) = -19.68403
        la112a.reductor.reduccion(1, 20, 30) = -19.85985
        la112a.reductor.reduccion(1, 20, 31) = -23.70688
        la112a.reductor.reduccion(1, 20, 32) = -26.76372
        la112a.reductor.reduccion(1, 20, 33) = -29.24756
        la112a.reductor.reduccion(1, 20, 34) = -30.23594
        la112a.reductor.reduccion(1, 20, 35) = -29.71884
        la112a.reductor.reduccion(1, 20, 36) = -27.6963

        ' Band 21, frecuencia 2000.
        la112a.reductor.reduccion(1, 21, 0) = 0.004131408
        ' Band 21's step 0 above is positive, 0.004131408, and ends as -3.010068592.
        la112a.reductor.reduccion(1, 21, 1) = -0.4835645
        la112a.reductor.reduccion(1, 21, 2) = -1.87539
        la112a.reductor.reduccion(1, 21, 3) = -4.227075
        la112a.reductor.reduccion(1, 21, 4) = -7.422962
        la112a.reductor.reduccion(1, 21, 5) = -12.68559
        ' Step 6 reaches -15.77356, then steps 7 and 8 hold near -15.5 before the row falls again
        ' from step 9.
        la112a.reductor.reduccion(1, 21, 6) = -15.77356
        la112a.reductor.reduccion(1, 21, 7) = -15.50657
        la112a.reductor.reduccion(1, 21, 8) = -15.51837
        la112a.reductor.reduccion(1, 21, 9) = -15.87563
        la112a.reductor.reduccion(1, 21, 10) = -16.54726
        la112a.reductor.reduccion(1, 21, 11) = -17.47651
        la112a.reductor.reduccion(1, 21, 12) = -18.83838
        la112a.reductor.reduccion(1, 21, 13) = -20.51545
        la112a.reductor.reduccion(1, 21, 14) = -22.87692
        la112a.reductor.reduccion(1, 21, 15) = -26.40885
        la112a.reductor.reduccion(1, 21, 16) = -29.5793
        la112a.reductor.reduccion(1, 21, 17) = -32.56786
        la112a.reductor.reduccion(1, 21, 18) = -34.7568
        la112a.reductor.reduccion(1, 21, 19) = -36.48724
        la112a.reductor.reduccion(1, 21, 20) = -36.39018
        la112a.reductor.reduccion(1, 21, 21) = -32.62293
        la112a.reductor.reduccion(1, 21, 22) = -31.81296
        la112a.reductor.reduccion(1, 21, 23) = -36.64131
        ' Step 24, -37.95617, is band 21's lowest value. It shifts to -40.97037 and is copied to
        ' step 48.
        la112a.reductor.reduccion(1, 21, 24) = -37.95617
        la112a.reductor.reduccion(1, 21, 25) = -33.40912
        la112a.reductor.reduccion(1, 21, 26) = -30.55654
        la112a.reductor.reduccion(1, 21, 27) = -30.41381
        la112a.reductor.reduccion(1, 21, 28) = -30.07483
        la112a.reductor.reduccion(1, 21, 29) = -29.07325
        la112a.reductor.reduccion(1, 21, 30) = -28.80022
        la112a.reductor.reduccion(1, 21, 31) = -29.85908
        la112a.reductor.reduccion(1, 21, 32) = -30.34335
        la112a.reductor.reduccion(1, 21, 33) = -30.2891
        la112a.reductor.reduccion(1, 21, 34) = -29.48414
        la112a.reductor.reduccion(1, 21, 35) = -27.9262
        la112a.reductor.reduccion(1, 21, 36) = -25.61525

        ' Band 22, frecuencia 2500.
        la112a.reductor.reduccion(1, 22, 0) = -0.001475835
        ' Band 22's step 0 above ends as -0.001475835 - 8.64564 = -8.647115835.
        la112a.reductor.reduccion(1, 22, 1) = -0.1732251
        la112a.reductor.reduccion(1, 22, 2) = -2.126057
        la112a.reductor.reduccion(1, 22, 3) = -6.665401
        la112a.reductor.reduccion(1, 22, 4) = -11.10651
        la112a.reductor.reduccion(1, 22, 5) = -15.90701
        la112a.reductor.reduccion(1, 22, 6) = -19.23201
        la112a.reductor.reduccion(1, 22, 7) = -19.92829
        la112a.reductor.reduccion(1, 22, 8) = -21.7462
        la112a.reductor.reduccion(1, 22, 9) = -26.0956
        la112a.reductor.reduccion(1, 22, 10) = -28.63385
        la112a.reductor.reduccion(1, 22, 11) = -28.90601
        la112a.reductor.reduccion(1, 22, 12) = -28.17777
        ' Steps 13 (-25.23195) and 14 (-23.76055) rise from step 11's -28.90601 before the row
        ' falls again from step 15.
        la112a.reductor.reduccion(1, 22, 13) = -25.23195
        la112a.reductor.reduccion(1, 22, 14) = -23.76055
        la112a.reductor.reduccion(1, 22, 15) = -24.44155
        la112a.reductor.reduccion(1, 22, 16) = -25.1164
        la112a.reductor.reduccion(1, 22, 17) = -25.64182
        la112a.reductor.reduccion(1, 22, 18) = -26.43382
        la112a.reductor.reduccion(1, 22, 19) = -27.56473
        la112a.reductor.reduccion(1, 22, 20) = -28.84727
        la112a.reductor.reduccion(1, 22, 21) = -30.72479
        la112a.reductor.reduccion(1, 22, 22) = -31.61086
        la112a.reductor.reduccion(1, 22, 23) = -31.37568
        la112a.reductor.reduccion(1, 22, 24) = -30.27656
        la112a.reductor.reduccion(1, 22, 25) = -27.59145
        la112a.reductor.reduccion(1, 22, 26) = -25.93256
        la112a.reductor.reduccion(1, 22, 27) = -25.70353
        la112a.reductor.reduccion(1, 22, 28) = -25.6936
        la112a.reductor.reduccion(1, 22, 29) = -25.41112
        la112a.reductor.reduccion(1, 22, 30) = -26.51257
        la112a.reductor.reduccion(1, 22, 31) = -30.44269
        ' Step 32, -32.51144, is band 22's lowest value, just below step 33's -32.4069. It shifts
        ' to -41.15708 and is copied to step 40.
        la112a.reductor.reduccion(1, 22, 32) = -32.51144
        la112a.reductor.reduccion(1, 22, 33) = -32.4069
        la112a.reductor.reduccion(1, 22, 34) = -30.89315
        la112a.reductor.reduccion(1, 22, 35) = -27.97849
        la112a.reductor.reduccion(1, 22, 36) = -23.66292

        ' Band 23, frecuencia 3150.
        la112a.reductor.reduccion(1, 23, 0) = 0.001501358
        ' Band 22's shift of 8.64564 and this band's 8.67768 differ by only 0.03204. Band 23's
        ' step 0 above ends as -8.676178642.
        la112a.reductor.reduccion(1, 23, 1) = -0.7361096
        la112a.reductor.reduccion(1, 23, 2) = -5.390435
        la112a.reductor.reduccion(1, 23, 3) = -18.12536
        ' Step 4, -24.26577, is an early dip. The row climbs back to -17.60794 at step 6 before
        ' dropping again at step 7.
        la112a.reductor.reduccion(1, 23, 4) = -24.26577
        la112a.reductor.reduccion(1, 23, 5) = -19.27855
        la112a.reductor.reduccion(1, 23, 6) = -17.60794
        la112a.reductor.reduccion(1, 23, 7) = -22.06997
        la112a.reductor.reduccion(1, 23, 8) = -24.22015
        la112a.reductor.reduccion(1, 23, 9) = -22.09083
        la112a.reductor.reduccion(1, 23, 10) = -21.58474
        la112a.reductor.reduccion(1, 23, 11) = -23.56524
        la112a.reductor.reduccion(1, 23, 12) = -25.55193
        la112a.reductor.reduccion(1, 23, 13) = -27.71835
        la112a.reductor.reduccion(1, 23, 14) = -29.50345
        la112a.reductor.reduccion(1, 23, 15) = -30.91496
        la112a.reductor.reduccion(1, 23, 16) = -31.90617
        la112a.reductor.reduccion(1, 23, 17) = -32.06607
        la112a.reductor.reduccion(1, 23, 18) = -32.80044
        la112a.reductor.reduccion(1, 23, 19) = -34.66666
        la112a.reductor.reduccion(1, 23, 20) = -35.80526
        ' Step 21, -35.98524, is band 23's lowest value. It shifts to -44.66292 and is copied to
        ' step 51.
        la112a.reductor.reduccion(1, 23, 21) = -35.98524
        la112a.reductor.reduccion(1, 23, 22) = -35.88037
        la112a.reductor.reduccion(1, 23, 23) = -35.50793
        la112a.reductor.reduccion(1, 23, 24) = -34.88404
        la112a.reductor.reduccion(1, 23, 25) = -34.21884
        la112a.reductor.reduccion(1, 23, 26) = -32.69607
        la112a.reductor.reduccion(1, 23, 27) = -29.40841
        la112a.reductor.reduccion(1, 23, 28) = -27.49435
        la112a.reductor.reduccion(1, 23, 29) = -27.6007
        la112a.reductor.reduccion(1, 23, 30) = -27.78554
        la112a.reductor.reduccion(1, 23, 31) = -28.33449
        la112a.reductor.reduccion(1, 23, 32) = -28.12763
        la112a.reductor.reduccion(1, 23, 33) = -25.8914
        la112a.reductor.reduccion(1, 23, 34) = -25.65729
        la112a.reductor.reduccion(1, 23, 35) = -27.46895
        la112a.reductor.reduccion(1, 23, 36) = -31.32633

        ' Band 24, frecuencia 4000.
        la112a.reductor.reduccion(1, 24, 0) = 0.0402639
        ' Band 24's step 0 above, 0.0402639, ends as -3.2174361. Step 1 already drops to -3.223336
        ' and shifts to -6.481036.
        la112a.reductor.reduccion(1, 24, 1) = -3.223336
        la112a.reductor.reduccion(1, 24, 2) = -6.500816
        la112a.reductor.reduccion(1, 24, 3) = -9.949029
        la112a.reductor.reduccion(1, 24, 4) = -12.6081
        la112a.reductor.reduccion(1, 24, 5) = -14.64081
        la112a.reductor.reduccion(1, 24, 6) = -15.35038
        la112a.reductor.reduccion(1, 24, 7) = -13.48857
        la112a.reductor.reduccion(1, 24, 8) = -13.17802
        la112a.reductor.reduccion(1, 24, 9) = -15.30879
        la112a.reductor.reduccion(1, 24, 10) = -17.2314
        la112a.reductor.reduccion(1, 24, 11) = -18.86196
        la112a.reductor.reduccion(1, 24, 12) = -20.37177
        la112a.reductor.reduccion(1, 24, 13) = -21.51828
        la112a.reductor.reduccion(1, 24, 14) = -23.04724
        la112a.reductor.reduccion(1, 24, 15) = -25.48694
        la112a.reductor.reduccion(1, 24, 16) = -27.12171
        la112a.reductor.reduccion(1, 24, 17) = -27.21347
        la112a.reductor.reduccion(1, 24, 18) = -28.2477
        la112a.reductor.reduccion(1, 24, 19) = -31.36921
        la112a.reductor.reduccion(1, 24, 20) = -32.6675
        la112a.reductor.reduccion(1, 24, 21) = -30.87586
        la112a.reductor.reduccion(1, 24, 22) = -30.21219
        la112a.reductor.reduccion(1, 24, 23) = -31.28529
        la112a.reductor.reduccion(1, 24, 24) = -32.31465
        la112a.reductor.reduccion(1, 24, 25) = -33.43782
        la112a.reductor.reduccion(1, 24, 26) = -33.99125
        la112a.reductor.reduccion(1, 24, 27) = -33.81151
        la112a.reductor.reduccion(1, 24, 28) = -33.35689
        la112a.reductor.reduccion(1, 24, 29) = -31.84871
        la112a.reductor.reduccion(1, 24, 30) = -32.05512
        la112a.reductor.reduccion(1, 24, 31) = -35.41812
        ' Step 32, -37.31835, is band 24's lowest value. It shifts to -40.57605 and is copied to
        ' step 40.
        la112a.reductor.reduccion(1, 24, 32) = -37.31835
        la112a.reductor.reduccion(1, 24, 33) = -37.09286
        la112a.reductor.reduccion(1, 24, 34) = -36.63623
        la112a.reductor.reduccion(1, 24, 35) = -35.96888
        la112a.reductor.reduccion(1, 24, 36) = -35.09093

        ' Band 25, frecuencia 5000.
        la112a.reductor.reduccion(1, 25, 0) = 0.08747999
        ' Band 25's step 0 above, 0.08747999, ends as -3.54922001. Step 1 shifts to -6.790505 -
        ' 3.6367 = -10.427205.
        la112a.reductor.reduccion(1, 25, 1) = -6.790505
        la112a.reductor.reduccion(1, 25, 2) = -12.34971
        la112a.reductor.reduccion(1, 25, 3) = -16.77544
        la112a.reductor.reduccion(1, 25, 4) = -18.26151
        ' Step 5, -14.19733, climbs back from step 4's -18.26151, and step 6 goes slightly higher
        ' before the row falls at step 7.
        la112a.reductor.reduccion(1, 25, 5) = -14.19733
        la112a.reductor.reduccion(1, 25, 6) = -13.51331
        la112a.reductor.reduccion(1, 25, 7) = -19.42801
        la112a.reductor.reduccion(1, 25, 8) = -21.75683
        la112a.reductor.reduccion(1, 25, 9) = -17.38651
        la112a.reductor.reduccion(1, 25, 10) = -15.82413
        la112a.reductor.reduccion(1, 25, 11) = -18.85272
        la112a.reductor.reduccion(1, 25, 12) = -21.25953
        la112a.reductor.reduccion(1, 25, 13) = -22.66913
        la112a.reductor.reduccion(1, 25, 14) = -24.12647
        la112a.reductor.reduccion(1, 25, 15) = -25.78009
        la112a.reductor.reduccion(1, 25, 16) = -27.16343
        la112a.reductor.reduccion(1, 25, 17) = -28.35958
        la112a.reductor.reduccion(1, 25, 18) = -29.0515
        la112a.reductor.reduccion(1, 25, 19) = -28.8766
        la112a.reductor.reduccion(1, 25, 20) = -29.0825
        la112a.reductor.reduccion(1, 25, 21) = -29.87226
        la112a.reductor.reduccion(1, 25, 22) = -30.63337
        la112a.reductor.reduccion(1, 25, 23) = -31.45033
        la112a.reductor.reduccion(1, 25, 24) = -31.95528
        la112a.reductor.reduccion(1, 25, 25) = -31.99166
        la112a.reductor.reduccion(1, 25, 26) = -32.08339
        la112a.reductor.reduccion(1, 25, 27) = -32.27452
        la112a.reductor.reduccion(1, 25, 28) = -32.44359
        la112a.reductor.reduccion(1, 25, 29) = -32.38666
        la112a.reductor.reduccion(1, 25, 30) = -32.84772
        la112a.reductor.reduccion(1, 25, 31) = -34.93613
        ' Step 32, -34.97806, is band 25's lowest value, just below step 31's -34.93613. It shifts
        ' to -38.61476 and is copied to step 40.
        la112a.reductor.reduccion(1, 25, 32) = -34.97806
        la112a.reductor.reduccion(1, 25, 33) = -31.6538
        la112a.reductor.reduccion(1, 25, 34) = -29.01374
        la112a.reductor.reduccion(1, 25, 35) = -27.10176
        la112a.reductor.reduccion(1, 25, 36) = -25.91783

        ' Band 26, frecuencia 6300.
        la112a.reductor.reduccion(1, 26, 0) = 0.05688038
        ' Band 26's step 0 above, 0.05688038, ends as -6.69248 + 0.05688038 = -6.63559962.
        la112a.reductor.reduccion(1, 26, 1) = -4.450461
        la112a.reductor.reduccion(1, 26, 2) = -8.296121
        la112a.reductor.reduccion(1, 26, 3) = -11.35559
        la112a.reductor.reduccion(1, 26, 4) = -13.38378
        la112a.reductor.reduccion(1, 26, 5) = -13.6577
        la112a.reductor.reduccion(1, 26, 6) = -14.67662
        la112a.reductor.reduccion(1, 26, 7) = -17.43873
        la112a.reductor.reduccion(1, 26, 8) = -18.7496
        la112a.reductor.reduccion(1, 26, 9) = -17.12339
        la112a.reductor.reduccion(1, 26, 10) = -17.19238
        la112a.reductor.reduccion(1, 26, 11) = -20.43267
        la112a.reductor.reduccion(1, 26, 12) = -22.42017
        la112a.reductor.reduccion(1, 26, 13) = -22.19836
        la112a.reductor.reduccion(1, 26, 14) = -22.57383
        la112a.reductor.reduccion(1, 26, 15) = -23.88043
        la112a.reductor.reduccion(1, 26, 16) = -25.06011
        la112a.reductor.reduccion(1, 26, 17) = -26.13031
        la112a.reductor.reduccion(1, 26, 18) = -26.98366
        la112a.reductor.reduccion(1, 26, 19) = -27.38454
        la112a.reductor.reduccion(1, 26, 20) = -28.14016
        la112a.reductor.reduccion(1, 26, 21) = -29.27787
        la112a.reductor.reduccion(1, 26, 22) = -30.78944
        la112a.reductor.reduccion(1, 26, 23) = -32.96817
        la112a.reductor.reduccion(1, 26, 24) = -34.82215
        la112a.reductor.reduccion(1, 26, 25) = -36.91325
        ' Step 26, -37.02831, is band 26's lowest value. It shifts to -43.72079 and is copied to
        ' step 46.
        la112a.reductor.reduccion(1, 26, 26) = -37.02831
        la112a.reductor.reduccion(1, 26, 27) = -33.52549
        la112a.reductor.reduccion(1, 26, 28) = -32.02039
        la112a.reductor.reduccion(1, 26, 29) = -33.70644
        la112a.reductor.reduccion(1, 26, 30) = -34.98265
        la112a.reductor.reduccion(1, 26, 31) = -36.29789
        la112a.reductor.reduccion(1, 26, 32) = -35.86675
        la112a.reductor.reduccion(1, 26, 33) = -32.00425
        la112a.reductor.reduccion(1, 26, 34) = -30.02861
        la112a.reductor.reduccion(1, 26, 35) = -29.99736
        la112a.reductor.reduccion(1, 26, 36) = -31.91051

        ' Band 27, frecuencia 8000.
        la112a.reductor.reduccion(1, 27, 0) = 0.1728012
        ' Band 27's step 0 above, 0.1728012, is the largest step 0 value of all 31 bands. It ends
        ' as -7.0732988.
        la112a.reductor.reduccion(1, 27, 1) = -12.8077
        ' Step 2, -19.077, is a deep early dip. The row climbs back to -11.64246 at step 4.
        la112a.reductor.reduccion(1, 27, 2) = -19.077
        la112a.reductor.reduccion(1, 27, 3) = -14.15793
        la112a.reductor.reduccion(1, 27, 4) = -11.64246
        la112a.reductor.reduccion(1, 27, 5) = -13.04638
        la112a.reductor.reduccion(1, 27, 6) = -14.26265
        la112a.reductor.reduccion(1, 27, 7) = -14.95815
        la112a.reductor.reduccion(1, 27, 8) = -15.99562
        la112a.reductor.reduccion(1, 27, 9) = -18.27117
        la112a.reductor.reduccion(1, 27, 10) = -18.92557
        la112a.reductor.reduccion(1, 27, 11) = -16.3648
        la112a.reductor.reduccion(1, 27, 12) = -15.43838
        la112a.reductor.reduccion(1, 27, 13) = -16.42361
        la112a.reductor.reduccion(1, 27, 14) = -18.60323
        la112a.reductor.reduccion(1, 27, 15) = -23.18581
        la112a.reductor.reduccion(1, 27, 16) = -26.29265
        la112a.reductor.reduccion(1, 27, 17) = -27.09166
        la112a.reductor.reduccion(1, 27, 18) = -28.28811
        la112a.reductor.reduccion(1, 27, 19) = -30.6593
        la112a.reductor.reduccion(1, 27, 20) = -31.58166
        la112a.reductor.reduccion(1, 27, 21) = -29.90157
        la112a.reductor.reduccion(1, 27, 22) = -29.56075
        la112a.reductor.reduccion(1, 27, 23) = -31.43367
        la112a.reductor.reduccion(1, 27, 24) = -32.77911
        ' Step 25, -33.81197, is band 27's lowest value. It shifts to -41.05807 and is copied to
        ' step 47.
        la112a.reductor.reduccion(1, 27, 25) = -33.81197
        la112a.reductor.reduccion(1, 27, 26) = -33.43227
        la112a.reductor.reduccion(1, 27, 27) = -30.55716
        la112a.reductor.reduccion(1, 27, 28) = -28.89422
        la112a.reductor.reduccion(1, 27, 29) = -28.82008
        la112a.reductor.reduccion(1, 27, 30) = -29.40071
        la112a.reductor.reduccion(1, 27, 31) = -31.70302
        la112a.reductor.reduccion(1, 27, 32) = -32.08052
        la112a.reductor.reduccion(1, 27, 33) = -29.16041
        la112a.reductor.reduccion(1, 27, 34) = -27.1648
        la112a.reductor.reduccion(1, 27, 35) = -26.13933
        la112a.reductor.reduccion(1, 27, 36) = -26.08401

        ' Band 28, frecuencia 10000.
        la112a.reductor.reduccion(1, 28, 0) = 0.09617211
        ' Band 28's step 0 above ends as -2.76672789, and step 1 already falls to -7.407289.
        la112a.reductor.reduccion(1, 28, 1) = -7.407289
        la112a.reductor.reduccion(1, 28, 2) = -13.00622
        la112a.reductor.reduccion(1, 28, 3) = -15.38815
        la112a.reductor.reduccion(1, 28, 4) = -18.08805
        la112a.reductor.reduccion(1, 28, 5) = -21.95607
        la112a.reductor.reduccion(1, 28, 6) = -24.27914
        la112a.reductor.reduccion(1, 28, 7) = -23.25284
        la112a.reductor.reduccion(1, 28, 8) = -24.83285
        la112a.reductor.reduccion(1, 28, 9) = -33.45426
        la112a.reductor.reduccion(1, 28, 10) = -35.06268
        la112a.reductor.reduccion(1, 28, 11) = -22.48654
        ' Step 12, -17.50374, is a local high between step 10's -35.06268 and step 14's -30.66146.
        la112a.reductor.reduccion(1, 28, 12) = -17.50374
        la112a.reductor.reduccion(1, 28, 13) = -25.00225
        la112a.reductor.reduccion(1, 28, 14) = -30.66146
        la112a.reductor.reduccion(1, 28, 15) = -33.98143
        la112a.reductor.reduccion(1, 28, 16) = -36.57388
        la112a.reductor.reduccion(1, 28, 17) = -38.91136
        la112a.reductor.reduccion(1, 28, 18) = -39.3376
        la112a.reductor.reduccion(1, 28, 19) = -36.02543
        la112a.reductor.reduccion(1, 28, 20) = -35.39032
        la112a.reductor.reduccion(1, 28, 21) = -39.96948
        la112a.reductor.reduccion(1, 28, 22) = -41.00162
        la112a.reductor.reduccion(1, 28, 23) = -35.03673
        la112a.reductor.reduccion(1, 28, 24) = -33.90238
        la112a.reductor.reduccion(1, 28, 25) = -41.40987
        la112a.reductor.reduccion(1, 28, 26) = -44.9938
        la112a.reductor.reduccion(1, 28, 27) = -42.70372
        la112a.reductor.reduccion(1, 28, 28) = -40.13203
        la112a.reductor.reduccion(1, 28, 29) = -35.77871
        la112a.reductor.reduccion(1, 28, 30) = -35.36625
        la112a.reductor.reduccion(1, 28, 31) = -41.95886
        la112a.reductor.reduccion(1, 28, 32) = -45.76845
        ' Step 33, -46.50054, is band 28's lowest value. It shifts to -49.36344 and is copied to
        ' step 39.
        la112a.reductor.reduccion(1, 28, 33) = -46.50054
        la112a.reductor.reduccion(1, 28, 34) = -44.60575
        la112a.reductor.reduccion(1, 28, 35) = -40.08883
        la112a.reductor.reduccion(1, 28, 36) = -32.95002

        ' Band 29, frecuencia 12500.
        la112a.reductor.reduccion(1, 29, 0) = 0.03976065
        ' Band 29's step 0 above ends as 0.03976065 - 6.22521 = -6.18544935.
        la112a.reductor.reduccion(1, 29, 1) = -3.358639
        la112a.reductor.reduccion(1, 29, 2) = -7.830861
        la112a.reductor.reduccion(1, 29, 3) = -15.3137
        la112a.reductor.reduccion(1, 29, 4) = -18.47876
        la112a.reductor.reduccion(1, 29, 5) = -14.40656
        la112a.reductor.reduccion(1, 29, 6) = -12.51109
        la112a.reductor.reduccion(1, 29, 7) = -13.50571
        la112a.reductor.reduccion(1, 29, 8) = -15.72283
        la112a.reductor.reduccion(1, 29, 9) = -21.24685
        la112a.reductor.reduccion(1, 29, 10) = -23.2528
        la112a.reductor.reduccion(1, 29, 11) = -18.73385
        la112a.reductor.reduccion(1, 29, 12) = -16.78963
        la112a.reductor.reduccion(1, 29, 13) = -18.60935
        la112a.reductor.reduccion(1, 29, 14) = -20.77891
        la112a.reductor.reduccion(1, 29, 15) = -23.43388
        la112a.reductor.reduccion(1, 29, 16) = -26.16717
        la112a.reductor.reduccion(1, 29, 17) = -29.39977
        la112a.reductor.reduccion(1, 29, 18) = -31.68211
        la112a.reductor.reduccion(1, 29, 19) = -32.49391
        la112a.reductor.reduccion(1, 29, 20) = -33.58353
        la112a.reductor.reduccion(1, 29, 21) = -35.40419
        la112a.reductor.reduccion(1, 29, 22) = -36.45991
        la112a.reductor.reduccion(1, 29, 23) = -36.39022
        la112a.reductor.reduccion(1, 29, 24) = -36.33598
        la112a.reductor.reduccion(1, 29, 25) = -36.20476
        la112a.reductor.reduccion(1, 29, 26) = -36.48514
        la112a.reductor.reduccion(1, 29, 27) = -37.87585
        la112a.reductor.reduccion(1, 29, 28) = -37.87672
        la112a.reductor.reduccion(1, 29, 29) = -34.94898
        la112a.reductor.reduccion(1, 29, 30) = -34.20457
        la112a.reductor.reduccion(1, 29, 31) = -36.81382
        la112a.reductor.reduccion(1, 29, 32) = -39.27867
        la112a.reductor.reduccion(1, 29, 33) = -42.81379
        ' Step 34, -43.34332, is band 29's lowest value. It shifts to -49.56853 and is copied to
        ' step 38.
        la112a.reductor.reduccion(1, 29, 34) = -43.34332
        la112a.reductor.reduccion(1, 29, 35) = -40.8231
        la112a.reductor.reduccion(1, 29, 36) = -35.2531

        ' Band 30, frecuencia 16000.
        la112a.reductor.reduccion(1, 30, 0) = 0.05153817
        ' Band 30's step 0 above ends as 0.05153817 - 5.88135 = -5.82981183.
        la112a.reductor.reduccion(1, 30, 1) = -3.853871
        la112a.reductor.reduccion(1, 30, 2) = -5.925825
        la112a.reductor.reduccion(1, 30, 3) = -4.855544
        ' Steps 3 to 5 stay between -4.55339 and -4.855544, above step 2's -5.925825, before the
        ' row drops from step 6.
        la112a.reductor.reduccion(1, 30, 4) = -4.55339
        la112a.reductor.reduccion(1, 30, 5) = -4.634927
        la112a.reductor.reduccion(1, 30, 6) = -6.836534
        la112a.reductor.reduccion(1, 30, 7) = -13.33473
        la112a.reductor.reduccion(1, 30, 8) = -16.94835
        la112a.reductor.reduccion(1, 30, 9) = -15.32866
        la112a.reductor.reduccion(1, 30, 10) = -15.68465
        la112a.reductor.reduccion(1, 30, 11) = -20.00869
        la112a.reductor.reduccion(1, 30, 12) = -22.36145
        la112a.reductor.reduccion(1, 30, 13) = -20.87816
        la112a.reductor.reduccion(1, 30, 14) = -21.07959
        la112a.reductor.reduccion(1, 30, 15) = -23.79606
        la112a.reductor.reduccion(1, 30, 16) = -26.38629
        la112a.reductor.reduccion(1, 30, 17) = -28.71404
        la112a.reductor.reduccion(1, 30, 18) = -31.19501
        la112a.reductor.reduccion(1, 30, 19) = -34.40797
        la112a.reductor.reduccion(1, 30, 20) = -36.34477
        la112a.reductor.reduccion(1, 30, 21) = -36.55106
        la112a.reductor.reduccion(1, 30, 22) = -36.44609
        la112a.reductor.reduccion(1, 30, 23) = -35.72981
        la112a.reductor.reduccion(1, 30, 24) = -35.63677
        la112a.reductor.reduccion(1, 30, 25) = -36.66269
        ' Step 26, -37.14632, is band 30's lowest value. It shifts to -43.02767 and is copied to
        ' step 46.
        la112a.reductor.reduccion(1, 30, 26) = -37.14632
        la112a.reductor.reduccion(1, 30, 27) = -36.84494
        la112a.reductor.reduccion(1, 30, 28) = -36.46267
        la112a.reductor.reduccion(1, 30, 29) = -36.0657
        la112a.reductor.reduccion(1, 30, 30) = -35.48967
        la112a.reductor.reduccion(1, 30, 31) = -34.83411
        la112a.reductor.reduccion(1, 30, 32) = -33.73357
        la112a.reductor.reduccion(1, 30, 33) = -31.48789
        la112a.reductor.reduccion(1, 30, 34) = -30.3259
        la112a.reductor.reduccion(1, 30, 35) = -30.27169
        la112a.reductor.reduccion(1, 30, 36) = -31.32528

        ' Band 31, frecuencia 20000; steps 3 to 6 are positive before the shift.
        la112a.reductor.reduccion(1, 31, 0) = 0.03899942
        ' Band 31's step 0 above ends as -25.12034058. Only bands 1 to 3 have a larger shift than
        ' this band's 25.15934.
        la112a.reductor.reduccion(1, 31, 1) = -2.721802
        la112a.reductor.reduccion(1, 31, 2) = -2.968975
        la112a.reductor.reduccion(1, 31, 3) = 1.340697
        la112a.reductor.reduccion(1, 31, 4) = 3.663641
        la112a.reductor.reduccion(1, 31, 5) = 4.886464
        la112a.reductor.reduccion(1, 31, 6) = 1.175772
        la112a.reductor.reduccion(1, 31, 7) = -12.98648
        ' Step 8, -19.34622, is a sharp dip next to the positive steps 3 to 6. It shifts to
        ' -44.50556 and is copied to step 64.
        la112a.reductor.reduccion(1, 31, 8) = -19.34622
        la112a.reductor.reduccion(1, 31, 9) = -11.65564
        la112a.reductor.reduccion(1, 31, 10) = -9.115251
        la112a.reductor.reduccion(1, 31, 11) = -15.94336
        la112a.reductor.reduccion(1, 31, 12) = -19.69723
        la112a.reductor.reduccion(1, 31, 13) = -17.94354
        la112a.reductor.reduccion(1, 31, 14) = -17.81247
        la112a.reductor.reduccion(1, 31, 15) = -20.49919
        la112a.reductor.reduccion(1, 31, 16) = -22.14964
        la112a.reductor.reduccion(1, 31, 17) = -21.6043
        la112a.reductor.reduccion(1, 31, 18) = -22.69245
        la112a.reductor.reduccion(1, 31, 19) = -26.66838
        la112a.reductor.reduccion(1, 31, 20) = -29.41152
        la112a.reductor.reduccion(1, 31, 21) = -30.70731
        la112a.reductor.reduccion(1, 31, 22) = -30.9133
        la112a.reductor.reduccion(1, 31, 23) = -29.096
        la112a.reductor.reduccion(1, 31, 24) = -28.69371
        la112a.reductor.reduccion(1, 31, 25) = -30.72934
        la112a.reductor.reduccion(1, 31, 26) = -31.88298
        la112a.reductor.reduccion(1, 31, 27) = -31.97941
        la112a.reductor.reduccion(1, 31, 28) = -31.27709
        la112a.reductor.reduccion(1, 31, 29) = -28.9123
        la112a.reductor.reduccion(1, 31, 30) = -27.92245
        la112a.reductor.reduccion(1, 31, 31) = -29.65365
        la112a.reductor.reduccion(1, 31, 32) = -29.77365
        la112a.reductor.reduccion(1, 31, 33) = -26.22663
        la112a.reductor.reduccion(1, 31, 34) = -25.39252
        la112a.reductor.reduccion(1, 31, 35) = -27.34038
        ' Step 36, -32.07015, is band 31's lowest value and the mirror centre. It ends as
        ' -57.22949, the lowest shifted step 36 of any band.
        la112a.reductor.reduccion(1, 31, 36) = -32.07015

        ' Shift each band's measured row by a fixed per-band constant, across all 37 angle steps
        ' including the on-axis step 0. This must run before the mirroring loop below. The mirror
        ' copies the shifted values into steps 37 to 72. If the order were swapped, steps 37 to 72
        ' would keep the unshifted values, because this loop only touches 0 to 36.
        For i = 0 To 36
            ' Band 1 example: step 14 holds 5.155137, and 5.155137 - 41.55585 = -36.400713; step 0
            ' becomes -0.00323125 - 41.55585 = -41.55908.
            la112a.reductor.reduccion(1, 1, i) = la112a.reductor.reduccion(1, 1, i) - 41.55585
            ' The constants of bands 1, 2 and 3 step down by the same 6.31196 each time: 41.55585
            ' - 35.24389 = 35.24389 - 28.93193.
            la112a.reductor.reduccion(1, 2, i) = la112a.reductor.reduccion(1, 2, i) - 35.24389
            la112a.reductor.reduccion(1, 3, i) = la112a.reductor.reduccion(1, 3, i) - 28.93193
            ' From band 3 to band 4 the gap narrows slightly: 28.93193 - 22.63009 = 6.30184.
            la112a.reductor.reduccion(1, 4, i) = la112a.reductor.reduccion(1, 4, i) - 22.63009
            ' From band 4 to band 5 the gap widens to 22.63009 - 15.29736 = 7.33273, and after
            ' band 6 the constants drop below 10.
            la112a.reductor.reduccion(1, 5, i) = la112a.reductor.reduccion(1, 5, i) - 15.29736
            ' Bands 6 and 7 take close constants, 9.94634 and 9.30221, only 0.64413 apart.
            la112a.reductor.reduccion(1, 6, i) = la112a.reductor.reduccion(1, 6, i) - 9.94634
            la112a.reductor.reduccion(1, 7, i) = la112a.reductor.reduccion(1, 7, i) - 9.30221
            ' Band 8's constant, 3.4407, is smaller than both neighbours (9.30221 and 4.2496). For
            ' example, band 8 step 10 becomes -1.121448 - 3.4407 = -4.562148.
            la112a.reductor.reduccion(1, 8, i) = la112a.reductor.reduccion(1, 8, i) - 3.4407
            la112a.reductor.reduccion(1, 9, i) = la112a.reductor.reduccion(1, 9, i) - 4.2496
            la112a.reductor.reduccion(1, 10, i) = la112a.reductor.reduccion(1, 10, i) - 5.1051
            ' Band 11's 7.16247 is the last shift before the unshifted band 12. Band 11 step 10
            ' becomes -1.917113 - 7.16247 = -9.079583.
            la112a.reductor.reduccion(1, 11, i) = la112a.reductor.reduccion(1, 11, i) - 7.16247
            ' Band 12 gets no shift, so its row keeps the measured values, with step 0 near 0.
            la112a.reductor.reduccion(1, 12, i) = la112a.reductor.reduccion(1, 12, i)
            ' From band 13 to band 30 the constants stay between 1.8113 (band 18) and 8.67768
            ' (band 23). Band 13 step 10 becomes -1.776341 - 4.2753 = -6.051641.
            la112a.reductor.reduccion(1, 13, i) = la112a.reductor.reduccion(1, 13, i) - 4.2753
            la112a.reductor.reduccion(1, 14, i) = la112a.reductor.reduccion(1, 14, i) - 3.1595
            la112a.reductor.reduccion(1, 15, i) = la112a.reductor.reduccion(1, 15, i) - 5.5094
            la112a.reductor.reduccion(1, 16, i) = la112a.reductor.reduccion(1, 16, i) - 4.4281
            la112a.reductor.reduccion(1, 17, i) = la112a.reductor.reduccion(1, 17, i) - 6.91932
            ' Band 18 takes the smallest nonzero constant, so its row moves least; step 10 becomes
            ' -10.19974 - 1.8113 = -12.01104.
            la112a.reductor.reduccion(1, 18, i) = la112a.reductor.reduccion(1, 18, i) - 1.8113
            la112a.reductor.reduccion(1, 19, i) = la112a.reductor.reduccion(1, 19, i) - 2.4425
            la112a.reductor.reduccion(1, 20, i) = la112a.reductor.reduccion(1, 20, i) - 4.3475
            la112a.reductor.reduccion(1, 21, i) = la112a.reductor.reduccion(1, 21, i) - 3.0142
            ' Bands 22 and 23 take the two largest constants between band 13 and band 30. Band 22
            ' step 10 becomes -28.63385 - 8.64564 = -37.27949.
            la112a.reductor.reduccion(1, 22, i) = la112a.reductor.reduccion(1, 22, i) - 8.64564
            la112a.reductor.reduccion(1, 23, i) = la112a.reductor.reduccion(1, 23, i) - 8.67768
            la112a.reductor.reduccion(1, 24, i) = la112a.reductor.reduccion(1, 24, i) - 3.2577
            ' Band 25 step 10 becomes -15.82413 - 3.6367 = -19.46083, and the mirror later copies
            ' that into step 62.
            la112a.reductor.reduccion(1, 25, i) = la112a.reductor.reduccion(1, 25, i) - 3.6367
            la112a.reductor.reduccion(1, 26, i) = la112a.reductor.reduccion(1, 26, i) - 6.69248
            la112a.reductor.reduccion(1, 27, i) = la112a.reductor.reduccion(1, 27, i) - 7.2461
            la112a.reductor.reduccion(1, 28, i) = la112a.reductor.reduccion(1, 28, i) - 2.8629
            la112a.reductor.reduccion(1, 29, i) = la112a.reductor.reduccion(1, 29, i) - 6.22521
            ' Band 30 step 10 becomes -15.68465 - 5.88135 = -21.566. The constant for band 31 on
            ' the next line is more than four times larger.
            la112a.reductor.reduccion(1, 30, i) = la112a.reductor.reduccion(1, 30, i) - 5.88135
            ' Band 31 example: step 5 holds 4.886464, and 4.886464 - 25.15934 = -20.272876.
            la112a.reductor.reduccion(1, 31, i) = la112a.reductor.reduccion(1, 31, i) - 25.15934
        Next i

        ' Mirror each band about step 36: step 36 + x takes the value of step 36 - x. For x = 1,
        ' step 37 gets step 35; for x = 36, step 72 gets step 0. The last step therefore matches
        ' the on-axis value again. The band count here comes from numero_de_frecuencias, while the
        ' loop above lists bands 1 to 31 by hand, so changing the number of bands means changing
        ' both.
        For z = 1 To la112a.reductor.numero_de_frecuencias
            ' Each pass writes step 36 + x from step 36 - x. Because x starts at 1, step 36 itself
            ' is never written and the highest index written is 72, so reduccion must accept a
            ' third index up to 72. Bands are mirrored one at a time, and no band reads another
            ' band's row.
            For x As Integer = 1 To 36
                ' Only the first index 1 is mirrored. Steps 0 to 36 are read and never written
                ' here, so the source half is left as the shift loop made it.
                la112a.reductor.reduccion(1, z, 36 + x) = la112a.reductor.reduccion(1, z, 36 - x)
            Next
        Next


    End Sub

#End Region


End Class
