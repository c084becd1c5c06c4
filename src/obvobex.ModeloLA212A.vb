Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the la212a record from fixed data: name, filter, weight, two outline drawings, splay
    ''' list, maximum level and the reduction table. The last step builds reduction rows 37 to 72
    ''' from rows 0 to 35, so it has to stay below every measured row.
    ''' </summary>
    Private Sub zzz_configuracion_la212a()

        ' The stored label is "LA-212a", written with capitals and a hyphen, while every other
        ' line of this method reaches the record through the lower-case la212a field. Editing this
        ' string changes only the value kept in name.
        la212a.name = "LA-212a"

        ' The reductor flag is set here before any other reductor member, and again just before
        ' the reduction rows. Both assignments store True, so the order of the two has no effect
        ' on the final value.
        la212a.reductor.correccion_guia_de_onda = True

        ' Linkwitz-Riley at 24 dB per octave is the fourth-order type whose output is 6 dB down at
        ' its corner; 90 is passed as the corner value.
        la212a.hpf.inicializar(90, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)

        ' peso takes the number as written. Nothing in this method converts or checks it.
        la212a.peso = 51

        'Dimensiones de la imagen constructiva
        la212a.imagen.numero_de_puntos = 8
        ' Vertices are indexed from 0 and numero_de_puntos equals the last index set: 8 here, so
        ' vertices 0 to 8 (nine points). Lines are indexed from 1, and numero_de_lineas equals the
        ' last pair set: pairs 1 to 8. Adding a vertex or pair means raising the matching count.
        la212a.imagen.numero_de_lineas = 8

        ' Y = -0.172 is the midpoint of the X = -0.355 edge: (-0.052 + -0.292) / 2 = -0.172. It is
        ' not the midpoint of the 0.334 span at X = 0, which would be -0.167.
        la212a.imagen.vertice(0).X = 0
        ' Vertex 0 is an end point only for pairs 1 and 8. It lies on none of the loop's edges,
        ' which join vertices 1, 3, 4, 2, 7 and 6.
        la212a.imagen.vertice(0).Y = -0.172
        ' Vertices 1 to 4 form a 0.24 by 0.334 rectangle at X = 0 and X = 0.24. No pair joins 1
        ' and 2, so X = 0 is an inner reference and not a drawn edge.
        la212a.imagen.vertice(1).X = 0
        ' (0, 0) is the corner shared by pair 5 (to vertex 3) and pair 7 (from vertex 6). Moving
        ' it changes both the 0.24 top edge and the slanted upper side, and the installation copy
        ' has to follow.
        la212a.imagen.vertice(1).Y = 0
        ' Vertex 2 is on the same X = 0 line as vertices 0 and 1, but it is joined only to vertex
        ' 4 (pair 3) and vertex 7 (pair 4).
        la212a.imagen.vertice(2).X = 0
        ' -0.334 is the lowest Y of the outline. Vertex 4 repeats it, so pair 3 between vertices 4
        ' and 2 runs level and is 0.24 long.
        la212a.imagen.vertice(2).Y = -0.334
        ' Vertex 3 shares Y = 0 with vertex 1, which keeps pair 5, the top edge, level.
        la212a.imagen.vertice(3).X = 0.24
        la212a.imagen.vertice(3).Y = 0
        ' Vertex 4 closes the 0.24 by 0.334 rectangle and is the joint between pair 2 (from vertex
        ' 3) and pair 3 (to vertex 2).
        la212a.imagen.vertice(4).X = 0.24
        la212a.imagen.vertice(4).Y = -0.334
        ' The X = -0.355 edge is 0.24 tall, from -0.052 to -0.292, against 0.334 at X = 0. The
        ' outline therefore narrows by 0.052 at the top and 0.042 at the bottom over a depth of
        ' 0.355. Total depth from -0.355 to 0.24 is 0.595.
        la212a.imagen.vertice(6).X = -0.355
        ' Vertex 6 ends pairs 6 and 7. Pair 7 climbs from Y = -0.052 to Y = 0 across 0.355 in X, a
        ' slope of 0.052 / 0.355 ≈ 0.146, about 8.3 degrees.
        la212a.imagen.vertice(6).Y = -0.052
        la212a.imagen.vertice(7).X = -0.355
        ' Vertex 7 ends pairs 4 and 6. Pair 4 runs from Y = -0.334 at vertex 2 to Y = -0.292 here
        ' across 0.355, a slope of 0.042 / 0.355 ≈ 0.118, about 6.7 degrees. The upper side
        ' therefore slants more than the lower one.
        la212a.imagen.vertice(7).Y = -0.292
        ' X = 100 lies far past the 0.595 wide outline. Paired with vertex 0, it makes a level
        ' line at Y = -0.172 running out from the cabinet. Its Y has to match vertex 0 by hand
        ' here, unlike the installation drawing, which reads it from vertex 0.
        la212a.imagen.vertice(5).X = 100
        ' In this drawing, pair 8 is the only pair that touches vertex 5. Its Y only sets where
        ' the level line ends.
        la212a.imagen.vertice(5).Y = -0.172
        ' -3.625 * 0.1 = -0.3625, which is 0.0285 below vertex 2 at -0.334.
        la212a.imagen.vertice(8).X = 0
        ' X = 0 places vertex 8 on the same vertical as vertices 1, 0 and 2, below all three.
        la212a.imagen.vertice(8).Y = -3.625 * 0.1

        ' Pair 1 joins vertex 0 to itself, so it has zero length. In this drawing, the level line
        ' to vertex 5 sits in pair 8 instead.
        la212a.imagen.par_de_puntos(1).numero_1 = 0
        la212a.imagen.par_de_puntos(1).numero_2 = 0

        ' Pairs 2 to 7 trace one closed loop, 1-3-4-2-7-6-1: the 0.24 wide top, the 0.334 edge at
        ' X = 0.24, the bottom, the slanted lower side, the 0.24 edge at X = -0.355 and the
        ' slanted upper side. The installation drawing uses the same six pairs in the same slots.
        la212a.imagen.par_de_puntos(2).numero_1 = 3
        ' Pair 2 is the 0.334 edge at X = 0.24, from the top corner at vertex 3 down to vertex 4.
        la212a.imagen.par_de_puntos(2).numero_2 = 4
        la212a.imagen.par_de_puntos(3).numero_1 = 4
        la212a.imagen.par_de_puntos(3).numero_2 = 2
        la212a.imagen.par_de_puntos(4).numero_1 = 2
        la212a.imagen.par_de_puntos(4).numero_2 = 7

        ' Slot 5 holds the top edge, from vertex 1 to vertex 3. Walking the loop from vertex 1
        ' uses slot 5 first, then slots 2, 3, 4, 6 and 7. Along that path each pair's second
        ' vertex is the next pair's first, which is what brings the walk back to vertex 1.
        la212a.imagen.par_de_puntos(5).numero_1 = 1
        la212a.imagen.par_de_puntos(5).numero_2 = 3
        ' Pair 6 is the 0.24 edge at X = -0.355. It runs from vertex 7 at Y = -0.292 up to vertex
        ' 6 at Y = -0.052.
        la212a.imagen.par_de_puntos(6).numero_1 = 7
        la212a.imagen.par_de_puntos(6).numero_2 = 6
        ' Pair 7 goes from vertex 6 back to vertex 1, the last step of the loop.
        la212a.imagen.par_de_puntos(7).numero_1 = 6
        la212a.imagen.par_de_puntos(7).numero_2 = 1

        ' The level line from vertex 5 back to vertex 0, in the last slot covered by
        ' numero_de_lineas = 8.
        la212a.imagen.par_de_puntos(8).numero_1 = 5
        ' The ends run from 5 to 0 here but from 0 to 5 in the installation drawing's pair 1. The
        ' segment covers the same two points either way.
        la212a.imagen.par_de_puntos(8).numero_2 = 0

        ' Every vertex and pair of this drawing is assigned above this call. The installation
        ' drawing follows the same order before its own call.
        la212a.imagen.actualizar_puntos()

        ' Entries 1 to 6 match this count and run from 0 to 7.5 in steps of 1.5. Adding a step to
        ' that run means raising the count as well.
        la212a.numero_de_angulamientos = 6
        ' Index 0 of angulamiento gets no value here. The list starts at 1, as par_de_puntos and
        ' frecuencia do.
        la212a.angulamiento(1) = 0
        la212a.angulamiento(2) = 1.5
        ' The value 3 set here comes back as entry 7. Likewise 4.5, 6 and 7.5 (entries 4, 5 and 6)
        ' come back as entries 10, 13 and 16, so the two runs share four values.
        la212a.angulamiento(3) = 3
        la212a.angulamiento(4) = 4.5
        la212a.angulamiento(5) = 6
        la212a.angulamiento(6) = 7.5
        ' Entries 7 to 16 form a second run, 3 to 7.5 in steps of 0.5, at indexes above
        ' numero_de_angulamientos = 6.
        la212a.angulamiento(7) = 3
        ' (7.5 - 3) / 0.5 + 1 = 10, which gives the ten entries 7 to 16 of this run.
        la212a.angulamiento(8) = 3.5
        la212a.angulamiento(9) = 4
        la212a.angulamiento(10) = 4.5
        la212a.angulamiento(11) = 5
        la212a.angulamiento(12) = 5.5
        la212a.angulamiento(13) = 6
        la212a.angulamiento(14) = 6.5
        la212a.angulamiento(15) = 7
        ' 16 is the highest angulamiento index set in this method, and both runs end on 7.5.
        la212a.angulamiento(16) = 7.5

        'Dimensiones de la imagen de instalación
        la212a.imagen_instalacion.numero_de_puntos = 10
        ' Same indexing as the first drawing: numero_de_puntos = 10 means vertices 0 to 10, and
        ' numero_de_lineas = 7 means pairs 1 to 7.
        la212a.imagen_instalacion.numero_de_lineas = 7

        ' Vertices 0 to 7 repeat the first drawing's values exactly. A change to the cabinet
        ' outline has to be made in both drawings to keep them alike.
        la212a.imagen_instalacion.vertice(0).X = 0
        ' Vertex 5's Y is read back from this value a few lines below, so this assignment is the
        ' figure the level line copies.
        la212a.imagen_instalacion.vertice(0).Y = -0.172
        la212a.imagen_instalacion.vertice(1).X = 0
        la212a.imagen_instalacion.vertice(1).Y = 0
        la212a.imagen_instalacion.vertice(2).X = 0
        la212a.imagen_instalacion.vertice(2).Y = -0.334
        la212a.imagen_instalacion.vertice(3).X = 0.24
        la212a.imagen_instalacion.vertice(3).Y = 0
        la212a.imagen_instalacion.vertice(4).X = 0.24
        la212a.imagen_instalacion.vertice(4).Y = -0.334
        la212a.imagen_instalacion.vertice(6).X = -0.355
        la212a.imagen_instalacion.vertice(6).Y = -0.052
        la212a.imagen_instalacion.vertice(7).X = -0.355
        la212a.imagen_instalacion.vertice(7).Y = -0.292
        ' X = 100 is repeated as a literal, unlike the Y on the next line. Moving the end point
        ' out or in has to be done in both drawings.
        la212a.imagen_instalacion.vertice(5).X = 100
        ' Reads vertex 0's Y instead of repeating -0.172, so vertex 0 must be assigned before this
        ' line. If vertex 0 moves, the level line follows it.
        la212a.imagen_instalacion.vertice(5).Y = la212a.imagen_instalacion.vertice(0).Y
        ' Vertices 8 and 9 sit 0.02 above the top edge at Y = 0 and span the full depth from
        ' -0.355 to 0.24. Vertex 10 puts the rear X level with the bottom at -0.334.
        la212a.imagen_instalacion.vertice(8).X = -0.355
        ' Vertex 8 shares X = -0.355 with vertices 6, 7 and 10, so four of the eleven installation
        ' vertices, 0 to 10, lie on that rear line.
        la212a.imagen_instalacion.vertice(8).Y = 0.02
        la212a.imagen_instalacion.vertice(9).X = 0.24
        ' Vertex 9 shares X = 0.24 with vertices 3 and 4, and Y = 0.02 with vertex 8.
        la212a.imagen_instalacion.vertice(9).Y = 0.02
        la212a.imagen_instalacion.vertice(10).X = -0.355
        ' Vertex 10 sits 0.042 below vertex 7 and 0.355 behind vertex 2 at the same Y. That is the
        ' corner where the rear line and the bottom level would meet if both were extended.
        la212a.imagen_instalacion.vertice(10).Y = -0.334

        ' Here the level line from vertex 0 out to vertex 5 takes pair 1, where the first drawing
        ' has a zero-length pair.
        la212a.imagen_instalacion.par_de_puntos(1).numero_1 = 0
        la212a.imagen_instalacion.par_de_puntos(1).numero_2 = 5

        ' Pairs 2 to 7 are the same closed loop 1-3-4-2-7-6-1 as in the first drawing.
        la212a.imagen_instalacion.par_de_puntos(2).numero_1 = 3
        ' Slot 2 is vertex 3 to vertex 4 here, as in the first drawing. Any change to slots 2 to 7
        ' belongs in both drawings.
        la212a.imagen_instalacion.par_de_puntos(2).numero_2 = 4
        la212a.imagen_instalacion.par_de_puntos(3).numero_1 = 4
        la212a.imagen_instalacion.par_de_puntos(3).numero_2 = 2
        la212a.imagen_instalacion.par_de_puntos(4).numero_1 = 2
        la212a.imagen_instalacion.par_de_puntos(4).numero_2 = 7

        ' Across slots 1 to 7, slot 1 is the only one that differs between the two drawings' pair
        ' lists. The first drawing also fills slot 8, which numero_de_lineas = 7 leaves out here.
        la212a.imagen_instalacion.par_de_puntos(5).numero_1 = 1
        la212a.imagen_instalacion.par_de_puntos(5).numero_2 = 3
        la212a.imagen_instalacion.par_de_puntos(6).numero_1 = 7
        la212a.imagen_instalacion.par_de_puntos(6).numero_2 = 6
        la212a.imagen_instalacion.par_de_puntos(7).numero_1 = 6
        la212a.imagen_instalacion.par_de_puntos(7).numero_2 = 1

        ' All vertices, including 5, which depends on vertex 0, are set before this call.
        la212a.imagen_instalacion.actualizar_puntos()

        ' The 142 is stored as given. This method does not derive it from the reduction table
        ' below, so editing the table leaves it unchanged.
        la212a.max_spl = 142

        'Mediciones

        la212a.reductor.numero_de_frecuencias = 26

        ' Bands 2 to 26 follow the standard one-third-octave centre series from 80 to 20000: 25
        ' bands. Band 1 at 19 brings the count to 26, and the list ascends. The second index of
        ' reduccion is a band number from this list, so reduccion(1, 13, k) belongs to
        ' frequencia(13) = 1000.
        la212a.reductor.frecuencia(1) = 19
        ' Band 1 at 19 lies 80 / 19 ≈ 4.21 times below band 2, about 2.07 octaves. That gap is far
        ' wider than the steps between the bands above it.
        la212a.reductor.frecuencia(2) = 80
        ' Every third band doubles: 80 (2), 160 (5), 315 (8), 630 (11), 1250 (14), 2500 (17), 5000
        ' (20), 10000 (23) and 20000 (26). The nominal figures round the exact doubling, as 315
        ' stands for 320.
        la212a.reductor.frecuencia(3) = 100
        la212a.reductor.frecuencia(4) = 125
        la212a.reductor.frecuencia(5) = 160
        la212a.reductor.frecuencia(6) = 200
        la212a.reductor.frecuencia(7) = 250
        la212a.reductor.frecuencia(8) = 315
        la212a.reductor.frecuencia(9) = 400
        la212a.reductor.frecuencia(10) = 500
        la212a.reductor.frecuencia(11) = 630
        la212a.reductor.frecuencia(12) = 800
        la212a.reductor.frecuencia(13) = 1000
        la212a.reductor.frecuencia(14) = 1250
        la212a.reductor.frecuencia(15) = 1600
        la212a.reductor.frecuencia(16) = 2000
        la212a.reductor.frecuencia(17) = 2500
        la212a.reductor.frecuencia(18) = 3150
        la212a.reductor.frecuencia(19) = 4000
        la212a.reductor.frecuencia(20) = 5000
        la212a.reductor.frecuencia(21) = 6300
        la212a.reductor.frecuencia(22) = 8000
        la212a.reductor.frecuencia(23) = 10000
        la212a.reductor.frecuencia(24) = 12500
        la212a.reductor.frecuencia(25) = 16000
        ' 20000 is band 26. That is the last index covered by numero_de_frecuencias = 26, and it
        ' is also the upper bound of the band loop at the end of the method.
        la212a.reductor.frecuencia(26) = 20000

        ' This is the same assignment as at the start of the method, and nothing between the two
        ' writes the flag. It is therefore still True when the reduction rows are filled.
        la212a.reductor.correccion_guia_de_onda = True
        ' Layout is reduccion(1, band, angle index). Every entry uses 1 as the first index, and
        ' the mirror loop copies only that slice. Rows 0 to 36 are set here, and bands run from 2
        ' to 26; band 1 at 19 gets no value in this method. This row is copied to index 72 by the
        ' closing loop. Its lowest value is -18.04875 at band 2 (80).
        la212a.reductor.reduccion(1, 2, 0) = -18.04875
        ' Bands 2 to 8 rise steadily in this row, from -18.04875 at 80 to -4.1834 at 315. Band 9
        ' (400) then falls back to -5.5288.
        la212a.reductor.reduccion(1, 3, 0) = -15.46834
        la212a.reductor.reduccion(1, 4, 0) = -12.36498
        la212a.reductor.reduccion(1, 5, 0) = -9.5112
        la212a.reductor.reduccion(1, 6, 0) = -7.8208
        la212a.reductor.reduccion(1, 7, 0) = -6.3309
        la212a.reductor.reduccion(1, 8, 0) = -4.1834
        la212a.reductor.reduccion(1, 9, 0) = -5.5288
        la212a.reductor.reduccion(1, 10, 0) = -4.9321
        la212a.reductor.reduccion(1, 11, 0) = -6.427
        ' Apart from the 0 at band 25, -2.296 at band 12 (800) is the highest value in row 0.
        la212a.reductor.reduccion(1, 12, 0) = -2.296
        la212a.reductor.reduccion(1, 13, 0) = -3.6674
        la212a.reductor.reduccion(1, 14, 0) = -7.0747
        la212a.reductor.reduccion(1, 15, 0) = -10.89771
        la212a.reductor.reduccion(1, 16, 0) = -5.2645
        la212a.reductor.reduccion(1, 17, 0) = -2.9233
        la212a.reductor.reduccion(1, 18, 0) = -11.83731
        la212a.reductor.reduccion(1, 19, 0) = -9.1584
        la212a.reductor.reduccion(1, 20, 0) = -7.5051
        la212a.reductor.reduccion(1, 21, 0) = -12.6788
        la212a.reductor.reduccion(1, 22, 0) = -4.9501
        la212a.reductor.reduccion(1, 23, 0) = -3.8457
        la212a.reductor.reduccion(1, 24, 0) = -7.416
        ' This is the only 0 in the whole table. Every other stored value is negative, so the
        ' table tops out at band 25 (16000) in row 0.
        la212a.reductor.reduccion(1, 25, 0) = 0
        ' Once the closing loop runs, row 72 holds these same row 0 figures, including the 0 at
        ' band 25 just above.
        la212a.reductor.reduccion(1, 26, 0) = -12.44864


        ' Copied to index 71 (36 + 35 takes 36 - 35 = 1). Lowest here is -26.75925 at band 24
        ' (12500).
        la212a.reductor.reduccion(1, 2, 1) = -18.68918
        la212a.reductor.reduccion(1, 3, 1) = -15.5039
        la212a.reductor.reduccion(1, 4, 1) = -12.40437
        la212a.reductor.reduccion(1, 5, 1) = -9.5747
        la212a.reductor.reduccion(1, 6, 1) = -7.9092
        la212a.reductor.reduccion(1, 7, 1) = -6.3359
        ' -4.154 is above row 0's -4.1834 at the same band, so a value does not always fall as the
        ' row index moves away from 0.
        la212a.reductor.reduccion(1, 8, 1) = -4.154
        la212a.reductor.reduccion(1, 9, 1) = -5.7209
        la212a.reductor.reduccion(1, 10, 1) = -5.0451
        la212a.reductor.reduccion(1, 11, 1) = -6.5387
        la212a.reductor.reduccion(1, 12, 1) = -2.4619
        la212a.reductor.reduccion(1, 13, 1) = -4.0202
        la212a.reductor.reduccion(1, 14, 1) = -7.1996
        la212a.reductor.reduccion(1, 15, 1) = -11.40352
        la212a.reductor.reduccion(1, 16, 1) = -5.7057
        la212a.reductor.reduccion(1, 17, 1) = -3.4009
        la212a.reductor.reduccion(1, 18, 1) = -13.21738
        la212a.reductor.reduccion(1, 19, 1) = -10.1672
        la212a.reductor.reduccion(1, 20, 1) = -9.5912
        la212a.reductor.reduccion(1, 21, 1) = -15.17972
        la212a.reductor.reduccion(1, 22, 1) = -9.1613
        la212a.reductor.reduccion(1, 23, 1) = -17.31718
        la212a.reductor.reduccion(1, 24, 1) = -26.75925
        ' Band 25 goes from 0 in row 0 to -5.7771 here. Its neighbour, band 24, goes from -7.416
        ' to -26.75925 over the same step.
        la212a.reductor.reduccion(1, 25, 1) = -5.7771
        la212a.reductor.reduccion(1, 26, 1) = -9.2942

        ' Copied to index 70. Lowest here is -30.38786 at band 22 (8000).
        la212a.reductor.reduccion(1, 2, 2) = -19.37438
        la212a.reductor.reduccion(1, 3, 2) = -15.6137
        la212a.reductor.reduccion(1, 4, 2) = -12.58919
        la212a.reductor.reduccion(1, 5, 2) = -9.6036
        la212a.reductor.reduccion(1, 6, 2) = -7.967
        la212a.reductor.reduccion(1, 7, 2) = -6.5585
        la212a.reductor.reduccion(1, 8, 2) = -4.4087
        la212a.reductor.reduccion(1, 9, 2) = -6.1389
        la212a.reductor.reduccion(1, 10, 2) = -5.1061
        la212a.reductor.reduccion(1, 11, 2) = -6.6416
        la212a.reductor.reduccion(1, 12, 2) = -2.835
        la212a.reductor.reduccion(1, 13, 2) = -4.3894
        la212a.reductor.reduccion(1, 14, 2) = -7.2718
        la212a.reductor.reduccion(1, 15, 2) = -13.39547
        la212a.reductor.reduccion(1, 16, 2) = -6.261
        la212a.reductor.reduccion(1, 17, 2) = -4.8636
        la212a.reductor.reduccion(1, 18, 2) = -17.37707
        la212a.reductor.reduccion(1, 19, 2) = -12.43873
        la212a.reductor.reduccion(1, 20, 2) = -16.7167
        la212a.reductor.reduccion(1, 21, 2) = -24.90079
        la212a.reductor.reduccion(1, 22, 2) = -30.38786
        la212a.reductor.reduccion(1, 23, 2) = -14.10494
        la212a.reductor.reduccion(1, 24, 2) = -9.7009
        ' -5.5084 is above row 1's -5.7771 at band 25, another place where a band rises from one
        ' row to the next.
        la212a.reductor.reduccion(1, 25, 2) = -5.5084
        la212a.reductor.reduccion(1, 26, 2) = -11.51909

        ' Copied to index 69. Lowest here is -32.03565 at band 21 (6300).
        la212a.reductor.reduccion(1, 2, 3) = -18.9228
        la212a.reductor.reduccion(1, 3, 3) = -15.78987
        la212a.reductor.reduccion(1, 4, 3) = -12.75527
        la212a.reductor.reduccion(1, 5, 3) = -9.77
        la212a.reductor.reduccion(1, 6, 3) = -8.2354
        la212a.reductor.reduccion(1, 7, 3) = -6.6117
        la212a.reductor.reduccion(1, 8, 3) = -4.5434
        la212a.reductor.reduccion(1, 9, 3) = -6.5344
        la212a.reductor.reduccion(1, 10, 3) = -5.4324
        la212a.reductor.reduccion(1, 11, 3) = -6.9871
        la212a.reductor.reduccion(1, 12, 3) = -3.3621
        la212a.reductor.reduccion(1, 13, 3) = -5.3365
        la212a.reductor.reduccion(1, 14, 3) = -8.1227
        la212a.reductor.reduccion(1, 15, 3) = -17.29321
        la212a.reductor.reduccion(1, 16, 3) = -9.0345
        la212a.reductor.reduccion(1, 17, 3) = -7.4061
        ' Band 18 (3150) reads -11.83731, -13.21738, -17.37707 and -27.91682 over rows 0 to 3, a
        ' drop of 16.07951 in three rows.
        la212a.reductor.reduccion(1, 18, 3) = -27.91682
        la212a.reductor.reduccion(1, 19, 3) = -16.54683
        la212a.reductor.reduccion(1, 20, 3) = -23.20125
        la212a.reductor.reduccion(1, 21, 3) = -32.03565
        la212a.reductor.reduccion(1, 22, 3) = -16.87315
        la212a.reductor.reduccion(1, 23, 3) = -19.09292
        la212a.reductor.reduccion(1, 24, 3) = -19.71474
        la212a.reductor.reduccion(1, 25, 3) = -10.5913
        la212a.reductor.reduccion(1, 26, 3) = -16.7005

        ' Copied to index 68. Lowest here is -40.15445 at band 21 (6300).
        la212a.reductor.reduccion(1, 2, 4) = -18.90277
        la212a.reductor.reduccion(1, 3, 4) = -16.02074
        la212a.reductor.reduccion(1, 4, 4) = -13.00327
        la212a.reductor.reduccion(1, 5, 4) = -9.8956
        la212a.reductor.reduccion(1, 6, 4) = -8.348
        la212a.reductor.reduccion(1, 7, 4) = -6.8214
        la212a.reductor.reduccion(1, 8, 4) = -4.8125
        la212a.reductor.reduccion(1, 9, 4) = -6.3599
        la212a.reductor.reduccion(1, 10, 4) = -5.7185
        la212a.reductor.reduccion(1, 11, 4) = -7.2397
        la212a.reductor.reduccion(1, 12, 4) = -3.8696
        la212a.reductor.reduccion(1, 13, 4) = -5.9215
        la212a.reductor.reduccion(1, 14, 4) = -8.5553
        ' At -27.10164, band 15 (1600) is lower here than in both neighbouring rows: -17.29321 in
        ' row 3 and -23.61711 in row 5.
        la212a.reductor.reduccion(1, 15, 4) = -27.10164
        la212a.reductor.reduccion(1, 16, 4) = -11.30409
        la212a.reductor.reduccion(1, 17, 4) = -8.9682
        la212a.reductor.reduccion(1, 18, 4) = -28.62432
        la212a.reductor.reduccion(1, 19, 4) = -22.53269
        la212a.reductor.reduccion(1, 20, 4) = -24.17476
        la212a.reductor.reduccion(1, 21, 4) = -40.15445
        la212a.reductor.reduccion(1, 22, 4) = -16.49925
        la212a.reductor.reduccion(1, 23, 4) = -13.87241
        la212a.reductor.reduccion(1, 24, 4) = -16.715
        la212a.reductor.reduccion(1, 25, 4) = -8.564
        la212a.reductor.reduccion(1, 26, 4) = -18.29664

        ' Copied to index 67. Lowest here is -31.66102 at band 24 (12500).
        la212a.reductor.reduccion(1, 2, 5) = -19.03854
        la212a.reductor.reduccion(1, 3, 5) = -16.12456
        la212a.reductor.reduccion(1, 4, 5) = -13.29704
        la212a.reductor.reduccion(1, 5, 5) = -9.9907
        la212a.reductor.reduccion(1, 6, 5) = -8.4739
        la212a.reductor.reduccion(1, 7, 5) = -7.0461
        la212a.reductor.reduccion(1, 8, 5) = -5.0318
        la212a.reductor.reduccion(1, 9, 5) = -6.6644
        la212a.reductor.reduccion(1, 10, 5) = -6.0816
        la212a.reductor.reduccion(1, 11, 5) = -7.6002
        ' -4.7449 at band 12 (800) is the highest value in row 5. Band 12 also holds the top
        ' non-zero value of row 0.
        la212a.reductor.reduccion(1, 12, 5) = -4.7449
        la212a.reductor.reduccion(1, 13, 5) = -7.4032
        la212a.reductor.reduccion(1, 14, 5) = -9.7973
        la212a.reductor.reduccion(1, 15, 5) = -23.61711
        la212a.reductor.reduccion(1, 16, 5) = -14.83004
        la212a.reductor.reduccion(1, 17, 5) = -13.8417
        la212a.reductor.reduccion(1, 18, 5) = -23.02295
        la212a.reductor.reduccion(1, 19, 5) = -25.54252
        la212a.reductor.reduccion(1, 20, 5) = -18.10344
        la212a.reductor.reduccion(1, 21, 5) = -30.37477
        la212a.reductor.reduccion(1, 22, 5) = -19.3242
        la212a.reductor.reduccion(1, 23, 5) = -23.71223
        la212a.reductor.reduccion(1, 24, 5) = -31.66102
        la212a.reductor.reduccion(1, 25, 5) = -20.74276
        la212a.reductor.reduccion(1, 26, 5) = -18.52822

        ' Copied to index 66. Editing a value in this row also changes its copy.
        la212a.reductor.reduccion(1, 2, 6) = -19.13812
        la212a.reductor.reduccion(1, 3, 6) = -16.29767
        la212a.reductor.reduccion(1, 4, 6) = -13.43808
        la212a.reductor.reduccion(1, 5, 6) = -10.1816
        la212a.reductor.reduccion(1, 6, 6) = -8.7349
        la212a.reductor.reduccion(1, 7, 6) = -7.2923
        la212a.reductor.reduccion(1, 8, 6) = -5.2881
        la212a.reductor.reduccion(1, 9, 6) = -6.78
        la212a.reductor.reduccion(1, 10, 6) = -6.4516
        la212a.reductor.reduccion(1, 11, 6) = -7.9851
        la212a.reductor.reduccion(1, 12, 6) = -5.518
        la212a.reductor.reduccion(1, 13, 6) = -8.266
        la212a.reductor.reduccion(1, 14, 6) = -10.7983
        la212a.reductor.reduccion(1, 15, 6) = -18.64739
        la212a.reductor.reduccion(1, 16, 6) = -17.94458
        la212a.reductor.reduccion(1, 17, 6) = -16.76978
        la212a.reductor.reduccion(1, 18, 6) = -25.23298
        la212a.reductor.reduccion(1, 19, 6) = -23.19049
        la212a.reductor.reduccion(1, 20, 6) = -18.63767
        ' The lowest value in row 6 is -27.66068, here at band 21 (6300). The highest is -5.2881
        ' at band 8 (315).
        la212a.reductor.reduccion(1, 21, 6) = -27.66068
        la212a.reductor.reduccion(1, 22, 6) = -23.08675
        la212a.reductor.reduccion(1, 23, 6) = -24.01278
        la212a.reductor.reduccion(1, 24, 6) = -26.04077
        la212a.reductor.reduccion(1, 25, 6) = -23.80843
        la212a.reductor.reduccion(1, 26, 6) = -17.97191

        ' Copied to index 65.
        la212a.reductor.reduccion(1, 2, 7) = -19.61304
        la212a.reductor.reduccion(1, 3, 7) = -16.6073
        la212a.reductor.reduccion(1, 4, 7) = -13.76846
        la212a.reductor.reduccion(1, 5, 7) = -10.402
        la212a.reductor.reduccion(1, 6, 7) = -9.0925
        la212a.reductor.reduccion(1, 7, 7) = -7.5841
        la212a.reductor.reduccion(1, 8, 7) = -5.5912
        la212a.reductor.reduccion(1, 9, 7) = -7.5246
        la212a.reductor.reduccion(1, 10, 7) = -6.8756
        la212a.reductor.reduccion(1, 11, 7) = -8.364
        la212a.reductor.reduccion(1, 12, 7) = -6.4419
        la212a.reductor.reduccion(1, 13, 7) = -9.1964
        la212a.reductor.reduccion(1, 14, 7) = -12.40593
        la212a.reductor.reduccion(1, 15, 7) = -15.19475
        la212a.reductor.reduccion(1, 16, 7) = -19.86775
        la212a.reductor.reduccion(1, 17, 7) = -23.70352
        la212a.reductor.reduccion(1, 18, 7) = -29.78014
        la212a.reductor.reduccion(1, 19, 7) = -22.88555
        la212a.reductor.reduccion(1, 20, 7) = -25.23371
        la212a.reductor.reduccion(1, 21, 7) = -29.97727
        la212a.reductor.reduccion(1, 22, 7) = -27.056
        la212a.reductor.reduccion(1, 23, 7) = -19.40002
        ' The lowest value in row 7 is -32.42604, here at band 24 (12500).
        la212a.reductor.reduccion(1, 24, 7) = -32.42604
        ' At -9.8382, band 25 sits well above its neighbours in this row, -32.42604 at band 24 and
        ' -21.50555 at band 26. It is also above row 6's -23.80843 and row 8's -21.47611 at band
        ' 25.
        la212a.reductor.reduccion(1, 25, 7) = -9.8382
        la212a.reductor.reduccion(1, 26, 7) = -21.50555

        ' Copied to index 64.
        la212a.reductor.reduccion(1, 2, 8) = -19.25946
        la212a.reductor.reduccion(1, 3, 8) = -17.00051
        la212a.reductor.reduccion(1, 4, 8) = -14.34257
        la212a.reductor.reduccion(1, 5, 8) = -10.691
        la212a.reductor.reduccion(1, 6, 8) = -9.4429
        la212a.reductor.reduccion(1, 7, 8) = -7.8885
        la212a.reductor.reduccion(1, 8, 8) = -5.8511
        la212a.reductor.reduccion(1, 9, 8) = -8.3402
        la212a.reductor.reduccion(1, 10, 8) = -7.5252
        la212a.reductor.reduccion(1, 11, 8) = -8.8819
        la212a.reductor.reduccion(1, 12, 8) = -7.1198
        la212a.reductor.reduccion(1, 13, 8) = -10.0511
        la212a.reductor.reduccion(1, 14, 8) = -13.65493
        ' Band 15 has turned back upward: -27.10164, -23.61711, -18.64739, -15.19475 and -12.63388
        ' over rows 4 to 8.
        la212a.reductor.reduccion(1, 15, 8) = -12.63388
        la212a.reductor.reduccion(1, 16, 8) = -21.04168
        la212a.reductor.reduccion(1, 17, 8) = -31.86983
        ' The lowest value in row 8 is -32.78081, here at band 18 (3150), with band 17 (2500)
        ' close behind at -31.86983.
        la212a.reductor.reduccion(1, 18, 8) = -32.78081
        la212a.reductor.reduccion(1, 19, 8) = -21.69257
        la212a.reductor.reduccion(1, 20, 8) = -27.5656
        la212a.reductor.reduccion(1, 21, 8) = -28.96193
        la212a.reductor.reduccion(1, 22, 8) = -20.90827
        la212a.reductor.reduccion(1, 23, 8) = -22.58253
        la212a.reductor.reduccion(1, 24, 8) = -29.09793
        la212a.reductor.reduccion(1, 25, 8) = -21.47611
        la212a.reductor.reduccion(1, 26, 8) = -18.66676

        ' Copied to index 63.
        la212a.reductor.reduccion(1, 2, 9) = -19.47941
        la212a.reductor.reduccion(1, 3, 9) = -17.20355
        la212a.reductor.reduccion(1, 4, 9) = -14.59023
        la212a.reductor.reduccion(1, 5, 9) = -10.99125
        la212a.reductor.reduccion(1, 6, 9) = -9.7253
        la212a.reductor.reduccion(1, 7, 9) = -8.2524
        la212a.reductor.reduccion(1, 8, 9) = -6.3049
        la212a.reductor.reduccion(1, 9, 9) = -8.3045
        la212a.reductor.reduccion(1, 10, 9) = -8.1812
        la212a.reductor.reduccion(1, 11, 9) = -9.3815
        la212a.reductor.reduccion(1, 12, 9) = -8.255
        la212a.reductor.reduccion(1, 13, 9) = -11.30546
        la212a.reductor.reduccion(1, 14, 9) = -14.60093
        la212a.reductor.reduccion(1, 15, 9) = -12.64883
        la212a.reductor.reduccion(1, 16, 9) = -21.69144
        ' The lowest value in row 9 is -36.78223, here at band 17 (2500). The same band holds
        ' -2.9233 in row 0.
        la212a.reductor.reduccion(1, 17, 9) = -36.78223
        la212a.reductor.reduccion(1, 18, 9) = -29.88628
        la212a.reductor.reduccion(1, 19, 9) = -18.49622
        la212a.reductor.reduccion(1, 20, 9) = -24.68691
        la212a.reductor.reduccion(1, 21, 9) = -32.01336
        la212a.reductor.reduccion(1, 22, 9) = -27.04425
        la212a.reductor.reduccion(1, 23, 9) = -25.05016
        la212a.reductor.reduccion(1, 24, 9) = -19.32156
        la212a.reductor.reduccion(1, 25, 9) = -11.74726
        la212a.reductor.reduccion(1, 26, 9) = -18.73647

        ' Copied to index 62. Lowest here is -33.53165 at band 17 (2500).
        la212a.reductor.reduccion(1, 2, 10) = -19.72064
        la212a.reductor.reduccion(1, 3, 10) = -17.58236
        la212a.reductor.reduccion(1, 4, 10) = -15.15972
        la212a.reductor.reduccion(1, 5, 10) = -11.33986
        la212a.reductor.reduccion(1, 6, 10) = -10.1495
        la212a.reductor.reduccion(1, 7, 10) = -8.6122
        la212a.reductor.reduccion(1, 8, 10) = -6.5577
        la212a.reductor.reduccion(1, 9, 10) = -9.2558
        la212a.reductor.reduccion(1, 10, 10) = -8.9629
        la212a.reductor.reduccion(1, 11, 10) = -9.8754
        la212a.reductor.reduccion(1, 12, 10) = -8.9524
        la212a.reductor.reduccion(1, 13, 10) = -12.46485
        la212a.reductor.reduccion(1, 14, 10) = -16.36052
        ' Band 15 reaches -12.27444 here. Only row 0 (-10.89771) and row 1 (-11.40352) hold higher
        ' values in this band.
        la212a.reductor.reduccion(1, 15, 10) = -12.27444
        la212a.reductor.reduccion(1, 16, 10) = -22.16603
        la212a.reductor.reduccion(1, 17, 10) = -33.53165
        la212a.reductor.reduccion(1, 18, 10) = -28.98662
        la212a.reductor.reduccion(1, 19, 10) = -17.2071
        la212a.reductor.reduccion(1, 20, 10) = -32.66369
        la212a.reductor.reduccion(1, 21, 10) = -30.93171
        la212a.reductor.reduccion(1, 22, 10) = -24.57043
        la212a.reductor.reduccion(1, 23, 10) = -31.10492
        la212a.reductor.reduccion(1, 24, 10) = -28.27777
        la212a.reductor.reduccion(1, 25, 10) = -15.58518
        la212a.reductor.reduccion(1, 26, 10) = -15.81368

        ' Copied to index 61.
        la212a.reductor.reduccion(1, 2, 11) = -19.99424
        la212a.reductor.reduccion(1, 3, 11) = -18.08409
        la212a.reductor.reduccion(1, 4, 11) = -15.75848
        la212a.reductor.reduccion(1, 5, 11) = -11.76606
        la212a.reductor.reduccion(1, 6, 11) = -10.5543
        la212a.reductor.reduccion(1, 7, 11) = -9.0571
        la212a.reductor.reduccion(1, 8, 11) = -6.8734
        la212a.reductor.reduccion(1, 9, 11) = -10.0984
        la212a.reductor.reduccion(1, 10, 11) = -10.0159
        la212a.reductor.reduccion(1, 11, 11) = -10.5083
        la212a.reductor.reduccion(1, 12, 11) = -9.4885
        la212a.reductor.reduccion(1, 13, 11) = -13.14297
        la212a.reductor.reduccion(1, 14, 11) = -17.82113
        la212a.reductor.reduccion(1, 15, 11) = -12.39814
        la212a.reductor.reduccion(1, 16, 11) = -22.37687
        la212a.reductor.reduccion(1, 17, 11) = -29.56924
        la212a.reductor.reduccion(1, 18, 11) = -30.04775
        ' Band 19 (4000) climbs from -25.54252 in row 5 to -16.98002 here and -16.74577 in row 12,
        ' then falls again to -18.62577 in row 13.
        la212a.reductor.reduccion(1, 19, 11) = -16.98002
        la212a.reductor.reduccion(1, 20, 11) = -28.0411
        la212a.reductor.reduccion(1, 21, 11) = -27.04342
        la212a.reductor.reduccion(1, 22, 11) = -18.1887
        la212a.reductor.reduccion(1, 23, 11) = -24.42829
        la212a.reductor.reduccion(1, 24, 11) = -26.98952
        la212a.reductor.reduccion(1, 25, 11) = -18.60759
        la212a.reductor.reduccion(1, 26, 11) = -18.04468

        ' Copied to index 60.
        la212a.reductor.reduccion(1, 2, 12) = -20.19882
        la212a.reductor.reduccion(1, 3, 12) = -18.30599
        la212a.reductor.reduccion(1, 4, 12) = -16.19741
        la212a.reductor.reduccion(1, 5, 12) = -12.29955
        la212a.reductor.reduccion(1, 6, 12) = -10.91389
        la212a.reductor.reduccion(1, 7, 12) = -9.541
        la212a.reductor.reduccion(1, 8, 12) = -7.2042
        la212a.reductor.reduccion(1, 9, 12) = -10.5417
        la212a.reductor.reduccion(1, 10, 12) = -10.92966
        la212a.reductor.reduccion(1, 11, 12) = -11.00937
        la212a.reductor.reduccion(1, 12, 12) = -9.8595
        la212a.reductor.reduccion(1, 13, 12) = -14.44447
        la212a.reductor.reduccion(1, 14, 12) = -18.34808
        la212a.reductor.reduccion(1, 15, 12) = -13.32934
        la212a.reductor.reduccion(1, 16, 12) = -23.56213
        la212a.reductor.reduccion(1, 17, 12) = -28.08741
        ' The lowest value in row 12 is -33.35071, here at band 18 (3150).
        la212a.reductor.reduccion(1, 18, 12) = -33.35071
        la212a.reductor.reduccion(1, 19, 12) = -16.74577
        la212a.reductor.reduccion(1, 20, 12) = -19.85907
        la212a.reductor.reduccion(1, 21, 12) = -24.38004
        la212a.reductor.reduccion(1, 22, 12) = -18.69695
        la212a.reductor.reduccion(1, 23, 12) = -22.35038
        la212a.reductor.reduccion(1, 24, 12) = -32.4644
        la212a.reductor.reduccion(1, 25, 12) = -21.3421
        la212a.reductor.reduccion(1, 26, 12) = -16.65632

        ' Copied to index 59.
        la212a.reductor.reduccion(1, 2, 13) = -20.37654
        la212a.reductor.reduccion(1, 3, 13) = -18.8135
        la212a.reductor.reduccion(1, 4, 13) = -16.86389
        la212a.reductor.reduccion(1, 5, 13) = -12.80627
        la212a.reductor.reduccion(1, 6, 13) = -11.44994
        la212a.reductor.reduccion(1, 7, 13) = -10.0757
        la212a.reductor.reduccion(1, 8, 13) = -7.5841
        la212a.reductor.reduccion(1, 9, 13) = -11.23525
        la212a.reductor.reduccion(1, 10, 13) = -12.2494
        la212a.reductor.reduccion(1, 11, 13) = -11.53741
        la212a.reductor.reduccion(1, 12, 13) = -10.1539
        la212a.reductor.reduccion(1, 13, 13) = -14.78277
        la212a.reductor.reduccion(1, 14, 13) = -19.17579
        la212a.reductor.reduccion(1, 15, 13) = -14.74052
        la212a.reductor.reduccion(1, 16, 13) = -25.13711
        la212a.reductor.reduccion(1, 17, 13) = -25.45516
        ' The lowest value in row 13 is -35.49396, here at band 18 (3150).
        la212a.reductor.reduccion(1, 18, 13) = -35.49396
        la212a.reductor.reduccion(1, 19, 13) = -18.62577
        la212a.reductor.reduccion(1, 20, 13) = -18.39846
        la212a.reductor.reduccion(1, 21, 13) = -24.73623
        la212a.reductor.reduccion(1, 22, 13) = -22.93968
        la212a.reductor.reduccion(1, 23, 13) = -23.37945
        la212a.reductor.reduccion(1, 24, 13) = -31.92013
        la212a.reductor.reduccion(1, 25, 13) = -20.28023
        la212a.reductor.reduccion(1, 26, 13) = -21.5777

        ' Copied to index 58.
        la212a.reductor.reduccion(1, 2, 14) = -20.67367
        la212a.reductor.reduccion(1, 3, 14) = -19.19475
        la212a.reductor.reduccion(1, 4, 14) = -17.43232
        la212a.reductor.reduccion(1, 5, 14) = -13.34206
        la212a.reductor.reduccion(1, 6, 14) = -11.91602
        la212a.reductor.reduccion(1, 7, 14) = -10.615
        la212a.reductor.reduccion(1, 8, 14) = -7.9938
        la212a.reductor.reduccion(1, 9, 14) = -11.58408
        la212a.reductor.reduccion(1, 10, 14) = -13.42171
        la212a.reductor.reduccion(1, 11, 14) = -12.04515
        la212a.reductor.reduccion(1, 12, 14) = -10.5279
        la212a.reductor.reduccion(1, 13, 14) = -14.99226
        la212a.reductor.reduccion(1, 14, 14) = -20.14457
        la212a.reductor.reduccion(1, 15, 14) = -17.2342
        la212a.reductor.reduccion(1, 16, 14) = -27.23288
        la212a.reductor.reduccion(1, 17, 14) = -25.13038
        ' The lowest value in row 14 is -40.59899, here at band 18. From row 14 to row 20, band 18
        ' holds the lowest value of each row.
        la212a.reductor.reduccion(1, 18, 14) = -40.59899
        la212a.reductor.reduccion(1, 19, 14) = -21.28882
        la212a.reductor.reduccion(1, 20, 14) = -18.50058
        la212a.reductor.reduccion(1, 21, 14) = -26.92897
        la212a.reductor.reduccion(1, 22, 14) = -30.26718
        la212a.reductor.reduccion(1, 23, 14) = -24.64658
        la212a.reductor.reduccion(1, 24, 14) = -35.67895
        la212a.reductor.reduccion(1, 25, 14) = -21.53168
        la212a.reductor.reduccion(1, 26, 14) = -23.4352

        ' Copied to index 57. Lowest here is -44.46217 at band 18 (3150).
        la212a.reductor.reduccion(1, 2, 15) = -20.31791
        la212a.reductor.reduccion(1, 3, 15) = -19.59434
        la212a.reductor.reduccion(1, 4, 15) = -17.76713
        la212a.reductor.reduccion(1, 5, 15) = -13.77089
        la212a.reductor.reduccion(1, 6, 15) = -12.35723
        la212a.reductor.reduccion(1, 7, 15) = -11.05283
        la212a.reductor.reduccion(1, 8, 15) = -8.3298
        la212a.reductor.reduccion(1, 9, 15) = -11.63528
        la212a.reductor.reduccion(1, 10, 15) = -14.46552
        la212a.reductor.reduccion(1, 11, 15) = -12.65952
        la212a.reductor.reduccion(1, 12, 15) = -11.10501
        la212a.reductor.reduccion(1, 13, 15) = -15.95169
        la212a.reductor.reduccion(1, 14, 15) = -21.52034
        la212a.reductor.reduccion(1, 15, 15) = -19.67285
        la212a.reductor.reduccion(1, 16, 15) = -27.71825
        la212a.reductor.reduccion(1, 17, 15) = -24.58817
        la212a.reductor.reduccion(1, 18, 15) = -44.46217
        la212a.reductor.reduccion(1, 19, 15) = -26.32282
        la212a.reductor.reduccion(1, 20, 15) = -20.40646
        la212a.reductor.reduccion(1, 21, 15) = -33.96087
        ' Band 22 (8000) falls to -41.97092 here from -30.26718 in row 14, then comes back to
        ' -34.53857 in row 16.
        la212a.reductor.reduccion(1, 22, 15) = -41.97092
        la212a.reductor.reduccion(1, 23, 15) = -31.70546
        la212a.reductor.reduccion(1, 24, 15) = -30.18943
        la212a.reductor.reduccion(1, 25, 15) = -20.63074
        la212a.reductor.reduccion(1, 26, 15) = -35.26645

        ' Copied to index 56. Lowest here is -47.09947 at band 18 (3150).
        la212a.reductor.reduccion(1, 2, 16) = -20.78824
        la212a.reductor.reduccion(1, 3, 16) = -19.99681
        la212a.reductor.reduccion(1, 4, 16) = -18.19695
        la212a.reductor.reduccion(1, 5, 16) = -14.29853
        la212a.reductor.reduccion(1, 6, 16) = -12.87454
        la212a.reductor.reduccion(1, 7, 16) = -11.75159
        la212a.reductor.reduccion(1, 8, 16) = -8.6259
        la212a.reductor.reduccion(1, 9, 16) = -11.87046
        la212a.reductor.reduccion(1, 10, 16) = -15.25368
        la212a.reductor.reduccion(1, 11, 16) = -13.27634
        la212a.reductor.reduccion(1, 12, 16) = -11.92191
        la212a.reductor.reduccion(1, 13, 16) = -16.81369
        la212a.reductor.reduccion(1, 14, 16) = -22.16159
        la212a.reductor.reduccion(1, 15, 16) = -22.17635
        la212a.reductor.reduccion(1, 16, 16) = -27.24209
        la212a.reductor.reduccion(1, 17, 16) = -24.59436
        la212a.reductor.reduccion(1, 18, 16) = -47.09947
        la212a.reductor.reduccion(1, 19, 16) = -25.80281
        la212a.reductor.reduccion(1, 20, 16) = -24.04673
        la212a.reductor.reduccion(1, 21, 16) = -35.11986
        la212a.reductor.reduccion(1, 22, 16) = -34.53857
        la212a.reductor.reduccion(1, 23, 16) = -31.56131
        la212a.reductor.reduccion(1, 24, 16) = -29.20585
        la212a.reductor.reduccion(1, 25, 16) = -22.5109
        ' Band 26 rises to -28.32826 here from -35.26645 in row 15, a change of 6.93819.
        la212a.reductor.reduccion(1, 26, 16) = -28.32826

        ' Copied to index 55. Lowest here is -46.9993 at band 18 (3150).
        la212a.reductor.reduccion(1, 2, 17) = -21.30443
        la212a.reductor.reduccion(1, 3, 17) = -20.1351
        la212a.reductor.reduccion(1, 4, 17) = -18.75014
        la212a.reductor.reduccion(1, 5, 17) = -14.95456
        la212a.reductor.reduccion(1, 6, 17) = -13.42054
        la212a.reductor.reduccion(1, 7, 17) = -12.42049
        la212a.reductor.reduccion(1, 8, 17) = -9.258
        la212a.reductor.reduccion(1, 9, 17) = -12.18939
        la212a.reductor.reduccion(1, 10, 17) = -16.03335
        la212a.reductor.reduccion(1, 11, 17) = -14.22775
        la212a.reductor.reduccion(1, 12, 17) = -12.68524
        la212a.reductor.reduccion(1, 13, 17) = -16.9501
        la212a.reductor.reduccion(1, 14, 17) = -23.47524
        la212a.reductor.reduccion(1, 15, 17) = -25.38441
        la212a.reductor.reduccion(1, 16, 17) = -28.42969
        ' From row 13 to row 20, band 17 (2500) stays between -24.06907 and -25.45516. This value,
        ' -24.57742, is one of them.
        la212a.reductor.reduccion(1, 17, 17) = -24.57742
        la212a.reductor.reduccion(1, 18, 17) = -46.9993
        la212a.reductor.reduccion(1, 19, 17) = -27.16116
        la212a.reductor.reduccion(1, 20, 17) = -25.77102
        la212a.reductor.reduccion(1, 21, 17) = -36.0649
        la212a.reductor.reduccion(1, 22, 17) = -36.17802
        la212a.reductor.reduccion(1, 23, 17) = -34.34519
        la212a.reductor.reduccion(1, 24, 17) = -32.28587
        la212a.reductor.reduccion(1, 25, 17) = -26.26228
        la212a.reductor.reduccion(1, 26, 17) = -29.97973

        ' Copied to index 54. Lowest here is -41.17189 at band 18 (3150).
        la212a.reductor.reduccion(1, 2, 18) = -21.36409
        la212a.reductor.reduccion(1, 3, 18) = -20.25295
        la212a.reductor.reduccion(1, 4, 18) = -18.99773
        la212a.reductor.reduccion(1, 5, 18) = -15.38448
        la212a.reductor.reduccion(1, 6, 18) = -13.93166
        la212a.reductor.reduccion(1, 7, 18) = -12.87564
        la212a.reductor.reduccion(1, 8, 18) = -9.5702
        la212a.reductor.reduccion(1, 9, 18) = -12.37119
        la212a.reductor.reduccion(1, 10, 18) = -16.1565
        la212a.reductor.reduccion(1, 11, 18) = -15.11702
        la212a.reductor.reduccion(1, 12, 18) = -13.21168
        la212a.reductor.reduccion(1, 13, 18) = -18.62031
        la212a.reductor.reduccion(1, 14, 18) = -24.96972
        la212a.reductor.reduccion(1, 15, 18) = -28.55076
        la212a.reductor.reduccion(1, 16, 18) = -27.46036
        la212a.reductor.reduccion(1, 17, 18) = -24.06907
        la212a.reductor.reduccion(1, 18, 18) = -41.17189
        la212a.reductor.reduccion(1, 19, 18) = -27.38953
        la212a.reductor.reduccion(1, 20, 18) = -27.38122
        la212a.reductor.reduccion(1, 21, 18) = -38.07927
        la212a.reductor.reduccion(1, 22, 18) = -35.85929
        la212a.reductor.reduccion(1, 23, 18) = -34.41207
        la212a.reductor.reduccion(1, 24, 18) = -34.65095
        la212a.reductor.reduccion(1, 25, 18) = -26.18672
        ' Band 26 at -37.66457 comes within about 3.51 of this row's lowest value, -41.17189 at
        ' band 18.
        la212a.reductor.reduccion(1, 26, 18) = -37.66457

        ' Copied to index 53.
        la212a.reductor.reduccion(1, 2, 19) = -21.47377
        la212a.reductor.reduccion(1, 3, 19) = -20.55967
        la212a.reductor.reduccion(1, 4, 19) = -19.46428
        la212a.reductor.reduccion(1, 5, 19) = -15.99871
        la212a.reductor.reduccion(1, 6, 19) = -14.42478
        la212a.reductor.reduccion(1, 7, 19) = -13.52275
        la212a.reductor.reduccion(1, 8, 19) = -10.2474
        la212a.reductor.reduccion(1, 9, 19) = -12.59556
        la212a.reductor.reduccion(1, 10, 19) = -15.9995
        la212a.reductor.reduccion(1, 11, 19) = -15.89327
        la212a.reductor.reduccion(1, 12, 19) = -13.99195
        la212a.reductor.reduccion(1, 13, 19) = -19.97895
        la212a.reductor.reduccion(1, 14, 19) = -27.10474
        la212a.reductor.reduccion(1, 15, 19) = -31.34901
        la212a.reductor.reduccion(1, 16, 19) = -29.39025
        la212a.reductor.reduccion(1, 17, 19) = -24.42134
        ' The lowest value in row 19 is -44.96176, here at band 18 (3150). It is below row 18's
        ' -41.17189 and above row 20's -46.0812.
        la212a.reductor.reduccion(1, 18, 19) = -44.96176
        la212a.reductor.reduccion(1, 19, 19) = -27.42658
        la212a.reductor.reduccion(1, 20, 19) = -29.29145
        la212a.reductor.reduccion(1, 21, 19) = -39.77656
        la212a.reductor.reduccion(1, 22, 19) = -40.8948
        la212a.reductor.reduccion(1, 23, 19) = -33.40314
        la212a.reductor.reduccion(1, 24, 19) = -34.97033
        la212a.reductor.reduccion(1, 25, 19) = -27.43397
        la212a.reductor.reduccion(1, 26, 19) = -34.73767

        ' Copied to index 52. Lowest here is -46.0812 at band 18 (3150).
        la212a.reductor.reduccion(1, 2, 20) = -21.56222
        la212a.reductor.reduccion(1, 3, 20) = -20.67738
        la212a.reductor.reduccion(1, 4, 20) = -19.84216
        la212a.reductor.reduccion(1, 5, 20) = -16.32619
        la212a.reductor.reduccion(1, 6, 20) = -14.8321
        la212a.reductor.reduccion(1, 7, 20) = -13.98758
        la212a.reductor.reduccion(1, 8, 20) = -10.89378
        la212a.reductor.reduccion(1, 9, 20) = -13.08828
        la212a.reductor.reduccion(1, 10, 20) = -16.02783
        la212a.reductor.reduccion(1, 11, 20) = -16.58709
        la212a.reductor.reduccion(1, 12, 20) = -14.74664
        la212a.reductor.reduccion(1, 13, 20) = -21.15356
        la212a.reductor.reduccion(1, 14, 20) = -26.92227
        ' Band 15 (1600) has fallen to -36.8656 from -12.27444 at row 10, a drop of 24.59116 over
        ' ten rows.
        la212a.reductor.reduccion(1, 15, 20) = -36.8656
        la212a.reductor.reduccion(1, 16, 20) = -30.29619
        la212a.reductor.reduccion(1, 17, 20) = -24.94707
        la212a.reductor.reduccion(1, 18, 20) = -46.0812
        la212a.reductor.reduccion(1, 19, 20) = -27.4645
        la212a.reductor.reduccion(1, 20, 20) = -31.6399
        la212a.reductor.reduccion(1, 21, 20) = -40.76607
        la212a.reductor.reduccion(1, 22, 20) = -43.23427
        la212a.reductor.reduccion(1, 23, 20) = -34.43437
        la212a.reductor.reduccion(1, 24, 20) = -40.75429
        la212a.reductor.reduccion(1, 25, 20) = -29.95508
        la212a.reductor.reduccion(1, 26, 20) = -36.00252

        ' Copied to index 51.
        la212a.reductor.reduccion(1, 2, 21) = -21.98362
        la212a.reductor.reduccion(1, 3, 21) = -20.98741
        la212a.reductor.reduccion(1, 4, 21) = -19.79571
        la212a.reductor.reduccion(1, 5, 21) = -17.04169
        la212a.reductor.reduccion(1, 6, 21) = -15.51281
        la212a.reductor.reduccion(1, 7, 21) = -14.61097
        la212a.reductor.reduccion(1, 8, 21) = -11.76172
        la212a.reductor.reduccion(1, 9, 21) = -13.44335
        la212a.reductor.reduccion(1, 10, 21) = -15.93998
        la212a.reductor.reduccion(1, 11, 21) = -17.4263
        la212a.reductor.reduccion(1, 12, 21) = -15.17472
        la212a.reductor.reduccion(1, 13, 21) = -23.46714
        la212a.reductor.reduccion(1, 14, 21) = -27.04036
        la212a.reductor.reduccion(1, 15, 21) = -38.8897
        la212a.reductor.reduccion(1, 16, 21) = -32.21477
        la212a.reductor.reduccion(1, 17, 21) = -28.24793
        la212a.reductor.reduccion(1, 18, 21) = -42.20665
        la212a.reductor.reduccion(1, 19, 21) = -29.50382
        la212a.reductor.reduccion(1, 20, 21) = -33.06423
        la212a.reductor.reduccion(1, 21, 21) = -41.9976
        ' The lowest value in row 21 is -45.18001, here at band 22 (8000). From this row on, band
        ' 18 no longer holds the row minimum.
        la212a.reductor.reduccion(1, 22, 21) = -45.18001
        la212a.reductor.reduccion(1, 23, 21) = -40.61367
        la212a.reductor.reduccion(1, 24, 21) = -38.32811
        la212a.reductor.reduccion(1, 25, 21) = -31.73516
        la212a.reductor.reduccion(1, 26, 21) = -42.86216


        ' Copied to index 50.
        la212a.reductor.reduccion(1, 2, 22) = -21.68351
        la212a.reductor.reduccion(1, 3, 22) = -21.25595
        la212a.reductor.reduccion(1, 4, 22) = -20.25889
        la212a.reductor.reduccion(1, 5, 22) = -17.60286
        la212a.reductor.reduccion(1, 6, 22) = -16.2127
        la212a.reductor.reduccion(1, 7, 22) = -15.32538
        la212a.reductor.reduccion(1, 8, 22) = -12.73312
        la212a.reductor.reduccion(1, 9, 22) = -14.22647
        la212a.reductor.reduccion(1, 10, 22) = -15.99164
        la212a.reductor.reduccion(1, 11, 22) = -17.85968
        la212a.reductor.reduccion(1, 12, 22) = -14.76026
        la212a.reductor.reduccion(1, 13, 22) = -24.59306
        ' Band 14 (1250) rises to -24.41177 here from -27.04036 in row 21.
        la212a.reductor.reduccion(1, 14, 22) = -24.41177
        la212a.reductor.reduccion(1, 15, 22) = -39.06888
        la212a.reductor.reduccion(1, 16, 22) = -37.13191
        la212a.reductor.reduccion(1, 17, 22) = -29.52389
        la212a.reductor.reduccion(1, 18, 22) = -39.95629
        la212a.reductor.reduccion(1, 19, 22) = -30.81041
        la212a.reductor.reduccion(1, 20, 22) = -32.71991
        la212a.reductor.reduccion(1, 21, 22) = -41.15075
        ' The lowest value in row 22 is -42.42026, here at band 22 (8000).
        la212a.reductor.reduccion(1, 22, 22) = -42.42026
        la212a.reductor.reduccion(1, 23, 22) = -38.24383
        la212a.reductor.reduccion(1, 24, 22) = -39.10538
        la212a.reductor.reduccion(1, 25, 22) = -33.17562
        la212a.reductor.reduccion(1, 26, 22) = -38.99202

        ' Copied to index 49. Lowest here is -50.29274 at band 26 (20000).
        la212a.reductor.reduccion(1, 2, 23) = -21.56162
        la212a.reductor.reduccion(1, 3, 23) = -21.54068
        la212a.reductor.reduccion(1, 4, 23) = -20.52351
        la212a.reductor.reduccion(1, 5, 23) = -18.08203
        la212a.reductor.reduccion(1, 6, 23) = -17.0248
        la212a.reductor.reduccion(1, 7, 23) = -15.9275
        la212a.reductor.reduccion(1, 8, 23) = -14.01756
        la212a.reductor.reduccion(1, 9, 23) = -15.10638
        la212a.reductor.reduccion(1, 10, 23) = -16.26764
        la212a.reductor.reduccion(1, 11, 23) = -18.34755
        ' From row 20 to row 26, band 12 (800) stays near -15: -14.74664, -15.17472, -14.76026,
        ' -14.89346, -14.64587, -14.01068 and -14.86859.
        la212a.reductor.reduccion(1, 12, 23) = -14.89346
        la212a.reductor.reduccion(1, 13, 23) = -26.23943
        la212a.reductor.reduccion(1, 14, 23) = -24.85368
        la212a.reductor.reduccion(1, 15, 23) = -37.49036
        la212a.reductor.reduccion(1, 16, 23) = -31.17024
        la212a.reductor.reduccion(1, 17, 23) = -28.45808
        la212a.reductor.reduccion(1, 18, 23) = -42.34577
        la212a.reductor.reduccion(1, 19, 23) = -33.44589
        la212a.reductor.reduccion(1, 20, 23) = -34.27979
        la212a.reductor.reduccion(1, 21, 23) = -41.47221
        la212a.reductor.reduccion(1, 22, 23) = -39.36598
        la212a.reductor.reduccion(1, 23, 23) = -40.55271
        la212a.reductor.reduccion(1, 24, 23) = -44.61463
        la212a.reductor.reduccion(1, 25, 23) = -31.96733
        la212a.reductor.reduccion(1, 26, 23) = -50.29274

        ' Copied to index 48.
        la212a.reductor.reduccion(1, 2, 24) = -21.69624
        la212a.reductor.reduccion(1, 3, 24) = -21.60023
        la212a.reductor.reduccion(1, 4, 24) = -20.48978
        la212a.reductor.reduccion(1, 5, 24) = -18.78291
        la212a.reductor.reduccion(1, 6, 24) = -17.61637
        la212a.reductor.reduccion(1, 7, 24) = -16.3417
        la212a.reductor.reduccion(1, 8, 24) = -15.22057
        la212a.reductor.reduccion(1, 9, 24) = -16.1517
        la212a.reductor.reduccion(1, 10, 24) = -16.64869
        la212a.reductor.reduccion(1, 11, 24) = -18.99352
        la212a.reductor.reduccion(1, 12, 24) = -14.64587
        la212a.reductor.reduccion(1, 13, 24) = -29.08678
        la212a.reductor.reduccion(1, 14, 24) = -25.71534
        la212a.reductor.reduccion(1, 15, 24) = -35.42882
        la212a.reductor.reduccion(1, 16, 24) = -31.12146
        la212a.reductor.reduccion(1, 17, 24) = -30.23585
        la212a.reductor.reduccion(1, 18, 24) = -40.91827
        la212a.reductor.reduccion(1, 19, 24) = -39.25087
        la212a.reductor.reduccion(1, 20, 24) = -33.79724
        la212a.reductor.reduccion(1, 21, 24) = -46.39404
        la212a.reductor.reduccion(1, 22, 24) = -38.46075
        la212a.reductor.reduccion(1, 23, 24) = -39.31001
        ' The lowest value in row 24 is -48.72699, here at band 24 (12500).
        la212a.reductor.reduccion(1, 24, 24) = -48.72699
        la212a.reductor.reduccion(1, 25, 24) = -36.29093
        la212a.reductor.reduccion(1, 26, 24) = -40.18589

        ' Copied to index 47. Lowest here is -57.28679 at band 26 (20000), the deepest value in
        ' the table.
        la212a.reductor.reduccion(1, 2, 25) = -21.3871
        la212a.reductor.reduccion(1, 3, 25) = -21.34584
        la212a.reductor.reduccion(1, 4, 25) = -20.5517
        la212a.reductor.reduccion(1, 5, 25) = -19.0299
        la212a.reductor.reduccion(1, 6, 25) = -18.43642
        la212a.reductor.reduccion(1, 7, 25) = -16.7261
        la212a.reductor.reduccion(1, 8, 25) = -16.57617
        la212a.reductor.reduccion(1, 9, 25) = -17.20527
        la212a.reductor.reduccion(1, 10, 25) = -17.10534
        la212a.reductor.reduccion(1, 11, 25) = -19.68937
        la212a.reductor.reduccion(1, 12, 25) = -14.01068
        la212a.reductor.reduccion(1, 13, 25) = -31.26375
        la212a.reductor.reduccion(1, 14, 25) = -27.89375
        la212a.reductor.reduccion(1, 15, 25) = -34.58466
        la212a.reductor.reduccion(1, 16, 25) = -29.10157
        ' Band 17 drops to -43.7189 here from -30.23585 in row 24, and comes back to -33.93176 in
        ' row 26.
        la212a.reductor.reduccion(1, 17, 25) = -43.7189
        la212a.reductor.reduccion(1, 18, 25) = -41.06575
        la212a.reductor.reduccion(1, 19, 25) = -38.56523
        la212a.reductor.reduccion(1, 20, 25) = -32.82767
        la212a.reductor.reduccion(1, 21, 25) = -47.33395
        la212a.reductor.reduccion(1, 22, 25) = -37.11209
        la212a.reductor.reduccion(1, 23, 25) = -40.37587
        la212a.reductor.reduccion(1, 24, 25) = -45.76724
        la212a.reductor.reduccion(1, 25, 25) = -34.30791
        la212a.reductor.reduccion(1, 26, 25) = -57.28679

        ' Copied to index 46.
        la212a.reductor.reduccion(1, 2, 26) = -22.13471
        la212a.reductor.reduccion(1, 3, 26) = -22.03944
        la212a.reductor.reduccion(1, 4, 26) = -20.44461
        la212a.reductor.reduccion(1, 5, 26) = -19.55073
        la212a.reductor.reduccion(1, 6, 26) = -18.94361
        la212a.reductor.reduccion(1, 7, 26) = -17.00542
        la212a.reductor.reduccion(1, 8, 26) = -17.80241
        la212a.reductor.reduccion(1, 9, 26) = -18.41404
        la212a.reductor.reduccion(1, 10, 26) = -18.14287
        la212a.reductor.reduccion(1, 11, 26) = -20.58626
        la212a.reductor.reduccion(1, 12, 26) = -14.86859
        la212a.reductor.reduccion(1, 13, 26) = -34.54832
        la212a.reductor.reduccion(1, 14, 26) = -32.62542
        la212a.reductor.reduccion(1, 15, 26) = -34.44647
        la212a.reductor.reduccion(1, 16, 26) = -33.9696
        la212a.reductor.reduccion(1, 17, 26) = -33.93176
        la212a.reductor.reduccion(1, 18, 26) = -41.72028
        la212a.reductor.reduccion(1, 19, 26) = -40.59174
        la212a.reductor.reduccion(1, 20, 26) = -36.76173
        ' The lowest value in row 26 is -45.48565, here at band 21 (6300).
        la212a.reductor.reduccion(1, 21, 26) = -45.48565
        la212a.reductor.reduccion(1, 22, 26) = -44.4845
        la212a.reductor.reduccion(1, 23, 26) = -41.11665
        la212a.reductor.reduccion(1, 24, 26) = -40.91323
        la212a.reductor.reduccion(1, 25, 26) = -38.20256
        la212a.reductor.reduccion(1, 26, 26) = -38.23764

        ' Copied to index 45.
        la212a.reductor.reduccion(1, 2, 27) = -22.02654
        la212a.reductor.reduccion(1, 3, 27) = -21.95054
        la212a.reductor.reduccion(1, 4, 27) = -20.65837
        la212a.reductor.reduccion(1, 5, 27) = -19.6964
        la212a.reductor.reduccion(1, 6, 27) = -19.39854
        la212a.reductor.reduccion(1, 7, 27) = -17.01628
        la212a.reductor.reduccion(1, 8, 27) = -18.74575
        la212a.reductor.reduccion(1, 9, 27) = -20.13178
        la212a.reductor.reduccion(1, 10, 27) = -19.61793
        la212a.reductor.reduccion(1, 11, 27) = -21.57933
        la212a.reductor.reduccion(1, 12, 27) = -15.20263
        la212a.reductor.reduccion(1, 13, 27) = -31.06865
        la212a.reductor.reduccion(1, 14, 27) = -38.84561
        la212a.reductor.reduccion(1, 15, 27) = -37.08085
        la212a.reductor.reduccion(1, 16, 27) = -36.34585
        la212a.reductor.reduccion(1, 17, 27) = -33.98436
        la212a.reductor.reduccion(1, 18, 27) = -40.65886
        la212a.reductor.reduccion(1, 19, 27) = -34.97111
        la212a.reductor.reduccion(1, 20, 27) = -36.04538
        la212a.reductor.reduccion(1, 21, 27) = -47.35094
        ' The lowest value in row 27 is -52.34639, here at band 22 (8000). Among rows 0 to 28,
        ' only row 25's -57.28679 is deeper.
        la212a.reductor.reduccion(1, 22, 27) = -52.34639
        la212a.reductor.reduccion(1, 23, 27) = -41.22305
        la212a.reductor.reduccion(1, 24, 27) = -50.2487
        la212a.reductor.reduccion(1, 25, 27) = -39.53202
        la212a.reductor.reduccion(1, 26, 27) = -42.91386

        ' Copied to index 44.
        la212a.reductor.reduccion(1, 2, 28) = -22.50548
        ' Band 3 (100) at -19.63302 sits above both band 2 (-22.50548) and band 4 (-21.04697) in
        ' this row. It is also above its own -21.95054 in row 27 and -22.05743 in row 29.
        la212a.reductor.reduccion(1, 3, 28) = -19.63302
        la212a.reductor.reduccion(1, 4, 28) = -21.04697
        la212a.reductor.reduccion(1, 5, 28) = -19.8226
        la212a.reductor.reduccion(1, 6, 28) = -20.04546
        la212a.reductor.reduccion(1, 7, 28) = -17.22739
        la212a.reductor.reduccion(1, 8, 28) = -19.54008
        la212a.reductor.reduccion(1, 9, 28) = -21.73444
        la212a.reductor.reduccion(1, 10, 28) = -20.57281
        la212a.reductor.reduccion(1, 11, 28) = -23.16691
        la212a.reductor.reduccion(1, 12, 28) = -15.88009
        la212a.reductor.reduccion(1, 13, 28) = -34.70903
        ' Band 14 recovers to -26.05987 here from -38.84561 in row 27.
        la212a.reductor.reduccion(1, 14, 28) = -26.05987
        la212a.reductor.reduccion(1, 15, 28) = -35.58339
        la212a.reductor.reduccion(1, 16, 28) = -34.18864
        la212a.reductor.reduccion(1, 17, 28) = -39.73232
        la212a.reductor.reduccion(1, 18, 28) = -40.41946
        la212a.reductor.reduccion(1, 19, 28) = -39.58684
        la212a.reductor.reduccion(1, 20, 28) = -37.3152
        la212a.reductor.reduccion(1, 21, 28) = -44.23061
        la212a.reductor.reduccion(1, 22, 28) = -42.80979
        la212a.reductor.reduccion(1, 23, 28) = -42.96453
        la212a.reductor.reduccion(1, 24, 28) = -49.60574
        la212a.reductor.reduccion(1, 25, 28) = -39.08043
        la212a.reductor.reduccion(1, 26, 28) = -45.51876

        ' Copied to index 43. Lowest here is -55.57231 at band 21 (6300).
        la212a.reductor.reduccion(1, 2, 29) = -22.19464
        la212a.reductor.reduccion(1, 3, 29) = -22.05743
        la212a.reductor.reduccion(1, 4, 29) = -20.64712
        la212a.reductor.reduccion(1, 5, 29) = -19.79575
        ' From row 28 to row 36, band 6 (200) sits below band 5 (160); here -20.50188 stands
        ' against -19.79575. In row 27 the order is the other way round, -19.39854 against
        ' -19.6964.
        la212a.reductor.reduccion(1, 6, 29) = -20.50188
        la212a.reductor.reduccion(1, 7, 29) = -17.08333
        la212a.reductor.reduccion(1, 8, 29) = -20.05513
        la212a.reductor.reduccion(1, 9, 29) = -22.54501
        la212a.reductor.reduccion(1, 10, 29) = -21.14794
        la212a.reductor.reduccion(1, 11, 29) = -24.98129
        la212a.reductor.reduccion(1, 12, 29) = -16.76292
        la212a.reductor.reduccion(1, 13, 29) = -34.74482
        la212a.reductor.reduccion(1, 14, 29) = -26.63137
        la212a.reductor.reduccion(1, 15, 29) = -42.12065
        la212a.reductor.reduccion(1, 16, 29) = -36.87459
        la212a.reductor.reduccion(1, 17, 29) = -40.09129
        la212a.reductor.reduccion(1, 18, 29) = -42.5421
        la212a.reductor.reduccion(1, 19, 29) = -36.79163
        la212a.reductor.reduccion(1, 20, 29) = -38.7235
        la212a.reductor.reduccion(1, 21, 29) = -55.57231
        la212a.reductor.reduccion(1, 22, 29) = -49.38282
        la212a.reductor.reduccion(1, 23, 29) = -46.84422
        la212a.reductor.reduccion(1, 24, 29) = -44.67056
        la212a.reductor.reduccion(1, 25, 29) = -37.60574
        la212a.reductor.reduccion(1, 26, 29) = -40.21998

        ' Copied to index 42.
        la212a.reductor.reduccion(1, 2, 30) = -22.52943
        la212a.reductor.reduccion(1, 3, 30) = -22.08122
        la212a.reductor.reduccion(1, 4, 30) = -20.57692
        la212a.reductor.reduccion(1, 5, 30) = -19.78239
        la212a.reductor.reduccion(1, 6, 30) = -20.81973
        la212a.reductor.reduccion(1, 7, 30) = -17.19181
        la212a.reductor.reduccion(1, 8, 30) = -19.85752
        la212a.reductor.reduccion(1, 9, 30) = -23.32217
        la212a.reductor.reduccion(1, 10, 30) = -20.59245
        la212a.reductor.reduccion(1, 11, 30) = -28.04518
        la212a.reductor.reduccion(1, 12, 30) = -19.64183
        ' Band 13 (1000) drops to -42.69822 here from -34.74482 in row 29.
        la212a.reductor.reduccion(1, 13, 30) = -42.69822
        la212a.reductor.reduccion(1, 14, 30) = -24.11946
        la212a.reductor.reduccion(1, 15, 30) = -47.50227
        la212a.reductor.reduccion(1, 16, 30) = -30.51844
        la212a.reductor.reduccion(1, 17, 30) = -38.44372
        la212a.reductor.reduccion(1, 18, 30) = -47.33812
        la212a.reductor.reduccion(1, 19, 30) = -38.03381
        la212a.reductor.reduccion(1, 20, 30) = -41.76763
        ' The lowest value in row 30 is -48.31581, here at band 21 (6300), with band 15 close to
        ' it at -47.50227.
        la212a.reductor.reduccion(1, 21, 30) = -48.31581
        la212a.reductor.reduccion(1, 22, 30) = -42.1767
        la212a.reductor.reduccion(1, 23, 30) = -42.16043
        la212a.reductor.reduccion(1, 24, 30) = -45.55894
        la212a.reductor.reduccion(1, 25, 30) = -40.64284
        la212a.reductor.reduccion(1, 26, 30) = -41.80343

        ' Copied to index 41.
        la212a.reductor.reduccion(1, 2, 31) = -22.1056
        la212a.reductor.reduccion(1, 3, 31) = -22.01357
        la212a.reductor.reduccion(1, 4, 31) = -20.54591
        la212a.reductor.reduccion(1, 5, 31) = -19.48418
        la212a.reductor.reduccion(1, 6, 31) = -21.14348
        la212a.reductor.reduccion(1, 7, 31) = -17.15224
        la212a.reductor.reduccion(1, 8, 31) = -19.3784
        la212a.reductor.reduccion(1, 9, 31) = -23.11807
        la212a.reductor.reduccion(1, 10, 31) = -19.76042
        la212a.reductor.reduccion(1, 11, 31) = -31.14939
        la212a.reductor.reduccion(1, 12, 31) = -23.44739
        ' At -45.37306, band 13 (1000) reaches its lowest value in the table. Rows 30 and 32 hold
        ' -42.69822 and -33.29396 in this band.
        la212a.reductor.reduccion(1, 13, 31) = -45.37306
        la212a.reductor.reduccion(1, 14, 31) = -24.60795
        la212a.reductor.reduccion(1, 15, 31) = -40.667
        la212a.reductor.reduccion(1, 16, 31) = -28.19392
        la212a.reductor.reduccion(1, 17, 31) = -43.95849
        la212a.reductor.reduccion(1, 18, 31) = -38.50605
        la212a.reductor.reduccion(1, 19, 31) = -38.45667
        la212a.reductor.reduccion(1, 20, 31) = -44.44387
        ' The lowest value in row 31 is -49.76379, here at band 21 (6300).
        la212a.reductor.reduccion(1, 21, 31) = -49.76379
        la212a.reductor.reduccion(1, 22, 31) = -40.84646
        la212a.reductor.reduccion(1, 23, 31) = -42.20671
        la212a.reductor.reduccion(1, 24, 31) = -46.65874
        la212a.reductor.reduccion(1, 25, 31) = -39.8651
        la212a.reductor.reduccion(1, 26, 31) = -45.50314

        ' Copied to index 40. Lowest here is -56.40619 at band 21 (6300).
        la212a.reductor.reduccion(1, 2, 32) = -22.38824
        la212a.reductor.reduccion(1, 3, 32) = -22.12053
        la212a.reductor.reduccion(1, 4, 32) = -20.47695
        la212a.reductor.reduccion(1, 5, 32) = -19.39461
        la212a.reductor.reduccion(1, 6, 32) = -21.2392
        la212a.reductor.reduccion(1, 7, 32) = -17.05474
        la212a.reductor.reduccion(1, 8, 32) = -18.8951
        la212a.reductor.reduccion(1, 9, 32) = -22.74199
        la212a.reductor.reduccion(1, 10, 32) = -19.18745
        la212a.reductor.reduccion(1, 11, 32) = -29.69597
        ' Band 12 (800) bottoms out here at -26.98145, against -2.296 in row 0.
        la212a.reductor.reduccion(1, 12, 32) = -26.98145
        la212a.reductor.reduccion(1, 13, 32) = -33.29396
        la212a.reductor.reduccion(1, 14, 32) = -24.10952
        la212a.reductor.reduccion(1, 15, 32) = -39.02406
        la212a.reductor.reduccion(1, 16, 32) = -26.71673
        la212a.reductor.reduccion(1, 17, 32) = -42.24187
        la212a.reductor.reduccion(1, 18, 32) = -43.66663
        la212a.reductor.reduccion(1, 19, 32) = -39.80037
        la212a.reductor.reduccion(1, 20, 32) = -45.03724
        la212a.reductor.reduccion(1, 21, 32) = -56.40619
        la212a.reductor.reduccion(1, 22, 32) = -43.48769
        la212a.reductor.reduccion(1, 23, 32) = -42.40394
        la212a.reductor.reduccion(1, 24, 32) = -41.73766
        la212a.reductor.reduccion(1, 25, 32) = -46.13884
        la212a.reductor.reduccion(1, 26, 32) = -45.42752

        ' Copied to index 39.
        la212a.reductor.reduccion(1, 2, 33) = -22.41852
        la212a.reductor.reduccion(1, 3, 33) = -22.07146
        la212a.reductor.reduccion(1, 4, 33) = -20.52393
        la212a.reductor.reduccion(1, 5, 33) = -19.01816
        la212a.reductor.reduccion(1, 6, 33) = -21.25314
        la212a.reductor.reduccion(1, 7, 33) = -17.07057
        la212a.reductor.reduccion(1, 8, 33) = -18.23227
        la212a.reductor.reduccion(1, 9, 33) = -21.67651
        la212a.reductor.reduccion(1, 10, 33) = -18.21975
        la212a.reductor.reduccion(1, 11, 33) = -26.96865
        la212a.reductor.reduccion(1, 12, 33) = -26.65873
        la212a.reductor.reduccion(1, 13, 33) = -28.04342
        la212a.reductor.reduccion(1, 14, 33) = -24.80986
        la212a.reductor.reduccion(1, 15, 33) = -34.48924
        la212a.reductor.reduccion(1, 16, 33) = -25.26404
        la212a.reductor.reduccion(1, 17, 33) = -41.55691
        la212a.reductor.reduccion(1, 18, 33) = -39.67418
        la212a.reductor.reduccion(1, 19, 33) = -40.32492
        la212a.reductor.reduccion(1, 20, 33) = -43.01549
        ' The lowest value in row 33 is -47.35742, here at band 21 (6300).
        la212a.reductor.reduccion(1, 21, 33) = -47.35742
        la212a.reductor.reduccion(1, 22, 33) = -46.1902
        la212a.reductor.reduccion(1, 23, 33) = -42.80042
        la212a.reductor.reduccion(1, 24, 33) = -46.79141
        la212a.reductor.reduccion(1, 25, 33) = -39.88182
        la212a.reductor.reduccion(1, 26, 33) = -46.92793

        ' Copied to index 38.
        la212a.reductor.reduccion(1, 2, 34) = -21.69676
        ' In this row band 3 (-21.95993) is below band 2 (-21.69676).
        la212a.reductor.reduccion(1, 3, 34) = -21.95993
        la212a.reductor.reduccion(1, 4, 34) = -20.56278
        la212a.reductor.reduccion(1, 5, 34) = -19.16456
        la212a.reductor.reduccion(1, 6, 34) = -21.20783
        la212a.reductor.reduccion(1, 7, 34) = -17.3286
        la212a.reductor.reduccion(1, 8, 34) = -17.72624
        la212a.reductor.reduccion(1, 9, 34) = -21.12769
        la212a.reductor.reduccion(1, 10, 34) = -17.82117
        la212a.reductor.reduccion(1, 11, 34) = -26.2535
        la212a.reductor.reduccion(1, 12, 34) = -23.84454
        la212a.reductor.reduccion(1, 13, 34) = -25.06015
        la212a.reductor.reduccion(1, 14, 34) = -26.36065
        la212a.reductor.reduccion(1, 15, 34) = -34.3497
        la212a.reductor.reduccion(1, 16, 34) = -26.72413
        la212a.reductor.reduccion(1, 17, 34) = -38.18962
        la212a.reductor.reduccion(1, 18, 34) = -39.3176
        la212a.reductor.reduccion(1, 19, 34) = -39.80469
        la212a.reductor.reduccion(1, 20, 34) = -42.78882
        la212a.reductor.reduccion(1, 21, 34) = -39.91458
        la212a.reductor.reduccion(1, 22, 34) = -45.32938
        la212a.reductor.reduccion(1, 23, 34) = -44.43681
        ' The lowest value in row 34 is -45.56284, here at band 24 (12500).
        la212a.reductor.reduccion(1, 24, 34) = -45.56284
        la212a.reductor.reduccion(1, 25, 34) = -43.41566
        la212a.reductor.reduccion(1, 26, 34) = -41.67413

        ' Copied to index 37, the first row the loop writes.
        la212a.reductor.reduccion(1, 2, 35) = -22.57156
        ' Band 2's -22.57156 on the line above is its lowest value in the table. Band 2 only
        ' ranges from -18.04875 in row 0 to that figure, a spread of 4.52281, far less than the
        ' higher bands.
        la212a.reductor.reduccion(1, 3, 35) = -22.01407
        la212a.reductor.reduccion(1, 4, 35) = -20.56105
        la212a.reductor.reduccion(1, 5, 35) = -18.88367
        la212a.reductor.reduccion(1, 6, 35) = -21.17025
        la212a.reductor.reduccion(1, 7, 35) = -17.27657
        la212a.reductor.reduccion(1, 8, 35) = -17.47875
        la212a.reductor.reduccion(1, 9, 35) = -21.0261
        la212a.reductor.reduccion(1, 10, 35) = -17.59014
        la212a.reductor.reduccion(1, 11, 35) = -24.71365
        la212a.reductor.reduccion(1, 12, 35) = -22.06813
        la212a.reductor.reduccion(1, 13, 35) = -23.54815
        la212a.reductor.reduccion(1, 14, 35) = -27.09962
        la212a.reductor.reduccion(1, 15, 35) = -32.43222
        la212a.reductor.reduccion(1, 16, 35) = -26.61483
        la212a.reductor.reduccion(1, 17, 35) = -41.7898
        la212a.reductor.reduccion(1, 18, 35) = -38.27192
        la212a.reductor.reduccion(1, 19, 35) = -42.15398
        la212a.reductor.reduccion(1, 20, 35) = -44.71003
        la212a.reductor.reduccion(1, 21, 35) = -39.61638
        la212a.reductor.reduccion(1, 22, 35) = -32.49442
        ' The lowest value in row 35 is -48.07982, here at band 23 (10000).
        la212a.reductor.reduccion(1, 23, 35) = -48.07982
        la212a.reductor.reduccion(1, 24, 35) = -39.7713
        la212a.reductor.reduccion(1, 25, 35) = -38.34156
        la212a.reductor.reduccion(1, 26, 35) = -43.18034

        ' Index 36 is the mirror line. The loop starts at iangulo = 1, so this row is never copied
        ' and has no twin. Lowest here is -43.58171 at band 19 (4000).
        la212a.reductor.reduccion(1, 2, 36) = -22.38596
        la212a.reductor.reduccion(1, 3, 36) = -21.88265
        la212a.reductor.reduccion(1, 4, 36) = -20.73763
        la212a.reductor.reduccion(1, 5, 36) = -19.09739
        la212a.reductor.reduccion(1, 6, 36) = -21.40512
        la212a.reductor.reduccion(1, 7, 36) = -17.5871
        la212a.reductor.reduccion(1, 8, 36) = -17.67967
        la212a.reductor.reduccion(1, 9, 36) = -21.08958
        la212a.reductor.reduccion(1, 10, 36) = -17.42496
        la212a.reductor.reduccion(1, 11, 36) = -25.17159
        la212a.reductor.reduccion(1, 12, 36) = -22.33338
        ' At band 13 (1000), this row's -23.36775 is 19.70035 below row 0's -3.6674.
        la212a.reductor.reduccion(1, 13, 36) = -23.36775
        la212a.reductor.reduccion(1, 14, 36) = -28.3337
        la212a.reductor.reduccion(1, 15, 36) = -30.41599
        la212a.reductor.reduccion(1, 16, 36) = -26.52174
        la212a.reductor.reduccion(1, 17, 36) = -38.38526
        la212a.reductor.reduccion(1, 18, 36) = -39.66773
        la212a.reductor.reduccion(1, 19, 36) = -43.58171
        la212a.reductor.reduccion(1, 20, 36) = -40.75306
        la212a.reductor.reduccion(1, 21, 36) = -41.20125
        ' Band 22 (8000) at -31.27498 is the highest value in this row among bands 17 to 26.
        la212a.reductor.reduccion(1, 22, 36) = -31.27498
        la212a.reductor.reduccion(1, 23, 36) = -40.46895
        la212a.reductor.reduccion(1, 24, 36) = -38.52073
        la212a.reductor.reduccion(1, 25, 36) = -40.93976
        la212a.reductor.reduccion(1, 26, 36) = -43.40321
        ' Rows 37 to 72 are derived, never measured: the loop makes row k equal row 72 - k for k
        ' from 37 to 72, so both ends (0 and 72) hold the same values. Any value assigned to rows
        ' 37 to 72 above this loop would be overwritten, and a change to rows 0 to 35 only reaches
        ' its twin if this loop runs after it. The band loop covers 1 to 26, so band 1 is copied
        ' too, carrying whatever it holds.
        For lado As Integer = 1 To 26
            ' Both bounds are literals. 26 equals numero_de_frecuencias and 36 is the mirror row,
            ' so adding a band or a measured row means changing these bounds by hand. The two
            ' nested loops make 26 × 36 = 936 copies on each call.
            For iangulo As Integer = 1 To 36
                ' Example: iangulo = 1 copies row 35 into row 37, and iangulo = 36 copies row 0
                ' into row 72. Reads come only from rows 0 to 35 and writes go only to rows 37 to
                ' 72, so no copy reads a row this loop has already written.
                la212a.reductor.reduccion(1, lado, 36 + iangulo) = la212a.reductor.reduccion(1, lado, 36 - iangulo)
            Next
        Next

    End Sub

End Class
