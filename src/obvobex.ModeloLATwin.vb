Imports System.Math
Imports System.IO.Ports
Imports System.Drawing.Drawing2D
Imports Microsoft.Win32

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the la_twin model in place: name, weight, high-pass filter, maximum level, two outline
    ''' drawings, the tilt list, the 31-band frequency list and the directivity table. The table is
    ''' written first with raw values and then shifted by one offset per band in the closing loop,
    ''' so that loop has to stay last.
    ''' </summary>
    Private Sub zzz_configuracion_la_twin()

        ' Display name of the model.
        la_twin.name = "LA-Twin"
        ' The same flag is set to True again just before the table is filled.
        la_twin.reductor.correccion_guia_de_onda = True
        ' Weight of the model as a plain number.
        la_twin.peso = 45
        ' High-pass filter: first argument 90, Butterworth alignment, 24 dB per octave slope. A
        ' Butterworth response at 24 dB per octave is fourth order.
        la_twin.hpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        ' Maximum level of the model, as a plain number.
        la_twin.max_spl = 130

        ' Box sizes shared by both outline drawings. The vertex formulas below read them, so
        ' changing a size reshapes both drawings.
        Dim ancho, profundidad, altura As Single
        ' ancho sets the front edge. The front runs from Y = 0 to Y = -0.388, and its midline sits
        ' at -ancho / 2 = -0.194.
        ancho = 0.388
        ' profundidad is how far the back edge sits behind the front: X = -0.468.
        profundidad = 0.468
        ' altura is the length of the back edge: 0.31, centred on the same midline as the front.
        altura = 0.31

        'imagen de la fuente al frente del caja ('.5 mm del cono)
        '----------
        la_twin.imagen.numero_de_puntos = 5
        ' Pairs are numbered from 1 and vertices from 0, so pair 1 is the first line and vertex 0
        ' is the first point.
        la_twin.imagen.numero_de_lineas = 6

        'vector posicion
        la_twin.imagen.vertice(0).X = 0
        ' Vertex 0 is the middle of the front edge: X = 0, Y = -0.388 / 2 = -0.194. Vertices 9 and
        ' 10 copy this point later.
        la_twin.imagen.vertice(0).Y = -ancho / 2

        ' Vertex 1 is the top front corner and the origin of the drawing.
        la_twin.imagen.vertice(1).X = 0
        ' Y = 0 makes the top front corner the origin, so no vertex in this drawing has a positive
        ' Y. Every other point sits at or below this corner.
        la_twin.imagen.vertice(1).Y = 0

        ' Vertex 2 is the bottom front corner, one full ancho below vertex 1.
        la_twin.imagen.vertice(2).X = 0
        ' Vertices 1 and 2 both have X = 0, so the front edge is vertical. Its length equals
        ' ancho: 0 - (-0.388) = 0.388.
        la_twin.imagen.vertice(2).Y = -ancho

        ' Vertex 3 is the top back corner.
        la_twin.imagen.vertice(3).X = -profundidad
        ' Worked value: -(0.388 - 0.31) / 2 = -0.039. This centres the shorter back edge on the
        ' front midline.
        la_twin.imagen.vertice(3).Y = -(ancho - altura) / 2


        ' Vertex 4 is the bottom back corner, level with vertex 3 in X.
        la_twin.imagen.vertice(4).X = -profundidad
        ' Worked value: -0.039 - 0.31 = -0.349. The midpoint of -0.039 and -0.349 is -0.194, the
        ' same midline as vertex 0.
        la_twin.imagen.vertice(4).Y = -(ancho - altura) / 2 - altura


        ' Vertex 5 lies far out in front at X = 100, level with vertex 0. The pair 0–5 is
        ' therefore a long line along the midline.
        la_twin.imagen.vertice(5).X = 100
        ' Keeps vertex 5 on the midline. If ancho changes, this point follows it.
        la_twin.imagen.vertice(5).Y = -ancho / 2

        ' Vertices 6 to 8 are fixed literals, not formulas, so they do not follow changes to
        ' ancho, profundidad or altura.
        la_twin.imagen.vertice(6).X = 0.08
        ' -0.349 equals the value computed for vertex 4 with the current sizes. That match holds
        ' only while the sizes stay as they are.
        la_twin.imagen.vertice(6).Y = -0.349

        ' Vertices 7 and 8 lie at X = -0.304, between the front at 0 and the back at -0.468.
        la_twin.imagen.vertice(7).X = -0.304
        ' -0.03 is 0.009 higher than the back top corner's -0.039. Vertex 7 therefore sits
        ' slightly above vertex 3.
        la_twin.imagen.vertice(7).Y = -0.03

        ' Vertex 8 is 0.289 below vertex 7 (from -0.03 down to -0.319).
        la_twin.imagen.vertice(8).X = -0.304
        ' Vertex 8 is 0.03 above vertex 4's -0.349, and vertex 7 is 0.03 below vertex 1. The
        ' midpoint of -0.03 and -0.319 is -0.1745, so this inner shape is not centred on the
        ' -0.194 midline.
        la_twin.imagen.vertice(8).Y = -0.319

        ' Vertex 9 is a second far point at X = 100.
        la_twin.imagen.vertice(9).X = 100
        ' Reads vertex 0 when this line runs. It must stay after vertex 0 is set, or it copies an
        ' older value.
        la_twin.imagen.vertice(9).Y = la_twin.imagen.vertice(0).Y

        ' Vertex 10 is a copy of vertex 0. It is taken at this point, so later changes to vertex 0
        ' do not reach it.
        la_twin.imagen.vertice(10).X = la_twin.imagen.vertice(0).X
        ' Same ordering rule as the X copy: this line needs vertex 0 to be already assigned.
        la_twin.imagen.vertice(10).Y = la_twin.imagen.vertice(0).Y

        'par de puntos que son lineas

        la_twin.imagen.par_de_puntos(1).numero_1 = 0
        ' Each pair names two vertex numbers. A line is drawn between those two points.
        la_twin.imagen.par_de_puntos(1).numero_2 = 0

        ' Pair 2 joins the two front corners (vertices 1 and 2). This line is the front face.
        la_twin.imagen.par_de_puntos(2).numero_1 = 1
        ' With the current sizes this line runs from (0, 0) to (0, -0.388).
        la_twin.imagen.par_de_puntos(2).numero_2 = 2

        ' Pairs 3, 4 and 5 go from vertex 1 to 3, 3 to 4 and 4 to 2. With pair 2 they close a
        ' trapezoid: front edge 0.388, back edge 0.31.
        la_twin.imagen.par_de_puntos(3).numero_1 = 1
        ' Runs from (0, 0) to (-0.468, -0.039), falling 0.039 across the full depth.
        la_twin.imagen.par_de_puntos(3).numero_2 = 3

        ' Pair 4 is the back edge, from vertex 3 to vertex 4.
        la_twin.imagen.par_de_puntos(4).numero_1 = 3
        ' Both ends have X = -0.468, so this line is vertical. It runs from Y = -0.039 down to
        ' -0.349, a length of 0.31 (altura).
        la_twin.imagen.par_de_puntos(4).numero_2 = 4

        ' Pair 5 closes the bottom side, back from vertex 4 to the front corner at vertex 2.
        la_twin.imagen.par_de_puntos(5).numero_1 = 4
        ' Runs from (-0.468, -0.349) to (0, -0.388). It falls 0.039, the same drop as pair 3, so
        ' the two slanted sides mirror each other about Y = -0.194.
        la_twin.imagen.par_de_puntos(5).numero_2 = 2

        ' Pair 6 runs from the front midpoint out to the far point at X = 100.
        la_twin.imagen.par_de_puntos(6).numero_1 = 0
        la_twin.imagen.par_de_puntos(6).numero_2 = 5

        ' Pairs 7, 8 and 9 trace an inner outline: vertex 2 to 8, 8 to 7, then 7 to 1. This shape
        ' uses the fixed literals, not the box sizes.
        la_twin.imagen.par_de_puntos(7).numero_1 = 2
        ' Runs from the front bottom corner (0, -0.388) to (-0.304, -0.319), rising 0.069 toward
        ' the back.
        la_twin.imagen.par_de_puntos(7).numero_2 = 8

        ' Both ends sit at X = -0.304, so this side of the inner outline is vertical and runs from
        ' -0.319 up to -0.03.
        la_twin.imagen.par_de_puntos(8).numero_1 = 8
        la_twin.imagen.par_de_puntos(8).numero_2 = 7

        ' Pair 9 ends at vertex 1, which closes the inner outline at the top front corner.
        la_twin.imagen.par_de_puntos(9).numero_1 = 7
        ' Runs from (-0.304, -0.03) to (0, 0), rising 0.03 toward the front.
        la_twin.imagen.par_de_puntos(9).numero_2 = 1

        ' Pair 10 uses the same two vertex numbers as pair 2, so it lies exactly over the front
        ' face.
        la_twin.imagen.par_de_puntos(10).numero_1 = 1
        la_twin.imagen.par_de_puntos(10).numero_2 = 2

        ' Pair 11 joins the far point (vertex 9) to the copy of vertex 0 (vertex 10). Both ends
        ' sit on Y = -0.194.
        la_twin.imagen.par_de_puntos(11).numero_1 = 9
        ' Vertex 9 is (100, -0.194), the same point as vertex 5. Vertex 10 is (0, -0.194), a copy
        ' of vertex 0. This line therefore lies over pair 6.
        la_twin.imagen.par_de_puntos(11).numero_2 = 10

        '----------

        'imagen de la fuente en la instalacion
        '
        'en la posicion de la imagen que esta 0.5mm del cono:
        'IMPORTANTE: no debe ser geometricamente igual que la imagen.
        '-----

        la_twin.imagen_instalacion.numero_de_puntos = 10
        ' The installation drawing has its own vertex list. Per the note above, it is kept apart
        ' from the front-of-box drawing, not shared with it.
        la_twin.imagen_instalacion.numero_de_lineas = 7

        ' Vertex 0 of the installation drawing is written twice in a row. The second pair of
        ' assignments is the one that stays.
        la_twin.imagen_instalacion.vertice(0).X = 0
        ' This first Y is -0.172, which is 0.022 above the -0.194 that the next assignment stores.
        la_twin.imagen_instalacion.vertice(0).Y = -0.172

        ' Writes the same X = 0 that the line above already stored.
        la_twin.imagen_instalacion.vertice(0).X = 0
        ' Gives -0.194, the same point as vertex 0 of the front-of-box drawing.
        la_twin.imagen_instalacion.vertice(0).Y = -ancho / 2

        ' Vertices 1 to 5 use the same formulas as the front-of-box drawing. For example, vertex 4
        ' is at (-0.468, -0.349) in both.
        la_twin.imagen_instalacion.vertice(1).X = 0
        ' Origin again, as in the front-of-box drawing.
        la_twin.imagen_instalacion.vertice(1).Y = 0

        la_twin.imagen_instalacion.vertice(2).X = 0
        ' -0.388, the bottom front corner.
        la_twin.imagen_instalacion.vertice(2).Y = -ancho

        ' X = -0.468, the back depth.
        la_twin.imagen_instalacion.vertice(3).X = -profundidad
        ' -0.039. This centres the shorter back edge on the midline, the same as in the
        ' front-of-box drawing.
        la_twin.imagen_instalacion.vertice(3).Y = -(ancho - altura) / 2


        ' Back depth again, -0.468.
        la_twin.imagen_instalacion.vertice(4).X = -profundidad
        ' -0.349, the lower end of the 0.31 back edge.
        la_twin.imagen_instalacion.vertice(4).Y = -(ancho - altura) / 2 - altura


        ' The far point at X = 100 sits on the midline Y = -0.194 here too.
        la_twin.imagen_instalacion.vertice(5).X = 100
        la_twin.imagen_instalacion.vertice(5).Y = -ancho / 2

        ' Vertices 8 and 9 sit at Y = 0.02, just above the top front corner. One is at the back
        ' depth and one at the front.
        la_twin.imagen_instalacion.vertice(8).X = -profundidad
        ' X follows profundidad, but the 0.02 Y is a fixed literal. Changing ancho or altura moves
        ' the box corners but not this point.
        la_twin.imagen_instalacion.vertice(8).Y = 0.02

        ' Vertex 9 is directly above vertex 1 (0, 0), 0.02 higher.
        la_twin.imagen_instalacion.vertice(9).X = 0
        ' X = 0 puts this point on the front line, level in X with vertices 1 and 2.
        la_twin.imagen_instalacion.vertice(9).Y = 0.02

        ' Vertex 10 is the bottom corner at the back depth, (-0.468, -0.388). It lines up with the
        ' front bottom corner, not with the narrower back edge at -0.349.
        la_twin.imagen_instalacion.vertice(10).X = -profundidad
        ' Uses -ancho, so this corner moves with ancho and not with altura.
        la_twin.imagen_instalacion.vertice(10).Y = -ancho

        ' This call is kept after the last vertex write, so it runs on the finished installation
        ' vertex set.
        la_twin.imagen_instalacion.actualizar_puntos()
        '----------

        la_twin.numero_de_angulamientos = 8
        ' Eight tilt entries in slots 1 to 8 hold the values 0 to 7. Slot n holds n - 1, and the
        ' count of 8 matches the highest slot filled.
        la_twin.angulamiento(1) = 0
        ' Slot 1 was set to 0 just above, so the stored values start at zero while the slots start
        ' at one.
        la_twin.angulamiento(2) = 1
        la_twin.angulamiento(3) = 2
        la_twin.angulamiento(4) = 3
        ' Slot 4 holds 3, one less than its slot number, as in every slot of this list.
        la_twin.angulamiento(5) = 4
        la_twin.angulamiento(6) = 5
        la_twin.angulamiento(7) = 6
        ' Slot 8 holds 7, the largest tilt value. That is one below numero_de_angulamientos.
        la_twin.angulamiento(8) = 7

        ' 31 bands. Slots 1 to 31 below are filled in rising order with no gaps.
        la_twin.reductor.numero_de_frecuencias = 31

        ' The list is the one-third-octave series from 20 to 20000. Each step is about a factor of
        ' 1.26 (20, 25, 31.5, 40, ...), and every third entry doubles (20, 40, 80, 160, ...).
        la_twin.reductor.frecuencia(1) = 20
        ' 25 is 20 × 1.25. Slot 12 holds ten times this value, 250.
        la_twin.reductor.frecuencia(2) = 25
        ' 31.5 is the only entry with a fractional part. Slot 13 holds 315 and slot 23 holds 3150,
        ' ten and a hundred times this value.
        la_twin.reductor.frecuencia(3) = 31.5
        ' 40 is exactly twice slot 1's 20, three slots further on.
        la_twin.reductor.frecuencia(4) = 40
        ' Slot 5 holds 50, slot 15 holds 500 and slot 25 holds 5000. Every slot n + 10 in this
        ' list holds ten times slot n.
        la_twin.reductor.frecuencia(5) = 50
        ' 63 is twice slot 3's 31.5. Ten times it, 630, is at slot 16.
        la_twin.reductor.frecuencia(6) = 63
        ' 80 is twice slot 4's 40 and four times slot 1's 20.
        la_twin.reductor.frecuencia(7) = 80
        ' Slot 8 holds 100, slot 18 holds 1000 and slot 28 holds 10000.
        la_twin.reductor.frecuencia(8) = 100
        ' 125 is ten times 12.5. Slot 19 holds 1250.
        la_twin.reductor.frecuencia(9) = 125
        ' 160 is twice slot 7's 80. Slot 20 holds 1600 and slot 30 holds 16000.
        la_twin.reductor.frecuencia(10) = 160
        ' 200 is ten times slot 1's 20. From here on, the first ten values repeat, scaled by ten.
        la_twin.reductor.frecuencia(11) = 200
        ' 250 is ten times slot 2's 25.
        la_twin.reductor.frecuencia(12) = 250
        ' 315 is ten times slot 3's 31.5.
        la_twin.reductor.frecuencia(13) = 315
        ' 400 is ten times slot 4's 40 and twice slot 11's 200.
        la_twin.reductor.frecuencia(14) = 400
        la_twin.reductor.frecuencia(15) = 500
        ' 630 is ten times slot 6's 63.
        la_twin.reductor.frecuencia(16) = 630
        la_twin.reductor.frecuencia(17) = 800
        ' 1000 is ten times slot 8's 100. It sits in the middle of the list, with 17 slots below
        ' it and 13 above.
        la_twin.reductor.frecuencia(18) = 1000
        la_twin.reductor.frecuencia(19) = 1250
        la_twin.reductor.frecuencia(20) = 1600
        ' 2000 is ten times slot 11's 200 and a hundred times slot 1's 20.
        la_twin.reductor.frecuencia(21) = 2000
        la_twin.reductor.frecuencia(22) = 2500
        ' 3150 is ten times slot 13's 315.
        la_twin.reductor.frecuencia(23) = 3150
        la_twin.reductor.frecuencia(24) = 4000
        la_twin.reductor.frecuencia(25) = 5000
        ' 6300 is a hundred times slot 6's 63.
        la_twin.reductor.frecuencia(26) = 6300
        la_twin.reductor.frecuencia(27) = 8000
        ' 10000 is ten times slot 18's 1000.
        la_twin.reductor.frecuencia(28) = 10000
        la_twin.reductor.frecuencia(29) = 12500
        ' 16000 is ten times slot 20's 1600 and twice slot 27's 8000.
        la_twin.reductor.frecuencia(30) = 16000
        ' The last band, slot 31, is 20000. The table's second index runs over the same 31
        ' positions.
        la_twin.reductor.frecuencia(31) = 20000


        ' Already set to True at the top of the routine. Setting it again here leaves the value
        ' unchanged.
        la_twin.reductor.correccion_guia_de_onda = True

        'LA-Twin
        'angu de 0 a 70
        'FREC de 20 a 20k

        la_twin.reductor.reduccion(1, 1, 36) = -1.72

        ' Table layout: reduccion(1, band, angle index). The band runs from 1 to 31, the same
        ' positions as frecuencia. Each row holds angle indices 0 to 71. Each row is written
        ' starting at 36, runs up to 71, wraps to 0 and ends at 36 again.
        la_twin.reductor.reduccion(1, 1, 37) = -1.93

        ' Index 38 mirrors index 34 across index 36: -2.13 here and -2.12 there. Rows in this
        ' table often hold close values at indices k and 72 - k.
        la_twin.reductor.reduccion(1, 1, 38) = -2.13

        ' -2.68 is the lowest entry between index 36 and index 42. The row climbs steeply after
        ' it.
        la_twin.reductor.reduccion(1, 1, 39) = -2.68

        ' -2.47 here and -2.46 at index 32, its mirror (72 - 40 = 32).
        la_twin.reductor.reduccion(1, 1, 40) = -2.47

        ' -1.37 is the last negative entry before the row turns positive at index 42.
        la_twin.reductor.reduccion(1, 1, 41) = -1.37

        ' First non-negative entry after the start index. The row rises from -2.68 at index 39 to
        ' 5.09 at index 44.
        la_twin.reductor.reduccion(1, 1, 42) = 0.374

        ' Positive entries exist before the offset. Example for band 1: 3.99 here and 5.09 at the
        ' next index. After the band 1 offset, 5.09 becomes 5.09 - 49.59928 = -44.50928.
        la_twin.reductor.reduccion(1, 1, 43) = 3.99

        la_twin.reductor.reduccion(1, 1, 44) = 5.09

        ' 1.95 is the first fall after the peak at index 44, a drop of 3.14 in one step.
        la_twin.reductor.reduccion(1, 1, 45) = 1.95

        ' 0.462 sits between two higher values, 1.95 and 1.91. The row dips here before rising to
        ' 2.16 at index 48.
        la_twin.reductor.reduccion(1, 1, 46) = 0.462

        ' 1.91 is close to index 25's 0.452 only in sign. This mirror pair differs by 1.458.
        la_twin.reductor.reduccion(1, 1, 47) = 1.91

        ' 2.16 here and 2.13 at mirror index 24. After the band 1 offset this entry is 2.16 -
        ' 49.59928 = -47.43928.
        la_twin.reductor.reduccion(1, 1, 48) = 2.16

        ' 0.31 is the last positive entry on this side before the row falls below zero at index
        ' 50.
        la_twin.reductor.reduccion(1, 1, 49) = 0.31

        ' -0.712 here and -0.68 at index 22, its mirror.
        la_twin.reductor.reduccion(1, 1, 50) = -0.712

        la_twin.reductor.reduccion(1, 1, 51) = -0.306

        ' -0.333 is within 0.027 of index 51's -0.306, a short flat spot.
        la_twin.reductor.reduccion(1, 1, 52) = -0.333

        la_twin.reductor.reduccion(1, 1, 53) = -1.27

        ' -1.61 here and -1.6 at mirror index 18.
        la_twin.reductor.reduccion(1, 1, 54) = -1.61

        la_twin.reductor.reduccion(1, 1, 55) = -0.845

        ' -0.559 is a local high between -0.845 and -0.961.
        la_twin.reductor.reduccion(1, 1, 56) = -0.559

        la_twin.reductor.reduccion(1, 1, 57) = -0.961

        la_twin.reductor.reduccion(1, 1, 58) = -1.45

        ' -2.3 here against -2.01 at mirror index 13.
        la_twin.reductor.reduccion(1, 1, 59) = -2.3

        ' -2.66 here and at index 12, an exact match across the mirror.
        la_twin.reductor.reduccion(1, 1, 60) = -2.66

        la_twin.reductor.reduccion(1, 1, 61) = -2.11

        ' -1.91 matches index 10 exactly (62 + 10 = 72).
        la_twin.reductor.reduccion(1, 1, 62) = -1.91

        la_twin.reductor.reduccion(1, 1, 63) = -2.19

        ' -2.5 matches index 8's value, since 64 + 8 = 72.
        la_twin.reductor.reduccion(1, 1, 64) = -2.5

        la_twin.reductor.reduccion(1, 1, 65) = -2.91

        la_twin.reductor.reduccion(1, 1, 66) = -3.25

        ' -3.86 is band 1's lowest entry. After the offset it becomes -3.86 - 49.59928 =
        ' -53.45928.
        la_twin.reductor.reduccion(1, 1, 67) = -3.86

        ' -3.58 here and -3.61 at index 4, its mirror.
        la_twin.reductor.reduccion(1, 1, 68) = -3.58

        ' -1.78 starts the climb toward index 0. Each step from index 68 to index 71 is higher
        ' than the one before.
        la_twin.reductor.reduccion(1, 1, 69) = -1.78

        la_twin.reductor.reduccion(1, 1, 70) = -0.574

        ' -0.151 here against 0.0275 at index 1, so the two neighbours of index 0 differ in sign.
        la_twin.reductor.reduccion(1, 1, 71) = -0.151

        ' Wrap point. After index 71 the row continues at 0. Index 0 holds a value near zero in
        ' every band (here -0.00152).
        la_twin.reductor.reduccion(1, 1, 0) = -0.00152

        ' 0.0275 is the only positive entry from index 71 through index 22.
        la_twin.reductor.reduccion(1, 1, 1) = 0.0275

        ' -0.61 here and -0.574 at index 70, its mirror.
        la_twin.reductor.reduccion(1, 1, 2) = -0.61

        ' -2.53 appears again at index 11, eight steps later.
        la_twin.reductor.reduccion(1, 1, 3) = -2.53

        ' -3.61 is the lowest entry after index 0, reached four steps from it. It lies 0.25 above
        ' the row's low of -3.86.
        la_twin.reductor.reduccion(1, 1, 4) = -3.61

        la_twin.reductor.reduccion(1, 1, 5) = -3.47

        ' -3.23 here, -3.25 at mirror index 66.
        la_twin.reductor.reduccion(1, 1, 6) = -3.23

        la_twin.reductor.reduccion(1, 1, 7) = -2.85

        ' -2.5 pairs with index 64's -2.5.
        la_twin.reductor.reduccion(1, 1, 8) = -2.5

        la_twin.reductor.reduccion(1, 1, 9) = -2.03

        ' -1.91 matches index 62 exactly.
        la_twin.reductor.reduccion(1, 1, 10) = -1.91

        la_twin.reductor.reduccion(1, 1, 11) = -2.53

        ' -2.66 matches index 60 exactly.
        la_twin.reductor.reduccion(1, 1, 12) = -2.66

        la_twin.reductor.reduccion(1, 1, 13) = -2.01

        la_twin.reductor.reduccion(1, 1, 14) = -1.44

        ' -0.753 becomes -0.753 - 49.59928 = -50.35228 after the offset.
        la_twin.reductor.reduccion(1, 1, 15) = -0.753

        ' -0.578 is a local high between -0.753 and -1.39.
        la_twin.reductor.reduccion(1, 1, 16) = -0.578

        la_twin.reductor.reduccion(1, 1, 17) = -1.39

        ' -1.6 pairs with index 54's -1.61.
        la_twin.reductor.reduccion(1, 1, 18) = -1.6

        la_twin.reductor.reduccion(1, 1, 19) = -0.745

        ' -0.348 is a local high between -0.745 and -0.959.
        la_twin.reductor.reduccion(1, 1, 20) = -0.348

        la_twin.reductor.reduccion(1, 1, 21) = -0.959

        ' -0.68 is the last negative entry before the row rises above zero at index 23.
        la_twin.reductor.reduccion(1, 1, 22) = -0.68

        ' 1.35 is the first positive entry after index 1.
        la_twin.reductor.reduccion(1, 1, 23) = 1.35

        ' 2.13 is the first of two raised spots on this side. The second, 5.15, is four indices
        ' later at index 28.
        la_twin.reductor.reduccion(1, 1, 24) = 2.13

        la_twin.reductor.reduccion(1, 1, 25) = 0.452

        ' 0.494 is within 0.042 of index 25's 0.452, a brief flat stretch before the climb to
        ' index 28.
        la_twin.reductor.reduccion(1, 1, 26) = 0.494

        ' 4.02 here and 3.99 at mirror index 43.
        la_twin.reductor.reduccion(1, 1, 27) = 4.02

        ' 5.15 is band 1's largest entry, close to the 5.09 found at index 44.
        la_twin.reductor.reduccion(1, 1, 28) = 5.15

        ' 2.48 here and 3.99 at mirror index 43. This pair differs by 1.51, more than most pairs
        ' in the row.
        la_twin.reductor.reduccion(1, 1, 29) = 2.48

        ' 0.278 is the last positive entry on this side. Index 31 is below zero.
        la_twin.reductor.reduccion(1, 1, 30) = 0.278

        la_twin.reductor.reduccion(1, 1, 31) = -1.48

        ' -2.46 here, -2.47 at index 40.
        la_twin.reductor.reduccion(1, 1, 32) = -2.46

        la_twin.reductor.reduccion(1, 1, 33) = -2.3

        ' -2.12 here, -2.13 at mirror index 38.
        la_twin.reductor.reduccion(1, 1, 34) = -2.12

        ' -1.93 is the same as index 37, on the other side of index 36.
        la_twin.reductor.reduccion(1, 1, 35) = -1.93

        ' Index 36 is written a second time with the same -1.72 it got at the start of the row.
        ' Each row ends this way, so the row's first and last lines must carry equal values.
        la_twin.reductor.reduccion(1, 1, 36) = -1.72

        ' Band 2 (frecuencia(2) = 25) repeats band 1's values entry for entry. Bands 1 to 5 share
        ' one shape and differ only in the offset applied by the closing loop.
        la_twin.reductor.reduccion(1, 2, 36) = -1.72

        ' After the band 2 offset this entry becomes -1.93 - 41.62673 = -43.55673.
        la_twin.reductor.reduccion(1, 2, 37) = -1.93

        la_twin.reductor.reduccion(1, 2, 38) = -2.13

        la_twin.reductor.reduccion(1, 2, 39) = -2.68

        la_twin.reductor.reduccion(1, 2, 40) = -2.47

        la_twin.reductor.reduccion(1, 2, 41) = -1.37

        la_twin.reductor.reduccion(1, 2, 42) = 0.374

        la_twin.reductor.reduccion(1, 2, 43) = 3.99

        ' 5.09 becomes 5.09 - 41.62673 = -36.53673. That is 7.97255 above band 1's -44.50928 at
        ' the same index.
        la_twin.reductor.reduccion(1, 2, 44) = 5.09

        la_twin.reductor.reduccion(1, 2, 45) = 1.95

        la_twin.reductor.reduccion(1, 2, 46) = 0.462

        la_twin.reductor.reduccion(1, 2, 47) = 1.91

        la_twin.reductor.reduccion(1, 2, 48) = 2.16

        la_twin.reductor.reduccion(1, 2, 49) = 0.31

        ' -0.712 becomes -0.712 - 41.62673 = -42.33873 after the offset.
        la_twin.reductor.reduccion(1, 2, 50) = -0.712

        la_twin.reductor.reduccion(1, 2, 51) = -0.306

        la_twin.reductor.reduccion(1, 2, 52) = -0.333

        la_twin.reductor.reduccion(1, 2, 53) = -1.27

        la_twin.reductor.reduccion(1, 2, 54) = -1.61

        la_twin.reductor.reduccion(1, 2, 55) = -0.845

        la_twin.reductor.reduccion(1, 2, 56) = -0.559

        la_twin.reductor.reduccion(1, 2, 57) = -0.961

        la_twin.reductor.reduccion(1, 2, 58) = -1.45

        la_twin.reductor.reduccion(1, 2, 59) = -2.3

        la_twin.reductor.reduccion(1, 2, 60) = -2.66

        la_twin.reductor.reduccion(1, 2, 61) = -2.11

        la_twin.reductor.reduccion(1, 2, 62) = -1.91

        la_twin.reductor.reduccion(1, 2, 63) = -2.19

        la_twin.reductor.reduccion(1, 2, 64) = -2.5

        la_twin.reductor.reduccion(1, 2, 65) = -2.91

        la_twin.reductor.reduccion(1, 2, 66) = -3.25

        ' -3.86 becomes -3.86 - 41.62673 = -45.48673, band 2's lowest value after the loop.
        la_twin.reductor.reduccion(1, 2, 67) = -3.86

        la_twin.reductor.reduccion(1, 2, 68) = -3.58

        la_twin.reductor.reduccion(1, 2, 69) = -1.78

        la_twin.reductor.reduccion(1, 2, 70) = -0.574

        la_twin.reductor.reduccion(1, 2, 71) = -0.151

        ' Band 2 wraps to index 0 with the same -0.00152 as band 1.
        la_twin.reductor.reduccion(1, 2, 0) = -0.00152

        ' 0.0275 becomes 0.0275 - 41.62673 = -41.59923.
        la_twin.reductor.reduccion(1, 2, 1) = 0.0275

        la_twin.reductor.reduccion(1, 2, 2) = -0.61

        la_twin.reductor.reduccion(1, 2, 3) = -2.53

        la_twin.reductor.reduccion(1, 2, 4) = -3.61

        la_twin.reductor.reduccion(1, 2, 5) = -3.47

        la_twin.reductor.reduccion(1, 2, 6) = -3.23

        la_twin.reductor.reduccion(1, 2, 7) = -2.85

        la_twin.reductor.reduccion(1, 2, 8) = -2.5

        la_twin.reductor.reduccion(1, 2, 9) = -2.03

        la_twin.reductor.reduccion(1, 2, 10) = -1.91

        la_twin.reductor.reduccion(1, 2, 11) = -2.53

        ' -2.66 becomes -2.66 - 41.62673 = -44.28673.
        la_twin.reductor.reduccion(1, 2, 12) = -2.66

        la_twin.reductor.reduccion(1, 2, 13) = -2.01

        la_twin.reductor.reduccion(1, 2, 14) = -1.44

        la_twin.reductor.reduccion(1, 2, 15) = -0.753

        la_twin.reductor.reduccion(1, 2, 16) = -0.578

        la_twin.reductor.reduccion(1, 2, 17) = -1.39

        la_twin.reductor.reduccion(1, 2, 18) = -1.6

        la_twin.reductor.reduccion(1, 2, 19) = -0.745

        la_twin.reductor.reduccion(1, 2, 20) = -0.348

        la_twin.reductor.reduccion(1, 2, 21) = -0.959

        la_twin.reductor.reduccion(1, 2, 22) = -0.68

        la_twin.reductor.reduccion(1, 2, 23) = 1.35

        la_twin.reductor.reduccion(1, 2, 24) = 2.13

        la_twin.reductor.reduccion(1, 2, 25) = 0.452

        la_twin.reductor.reduccion(1, 2, 26) = 0.494

        la_twin.reductor.reduccion(1, 2, 27) = 4.02

        ' 5.15 becomes 5.15 - 41.62673 = -36.47673, band 2's highest value after the loop.
        la_twin.reductor.reduccion(1, 2, 28) = 5.15

        la_twin.reductor.reduccion(1, 2, 29) = 2.48

        la_twin.reductor.reduccion(1, 2, 30) = 0.278

        la_twin.reductor.reduccion(1, 2, 31) = -1.48

        la_twin.reductor.reduccion(1, 2, 32) = -2.46

        la_twin.reductor.reduccion(1, 2, 33) = -2.3

        la_twin.reductor.reduccion(1, 2, 34) = -2.12

        la_twin.reductor.reduccion(1, 2, 35) = -1.93

        la_twin.reductor.reduccion(1, 2, 36) = -1.72

        ' Band 3 (frecuencia(3) = 31.5) has the same entries as bands 1 and 2. Editing one of
        ' these rows without the others breaks that match.
        la_twin.reductor.reduccion(1, 3, 36) = -1.72

        ' After the band 3 offset: -1.93 - 33.65409 = -35.58409.
        la_twin.reductor.reduccion(1, 3, 37) = -1.93

        la_twin.reductor.reduccion(1, 3, 38) = -2.13

        la_twin.reductor.reduccion(1, 3, 39) = -2.68

        la_twin.reductor.reduccion(1, 3, 40) = -2.47

        la_twin.reductor.reduccion(1, 3, 41) = -1.37

        la_twin.reductor.reduccion(1, 3, 42) = 0.374

        la_twin.reductor.reduccion(1, 3, 43) = 3.99

        ' 5.09 becomes 5.09 - 33.65409 = -28.56409.
        la_twin.reductor.reduccion(1, 3, 44) = 5.09

        la_twin.reductor.reduccion(1, 3, 45) = 1.95

        la_twin.reductor.reduccion(1, 3, 46) = 0.462

        la_twin.reductor.reduccion(1, 3, 47) = 1.91

        la_twin.reductor.reduccion(1, 3, 48) = 2.16

        la_twin.reductor.reduccion(1, 3, 49) = 0.31

        la_twin.reductor.reduccion(1, 3, 50) = -0.712

        la_twin.reductor.reduccion(1, 3, 51) = -0.306

        la_twin.reductor.reduccion(1, 3, 52) = -0.333

        la_twin.reductor.reduccion(1, 3, 53) = -1.27

        la_twin.reductor.reduccion(1, 3, 54) = -1.61

        la_twin.reductor.reduccion(1, 3, 55) = -0.845

        la_twin.reductor.reduccion(1, 3, 56) = -0.559

        la_twin.reductor.reduccion(1, 3, 57) = -0.961

        la_twin.reductor.reduccion(1, 3, 58) = -1.45

        la_twin.reductor.reduccion(1, 3, 59) = -2.3

        la_twin.reductor.reduccion(1, 3, 60) = -2.66

        la_twin.reductor.reduccion(1, 3, 61) = -2.11

        la_twin.reductor.reduccion(1, 3, 62) = -1.91

        la_twin.reductor.reduccion(1, 3, 63) = -2.19

        la_twin.reductor.reduccion(1, 3, 64) = -2.5

        la_twin.reductor.reduccion(1, 3, 65) = -2.91

        la_twin.reductor.reduccion(1, 3, 66) = -3.25

        ' -3.86 becomes -3.86 - 33.65409 = -37.51409, the lowest band 3 value after the loop.
        la_twin.reductor.reduccion(1, 3, 67) = -3.86

        la_twin.reductor.reduccion(1, 3, 68) = -3.58

        la_twin.reductor.reduccion(1, 3, 69) = -1.78

        la_twin.reductor.reduccion(1, 3, 70) = -0.574

        la_twin.reductor.reduccion(1, 3, 71) = -0.151

        la_twin.reductor.reduccion(1, 3, 0) = -0.00152

        ' 0.0275 becomes 0.0275 - 33.65409 = -33.62659.
        la_twin.reductor.reduccion(1, 3, 1) = 0.0275

        la_twin.reductor.reduccion(1, 3, 2) = -0.61

        la_twin.reductor.reduccion(1, 3, 3) = -2.53

        la_twin.reductor.reduccion(1, 3, 4) = -3.61

        la_twin.reductor.reduccion(1, 3, 5) = -3.47

        la_twin.reductor.reduccion(1, 3, 6) = -3.23

        la_twin.reductor.reduccion(1, 3, 7) = -2.85

        la_twin.reductor.reduccion(1, 3, 8) = -2.5

        la_twin.reductor.reduccion(1, 3, 9) = -2.03

        la_twin.reductor.reduccion(1, 3, 10) = -1.91

        la_twin.reductor.reduccion(1, 3, 11) = -2.53

        ' -2.66 becomes -2.66 - 33.65409 = -36.31409.
        la_twin.reductor.reduccion(1, 3, 12) = -2.66

        la_twin.reductor.reduccion(1, 3, 13) = -2.01

        la_twin.reductor.reduccion(1, 3, 14) = -1.44

        la_twin.reductor.reduccion(1, 3, 15) = -0.753

        la_twin.reductor.reduccion(1, 3, 16) = -0.578

        la_twin.reductor.reduccion(1, 3, 17) = -1.39

        la_twin.reductor.reduccion(1, 3, 18) = -1.6

        la_twin.reductor.reduccion(1, 3, 19) = -0.745

        la_twin.reductor.reduccion(1, 3, 20) = -0.348

        la_twin.reductor.reduccion(1, 3, 21) = -0.959

        la_twin.reductor.reduccion(1, 3, 22) = -0.68

        la_twin.reductor.reduccion(1, 3, 23) = 1.35

        la_twin.reductor.reduccion(1, 3, 24) = 2.13

        la_twin.reductor.reduccion(1, 3, 25) = 0.452

        la_twin.reductor.reduccion(1, 3, 26) = 0.494

        la_twin.reductor.reduccion(1, 3, 27) = 4.02

        ' 5.15 becomes 5.15 - 33.65409 = -28.50409, band 3's highest value after the loop.
        la_twin.reductor.reduccion(1, 3, 28) = 5.15

        la_twin.reductor.reduccion(1, 3, 29) = 2.48

        la_twin.reductor.reduccion(1, 3, 30) = 0.278

        la_twin.reductor.reduccion(1, 3, 31) = -1.48

        la_twin.reductor.reduccion(1, 3, 32) = -2.46

        la_twin.reductor.reduccion(1, 3, 33) = -2.3

        la_twin.reductor.reduccion(1, 3, 34) = -2.12

        la_twin.reductor.reduccion(1, 3, 35) = -1.93

        la_twin.reductor.reduccion(1, 3, 36) = -1.72

        ' Band 4 (frecuencia(4) = 40) has the same entries as band 1.
        la_twin.reductor.reduccion(1, 4, 36) = -1.72

        ' After the band 4 offset: -1.93 - 25.68145 = -27.61145.
        la_twin.reductor.reduccion(1, 4, 37) = -1.93

        la_twin.reductor.reduccion(1, 4, 38) = -2.13

        la_twin.reductor.reduccion(1, 4, 39) = -2.68

        la_twin.reductor.reduccion(1, 4, 40) = -2.47

        la_twin.reductor.reduccion(1, 4, 41) = -1.37

        la_twin.reductor.reduccion(1, 4, 42) = 0.374

        la_twin.reductor.reduccion(1, 4, 43) = 3.99

        ' 5.09 becomes 5.09 - 25.68145 = -20.59145.
        la_twin.reductor.reduccion(1, 4, 44) = 5.09

        la_twin.reductor.reduccion(1, 4, 45) = 1.95

        la_twin.reductor.reduccion(1, 4, 46) = 0.462

        la_twin.reductor.reduccion(1, 4, 47) = 1.91

        la_twin.reductor.reduccion(1, 4, 48) = 2.16

        la_twin.reductor.reduccion(1, 4, 49) = 0.31

        la_twin.reductor.reduccion(1, 4, 50) = -0.712

        la_twin.reductor.reduccion(1, 4, 51) = -0.306

        la_twin.reductor.reduccion(1, 4, 52) = -0.333

        la_twin.reductor.reduccion(1, 4, 53) = -1.27

        la_twin.reductor.reduccion(1, 4, 54) = -1.61

        la_twin.reductor.reduccion(1, 4, 55) = -0.845

        la_twin.reductor.reduccion(1, 4, 56) = -0.559

        la_twin.reductor.reduccion(1, 4, 57) = -0.961

        la_twin.reductor.reduccion(1, 4, 58) = -1.45

        la_twin.reductor.reduccion(1, 4, 59) = -2.3

        la_twin.reductor.reduccion(1, 4, 60) = -2.66

        la_twin.reductor.reduccion(1, 4, 61) = -2.11

        la_twin.reductor.reduccion(1, 4, 62) = -1.91

        la_twin.reductor.reduccion(1, 4, 63) = -2.19

        la_twin.reductor.reduccion(1, 4, 64) = -2.5

        la_twin.reductor.reduccion(1, 4, 65) = -2.91

        la_twin.reductor.reduccion(1, 4, 66) = -3.25

        ' -3.86 becomes -3.86 - 25.68145 = -29.54145, band 4's lowest value after the loop.
        la_twin.reductor.reduccion(1, 4, 67) = -3.86

        la_twin.reductor.reduccion(1, 4, 68) = -3.58

        la_twin.reductor.reduccion(1, 4, 69) = -1.78

        la_twin.reductor.reduccion(1, 4, 70) = -0.574

        la_twin.reductor.reduccion(1, 4, 71) = -0.151

        la_twin.reductor.reduccion(1, 4, 0) = -0.00152

        ' 0.0275 becomes 0.0275 - 25.68145 = -25.65395.
        la_twin.reductor.reduccion(1, 4, 1) = 0.0275

        la_twin.reductor.reduccion(1, 4, 2) = -0.61

        la_twin.reductor.reduccion(1, 4, 3) = -2.53

        la_twin.reductor.reduccion(1, 4, 4) = -3.61

        la_twin.reductor.reduccion(1, 4, 5) = -3.47

        la_twin.reductor.reduccion(1, 4, 6) = -3.23

        la_twin.reductor.reduccion(1, 4, 7) = -2.85

        la_twin.reductor.reduccion(1, 4, 8) = -2.5

        la_twin.reductor.reduccion(1, 4, 9) = -2.03

        la_twin.reductor.reduccion(1, 4, 10) = -1.91

        la_twin.reductor.reduccion(1, 4, 11) = -2.53

        la_twin.reductor.reduccion(1, 4, 12) = -2.66

        la_twin.reductor.reduccion(1, 4, 13) = -2.01

        la_twin.reductor.reduccion(1, 4, 14) = -1.44

        la_twin.reductor.reduccion(1, 4, 15) = -0.753

        la_twin.reductor.reduccion(1, 4, 16) = -0.578

        la_twin.reductor.reduccion(1, 4, 17) = -1.39

        la_twin.reductor.reduccion(1, 4, 18) = -1.6

        la_twin.reductor.reduccion(1, 4, 19) = -0.745

        la_twin.reductor.reduccion(1, 4, 20) = -0.348

        la_twin.reductor.reduccion(1, 4, 21) = -0.959

        la_twin.reductor.reduccion(1, 4, 22) = -0.68

        la_twin.reductor.reduccion(1, 4, 23) = 1.35

        la_twin.reductor.reduccion(1, 4, 24) = 2.13

        la_twin.reductor.reduccion(1, 4, 25) = 0.452

        la_twin.reductor.reduccion(1, 4, 26) = 0.494

        la_twin.reductor.reduccion(1, 4, 27) = 4.02

        ' 5.15 becomes 5.15 - 25.68145 = -20.53145, band 4's highest value after the loop.
        la_twin.reductor.reduccion(1, 4, 28) = 5.15

        la_twin.reductor.reduccion(1, 4, 29) = 2.48

        la_twin.reductor.reduccion(1, 4, 30) = 0.278

        la_twin.reductor.reduccion(1, 4, 31) = -1.48

        la_twin.reductor.reduccion(1, 4, 32) = -2.46

        la_twin.reductor.reduccion(1, 4, 33) = -2.3

        la_twin.reductor.reduccion(1, 4, 34) = -2.12

        la_twin.reductor.reduccion(1, 4, 35) = -1.93

        la_twin.reductor.reduccion(1, 4, 36) = -1.72

        ' Band 5 (frecuencia(5) = 50) is the last band to repeat band 1's entries.
        la_twin.reductor.reduccion(1, 5, 36) = -1.72

        ' After the band 5 offset: -1.93 - 17.65305 = -19.58305.
        la_twin.reductor.reduccion(1, 5, 37) = -1.93

        la_twin.reductor.reduccion(1, 5, 38) = -2.13

        la_twin.reductor.reduccion(1, 5, 39) = -2.68

        la_twin.reductor.reduccion(1, 5, 40) = -2.47

        la_twin.reductor.reduccion(1, 5, 41) = -1.37

        la_twin.reductor.reduccion(1, 5, 42) = 0.374

        la_twin.reductor.reduccion(1, 5, 43) = 3.99

        ' 5.09 becomes 5.09 - 17.65305 = -12.56305.
        la_twin.reductor.reduccion(1, 5, 44) = 5.09

        la_twin.reductor.reduccion(1, 5, 45) = 1.95

        la_twin.reductor.reduccion(1, 5, 46) = 0.462

        la_twin.reductor.reduccion(1, 5, 47) = 1.91

        la_twin.reductor.reduccion(1, 5, 48) = 2.16

        la_twin.reductor.reduccion(1, 5, 49) = 0.31

        la_twin.reductor.reduccion(1, 5, 50) = -0.712

        la_twin.reductor.reduccion(1, 5, 51) = -0.306

        la_twin.reductor.reduccion(1, 5, 52) = -0.333

        la_twin.reductor.reduccion(1, 5, 53) = -1.27

        la_twin.reductor.reduccion(1, 5, 54) = -1.61

        la_twin.reductor.reduccion(1, 5, 55) = -0.845

        la_twin.reductor.reduccion(1, 5, 56) = -0.559

        la_twin.reductor.reduccion(1, 5, 57) = -0.961

        la_twin.reductor.reduccion(1, 5, 58) = -1.45

        la_twin.reductor.reduccion(1, 5, 59) = -2.3

        la_twin.reductor.reduccion(1, 5, 60) = -2.66

        la_twin.reductor.reduccion(1, 5, 61) = -2.11

        la_twin.reductor.reduccion(1, 5, 62) = -1.91

        la_twin.reductor.reduccion(1, 5, 63) = -2.19

        la_twin.reductor.reduccion(1, 5, 64) = -2.5

        la_twin.reductor.reduccion(1, 5, 65) = -2.91

        la_twin.reductor.reduccion(1, 5, 66) = -3.25

        ' -3.86 becomes -3.86 - 17.65305 = -21.51305, band 5's lowest value after the loop.
        la_twin.reductor.reduccion(1, 5, 67) = -3.86

        la_twin.reductor.reduccion(1, 5, 68) = -3.58

        la_twin.reductor.reduccion(1, 5, 69) = -1.78

        la_twin.reductor.reduccion(1, 5, 70) = -0.574

        la_twin.reductor.reduccion(1, 5, 71) = -0.151

        la_twin.reductor.reduccion(1, 5, 0) = -0.00152

        ' 0.0275 becomes 0.0275 - 17.65305 = -17.62555.
        la_twin.reductor.reduccion(1, 5, 1) = 0.0275

        la_twin.reductor.reduccion(1, 5, 2) = -0.61

        la_twin.reductor.reduccion(1, 5, 3) = -2.53

        la_twin.reductor.reduccion(1, 5, 4) = -3.61

        la_twin.reductor.reduccion(1, 5, 5) = -3.47

        la_twin.reductor.reduccion(1, 5, 6) = -3.23

        la_twin.reductor.reduccion(1, 5, 7) = -2.85

        la_twin.reductor.reduccion(1, 5, 8) = -2.5

        la_twin.reductor.reduccion(1, 5, 9) = -2.03

        la_twin.reductor.reduccion(1, 5, 10) = -1.91

        la_twin.reductor.reduccion(1, 5, 11) = -2.53

        la_twin.reductor.reduccion(1, 5, 12) = -2.66

        la_twin.reductor.reduccion(1, 5, 13) = -2.01

        la_twin.reductor.reduccion(1, 5, 14) = -1.44

        la_twin.reductor.reduccion(1, 5, 15) = -0.753

        la_twin.reductor.reduccion(1, 5, 16) = -0.578

        la_twin.reductor.reduccion(1, 5, 17) = -1.39

        la_twin.reductor.reduccion(1, 5, 18) = -1.6

        la_twin.reductor.reduccion(1, 5, 19) = -0.745

        la_twin.reductor.reduccion(1, 5, 20) = -0.348

        la_twin.reductor.reduccion(1, 5, 21) = -0.959

        la_twin.reductor.reduccion(1, 5, 22) = -0.68

        la_twin.reductor.reduccion(1, 5, 23) = 1.35

        la_twin.reductor.reduccion(1, 5, 24) = 2.13

        la_twin.reductor.reduccion(1, 5, 25) = 0.452

        la_twin.reductor.reduccion(1, 5, 26) = 0.494

        la_twin.reductor.reduccion(1, 5, 27) = 4.02

        ' 5.15 becomes 5.15 - 17.65305 = -12.50305, band 5's highest value after the loop.
        la_twin.reductor.reduccion(1, 5, 28) = 5.15

        la_twin.reductor.reduccion(1, 5, 29) = 2.48

        la_twin.reductor.reduccion(1, 5, 30) = 0.278

        la_twin.reductor.reduccion(1, 5, 31) = -1.48

        la_twin.reductor.reduccion(1, 5, 32) = -2.46

        la_twin.reductor.reduccion(1, 5, 33) = -2.3

        la_twin.reductor.reduccion(1, 5, 34) = -2.12

        la_twin.reductor.reduccion(1, 5, 35) = -1.93

        ' After the loop, every band 5 entry is 49.59928 - 17.65305 = 31.94623 higher than the
        ' matching band 1 entry, because the raw values are identical.
        la_twin.reductor.reduccion(1, 5, 36) = -1.72

        ' Band 6 (frecuencia(6) = 63) is the first row with its own values. Its range is about
        ' -3.39 to 0.305.
        la_twin.reductor.reduccion(1, 6, 36) = -1.25

        ' -2.74 here and at index 35, on either side of index 36.
        la_twin.reductor.reduccion(1, 6, 37) = -2.74

        ' -3.38 is within 0.01 of the row's low of -3.39 at mirror index 34. After the offset:
        ' -3.38 - 16.74911 = -20.12911.
        la_twin.reductor.reduccion(1, 6, 38) = -3.38

        la_twin.reductor.reduccion(1, 6, 39) = -2.81

        la_twin.reductor.reduccion(1, 6, 40) = -2.2

        la_twin.reductor.reduccion(1, 6, 41) = -1.18

        ' -1.01 is a local high between -1.18 and -2.36.
        la_twin.reductor.reduccion(1, 6, 42) = -1.01

        la_twin.reductor.reduccion(1, 6, 43) = -2.36

        ' -2.92 here against -2.89 at index 28, its mirror.
        la_twin.reductor.reduccion(1, 6, 44) = -2.92

        la_twin.reductor.reduccion(1, 6, 45) = -2.39

        la_twin.reductor.reduccion(1, 6, 46) = -1.63

        la_twin.reductor.reduccion(1, 6, 47) = -0.277

        ' 0.305 is the row's highest entry, and index 24 holds 0.302. After the offset it becomes
        ' 0.305 - 16.74911 = -16.44411.
        la_twin.reductor.reduccion(1, 6, 48) = 0.305

        la_twin.reductor.reduccion(1, 6, 49) = -0.258

        ' -0.754 here and -0.752 at mirror index 22.
        la_twin.reductor.reduccion(1, 6, 50) = -0.754

        la_twin.reductor.reduccion(1, 6, 51) = -1.2

        la_twin.reductor.reduccion(1, 6, 52) = -1.42

        la_twin.reductor.reduccion(1, 6, 53) = -1.33

        la_twin.reductor.reduccion(1, 6, 54) = -1.24

        la_twin.reductor.reduccion(1, 6, 55) = -1.14

        la_twin.reductor.reduccion(1, 6, 56) = -1.01

        la_twin.reductor.reduccion(1, 6, 57) = -0.775

        ' -0.694 here and -0.696 at index 14, its mirror.
        la_twin.reductor.reduccion(1, 6, 58) = -0.694

        la_twin.reductor.reduccion(1, 6, 59) = -0.819

        ' -1.01 appears at indices 42, 56, 60, 66, 6 and 12 in this row.
        la_twin.reductor.reduccion(1, 6, 60) = -1.01

        la_twin.reductor.reduccion(1, 6, 61) = -1.35

        la_twin.reductor.reduccion(1, 6, 62) = -1.59

        la_twin.reductor.reduccion(1, 6, 63) = -1.78

        ' -1.73 here, -1.74 at index 8.
        la_twin.reductor.reduccion(1, 6, 64) = -1.73

        la_twin.reductor.reduccion(1, 6, 65) = -1.24

        la_twin.reductor.reduccion(1, 6, 66) = -1.01

        la_twin.reductor.reduccion(1, 6, 67) = -1.22

        la_twin.reductor.reduccion(1, 6, 68) = -1.26

        la_twin.reductor.reduccion(1, 6, 69) = -1.05

        la_twin.reductor.reduccion(1, 6, 70) = -0.751

        ' -0.176 is the entry just before index 0, and -0.41 is just after it. The row is less
        ' symmetric close to index 0.
        la_twin.reductor.reduccion(1, 6, 71) = -0.176

        ' Index 0 of band 6 is 0.00513. After the band 6 offset it becomes 0.00513 - 16.74911 =
        ' -16.74398.
        la_twin.reductor.reduccion(1, 6, 0) = 0.00513

        ' -0.41 becomes -0.41 - 16.74911 = -17.15911 after the offset.
        la_twin.reductor.reduccion(1, 6, 1) = -0.41

        la_twin.reductor.reduccion(1, 6, 2) = -0.771

        la_twin.reductor.reduccion(1, 6, 3) = -1.11

        la_twin.reductor.reduccion(1, 6, 4) = -1.25

        ' -1 is a small rise between -1.25 and -1.01.
        la_twin.reductor.reduccion(1, 6, 5) = -1

        la_twin.reductor.reduccion(1, 6, 6) = -1.01

        la_twin.reductor.reduccion(1, 6, 7) = -1.48

        la_twin.reductor.reduccion(1, 6, 8) = -1.74

        la_twin.reductor.reduccion(1, 6, 9) = -1.72

        la_twin.reductor.reduccion(1, 6, 10) = -1.59

        la_twin.reductor.reduccion(1, 6, 11) = -1.27

        la_twin.reductor.reduccion(1, 6, 12) = -1.01

        la_twin.reductor.reduccion(1, 6, 13) = -0.772

        la_twin.reductor.reduccion(1, 6, 14) = -0.696

        la_twin.reductor.reduccion(1, 6, 15) = -0.868

        la_twin.reductor.reduccion(1, 6, 16) = -1.02

        la_twin.reductor.reduccion(1, 6, 17) = -1.13

        la_twin.reductor.reduccion(1, 6, 18) = -1.24

        la_twin.reductor.reduccion(1, 6, 19) = -1.44

        la_twin.reductor.reduccion(1, 6, 20) = -1.42

        la_twin.reductor.reduccion(1, 6, 21) = -1.14

        la_twin.reductor.reduccion(1, 6, 22) = -0.719

        ' 0.178 is one of only three positive entries in band 6: indices 0, 23 and 24 on this
        ' side, and index 48 on the other.
        la_twin.reductor.reduccion(1, 6, 23) = 0.178

        la_twin.reductor.reduccion(1, 6, 24) = 0.302

        la_twin.reductor.reduccion(1, 6, 25) = -0.752

        la_twin.reductor.reduccion(1, 6, 26) = -1.68

        la_twin.reductor.reduccion(1, 6, 27) = -2.71

        ' -2.89 becomes -2.89 - 16.74911 = -19.63911.
        la_twin.reductor.reduccion(1, 6, 28) = -2.89

        la_twin.reductor.reduccion(1, 6, 29) = -1.54

        la_twin.reductor.reduccion(1, 6, 30) = -0.979

        la_twin.reductor.reduccion(1, 6, 31) = -1.6

        la_twin.reductor.reduccion(1, 6, 32) = -2.23

        la_twin.reductor.reduccion(1, 6, 33) = -3.22

        ' -3.39 is the row's lowest entry. After the offset it is -3.39 - 16.74911 = -20.13911.
        la_twin.reductor.reduccion(1, 6, 34) = -3.39

        la_twin.reductor.reduccion(1, 6, 35) = -2.74

        la_twin.reductor.reduccion(1, 6, 36) = -1.25

        ' Band 7 (frecuencia(7) = 80). Every entry except index 0 is negative. The lowest is
        ' -5.76, at indices 35 and 37.
        la_twin.reductor.reduccion(1, 7, 36) = -5.61

        ' After the offset: -5.76 - 9.9047 = -15.6647, the lowest value in band 7.
        la_twin.reductor.reduccion(1, 7, 37) = -5.76

        la_twin.reductor.reduccion(1, 7, 38) = -5.71

        la_twin.reductor.reduccion(1, 7, 39) = -5.21

        ' -5.04 equals index 32 (40 + 32 = 72).
        la_twin.reductor.reduccion(1, 7, 40) = -5.04

        la_twin.reductor.reduccion(1, 7, 41) = -5.47

        ' -5.62 equals index 30.
        la_twin.reductor.reduccion(1, 7, 42) = -5.62

        la_twin.reductor.reduccion(1, 7, 43) = -5.32

        ' -5.18 is the same as index 28.
        la_twin.reductor.reduccion(1, 7, 44) = -5.18

        la_twin.reductor.reduccion(1, 7, 45) = -5.36

        la_twin.reductor.reduccion(1, 7, 46) = -5.33

        la_twin.reductor.reduccion(1, 7, 47) = -4.97

        la_twin.reductor.reduccion(1, 7, 48) = -4.66

        la_twin.reductor.reduccion(1, 7, 49) = -4.35

        la_twin.reductor.reduccion(1, 7, 50) = -4.31

        la_twin.reductor.reduccion(1, 7, 51) = -4.83

        ' -4.93 equals index 20.
        la_twin.reductor.reduccion(1, 7, 52) = -4.93

        la_twin.reductor.reduccion(1, 7, 53) = -4.25

        la_twin.reductor.reduccion(1, 7, 54) = -3.94

        la_twin.reductor.reduccion(1, 7, 55) = -4.31

        la_twin.reductor.reduccion(1, 7, 56) = -4.41

        la_twin.reductor.reduccion(1, 7, 57) = -4.13

        la_twin.reductor.reduccion(1, 7, 58) = -3.81

        ' -3.81 matches index 14.
        la_twin.reductor.reduccion(1, 7, 59) = -3.35

        ' -3.04 matches index 12, so the 60/12 pair agrees here as it does in bands 1 and 6.
        la_twin.reductor.reduccion(1, 7, 60) = -3.04

        la_twin.reductor.reduccion(1, 7, 61) = -2.93

        la_twin.reductor.reduccion(1, 7, 62) = -2.84

        la_twin.reductor.reduccion(1, 7, 63) = -2.88

        la_twin.reductor.reduccion(1, 7, 64) = -2.67

        la_twin.reductor.reduccion(1, 7, 65) = -2

        ' -1.59 matches index 6.
        la_twin.reductor.reduccion(1, 7, 66) = -1.59

        la_twin.reductor.reduccion(1, 7, 67) = -1.61

        la_twin.reductor.reduccion(1, 7, 68) = -1.52

        la_twin.reductor.reduccion(1, 7, 69) = -1.29

        la_twin.reductor.reduccion(1, 7, 70) = -0.932

        ' -0.218 becomes -0.218 - 9.9047 = -10.1227.
        la_twin.reductor.reduccion(1, 7, 71) = -0.218

        la_twin.reductor.reduccion(1, 7, 0) = 0.00673

        ' -0.515 becomes -0.515 - 9.9047 = -10.4197.
        la_twin.reductor.reduccion(1, 7, 1) = -0.515

        la_twin.reductor.reduccion(1, 7, 2) = -0.954

        la_twin.reductor.reduccion(1, 7, 3) = -1.3

        la_twin.reductor.reduccion(1, 7, 4) = -1.51

        la_twin.reductor.reduccion(1, 7, 5) = -1.42

        la_twin.reductor.reduccion(1, 7, 6) = -1.59

        la_twin.reductor.reduccion(1, 7, 7) = -2.25

        la_twin.reductor.reduccion(1, 7, 8) = -2.68

        la_twin.reductor.reduccion(1, 7, 9) = -2.75

        la_twin.reductor.reduccion(1, 7, 10) = -2.84

        la_twin.reductor.reduccion(1, 7, 11) = -2.87

        la_twin.reductor.reduccion(1, 7, 12) = -3.04

        la_twin.reductor.reduccion(1, 7, 13) = -3.44

        la_twin.reductor.reduccion(1, 7, 14) = -3.81

        la_twin.reductor.reduccion(1, 7, 15) = -4.25

        la_twin.reductor.reduccion(1, 7, 16) = -4.4

        la_twin.reductor.reduccion(1, 7, 17) = -3.98

        la_twin.reductor.reduccion(1, 7, 18) = -3.95

        la_twin.reductor.reduccion(1, 7, 19) = -4.65

        la_twin.reductor.reduccion(1, 7, 20) = -4.93

        la_twin.reductor.reduccion(1, 7, 21) = -4.49

        la_twin.reductor.reduccion(1, 7, 22) = -4.3

        la_twin.reductor.reduccion(1, 7, 23) = -4.44

        la_twin.reductor.reduccion(1, 7, 24) = -4.68

        la_twin.reductor.reduccion(1, 7, 25) = -5.11

        la_twin.reductor.reduccion(1, 7, 26) = -5.33

        la_twin.reductor.reduccion(1, 7, 27) = -5.17

        la_twin.reductor.reduccion(1, 7, 28) = -5.18

        la_twin.reductor.reduccion(1, 7, 29) = -5.54

        la_twin.reductor.reduccion(1, 7, 30) = -5.62

        la_twin.reductor.reduccion(1, 7, 31) = -5.17

        la_twin.reductor.reduccion(1, 7, 32) = -5.04

        la_twin.reductor.reduccion(1, 7, 33) = -5.47

        la_twin.reductor.reduccion(1, 7, 34) = -5.72

        ' -5.76 ties with index 37, on the other side of index 36.
        la_twin.reductor.reduccion(1, 7, 35) = -5.76

        la_twin.reductor.reduccion(1, 7, 36) = -5.61

        ' Band 8 (frecuencia(8) = 100). The lowest entry is -8.91, at indices 34 and 38, two steps
        ' either side of the start index.
        la_twin.reductor.reduccion(1, 8, 36) = -8.79

        la_twin.reductor.reduccion(1, 8, 37) = -8.89

        ' From here up to index 68, every entry is higher than the one before, rising from -8.91
        ' to -0.695.
        la_twin.reductor.reduccion(1, 8, 38) = -8.91

        la_twin.reductor.reduccion(1, 8, 39) = -8.85

        la_twin.reductor.reduccion(1, 8, 40) = -8.76

        la_twin.reductor.reduccion(1, 8, 41) = -8.66

        la_twin.reductor.reduccion(1, 8, 42) = -8.53

        la_twin.reductor.reduccion(1, 8, 43) = -8.36

        ' -8.19 equals index 28.
        la_twin.reductor.reduccion(1, 8, 44) = -8.19

        la_twin.reductor.reduccion(1, 8, 45) = -8.03

        la_twin.reductor.reduccion(1, 8, 46) = -7.84

        la_twin.reductor.reduccion(1, 8, 47) = -7.59

        ' -7.4 becomes -7.4 - 6.2872 = -13.6872 after the offset.
        la_twin.reductor.reduccion(1, 8, 48) = -7.4

        la_twin.reductor.reduccion(1, 8, 49) = -7.34

        la_twin.reductor.reduccion(1, 8, 50) = -7.21

        la_twin.reductor.reduccion(1, 8, 51) = -7.04

        la_twin.reductor.reduccion(1, 8, 52) = -6.73

        la_twin.reductor.reduccion(1, 8, 53) = -6.19

        ' -5.73 equals index 18.
        la_twin.reductor.reduccion(1, 8, 54) = -5.73

        la_twin.reductor.reduccion(1, 8, 55) = -5.41

        la_twin.reductor.reduccion(1, 8, 56) = -4.96

        la_twin.reductor.reduccion(1, 8, 57) = -4.22

        ' -3.7 equals index 14.
        la_twin.reductor.reduccion(1, 8, 58) = -3.7

        la_twin.reductor.reduccion(1, 8, 59) = -3.52

        la_twin.reductor.reduccion(1, 8, 60) = -3.28

        la_twin.reductor.reduccion(1, 8, 61) = -2.97

        la_twin.reductor.reduccion(1, 8, 62) = -2.56

        la_twin.reductor.reduccion(1, 8, 63) = -1.93

        la_twin.reductor.reduccion(1, 8, 64) = -1.44

        la_twin.reductor.reduccion(1, 8, 65) = -1.12

        la_twin.reductor.reduccion(1, 8, 66) = -0.886

        la_twin.reductor.reduccion(1, 8, 67) = -0.754

        ' -0.695 is the highest entry on this side before index 0. Index 69 drops back to -0.815.
        la_twin.reductor.reduccion(1, 8, 68) = -0.695

        la_twin.reductor.reduccion(1, 8, 69) = -0.815

        la_twin.reductor.reduccion(1, 8, 70) = -0.718

        la_twin.reductor.reduccion(1, 8, 71) = -0.165

        la_twin.reductor.reduccion(1, 8, 0) = 0.00603

        ' -0.459 becomes -0.459 - 6.2872 = -6.7462.
        la_twin.reductor.reduccion(1, 8, 1) = -0.459

        la_twin.reductor.reduccion(1, 8, 2) = -0.731

        ' From index 3 down to index 34, every entry is lower than the one before.
        la_twin.reductor.reduccion(1, 8, 3) = -0.681

        la_twin.reductor.reduccion(1, 8, 4) = -0.685

        la_twin.reductor.reduccion(1, 8, 5) = -0.741

        la_twin.reductor.reduccion(1, 8, 6) = -0.884

        la_twin.reductor.reduccion(1, 8, 7) = -1.09

        la_twin.reductor.reduccion(1, 8, 8) = -1.45

        la_twin.reductor.reduccion(1, 8, 9) = -2.06

        la_twin.reductor.reduccion(1, 8, 10) = -2.57

        la_twin.reductor.reduccion(1, 8, 11) = -2.96

        la_twin.reductor.reduccion(1, 8, 12) = -3.28

        la_twin.reductor.reduccion(1, 8, 13) = -3.38

        la_twin.reductor.reduccion(1, 8, 14) = -3.7

        la_twin.reductor.reduccion(1, 8, 15) = -4.39

        la_twin.reductor.reduccion(1, 8, 16) = -4.96

        la_twin.reductor.reduccion(1, 8, 17) = -5.31

        la_twin.reductor.reduccion(1, 8, 18) = -5.73

        la_twin.reductor.reduccion(1, 8, 19) = -6.29

        la_twin.reductor.reduccion(1, 8, 20) = -6.73

        la_twin.reductor.reduccion(1, 8, 21) = -7.01

        la_twin.reductor.reduccion(1, 8, 22) = -7.2

        la_twin.reductor.reduccion(1, 8, 23) = -7.27

        la_twin.reductor.reduccion(1, 8, 24) = -7.4

        la_twin.reductor.reduccion(1, 8, 25) = -7.63

        la_twin.reductor.reduccion(1, 8, 26) = -7.84

        la_twin.reductor.reduccion(1, 8, 27) = -8.02

        la_twin.reductor.reduccion(1, 8, 28) = -8.19

        la_twin.reductor.reduccion(1, 8, 29) = -8.38

        la_twin.reductor.reduccion(1, 8, 30) = -8.53

        la_twin.reductor.reduccion(1, 8, 31) = -8.66

        la_twin.reductor.reduccion(1, 8, 32) = -8.76

        la_twin.reductor.reduccion(1, 8, 33) = -8.87

        ' -8.91 becomes -8.91 - 6.2872 = -15.1972, band 8's lowest value after the loop.
        la_twin.reductor.reduccion(1, 8, 34) = -8.91

        la_twin.reductor.reduccion(1, 8, 35) = -8.89

        la_twin.reductor.reduccion(1, 8, 36) = -8.79

        ' Band 9 (frecuencia(9) = 125). The lowest entry is -7.74, at index 36, which is both the
        ' first and the last index written.
        la_twin.reductor.reduccion(1, 9, 36) = -7.74

        ' -7.51 equals index 35. Many pairs k and 72 - k in this row agree exactly, such as 38 and
        ' 34 or 60 and 12.
        la_twin.reductor.reduccion(1, 9, 37) = -7.51

        la_twin.reductor.reduccion(1, 9, 38) = -7.28

        la_twin.reductor.reduccion(1, 9, 39) = -7.01

        la_twin.reductor.reduccion(1, 9, 40) = -6.8

        la_twin.reductor.reduccion(1, 9, 41) = -6.62

        la_twin.reductor.reduccion(1, 9, 42) = -6.51

        la_twin.reductor.reduccion(1, 9, 43) = -6.49

        ' -6.44 becomes -6.44 - 4.52907 = -10.96907 after the offset.
        la_twin.reductor.reduccion(1, 9, 44) = -6.44

        la_twin.reductor.reduccion(1, 9, 45) = -6.37

        la_twin.reductor.reduccion(1, 9, 46) = -6.24

        la_twin.reductor.reduccion(1, 9, 47) = -5.98

        la_twin.reductor.reduccion(1, 9, 48) = -5.81

        la_twin.reductor.reduccion(1, 9, 49) = -5.8

        la_twin.reductor.reduccion(1, 9, 50) = -5.68

        la_twin.reductor.reduccion(1, 9, 51) = -5.4

        la_twin.reductor.reduccion(1, 9, 52) = -5.11

        la_twin.reductor.reduccion(1, 9, 53) = -4.86

        la_twin.reductor.reduccion(1, 9, 54) = -4.56

        la_twin.reductor.reduccion(1, 9, 55) = -4.18

        la_twin.reductor.reduccion(1, 9, 56) = -3.8

        ' -3.41 equals index 15.
        la_twin.reductor.reduccion(1, 9, 57) = -3.41

        la_twin.reductor.reduccion(1, 9, 58) = -3.03

        la_twin.reductor.reduccion(1, 9, 59) = -2.65

        la_twin.reductor.reduccion(1, 9, 60) = -2.25

        la_twin.reductor.reduccion(1, 9, 61) = -1.81

        la_twin.reductor.reduccion(1, 9, 62) = -1.43

        la_twin.reductor.reduccion(1, 9, 63) = -1.12

        la_twin.reductor.reduccion(1, 9, 64) = -0.849

        la_twin.reductor.reduccion(1, 9, 65) = -0.61

        ' -0.465 ends a run that rises at every step from index 36. Index 67 is a little lower at
        ' -0.483.
        la_twin.reductor.reduccion(1, 9, 66) = -0.465

        la_twin.reductor.reduccion(1, 9, 67) = -0.483

        la_twin.reductor.reduccion(1, 9, 68) = -0.43

        la_twin.reductor.reduccion(1, 9, 69) = -0.251

        la_twin.reductor.reduccion(1, 9, 70) = -0.117

        la_twin.reductor.reduccion(1, 9, 71) = -0.0289

        la_twin.reductor.reduccion(1, 9, 0) = 0.000161

        ' -0.0336 becomes -0.0336 - 4.52907 = -4.56267.
        la_twin.reductor.reduccion(1, 9, 1) = -0.0336

        la_twin.reductor.reduccion(1, 9, 2) = -0.121

        la_twin.reductor.reduccion(1, 9, 3) = -0.312

        la_twin.reductor.reduccion(1, 9, 4) = -0.429

        ' -0.402 is above both neighbours, -0.429 and -0.461.
        la_twin.reductor.reduccion(1, 9, 5) = -0.402

        la_twin.reductor.reduccion(1, 9, 6) = -0.461

        la_twin.reductor.reduccion(1, 9, 7) = -0.632

        la_twin.reductor.reduccion(1, 9, 8) = -0.85

        la_twin.reductor.reduccion(1, 9, 9) = -1.11

        la_twin.reductor.reduccion(1, 9, 10) = -1.43

        la_twin.reductor.reduccion(1, 9, 11) = -1.85

        la_twin.reductor.reduccion(1, 9, 12) = -2.25

        la_twin.reductor.reduccion(1, 9, 13) = -2.64

        la_twin.reductor.reduccion(1, 9, 14) = -3.03

        la_twin.reductor.reduccion(1, 9, 15) = -3.41

        la_twin.reductor.reduccion(1, 9, 16) = -3.8

        la_twin.reductor.reduccion(1, 9, 17) = -4.2

        la_twin.reductor.reduccion(1, 9, 18) = -4.56

        la_twin.reductor.reduccion(1, 9, 19) = -4.83

        la_twin.reductor.reduccion(1, 9, 20) = -5.12

        la_twin.reductor.reduccion(1, 9, 21) = -5.45

        la_twin.reductor.reduccion(1, 9, 22) = -5.68

        la_twin.reductor.reduccion(1, 9, 23) = -5.7

        la_twin.reductor.reduccion(1, 9, 24) = -5.81

        la_twin.reductor.reduccion(1, 9, 25) = -6.05

        la_twin.reductor.reduccion(1, 9, 26) = -6.24

        la_twin.reductor.reduccion(1, 9, 27) = -6.36

        la_twin.reductor.reduccion(1, 9, 28) = -6.44

        la_twin.reductor.reduccion(1, 9, 29) = -6.45

        la_twin.reductor.reduccion(1, 9, 30) = -6.51

        la_twin.reductor.reduccion(1, 9, 31) = -6.63

        la_twin.reductor.reduccion(1, 9, 32) = -6.8

        ' -7.04 here, -7.01 at mirror index 39.
        la_twin.reductor.reduccion(1, 9, 33) = -7.04

        la_twin.reductor.reduccion(1, 9, 34) = -7.28

        la_twin.reductor.reduccion(1, 9, 35) = -7.51

        la_twin.reductor.reduccion(1, 9, 36) = -7.74

        ' Band 10 (frecuencia(10) = 160). The lowest entry is -11.8, at indices 29, 30, 42 and 43.
        la_twin.reductor.reduccion(1, 10, 36) = -11.4

        ' After the offset: -11.3 - 3.75809 = -15.05809.
        la_twin.reductor.reduccion(1, 10, 37) = -11.3

        ' -11.3 appears at indices 33, 34, 35, 37, 38 and 45 in this row.
        la_twin.reductor.reduccion(1, 10, 38) = -11.3

        la_twin.reductor.reduccion(1, 10, 39) = -11.4

        la_twin.reductor.reduccion(1, 10, 40) = -11.5

        la_twin.reductor.reduccion(1, 10, 41) = -11.7

        ' -11.8 becomes -11.8 - 3.75809 = -15.55809, band 10's lowest value after the loop.
        la_twin.reductor.reduccion(1, 10, 42) = -11.8

        la_twin.reductor.reduccion(1, 10, 43) = -11.8

        la_twin.reductor.reduccion(1, 10, 44) = -11.7

        la_twin.reductor.reduccion(1, 10, 45) = -11.3

        la_twin.reductor.reduccion(1, 10, 46) = -11

        la_twin.reductor.reduccion(1, 10, 47) = -10.8

        la_twin.reductor.reduccion(1, 10, 48) = -10.5

        la_twin.reductor.reduccion(1, 10, 49) = -10.2

        ' -9.74 equals index 22.
        la_twin.reductor.reduccion(1, 10, 50) = -9.74

        la_twin.reductor.reduccion(1, 10, 51) = -9.14

        la_twin.reductor.reduccion(1, 10, 52) = -8.58

        la_twin.reductor.reduccion(1, 10, 53) = -8.1

        ' -7.59 equals index 18.
        la_twin.reductor.reduccion(1, 10, 54) = -7.59

        la_twin.reductor.reduccion(1, 10, 55) = -7.02

        la_twin.reductor.reduccion(1, 10, 56) = -6.47

        la_twin.reductor.reduccion(1, 10, 57) = -5.95

        la_twin.reductor.reduccion(1, 10, 58) = -5.41

        la_twin.reductor.reduccion(1, 10, 59) = -4.77

        ' -4.22 equals index 12.
        la_twin.reductor.reduccion(1, 10, 60) = -4.22

        la_twin.reductor.reduccion(1, 10, 61) = -3.85

        la_twin.reductor.reduccion(1, 10, 62) = -3.35

        la_twin.reductor.reduccion(1, 10, 63) = -2.6

        la_twin.reductor.reduccion(1, 10, 64) = -1.99

        la_twin.reductor.reduccion(1, 10, 65) = -1.53

        la_twin.reductor.reduccion(1, 10, 66) = -1.2

        la_twin.reductor.reduccion(1, 10, 67) = -1.09

        ' -0.887 equals index 4.
        la_twin.reductor.reduccion(1, 10, 68) = -0.887

        la_twin.reductor.reduccion(1, 10, 69) = -0.535

        la_twin.reductor.reduccion(1, 10, 70) = -0.265

        la_twin.reductor.reduccion(1, 10, 71) = -0.0648

        la_twin.reductor.reduccion(1, 10, 0) = 0.000815

        ' -0.0876 here against -0.0648 at index 71, the other neighbour of index 0.
        la_twin.reductor.reduccion(1, 10, 1) = -0.0876

        la_twin.reductor.reduccion(1, 10, 2) = -0.272

        la_twin.reductor.reduccion(1, 10, 3) = -0.62

        la_twin.reductor.reduccion(1, 10, 4) = -0.887

        la_twin.reductor.reduccion(1, 10, 5) = -0.984

        ' -1.2 equals index 66.
        la_twin.reductor.reduccion(1, 10, 6) = -1.2

        la_twin.reductor.reduccion(1, 10, 7) = -1.52

        la_twin.reductor.reduccion(1, 10, 8) = -1.99

        la_twin.reductor.reduccion(1, 10, 9) = -2.74

        la_twin.reductor.reduccion(1, 10, 10) = -3.35

        la_twin.reductor.reduccion(1, 10, 11) = -3.75

        la_twin.reductor.reduccion(1, 10, 12) = -4.22

        la_twin.reductor.reduccion(1, 10, 13) = -4.83

        la_twin.reductor.reduccion(1, 10, 14) = -5.41

        la_twin.reductor.reduccion(1, 10, 15) = -5.93

        la_twin.reductor.reduccion(1, 10, 16) = -6.47

        la_twin.reductor.reduccion(1, 10, 17) = -7.05

        la_twin.reductor.reduccion(1, 10, 18) = -7.59

        la_twin.reductor.reduccion(1, 10, 19) = -8.06

        la_twin.reductor.reduccion(1, 10, 20) = -8.58

        la_twin.reductor.reduccion(1, 10, 21) = -9.21

        la_twin.reductor.reduccion(1, 10, 22) = -9.74

        ' -10.2 equals index 49.
        la_twin.reductor.reduccion(1, 10, 23) = -10.2

        la_twin.reductor.reduccion(1, 10, 24) = -10.5

        la_twin.reductor.reduccion(1, 10, 25) = -10.7

        la_twin.reductor.reduccion(1, 10, 26) = -11

        la_twin.reductor.reduccion(1, 10, 27) = -11.4

        la_twin.reductor.reduccion(1, 10, 28) = -11.7

        la_twin.reductor.reduccion(1, 10, 29) = -11.8

        la_twin.reductor.reduccion(1, 10, 30) = -11.8

        la_twin.reductor.reduccion(1, 10, 31) = -11.6

        la_twin.reductor.reduccion(1, 10, 32) = -11.4

        la_twin.reductor.reduccion(1, 10, 33) = -11.3

        la_twin.reductor.reduccion(1, 10, 34) = -11.3

        la_twin.reductor.reduccion(1, 10, 35) = -11.3

        la_twin.reductor.reduccion(1, 10, 36) = -11.4

        ' Band 11 (frecuencia(11) = 200). The lowest entry is -7.81, at index 36.
        la_twin.reductor.reduccion(1, 11, 36) = -7.81

        ' -7.47 equals index 35. The start value -7.81 becomes -7.81 - 2.91463 = -10.72463 after
        ' the loop.
        la_twin.reductor.reduccion(1, 11, 37) = -7.47

        la_twin.reductor.reduccion(1, 11, 38) = -7.26

        la_twin.reductor.reduccion(1, 11, 39) = -7.23

        la_twin.reductor.reduccion(1, 11, 40) = -7.2

        la_twin.reductor.reduccion(1, 11, 41) = -7.13

        ' Indices 39 to 49 all lie between -7.23 and -7.05, a flat stretch in this row.
        la_twin.reductor.reduccion(1, 11, 42) = -7.1

        la_twin.reductor.reduccion(1, 11, 43) = -7.11

        la_twin.reductor.reduccion(1, 11, 44) = -7.11

        la_twin.reductor.reduccion(1, 11, 45) = -7.07

        la_twin.reductor.reduccion(1, 11, 46) = -7.06

        la_twin.reductor.reduccion(1, 11, 47) = -7.09

        la_twin.reductor.reduccion(1, 11, 48) = -7.07

        la_twin.reductor.reduccion(1, 11, 49) = -7.05

        ' -6.9 equals index 22.
        la_twin.reductor.reduccion(1, 11, 50) = -6.9

        la_twin.reductor.reduccion(1, 11, 51) = -6.61

        la_twin.reductor.reduccion(1, 11, 52) = -6.26

        la_twin.reductor.reduccion(1, 11, 53) = -5.8

        ' -5.38 equals index 18.
        la_twin.reductor.reduccion(1, 11, 54) = -5.38

        la_twin.reductor.reduccion(1, 11, 55) = -5.04

        la_twin.reductor.reduccion(1, 11, 56) = -4.63

        la_twin.reductor.reduccion(1, 11, 57) = -4.09

        la_twin.reductor.reduccion(1, 11, 58) = -3.61

        la_twin.reductor.reduccion(1, 11, 59) = -3.21

        ' -2.81 becomes -2.81 - 2.91463 = -5.72463.
        la_twin.reductor.reduccion(1, 11, 60) = -2.81

        la_twin.reductor.reduccion(1, 11, 61) = -2.4

        la_twin.reductor.reduccion(1, 11, 62) = -1.98

        la_twin.reductor.reduccion(1, 11, 63) = -1.48

        la_twin.reductor.reduccion(1, 11, 64) = -1.08

        la_twin.reductor.reduccion(1, 11, 65) = -0.796

        la_twin.reductor.reduccion(1, 11, 66) = -0.59

        la_twin.reductor.reduccion(1, 11, 67) = -0.489

        la_twin.reductor.reduccion(1, 11, 68) = -0.387

        la_twin.reductor.reduccion(1, 11, 69) = -0.279

        la_twin.reductor.reduccion(1, 11, 70) = -0.175

        la_twin.reductor.reduccion(1, 11, 71) = -0.0415

        la_twin.reductor.reduccion(1, 11, 0) = 0.000962

        ' -0.0837 here against -0.0415 at index 71.
        la_twin.reductor.reduccion(1, 11, 1) = -0.0837

        la_twin.reductor.reduccion(1, 11, 2) = -0.178

        la_twin.reductor.reduccion(1, 11, 3) = -0.284

        la_twin.reductor.reduccion(1, 11, 4) = -0.385

        la_twin.reductor.reduccion(1, 11, 5) = -0.452

        la_twin.reductor.reduccion(1, 11, 6) = -0.587

        la_twin.reductor.reduccion(1, 11, 7) = -0.78

        la_twin.reductor.reduccion(1, 11, 8) = -1.08

        la_twin.reductor.reduccion(1, 11, 9) = -1.54

        la_twin.reductor.reduccion(1, 11, 10) = -1.98

        la_twin.reductor.reduccion(1, 11, 11) = -2.4

        la_twin.reductor.reduccion(1, 11, 12) = -2.81

        la_twin.reductor.reduccion(1, 11, 13) = -3.18

        la_twin.reductor.reduccion(1, 11, 14) = -3.61

        la_twin.reductor.reduccion(1, 11, 15) = -4.16

        la_twin.reductor.reduccion(1, 11, 16) = -4.63

        la_twin.reductor.reduccion(1, 11, 17) = -4.99

        la_twin.reductor.reduccion(1, 11, 18) = -5.38

        la_twin.reductor.reduccion(1, 11, 19) = -5.85

        la_twin.reductor.reduccion(1, 11, 20) = -6.26

        la_twin.reductor.reduccion(1, 11, 21) = -6.64

        la_twin.reductor.reduccion(1, 11, 22) = -6.9

        ' Indices 23 to 34 mirror the flat stretch, with values between -7.25 and -7.01.
        la_twin.reductor.reduccion(1, 11, 23) = -7.01

        la_twin.reductor.reduccion(1, 11, 24) = -7.07

        la_twin.reductor.reduccion(1, 11, 25) = -7.06

        la_twin.reductor.reduccion(1, 11, 26) = -7.06

        la_twin.reductor.reduccion(1, 11, 27) = -7.09

        la_twin.reductor.reduccion(1, 11, 28) = -7.11

        la_twin.reductor.reduccion(1, 11, 29) = -7.09

        la_twin.reductor.reduccion(1, 11, 30) = -7.1

        la_twin.reductor.reduccion(1, 11, 31) = -7.15

        la_twin.reductor.reduccion(1, 11, 32) = -7.19

        la_twin.reductor.reduccion(1, 11, 33) = -7.16

        la_twin.reductor.reduccion(1, 11, 34) = -7.25

        la_twin.reductor.reduccion(1, 11, 35) = -7.47

        la_twin.reductor.reduccion(1, 11, 36) = -7.81

        ' Band 12 (frecuencia(12) = 250). The lowest entry is -10.6, at index 36.
        la_twin.reductor.reduccion(1, 12, 36) = -10.6

        ' -10.4 equals index 35 and becomes -15.45253 after the offset. From index 36 to index 0,
        ' no entry is lower than the one before it.
        la_twin.reductor.reduccion(1, 12, 37) = -10.4

        la_twin.reductor.reduccion(1, 12, 38) = -10.2

        la_twin.reductor.reduccion(1, 12, 39) = -10.2

        la_twin.reductor.reduccion(1, 12, 40) = -10.1

        la_twin.reductor.reduccion(1, 12, 41) = -9.99

        la_twin.reductor.reduccion(1, 12, 42) = -9.86

        la_twin.reductor.reduccion(1, 12, 43) = -9.66

        la_twin.reductor.reduccion(1, 12, 44) = -9.41

        la_twin.reductor.reduccion(1, 12, 45) = -9.09

        la_twin.reductor.reduccion(1, 12, 46) = -8.81

        la_twin.reductor.reduccion(1, 12, 47) = -8.62

        ' -8.35 equals index 24.
        la_twin.reductor.reduccion(1, 12, 48) = -8.35

        la_twin.reductor.reduccion(1, 12, 49) = -8.03

        la_twin.reductor.reduccion(1, 12, 50) = -7.57

        la_twin.reductor.reduccion(1, 12, 51) = -6.9

        la_twin.reductor.reduccion(1, 12, 52) = -6.27

        la_twin.reductor.reduccion(1, 12, 53) = -5.67

        la_twin.reductor.reduccion(1, 12, 54) = -5.12

        la_twin.reductor.reduccion(1, 12, 55) = -4.6

        ' -4.12 equals index 16.
        la_twin.reductor.reduccion(1, 12, 56) = -4.12

        la_twin.reductor.reduccion(1, 12, 57) = -3.68

        la_twin.reductor.reduccion(1, 12, 58) = -3.28

        la_twin.reductor.reduccion(1, 12, 59) = -2.94

        ' -2.63 equals index 12.
        la_twin.reductor.reduccion(1, 12, 60) = -2.63

        la_twin.reductor.reduccion(1, 12, 61) = -2.35

        la_twin.reductor.reduccion(1, 12, 62) = -2.04

        la_twin.reductor.reduccion(1, 12, 63) = -1.67

        la_twin.reductor.reduccion(1, 12, 64) = -1.37

        la_twin.reductor.reduccion(1, 12, 65) = -1.17

        la_twin.reductor.reduccion(1, 12, 66) = -0.983

        la_twin.reductor.reduccion(1, 12, 67) = -0.791

        la_twin.reductor.reduccion(1, 12, 68) = -0.607

        la_twin.reductor.reduccion(1, 12, 69) = -0.431

        la_twin.reductor.reduccion(1, 12, 70) = -0.266

        la_twin.reductor.reduccion(1, 12, 71) = -0.0632

        la_twin.reductor.reduccion(1, 12, 0) = 0.00148

        ' -0.125 becomes -0.125 - 5.05253 = -5.17753.
        la_twin.reductor.reduccion(1, 12, 1) = -0.125

        la_twin.reductor.reduccion(1, 12, 2) = -0.271

        la_twin.reductor.reduccion(1, 12, 3) = -0.434

        la_twin.reductor.reduccion(1, 12, 4) = -0.608

        la_twin.reductor.reduccion(1, 12, 5) = -0.795

        la_twin.reductor.reduccion(1, 12, 6) = -0.982

        la_twin.reductor.reduccion(1, 12, 7) = -1.14

        ' -1.37 equals index 64.
        la_twin.reductor.reduccion(1, 12, 8) = -1.37

        la_twin.reductor.reduccion(1, 12, 9) = -1.72

        la_twin.reductor.reduccion(1, 12, 10) = -2.05

        la_twin.reductor.reduccion(1, 12, 11) = -2.33

        la_twin.reductor.reduccion(1, 12, 12) = -2.63

        la_twin.reductor.reduccion(1, 12, 13) = -2.93

        la_twin.reductor.reduccion(1, 12, 14) = -3.28

        la_twin.reductor.reduccion(1, 12, 15) = -3.68

        la_twin.reductor.reduccion(1, 12, 16) = -4.12

        la_twin.reductor.reduccion(1, 12, 17) = -4.6

        la_twin.reductor.reduccion(1, 12, 18) = -5.12

        la_twin.reductor.reduccion(1, 12, 19) = -5.67

        la_twin.reductor.reduccion(1, 12, 20) = -6.27

        ' -6.99 here against -6.9 at mirror index 51.
        la_twin.reductor.reduccion(1, 12, 21) = -6.99

        la_twin.reductor.reduccion(1, 12, 22) = -7.57

        la_twin.reductor.reduccion(1, 12, 23) = -8

        la_twin.reductor.reduccion(1, 12, 24) = -8.35

        la_twin.reductor.reduccion(1, 12, 25) = -8.56

        la_twin.reductor.reduccion(1, 12, 26) = -8.81

        la_twin.reductor.reduccion(1, 12, 27) = -9.13

        la_twin.reductor.reduccion(1, 12, 28) = -9.41

        la_twin.reductor.reduccion(1, 12, 29) = -9.66

        la_twin.reductor.reduccion(1, 12, 30) = -9.86

        la_twin.reductor.reduccion(1, 12, 31) = -9.97

        la_twin.reductor.reduccion(1, 12, 32) = -10.1

        la_twin.reductor.reduccion(1, 12, 33) = -10.1

        la_twin.reductor.reduccion(1, 12, 34) = -10.2

        la_twin.reductor.reduccion(1, 12, 35) = -10.4

        la_twin.reductor.reduccion(1, 12, 36) = -10.6

        ' Band 13 (frecuencia(13) = 315). The lowest entry is -11.3, at indices 32, 39 and 40.
        la_twin.reductor.reduccion(1, 13, 36) = -10

        la_twin.reductor.reduccion(1, 13, 37) = -10.6

        ' -11 equals index 34.
        la_twin.reductor.reduccion(1, 13, 38) = -11

        ' -11.3 becomes -11.3 - 4.08772 = -15.38772, band 13's lowest value after the loop.
        la_twin.reductor.reduccion(1, 13, 39) = -11.3

        la_twin.reductor.reduccion(1, 13, 40) = -11.3

        la_twin.reductor.reduccion(1, 13, 41) = -10.9

        la_twin.reductor.reduccion(1, 13, 42) = -10.7

        la_twin.reductor.reduccion(1, 13, 43) = -10.7

        la_twin.reductor.reduccion(1, 13, 44) = -10.6

        la_twin.reductor.reduccion(1, 13, 45) = -10

        la_twin.reductor.reduccion(1, 13, 46) = -9.48

        la_twin.reductor.reduccion(1, 13, 47) = -9

        ' -8.44 equals index 24.
        la_twin.reductor.reduccion(1, 13, 48) = -8.44

        la_twin.reductor.reduccion(1, 13, 49) = -7.7

        la_twin.reductor.reduccion(1, 13, 50) = -7.12

        la_twin.reductor.reduccion(1, 13, 51) = -6.76

        la_twin.reductor.reduccion(1, 13, 52) = -6.41

        la_twin.reductor.reduccion(1, 13, 53) = -6.06

        la_twin.reductor.reduccion(1, 13, 54) = -5.74

        la_twin.reductor.reduccion(1, 13, 55) = -5.46

        ' -5.12 equals index 16.
        la_twin.reductor.reduccion(1, 13, 56) = -5.12

        la_twin.reductor.reduccion(1, 13, 57) = -4.66

        la_twin.reductor.reduccion(1, 13, 58) = -4.25

        la_twin.reductor.reduccion(1, 13, 59) = -3.95

        ' -3.57 equals index 12.
        la_twin.reductor.reduccion(1, 13, 60) = -3.57

        la_twin.reductor.reduccion(1, 13, 61) = -3.07

        la_twin.reductor.reduccion(1, 13, 62) = -2.57

        la_twin.reductor.reduccion(1, 13, 63) = -2.07

        la_twin.reductor.reduccion(1, 13, 64) = -1.62

        la_twin.reductor.reduccion(1, 13, 65) = -1.22

        la_twin.reductor.reduccion(1, 13, 66) = -0.881

        la_twin.reductor.reduccion(1, 13, 67) = -0.602

        la_twin.reductor.reduccion(1, 13, 68) = -0.379

        la_twin.reductor.reduccion(1, 13, 69) = -0.216

        la_twin.reductor.reduccion(1, 13, 70) = -0.0986

        la_twin.reductor.reduccion(1, 13, 71) = -0.0244

        la_twin.reductor.reduccion(1, 13, 0) = 0.000165

        ' -0.0266 here, -0.0244 at index 71.
        la_twin.reductor.reduccion(1, 13, 1) = -0.0266

        la_twin.reductor.reduccion(1, 13, 2) = -0.0984

        la_twin.reductor.reduccion(1, 13, 3) = -0.211

        la_twin.reductor.reduccion(1, 13, 4) = -0.379

        la_twin.reductor.reduccion(1, 13, 5) = -0.6

        ' -0.881 equals index 66. Indices 6, 7 and 8 equal indices 66, 65 and 64.
        la_twin.reductor.reduccion(1, 13, 6) = -0.881

        la_twin.reductor.reduccion(1, 13, 7) = -1.22

        la_twin.reductor.reduccion(1, 13, 8) = -1.62

        la_twin.reductor.reduccion(1, 13, 9) = -2.09

        la_twin.reductor.reduccion(1, 13, 10) = -2.58

        la_twin.reductor.reduccion(1, 13, 11) = -3.12

        la_twin.reductor.reduccion(1, 13, 12) = -3.57

        la_twin.reductor.reduccion(1, 13, 13) = -3.89

        la_twin.reductor.reduccion(1, 13, 14) = -4.25

        la_twin.reductor.reduccion(1, 13, 15) = -4.72

        la_twin.reductor.reduccion(1, 13, 16) = -5.12

        la_twin.reductor.reduccion(1, 13, 17) = -5.42

        la_twin.reductor.reduccion(1, 13, 18) = -5.73

        la_twin.reductor.reduccion(1, 13, 19) = -6.07

        la_twin.reductor.reduccion(1, 13, 20) = -6.4

        la_twin.reductor.reduccion(1, 13, 21) = -6.69

        la_twin.reductor.reduccion(1, 13, 22) = -7.13

        la_twin.reductor.reduccion(1, 13, 23) = -7.82

        la_twin.reductor.reduccion(1, 13, 24) = -8.44

        la_twin.reductor.reduccion(1, 13, 25) = -8.95

        la_twin.reductor.reduccion(1, 13, 26) = -9.48

        la_twin.reductor.reduccion(1, 13, 27) = -10.1

        la_twin.reductor.reduccion(1, 13, 28) = -10.6

        ' -10.5 is a small rise between -10.6 and -10.7.
        la_twin.reductor.reduccion(1, 13, 29) = -10.5

        la_twin.reductor.reduccion(1, 13, 30) = -10.7

        la_twin.reductor.reduccion(1, 13, 31) = -11.1

        la_twin.reductor.reduccion(1, 13, 32) = -11.3

        la_twin.reductor.reduccion(1, 13, 33) = -11.2

        la_twin.reductor.reduccion(1, 13, 34) = -11

        la_twin.reductor.reduccion(1, 13, 35) = -10.6

        la_twin.reductor.reduccion(1, 13, 36) = -10

        ' Band 14 (frecuencia(14) = 400). The lowest entry is -14.3, at index 27. Several entries
        ' near index 0 are slightly positive, up to 0.183.
        la_twin.reductor.reduccion(1, 14, 36) = -9.11

        la_twin.reductor.reduccion(1, 14, 37) = -9.53

        la_twin.reductor.reduccion(1, 14, 38) = -10

        la_twin.reductor.reduccion(1, 14, 39) = -10.6

        la_twin.reductor.reduccion(1, 14, 40) = -11.2

        la_twin.reductor.reduccion(1, 14, 41) = -11.8

        la_twin.reductor.reduccion(1, 14, 42) = -12.5

        la_twin.reductor.reduccion(1, 14, 43) = -13.6

        ' -14.1 appears here, at index 45 and at index 28. After the offset it is -14.1 - 0.77123
        ' = -14.87123.
        la_twin.reductor.reduccion(1, 14, 44) = -14.1

        la_twin.reductor.reduccion(1, 14, 45) = -14.1

        la_twin.reductor.reduccion(1, 14, 46) = -13.9

        la_twin.reductor.reduccion(1, 14, 47) = -13.5

        la_twin.reductor.reduccion(1, 14, 48) = -13.1

        la_twin.reductor.reduccion(1, 14, 49) = -13

        la_twin.reductor.reduccion(1, 14, 50) = -12.5

        la_twin.reductor.reduccion(1, 14, 51) = -11.3

        la_twin.reductor.reduccion(1, 14, 52) = -10.4

        la_twin.reductor.reduccion(1, 14, 53) = -9.91

        la_twin.reductor.reduccion(1, 14, 54) = -9.37

        la_twin.reductor.reduccion(1, 14, 55) = -8.6

        la_twin.reductor.reduccion(1, 14, 56) = -8.05

        la_twin.reductor.reduccion(1, 14, 57) = -7.87

        ' -7.54 equals index 14.
        la_twin.reductor.reduccion(1, 14, 58) = -7.54

        la_twin.reductor.reduccion(1, 14, 59) = -7.07

        ' -6.41 equals index 12.
        la_twin.reductor.reduccion(1, 14, 60) = -6.41

        la_twin.reductor.reduccion(1, 14, 61) = -5.49

        la_twin.reductor.reduccion(1, 14, 62) = -4.52

        la_twin.reductor.reduccion(1, 14, 63) = -3.42

        la_twin.reductor.reduccion(1, 14, 64) = -2.43

        la_twin.reductor.reduccion(1, 14, 65) = -1.56

        la_twin.reductor.reduccion(1, 14, 66) = -0.858

        la_twin.reductor.reduccion(1, 14, 67) = -0.318

        ' 0.0256 is the first positive entry as the row nears index 0. Indices 68 to 71 and 1 to 4
        ' are all positive.
        la_twin.reductor.reduccion(1, 14, 68) = 0.0256

        la_twin.reductor.reduccion(1, 14, 69) = 0.12

        la_twin.reductor.reduccion(1, 14, 70) = 0.139

        la_twin.reductor.reduccion(1, 14, 71) = 0.0309

        ' Index 0 of band 14 is -0.00141. After the band 14 offset: -0.00141 - 0.77123 = -0.77264.
        la_twin.reductor.reduccion(1, 14, 0) = -0.00141

        ' 0.102 becomes 0.102 - 0.77123 = -0.66923 after the offset.
        la_twin.reductor.reduccion(1, 14, 1) = 0.102

        la_twin.reductor.reduccion(1, 14, 2) = 0.149

        ' 0.183 is band 14's highest entry. After the offset it becomes 0.183 - 0.77123 =
        ' -0.58823.
        la_twin.reductor.reduccion(1, 14, 3) = 0.183

        la_twin.reductor.reduccion(1, 14, 4) = 0.0292

        la_twin.reductor.reduccion(1, 14, 5) = -0.328

        la_twin.reductor.reduccion(1, 14, 6) = -0.86

        la_twin.reductor.reduccion(1, 14, 7) = -1.58

        la_twin.reductor.reduccion(1, 14, 8) = -2.44

        la_twin.reductor.reduccion(1, 14, 9) = -3.5

        la_twin.reductor.reduccion(1, 14, 10) = -4.52

        la_twin.reductor.reduccion(1, 14, 11) = -5.56

        la_twin.reductor.reduccion(1, 14, 12) = -6.41

        la_twin.reductor.reduccion(1, 14, 13) = -7.06

        la_twin.reductor.reduccion(1, 14, 14) = -7.54

        la_twin.reductor.reduccion(1, 14, 15) = -7.69

        la_twin.reductor.reduccion(1, 14, 16) = -8.05

        la_twin.reductor.reduccion(1, 14, 17) = -8.75

        la_twin.reductor.reduccion(1, 14, 18) = -9.36

        la_twin.reductor.reduccion(1, 14, 19) = -9.74

        la_twin.reductor.reduccion(1, 14, 20) = -10.4

        ' -11.6 here against -11.3 at mirror index 51.
        la_twin.reductor.reduccion(1, 14, 21) = -11.6

        la_twin.reductor.reduccion(1, 14, 22) = -12.5

        la_twin.reductor.reduccion(1, 14, 23) = -12.8

        la_twin.reductor.reduccion(1, 14, 24) = -13.1

        la_twin.reductor.reduccion(1, 14, 25) = -13.5

        la_twin.reductor.reduccion(1, 14, 26) = -13.9

        ' -14.3 becomes -14.3 - 0.77123 = -15.07123.
        la_twin.reductor.reduccion(1, 14, 27) = -14.3

        la_twin.reductor.reduccion(1, 14, 28) = -14.1

        la_twin.reductor.reduccion(1, 14, 29) = -13.2

        la_twin.reductor.reduccion(1, 14, 30) = -12.5

        la_twin.reductor.reduccion(1, 14, 31) = -11.9

        la_twin.reductor.reduccion(1, 14, 32) = -11.2

        la_twin.reductor.reduccion(1, 14, 33) = -10.6

        la_twin.reductor.reduccion(1, 14, 34) = -10

        la_twin.reductor.reduccion(1, 14, 35) = -9.53

        la_twin.reductor.reduccion(1, 14, 36) = -9.11

        ' Band 15 (frecuencia(15) = 500). The lowest entry is -21.9, at indices 29, 30 and 42.
        la_twin.reductor.reduccion(1, 15, 36) = -12.1

        la_twin.reductor.reduccion(1, 15, 37) = -12.3

        la_twin.reductor.reduccion(1, 15, 38) = -12.7

        la_twin.reductor.reduccion(1, 15, 39) = -12.6

        la_twin.reductor.reduccion(1, 15, 40) = -14.2

        ' The drop from -14.2 at index 40 to -19.3 here is the steepest single step in band 15.
        la_twin.reductor.reduccion(1, 15, 41) = -19.3

        ' -21.9 becomes -21.9 - 1.93648 = -23.83648 after the offset.
        la_twin.reductor.reduccion(1, 15, 42) = -21.9

        la_twin.reductor.reduccion(1, 15, 43) = -20.8

        la_twin.reductor.reduccion(1, 15, 44) = -19.2

        la_twin.reductor.reduccion(1, 15, 45) = -16.8

        la_twin.reductor.reduccion(1, 15, 46) = -14.9

        la_twin.reductor.reduccion(1, 15, 47) = -13.9

        la_twin.reductor.reduccion(1, 15, 48) = -12.9

        la_twin.reductor.reduccion(1, 15, 49) = -11.9

        la_twin.reductor.reduccion(1, 15, 50) = -11

        la_twin.reductor.reduccion(1, 15, 51) = -9.92

        ' -9.08 equals index 20.
        la_twin.reductor.reduccion(1, 15, 52) = -9.08

        la_twin.reductor.reduccion(1, 15, 53) = -8.56

        la_twin.reductor.reduccion(1, 15, 54) = -7.99

        la_twin.reductor.reduccion(1, 15, 55) = -7.31

        ' -6.69 equals index 16.
        la_twin.reductor.reduccion(1, 15, 56) = -6.69

        la_twin.reductor.reduccion(1, 15, 57) = -6.11

        la_twin.reductor.reduccion(1, 15, 58) = -5.6

        la_twin.reductor.reduccion(1, 15, 59) = -5.32

        ' -4.81 equals index 12.
        la_twin.reductor.reduccion(1, 15, 60) = -4.81

        la_twin.reductor.reduccion(1, 15, 61) = -3.88

        la_twin.reductor.reduccion(1, 15, 62) = -3.07

        la_twin.reductor.reduccion(1, 15, 63) = -2.4

        la_twin.reductor.reduccion(1, 15, 64) = -1.81

        la_twin.reductor.reduccion(1, 15, 65) = -1.25

        la_twin.reductor.reduccion(1, 15, 66) = -0.852

        la_twin.reductor.reduccion(1, 15, 67) = -0.651

        la_twin.reductor.reduccion(1, 15, 68) = -0.497

        la_twin.reductor.reduccion(1, 15, 69) = -0.414

        la_twin.reductor.reduccion(1, 15, 70) = -0.296

        la_twin.reductor.reduccion(1, 15, 71) = -0.0692

        la_twin.reductor.reduccion(1, 15, 0) = 0.002

        ' -0.162 becomes -0.162 - 1.93648 = -2.09848.
        la_twin.reductor.reduccion(1, 15, 1) = -0.162

        la_twin.reductor.reduccion(1, 15, 2) = -0.3

        la_twin.reductor.reduccion(1, 15, 3) = -0.378

        la_twin.reductor.reduccion(1, 15, 4) = -0.491

        la_twin.reductor.reduccion(1, 15, 5) = -0.596

        la_twin.reductor.reduccion(1, 15, 6) = -0.851

        la_twin.reductor.reduccion(1, 15, 7) = -1.29

        la_twin.reductor.reduccion(1, 15, 8) = -1.81

        la_twin.reductor.reduccion(1, 15, 9) = -2.38

        la_twin.reductor.reduccion(1, 15, 10) = -3.07

        la_twin.reductor.reduccion(1, 15, 11) = -4.06

        la_twin.reductor.reduccion(1, 15, 12) = -4.81

        la_twin.reductor.reduccion(1, 15, 13) = -5.17

        la_twin.reductor.reduccion(1, 15, 14) = -5.6

        la_twin.reductor.reduccion(1, 15, 15) = -6.12

        la_twin.reductor.reduccion(1, 15, 16) = -6.69

        la_twin.reductor.reduccion(1, 15, 17) = -7.37

        la_twin.reductor.reduccion(1, 15, 18) = -7.98

        la_twin.reductor.reduccion(1, 15, 19) = -8.43

        la_twin.reductor.reduccion(1, 15, 20) = -9.08

        la_twin.reductor.reduccion(1, 15, 21) = -10

        la_twin.reductor.reduccion(1, 15, 22) = -11

        la_twin.reductor.reduccion(1, 15, 23) = -12

        la_twin.reductor.reduccion(1, 15, 24) = -12.9

        la_twin.reductor.reduccion(1, 15, 25) = -13.6

        la_twin.reductor.reduccion(1, 15, 26) = -14.9

        la_twin.reductor.reduccion(1, 15, 27) = -17.3

        la_twin.reductor.reduccion(1, 15, 28) = -19.3

        la_twin.reductor.reduccion(1, 15, 29) = -21.9

        la_twin.reductor.reduccion(1, 15, 30) = -21.9

        ' -17.2 becomes -17.2 - 1.93648 = -19.13648.
        la_twin.reductor.reduccion(1, 15, 31) = -17.2

        la_twin.reductor.reduccion(1, 15, 32) = -14.1

        la_twin.reductor.reduccion(1, 15, 33) = -13.3

        la_twin.reductor.reduccion(1, 15, 34) = -12.7

        la_twin.reductor.reduccion(1, 15, 35) = -12.3

        la_twin.reductor.reduccion(1, 15, 36) = -12.1

        ' Band 16 (frecuencia(16) = 630). The lowest entry is -23.3, at index 31.
        la_twin.reductor.reduccion(1, 16, 36) = -14.5

        la_twin.reductor.reduccion(1, 16, 37) = -14.8

        la_twin.reductor.reduccion(1, 16, 38) = -16.2

        la_twin.reductor.reduccion(1, 16, 39) = -19.8

        la_twin.reductor.reduccion(1, 16, 40) = -22.2

        ' -23.2 appears here, at index 42 and at index 30.
        la_twin.reductor.reduccion(1, 16, 41) = -23.2

        la_twin.reductor.reduccion(1, 16, 42) = -23.2

        la_twin.reductor.reduccion(1, 16, 43) = -21.9

        la_twin.reductor.reduccion(1, 16, 44) = -20.3

        la_twin.reductor.reduccion(1, 16, 45) = -18.2

        la_twin.reductor.reduccion(1, 16, 46) = -16.9

        la_twin.reductor.reduccion(1, 16, 47) = -16.7

        la_twin.reductor.reduccion(1, 16, 48) = -16.9

        la_twin.reductor.reduccion(1, 16, 49) = -17.8

        ' -17.9 equals index 22.
        la_twin.reductor.reduccion(1, 16, 50) = -17.9

        la_twin.reductor.reduccion(1, 16, 51) = -16.5

        la_twin.reductor.reduccion(1, 16, 52) = -15.3

        la_twin.reductor.reduccion(1, 16, 53) = -14.4

        la_twin.reductor.reduccion(1, 16, 54) = -13.5

        la_twin.reductor.reduccion(1, 16, 55) = -12.6

        ' -11.9 equals index 16.
        la_twin.reductor.reduccion(1, 16, 56) = -11.9

        la_twin.reductor.reduccion(1, 16, 57) = -11.5

        la_twin.reductor.reduccion(1, 16, 58) = -11

        la_twin.reductor.reduccion(1, 16, 59) = -10.5

        ' -9.43 equals index 12.
        la_twin.reductor.reduccion(1, 16, 60) = -9.43

        ' -7.15 here against -7.69 at mirror index 11.
        la_twin.reductor.reduccion(1, 16, 61) = -7.15

        la_twin.reductor.reduccion(1, 16, 62) = -5.31

        la_twin.reductor.reduccion(1, 16, 63) = -3.93

        la_twin.reductor.reduccion(1, 16, 64) = -3.01

        la_twin.reductor.reduccion(1, 16, 65) = -2.74

        la_twin.reductor.reduccion(1, 16, 66) = -2.42

        la_twin.reductor.reduccion(1, 16, 67) = -2.06

        la_twin.reductor.reduccion(1, 16, 68) = -1.57

        la_twin.reductor.reduccion(1, 16, 69) = -0.785

        la_twin.reductor.reduccion(1, 16, 70) = -0.262

        la_twin.reductor.reduccion(1, 16, 71) = -0.0685

        la_twin.reductor.reduccion(1, 16, 0) = -0.000675

        ' 0.00256 is the only positive entry in band 16. After the offset it becomes 0.00256 -
        ' 0.68304 = -0.68048.
        la_twin.reductor.reduccion(1, 16, 1) = 0.00256

        la_twin.reductor.reduccion(1, 16, 2) = -0.27

        la_twin.reductor.reduccion(1, 16, 3) = -0.981

        la_twin.reductor.reduccion(1, 16, 4) = -1.58

        la_twin.reductor.reduccion(1, 16, 5) = -2.03

        la_twin.reductor.reduccion(1, 16, 6) = -2.41

        la_twin.reductor.reduccion(1, 16, 7) = -2.49

        la_twin.reductor.reduccion(1, 16, 8) = -2.99

        la_twin.reductor.reduccion(1, 16, 9) = -3.93

        la_twin.reductor.reduccion(1, 16, 10) = -5.32

        la_twin.reductor.reduccion(1, 16, 11) = -7.69

        la_twin.reductor.reduccion(1, 16, 12) = -9.43

        la_twin.reductor.reduccion(1, 16, 13) = -10.3

        la_twin.reductor.reduccion(1, 16, 14) = -11

        la_twin.reductor.reduccion(1, 16, 15) = -11.4

        la_twin.reductor.reduccion(1, 16, 16) = -11.9

        la_twin.reductor.reduccion(1, 16, 17) = -12.7

        la_twin.reductor.reduccion(1, 16, 18) = -13.5

        la_twin.reductor.reduccion(1, 16, 19) = -14.3

        la_twin.reductor.reduccion(1, 16, 20) = -15.3

        la_twin.reductor.reduccion(1, 16, 21) = -17.1

        la_twin.reductor.reduccion(1, 16, 22) = -17.9

        la_twin.reductor.reduccion(1, 16, 23) = -17.2

        la_twin.reductor.reduccion(1, 16, 24) = -16.8

        la_twin.reductor.reduccion(1, 16, 25) = -16.4

        la_twin.reductor.reduccion(1, 16, 26) = -16.9

        la_twin.reductor.reduccion(1, 16, 27) = -18.7

        la_twin.reductor.reduccion(1, 16, 28) = -20.4

        la_twin.reductor.reduccion(1, 16, 29) = -22.3

        la_twin.reductor.reduccion(1, 16, 30) = -23.2

        ' -23.3 becomes -23.3 - 0.68304 = -23.98304, band 16's lowest value after the loop.
        la_twin.reductor.reduccion(1, 16, 31) = -23.3

        la_twin.reductor.reduccion(1, 16, 32) = -22.1

        la_twin.reductor.reduccion(1, 16, 33) = -18.6

        la_twin.reductor.reduccion(1, 16, 34) = -16.2

        la_twin.reductor.reduccion(1, 16, 35) = -14.8

        la_twin.reductor.reduccion(1, 16, 36) = -14.5

        ' Band 17 (frecuencia(17) = 800). The lowest entry is -24.9, at index 51.
        la_twin.reductor.reduccion(1, 17, 36) = -15

        la_twin.reductor.reduccion(1, 17, 37) = -18.2

        la_twin.reductor.reduccion(1, 17, 38) = -19.5

        la_twin.reductor.reduccion(1, 17, 39) = -17.8

        ' -16.9 equals index 32 and is a local high between -17.8 and -17.9.
        la_twin.reductor.reduccion(1, 17, 40) = -16.9

        la_twin.reductor.reduccion(1, 17, 41) = -17.9

        la_twin.reductor.reduccion(1, 17, 42) = -17.3

        la_twin.reductor.reduccion(1, 17, 43) = -14.2

        la_twin.reductor.reduccion(1, 17, 44) = -12.2

        ' -11.3 is the highest entry from index 36 to index 54. Mirror index 27 holds -11.4.
        la_twin.reductor.reduccion(1, 17, 45) = -11.3

        la_twin.reductor.reduccion(1, 17, 46) = -11.8

        la_twin.reductor.reduccion(1, 17, 47) = -14.2

        la_twin.reductor.reduccion(1, 17, 48) = -17

        la_twin.reductor.reduccion(1, 17, 49) = -20.9

        la_twin.reductor.reduccion(1, 17, 50) = -23.4

        ' -24.9 becomes -24.9 - 2.43871 = -27.33871 after the offset.
        la_twin.reductor.reduccion(1, 17, 51) = -24.9

        la_twin.reductor.reduccion(1, 17, 52) = -23.5

        la_twin.reductor.reduccion(1, 17, 53) = -17.4

        la_twin.reductor.reduccion(1, 17, 54) = -13.2

        la_twin.reductor.reduccion(1, 17, 55) = -12

        la_twin.reductor.reduccion(1, 17, 56) = -10.8

        la_twin.reductor.reduccion(1, 17, 57) = -9.54

        ' -8.39 equals index 14.
        la_twin.reductor.reduccion(1, 17, 58) = -8.39

        la_twin.reductor.reduccion(1, 17, 59) = -7.34

        ' -6.51 equals index 12.
        la_twin.reductor.reduccion(1, 17, 60) = -6.51

        la_twin.reductor.reduccion(1, 17, 61) = -6.02

        la_twin.reductor.reduccion(1, 17, 62) = -5.46

        la_twin.reductor.reduccion(1, 17, 63) = -4.95

        la_twin.reductor.reduccion(1, 17, 64) = -4.02

        la_twin.reductor.reduccion(1, 17, 65) = -2.2

        la_twin.reductor.reduccion(1, 17, 66) = -1.02

        la_twin.reductor.reduccion(1, 17, 67) = -0.696

        la_twin.reductor.reduccion(1, 17, 68) = -0.616

        ' -1.01 repeats at index 70.
        la_twin.reductor.reduccion(1, 17, 69) = -1.01

        la_twin.reductor.reduccion(1, 17, 70) = -1.01

        la_twin.reductor.reduccion(1, 17, 71) = -0.228

        la_twin.reductor.reduccion(1, 17, 0) = 0.00937

        la_twin.reductor.reduccion(1, 17, 1) = -0.69

        la_twin.reductor.reduccion(1, 17, 2) = -1.02

        la_twin.reductor.reduccion(1, 17, 3) = -0.71

        la_twin.reductor.reduccion(1, 17, 4) = -0.583

        la_twin.reductor.reduccion(1, 17, 5) = -0.476

        la_twin.reductor.reduccion(1, 17, 6) = -1.03

        la_twin.reductor.reduccion(1, 17, 7) = -2.73

        la_twin.reductor.reduccion(1, 17, 8) = -4.04

        la_twin.reductor.reduccion(1, 17, 9) = -4.79

        la_twin.reductor.reduccion(1, 17, 10) = -5.45

        la_twin.reductor.reduccion(1, 17, 11) = -5.87

        la_twin.reductor.reduccion(1, 17, 12) = -6.51

        la_twin.reductor.reduccion(1, 17, 13) = -7.38

        la_twin.reductor.reduccion(1, 17, 14) = -8.39

        la_twin.reductor.reduccion(1, 17, 15) = -9.62

        la_twin.reductor.reduccion(1, 17, 16) = -10.8

        la_twin.reductor.reduccion(1, 17, 17) = -11

        la_twin.reductor.reduccion(1, 17, 18) = -13.3

        la_twin.reductor.reduccion(1, 17, 19) = -19.8

        ' -23.6 here, -23.5 at mirror index 52.
        la_twin.reductor.reduccion(1, 17, 20) = -23.6

        ' -24.3 becomes -24.3 - 2.43871 = -26.73871.
        la_twin.reductor.reduccion(1, 17, 21) = -24.3

        la_twin.reductor.reduccion(1, 17, 22) = -23.3

        la_twin.reductor.reduccion(1, 17, 23) = -20

        la_twin.reductor.reduccion(1, 17, 24) = -16.9

        la_twin.reductor.reduccion(1, 17, 25) = -13.7

        la_twin.reductor.reduccion(1, 17, 26) = -11.8

        la_twin.reductor.reduccion(1, 17, 27) = -11.4

        la_twin.reductor.reduccion(1, 17, 28) = -12.3

        la_twin.reductor.reduccion(1, 17, 29) = -15.5

        la_twin.reductor.reduccion(1, 17, 30) = -17.4

        la_twin.reductor.reduccion(1, 17, 31) = -16.8

        la_twin.reductor.reduccion(1, 17, 32) = -16.9

        la_twin.reductor.reduccion(1, 17, 33) = -19.1

        la_twin.reductor.reduccion(1, 17, 34) = -19.6

        la_twin.reductor.reduccion(1, 17, 35) = -18.2

        la_twin.reductor.reduccion(1, 17, 36) = -15

        ' Band 18 (frecuencia(18) = 1000). The lowest entry is -28.9, at index 25.
        la_twin.reductor.reduccion(1, 18, 36) = -20.6

        la_twin.reductor.reduccion(1, 18, 37) = -20.7

        la_twin.reductor.reduccion(1, 18, 38) = -20.9

        la_twin.reductor.reduccion(1, 18, 39) = -21.5

        ' -21.8 appears here, at index 41 and at index 32.
        la_twin.reductor.reduccion(1, 18, 40) = -21.8

        la_twin.reductor.reduccion(1, 18, 41) = -21.8

        la_twin.reductor.reduccion(1, 18, 42) = -21.6

        la_twin.reductor.reduccion(1, 18, 43) = -20.6

        la_twin.reductor.reduccion(1, 18, 44) = -21.6

        la_twin.reductor.reduccion(1, 18, 45) = -26.3

        ' -28.8 here and -28.7 at mirror index 26.
        la_twin.reductor.reduccion(1, 18, 46) = -28.8

        ' -28.7 becomes -28.7 - 1.08602 = -29.78602.
        la_twin.reductor.reduccion(1, 18, 47) = -28.7

        la_twin.reductor.reduccion(1, 18, 48) = -26.5

        la_twin.reductor.reduccion(1, 18, 49) = -20.8

        ' -17.5 equals index 22.
        la_twin.reductor.reduccion(1, 18, 50) = -17.5

        la_twin.reductor.reduccion(1, 18, 51) = -17.9

        la_twin.reductor.reduccion(1, 18, 52) = -18.1

        la_twin.reductor.reduccion(1, 18, 53) = -17.7

        la_twin.reductor.reduccion(1, 18, 54) = -17

        la_twin.reductor.reduccion(1, 18, 55) = -15.5

        ' -14.7 equals index 16.
        la_twin.reductor.reduccion(1, 18, 56) = -14.7

        la_twin.reductor.reduccion(1, 18, 57) = -15.6

        la_twin.reductor.reduccion(1, 18, 58) = -15.2

        la_twin.reductor.reduccion(1, 18, 59) = -12.6

        ' -10.6 equals index 12.
        la_twin.reductor.reduccion(1, 18, 60) = -10.6

        la_twin.reductor.reduccion(1, 18, 61) = -9.74

        la_twin.reductor.reduccion(1, 18, 62) = -8.59

        la_twin.reductor.reduccion(1, 18, 63) = -6.89

        la_twin.reductor.reduccion(1, 18, 64) = -5.5

        la_twin.reductor.reduccion(1, 18, 65) = -4.42

        la_twin.reductor.reduccion(1, 18, 66) = -3.7

        la_twin.reductor.reduccion(1, 18, 67) = -3.66

        la_twin.reductor.reduccion(1, 18, 68) = -3.16

        la_twin.reductor.reduccion(1, 18, 69) = -1.84

        la_twin.reductor.reduccion(1, 18, 70) = -0.856

        la_twin.reductor.reduccion(1, 18, 71) = -0.211

        la_twin.reductor.reduccion(1, 18, 0) = 0.0022

        ' -0.243 becomes -0.243 - 1.08602 = -1.32902.
        la_twin.reductor.reduccion(1, 18, 1) = -0.243

        la_twin.reductor.reduccion(1, 18, 2) = -0.885

        la_twin.reductor.reduccion(1, 18, 3) = -2.26

        la_twin.reductor.reduccion(1, 18, 4) = -3.17

        la_twin.reductor.reduccion(1, 18, 5) = -3.26

        la_twin.reductor.reduccion(1, 18, 6) = -3.67

        la_twin.reductor.reduccion(1, 18, 7) = -4.43

        la_twin.reductor.reduccion(1, 18, 8) = -5.51

        la_twin.reductor.reduccion(1, 18, 9) = -7.18

        la_twin.reductor.reduccion(1, 18, 10) = -8.59

        la_twin.reductor.reduccion(1, 18, 11) = -9.28

        la_twin.reductor.reduccion(1, 18, 12) = -10.6

        la_twin.reductor.reduccion(1, 18, 13) = -13.6

        la_twin.reductor.reduccion(1, 18, 14) = -15.2

        la_twin.reductor.reduccion(1, 18, 15) = -14.6

        la_twin.reductor.reduccion(1, 18, 16) = -14.7

        la_twin.reductor.reduccion(1, 18, 17) = -16

        la_twin.reductor.reduccion(1, 18, 18) = -17

        la_twin.reductor.reduccion(1, 18, 19) = -17.8

        la_twin.reductor.reduccion(1, 18, 20) = -18

        la_twin.reductor.reduccion(1, 18, 21) = -16.5

        la_twin.reductor.reduccion(1, 18, 22) = -17.5

        la_twin.reductor.reduccion(1, 18, 23) = -22.9

        la_twin.reductor.reduccion(1, 18, 24) = -26.7

        ' -28.9 becomes -28.9 - 1.08602 = -29.98602, band 18's lowest value after the loop.
        la_twin.reductor.reduccion(1, 18, 25) = -28.9

        la_twin.reductor.reduccion(1, 18, 26) = -28.7

        la_twin.reductor.reduccion(1, 18, 27) = -24.2

        la_twin.reductor.reduccion(1, 18, 28) = -21.5

        la_twin.reductor.reduccion(1, 18, 29) = -21.6

        la_twin.reductor.reduccion(1, 18, 30) = -21.7

        la_twin.reductor.reduccion(1, 18, 31) = -21.9

        la_twin.reductor.reduccion(1, 18, 32) = -21.8

        la_twin.reductor.reduccion(1, 18, 33) = -21.3

        la_twin.reductor.reduccion(1, 18, 34) = -20.9

        la_twin.reductor.reduccion(1, 18, 35) = -20.7

        la_twin.reductor.reduccion(1, 18, 36) = -20.6

        ' Band 19 (frecuencia(19) = 1250). The lowest entry is -28, at index 24.
        la_twin.reductor.reduccion(1, 19, 36) = -12.6

        ' -15.5 equals index 35.
        la_twin.reductor.reduccion(1, 19, 37) = -15.5

        la_twin.reductor.reduccion(1, 19, 38) = -17.8

        la_twin.reductor.reduccion(1, 19, 39) = -20.5

        la_twin.reductor.reduccion(1, 19, 40) = -21

        la_twin.reductor.reduccion(1, 19, 41) = -17.5

        la_twin.reductor.reduccion(1, 19, 42) = -15.9

        la_twin.reductor.reduccion(1, 19, 43) = -17

        la_twin.reductor.reduccion(1, 19, 44) = -18.6

        la_twin.reductor.reduccion(1, 19, 45) = -20.8

        la_twin.reductor.reduccion(1, 19, 46) = -23.2

        la_twin.reductor.reduccion(1, 19, 47) = -26.5

        ' -27.9 here, -28 at mirror index 24.
        la_twin.reductor.reduccion(1, 19, 48) = -27.9

        la_twin.reductor.reduccion(1, 19, 49) = -26.6

        la_twin.reductor.reduccion(1, 19, 50) = -25.9

        la_twin.reductor.reduccion(1, 19, 51) = -27

        la_twin.reductor.reduccion(1, 19, 52) = -26.3

        la_twin.reductor.reduccion(1, 19, 53) = -22

        la_twin.reductor.reduccion(1, 19, 54) = -19.5

        la_twin.reductor.reduccion(1, 19, 55) = -19.7

        ' -19.6 equals index 16.
        la_twin.reductor.reduccion(1, 19, 56) = -19.6

        la_twin.reductor.reduccion(1, 19, 57) = -18.9

        la_twin.reductor.reduccion(1, 19, 58) = -18.6

        la_twin.reductor.reduccion(1, 19, 59) = -19.8

        ' -19.2 equals index 12 and index 15.
        la_twin.reductor.reduccion(1, 19, 60) = -19.2

        la_twin.reductor.reduccion(1, 19, 61) = -15.2

        la_twin.reductor.reduccion(1, 19, 62) = -12.4

        la_twin.reductor.reduccion(1, 19, 63) = -11.9

        ' -10.5 equals index 8.
        la_twin.reductor.reduccion(1, 19, 64) = -10.5

        la_twin.reductor.reduccion(1, 19, 65) = -7.34

        la_twin.reductor.reduccion(1, 19, 66) = -5.22

        la_twin.reductor.reduccion(1, 19, 67) = -4.74

        la_twin.reductor.reduccion(1, 19, 68) = -4.11

        la_twin.reductor.reduccion(1, 19, 69) = -3.3

        la_twin.reductor.reduccion(1, 19, 70) = -2.29

        ' -0.537 becomes -0.537 - 1.0075 = -1.5445.
        la_twin.reductor.reduccion(1, 19, 71) = -0.537

        la_twin.reductor.reduccion(1, 19, 0) = 0.0152

        ' -1.21 becomes -1.21 - 1.0075 = -2.2175.
        la_twin.reductor.reduccion(1, 19, 1) = -1.21

        la_twin.reductor.reduccion(1, 19, 2) = -2.34

        la_twin.reductor.reduccion(1, 19, 3) = -3.31

        la_twin.reductor.reduccion(1, 19, 4) = -4.08

        la_twin.reductor.reduccion(1, 19, 5) = -4.11

        la_twin.reductor.reduccion(1, 19, 6) = -5.23

        la_twin.reductor.reduccion(1, 19, 7) = -8.32

        la_twin.reductor.reduccion(1, 19, 8) = -10.5

        la_twin.reductor.reduccion(1, 19, 9) = -10.9

        la_twin.reductor.reduccion(1, 19, 10) = -12.4

        la_twin.reductor.reduccion(1, 19, 11) = -16.7

        la_twin.reductor.reduccion(1, 19, 12) = -19.2

        la_twin.reductor.reduccion(1, 19, 13) = -18.7

        la_twin.reductor.reduccion(1, 19, 14) = -18.6

        la_twin.reductor.reduccion(1, 19, 15) = -19.2

        la_twin.reductor.reduccion(1, 19, 16) = -19.6

        la_twin.reductor.reduccion(1, 19, 17) = -18.6

        la_twin.reductor.reduccion(1, 19, 18) = -19.5

        la_twin.reductor.reduccion(1, 19, 19) = -23.8

        la_twin.reductor.reduccion(1, 19, 20) = -26.3

        la_twin.reductor.reduccion(1, 19, 21) = -25.7

        la_twin.reductor.reduccion(1, 19, 22) = -25.9

        la_twin.reductor.reduccion(1, 19, 23) = -27.8

        ' -28 becomes -28 - 1.0075 = -29.0075.
        la_twin.reductor.reduccion(1, 19, 24) = -28

        la_twin.reductor.reduccion(1, 19, 25) = -25.5

        la_twin.reductor.reduccion(1, 19, 26) = -23.1

        la_twin.reductor.reduccion(1, 19, 27) = -20.6

        la_twin.reductor.reduccion(1, 19, 28) = -18.5

        la_twin.reductor.reduccion(1, 19, 29) = -16.3

        la_twin.reductor.reduccion(1, 19, 30) = -16

        la_twin.reductor.reduccion(1, 19, 31) = -19.5

        la_twin.reductor.reduccion(1, 19, 32) = -21

        la_twin.reductor.reduccion(1, 19, 33) = -19.7

        la_twin.reductor.reduccion(1, 19, 34) = -17.8

        la_twin.reductor.reduccion(1, 19, 35) = -15.5

        la_twin.reductor.reduccion(1, 19, 36) = -12.6

        ' Band 20 (frecuencia(20) = 1600). The lowest entry is -27.4, at index 24.
        la_twin.reductor.reduccion(1, 20, 36) = -26.8

        ' -25.6 equals index 35.
        la_twin.reductor.reduccion(1, 20, 37) = -25.6

        la_twin.reductor.reduccion(1, 20, 38) = -24.2

        ' -22.4 appears here, at index 54 and at index 18.
        la_twin.reductor.reduccion(1, 20, 39) = -22.4

        la_twin.reductor.reduccion(1, 20, 40) = -20.8

        la_twin.reductor.reduccion(1, 20, 41) = -19.1

        la_twin.reductor.reduccion(1, 20, 42) = -17.9

        la_twin.reductor.reduccion(1, 20, 43) = -16.7

        la_twin.reductor.reduccion(1, 20, 44) = -17.5

        la_twin.reductor.reduccion(1, 20, 45) = -21.3

        la_twin.reductor.reduccion(1, 20, 46) = -24.3

        la_twin.reductor.reduccion(1, 20, 47) = -26.5

        ' -27.3 here, -27.4 at mirror index 24.
        la_twin.reductor.reduccion(1, 20, 48) = -27.3

        la_twin.reductor.reduccion(1, 20, 49) = -25.6

        la_twin.reductor.reduccion(1, 20, 50) = -24.9

        la_twin.reductor.reduccion(1, 20, 51) = -26.1

        la_twin.reductor.reduccion(1, 20, 52) = -26

        la_twin.reductor.reduccion(1, 20, 53) = -23.5

        la_twin.reductor.reduccion(1, 20, 54) = -22.4

        la_twin.reductor.reduccion(1, 20, 55) = -23.8

        ' -24.2 appears at indices 16, 26, 34, 38 and here.
        la_twin.reductor.reduccion(1, 20, 56) = -24.2

        la_twin.reductor.reduccion(1, 20, 57) = -23.3

        la_twin.reductor.reduccion(1, 20, 58) = -22.2

        la_twin.reductor.reduccion(1, 20, 59) = -21.2

        ' -20 equals index 12.
        la_twin.reductor.reduccion(1, 20, 60) = -20

        la_twin.reductor.reduccion(1, 20, 61) = -17.9

        la_twin.reductor.reduccion(1, 20, 62) = -17

        la_twin.reductor.reduccion(1, 20, 63) = -18.4

        ' -18.5 equals index 8.
        la_twin.reductor.reduccion(1, 20, 64) = -18.5

        la_twin.reductor.reduccion(1, 20, 65) = -17

        la_twin.reductor.reduccion(1, 20, 66) = -14.6

        la_twin.reductor.reduccion(1, 20, 67) = -10.6

        la_twin.reductor.reduccion(1, 20, 68) = -7.3

        la_twin.reductor.reduccion(1, 20, 69) = -5.02

        la_twin.reductor.reduccion(1, 20, 70) = -2.99

        la_twin.reductor.reduccion(1, 20, 71) = -0.714

        la_twin.reductor.reduccion(1, 20, 0) = 0.0161

        ' -1.35 becomes -1.35 - 1.06609 = -2.41609.
        la_twin.reductor.reduccion(1, 20, 1) = -1.35

        la_twin.reductor.reduccion(1, 20, 2) = -3.02

        la_twin.reductor.reduccion(1, 20, 3) = -4.77

        la_twin.reductor.reduccion(1, 20, 4) = -7.33

        la_twin.reductor.reduccion(1, 20, 5) = -11.4

        la_twin.reductor.reduccion(1, 20, 6) = -14.7

        la_twin.reductor.reduccion(1, 20, 7) = -17.3

        la_twin.reductor.reduccion(1, 20, 8) = -18.5

        la_twin.reductor.reduccion(1, 20, 9) = -17.2

        la_twin.reductor.reduccion(1, 20, 10) = -17

        la_twin.reductor.reduccion(1, 20, 11) = -18.6

        la_twin.reductor.reduccion(1, 20, 12) = -20

        la_twin.reductor.reduccion(1, 20, 13) = -21.2

        la_twin.reductor.reduccion(1, 20, 14) = -22.2

        la_twin.reductor.reduccion(1, 20, 15) = -23.7

        la_twin.reductor.reduccion(1, 20, 16) = -24.2

        la_twin.reductor.reduccion(1, 20, 17) = -22.6

        la_twin.reductor.reduccion(1, 20, 18) = -22.4

        la_twin.reductor.reduccion(1, 20, 19) = -24.9

        la_twin.reductor.reduccion(1, 20, 20) = -26

        la_twin.reductor.reduccion(1, 20, 21) = -25

        la_twin.reductor.reduccion(1, 20, 22) = -24.9

        la_twin.reductor.reduccion(1, 20, 23) = -26.8

        ' -27.4 becomes -27.4 - 1.06609 = -28.46609, band 20's lowest value after the loop.
        la_twin.reductor.reduccion(1, 20, 24) = -27.4

        la_twin.reductor.reduccion(1, 20, 25) = -26.3

        la_twin.reductor.reduccion(1, 20, 26) = -24.2

        la_twin.reductor.reduccion(1, 20, 27) = -19.9

        la_twin.reductor.reduccion(1, 20, 28) = -17.4

        la_twin.reductor.reduccion(1, 20, 29) = -17.4

        la_twin.reductor.reduccion(1, 20, 30) = -18

        la_twin.reductor.reduccion(1, 20, 31) = -19.3

        la_twin.reductor.reduccion(1, 20, 32) = -20.8

        la_twin.reductor.reduccion(1, 20, 33) = -22.6

        la_twin.reductor.reduccion(1, 20, 34) = -24.2

        la_twin.reductor.reduccion(1, 20, 35) = -25.6

        la_twin.reductor.reduccion(1, 20, 36) = -26.8

        ' Band 21 (frecuencia(21) = 2000). The closing loop subtracts nothing from this row, so
        ' these values are used as written.
        la_twin.reductor.reduccion(1, 21, 36) = -24.3

        la_twin.reductor.reduccion(1, 21, 37) = -25.3

        la_twin.reductor.reduccion(1, 21, 38) = -25.1

        la_twin.reductor.reduccion(1, 21, 39) = -22.6

        la_twin.reductor.reduccion(1, 21, 40) = -21.4

        la_twin.reductor.reduccion(1, 21, 41) = -21.9

        la_twin.reductor.reduccion(1, 21, 42) = -22.9

        la_twin.reductor.reduccion(1, 21, 43) = -24.8

        la_twin.reductor.reduccion(1, 21, 44) = -26

        la_twin.reductor.reduccion(1, 21, 45) = -25.8

        la_twin.reductor.reduccion(1, 21, 46) = -26.3

        la_twin.reductor.reduccion(1, 21, 47) = -28.1

        ' -28.8 is band 21's lowest entry. Because this row gets no offset, it stays -28.8.
        la_twin.reductor.reduccion(1, 21, 48) = -28.8

        la_twin.reductor.reduccion(1, 21, 49) = -28.7

        la_twin.reductor.reduccion(1, 21, 50) = -27

        la_twin.reductor.reduccion(1, 21, 51) = -22.1

        ' -20 equals index 20.
        la_twin.reductor.reduccion(1, 21, 52) = -20

        la_twin.reductor.reduccion(1, 21, 53) = -22.2

        la_twin.reductor.reduccion(1, 21, 54) = -24.2

        la_twin.reductor.reduccion(1, 21, 55) = -26.7

        la_twin.reductor.reduccion(1, 21, 56) = -26.7

        la_twin.reductor.reduccion(1, 21, 57) = -22.1

        la_twin.reductor.reduccion(1, 21, 58) = -19.4

        la_twin.reductor.reduccion(1, 21, 59) = -20.3

        ' -19.9 equals index 12.
        la_twin.reductor.reduccion(1, 21, 60) = -19.9

        la_twin.reductor.reduccion(1, 21, 61) = -17.5

        la_twin.reductor.reduccion(1, 21, 62) = -15.4

        la_twin.reductor.reduccion(1, 21, 63) = -12.9

        ' -12.2 here, -12.1 at mirror index 8.
        la_twin.reductor.reduccion(1, 21, 64) = -12.2

        la_twin.reductor.reduccion(1, 21, 65) = -15.2

        ' -15.8 equals index 6.
        la_twin.reductor.reduccion(1, 21, 66) = -15.8

        la_twin.reductor.reduccion(1, 21, 67) = -13.4

        la_twin.reductor.reduccion(1, 21, 68) = -10.3

        la_twin.reductor.reduccion(1, 21, 69) = -6.08

        la_twin.reductor.reduccion(1, 21, 70) = -2.89

        la_twin.reductor.reduccion(1, 21, 71) = -0.71

        la_twin.reductor.reduccion(1, 21, 0) = 0.00849

        ' -0.867 stays as written, because band 21 gets no offset.
        la_twin.reductor.reduccion(1, 21, 1) = -0.867

        la_twin.reductor.reduccion(1, 21, 2) = -2.95

        la_twin.reductor.reduccion(1, 21, 3) = -6.9

        la_twin.reductor.reduccion(1, 21, 4) = -10.4

        la_twin.reductor.reduccion(1, 21, 5) = -14.3

        la_twin.reductor.reduccion(1, 21, 6) = -15.8

        la_twin.reductor.reduccion(1, 21, 7) = -13.1

        la_twin.reductor.reduccion(1, 21, 8) = -12.1

        la_twin.reductor.reduccion(1, 21, 9) = -13.6

        la_twin.reductor.reduccion(1, 21, 10) = -15.4

        la_twin.reductor.reduccion(1, 21, 11) = -18.3

        la_twin.reductor.reduccion(1, 21, 12) = -19.9

        la_twin.reductor.reduccion(1, 21, 13) = -18.6

        la_twin.reductor.reduccion(1, 21, 14) = -19.4

        la_twin.reductor.reduccion(1, 21, 15) = -24.3

        la_twin.reductor.reduccion(1, 21, 16) = -26.7

        la_twin.reductor.reduccion(1, 21, 17) = -25.7

        la_twin.reductor.reduccion(1, 21, 18) = -24

        la_twin.reductor.reduccion(1, 21, 19) = -20.6

        la_twin.reductor.reduccion(1, 21, 20) = -20

        la_twin.reductor.reduccion(1, 21, 21) = -24.2

        la_twin.reductor.reduccion(1, 21, 22) = -27.1

        la_twin.reductor.reduccion(1, 21, 23) = -28.5

        la_twin.reductor.reduccion(1, 21, 24) = -28.7

        la_twin.reductor.reduccion(1, 21, 25) = -27.2

        la_twin.reductor.reduccion(1, 21, 26) = -26.3

        la_twin.reductor.reduccion(1, 21, 27) = -26.5

        la_twin.reductor.reduccion(1, 21, 28) = -26

        la_twin.reductor.reduccion(1, 21, 29) = -24.2

        la_twin.reductor.reduccion(1, 21, 30) = -22.8

        la_twin.reductor.reduccion(1, 21, 31) = -21.5

        la_twin.reductor.reduccion(1, 21, 32) = -21.4

        la_twin.reductor.reduccion(1, 21, 33) = -23.9

        la_twin.reductor.reduccion(1, 21, 34) = -25.1

        la_twin.reductor.reduccion(1, 21, 35) = -25.3

        la_twin.reductor.reduccion(1, 21, 36) = -24.3

        ' Band 22 (frecuencia(22) = 2500). The lowest entry is -29.9, at index 28. It also holds
        ' the largest positive entry in the upper bands, 1.8, at index 1.
        la_twin.reductor.reduccion(1, 22, 36) = -26.1

        la_twin.reductor.reduccion(1, 22, 37) = -25.6

        la_twin.reductor.reduccion(1, 22, 38) = -24.7

        la_twin.reductor.reduccion(1, 22, 39) = -22.7

        la_twin.reductor.reduccion(1, 22, 40) = -21.7

        la_twin.reductor.reduccion(1, 22, 41) = -21.2

        la_twin.reductor.reduccion(1, 22, 42) = -22.6

        la_twin.reductor.reduccion(1, 22, 43) = -28.3

        ' -29.8 here, -29.9 at mirror index 28.
        la_twin.reductor.reduccion(1, 22, 44) = -29.8

        la_twin.reductor.reduccion(1, 22, 45) = -24.5

        la_twin.reductor.reduccion(1, 22, 46) = -21.1

        la_twin.reductor.reduccion(1, 22, 47) = -20.3

        la_twin.reductor.reduccion(1, 22, 48) = -19.7

        la_twin.reductor.reduccion(1, 22, 49) = -18.4

        la_twin.reductor.reduccion(1, 22, 50) = -19.3

        la_twin.reductor.reduccion(1, 22, 51) = -25

        la_twin.reductor.reduccion(1, 22, 52) = -26.6

        la_twin.reductor.reduccion(1, 22, 53) = -21.5

        la_twin.reductor.reduccion(1, 22, 54) = -17.5

        la_twin.reductor.reduccion(1, 22, 55) = -15.2

        la_twin.reductor.reduccion(1, 22, 56) = -13.5

        la_twin.reductor.reduccion(1, 22, 57) = -12.1

        la_twin.reductor.reduccion(1, 22, 58) = -11.5

        la_twin.reductor.reduccion(1, 22, 59) = -11.6

        la_twin.reductor.reduccion(1, 22, 60) = -12.5

        la_twin.reductor.reduccion(1, 22, 61) = -16.1

        la_twin.reductor.reduccion(1, 22, 62) = -17

        la_twin.reductor.reduccion(1, 22, 63) = -13

        la_twin.reductor.reduccion(1, 22, 64) = -11.3

        la_twin.reductor.reduccion(1, 22, 65) = -13

        la_twin.reductor.reduccion(1, 22, 66) = -14

        la_twin.reductor.reduccion(1, 22, 67) = -15.3

        la_twin.reductor.reduccion(1, 22, 68) = -13.1

        la_twin.reductor.reduccion(1, 22, 69) = -4.78

        ' 0.128 becomes 0.128 - 0.81054 = -0.68254.
        la_twin.reductor.reduccion(1, 22, 70) = 0.128

        la_twin.reductor.reduccion(1, 22, 71) = -0.0551

        ' Index 0 of band 22 is -0.0293. After the band 22 offset: -0.0293 - 0.81054 = -0.83984.
        la_twin.reductor.reduccion(1, 22, 0) = -0.0293

        ' 1.8 becomes 1.8 - 0.81054 = 0.98946, so this entry stays above zero after the loop.
        la_twin.reductor.reduccion(1, 22, 1) = 1.8

        ' 0.0416 becomes 0.0416 - 0.81054 = -0.76894.
        la_twin.reductor.reduccion(1, 22, 2) = 0.0416

        la_twin.reductor.reduccion(1, 22, 3) = -8.14

        la_twin.reductor.reduccion(1, 22, 4) = -13.2

        la_twin.reductor.reduccion(1, 22, 5) = -14.1

        la_twin.reductor.reduccion(1, 22, 6) = -13.9

        la_twin.reductor.reduccion(1, 22, 7) = -11.5

        la_twin.reductor.reduccion(1, 22, 8) = -11.3

        la_twin.reductor.reduccion(1, 22, 9) = -15.4

        ' -17 equals index 62.
        la_twin.reductor.reduccion(1, 22, 10) = -17

        la_twin.reductor.reduccion(1, 22, 11) = -14.3

        ' -12.5 equals index 60.
        la_twin.reductor.reduccion(1, 22, 12) = -12.5

        la_twin.reductor.reduccion(1, 22, 13) = -11.6

        ' -11.5 equals index 58.
        la_twin.reductor.reduccion(1, 22, 14) = -11.5

        la_twin.reductor.reduccion(1, 22, 15) = -12.2

        la_twin.reductor.reduccion(1, 22, 16) = -13.4

        la_twin.reductor.reduccion(1, 22, 17) = -14.8

        la_twin.reductor.reduccion(1, 22, 18) = -17.7

        la_twin.reductor.reduccion(1, 22, 19) = -24.2

        la_twin.reductor.reduccion(1, 22, 20) = -26.5

        la_twin.reductor.reduccion(1, 22, 21) = -21.9

        la_twin.reductor.reduccion(1, 22, 22) = -19.2

        la_twin.reductor.reduccion(1, 22, 23) = -19.4

        la_twin.reductor.reduccion(1, 22, 24) = -19.7

        la_twin.reductor.reduccion(1, 22, 25) = -19.4

        la_twin.reductor.reduccion(1, 22, 26) = -21.2

        la_twin.reductor.reduccion(1, 22, 27) = -27.6

        la_twin.reductor.reduccion(1, 22, 28) = -29.9

        la_twin.reductor.reduccion(1, 22, 29) = -25.3

        la_twin.reductor.reduccion(1, 22, 30) = -22.4

        la_twin.reductor.reduccion(1, 22, 31) = -21.6

        la_twin.reductor.reduccion(1, 22, 32) = -21.7

        la_twin.reductor.reduccion(1, 22, 33) = -23.4

        la_twin.reductor.reduccion(1, 22, 34) = -24.7

        la_twin.reductor.reduccion(1, 22, 35) = -25.6

        la_twin.reductor.reduccion(1, 22, 36) = -26.1

        ' Band 23 (frecuencia(23) = 3150). The lowest entry is -28.1, at indices 24, 47 and 48.
        la_twin.reductor.reduccion(1, 23, 36) = -19.6

        la_twin.reductor.reduccion(1, 23, 37) = -18.6

        la_twin.reductor.reduccion(1, 23, 38) = -19.5

        la_twin.reductor.reduccion(1, 23, 39) = -24.5

        ' -26.3 here, -26.4 at mirror index 32.
        la_twin.reductor.reduccion(1, 23, 40) = -26.3

        la_twin.reductor.reduccion(1, 23, 41) = -23

        la_twin.reductor.reduccion(1, 23, 42) = -20.9

        la_twin.reductor.reduccion(1, 23, 43) = -20.6

        la_twin.reductor.reduccion(1, 23, 44) = -21.3

        la_twin.reductor.reduccion(1, 23, 45) = -23.9

        la_twin.reductor.reduccion(1, 23, 46) = -26

        la_twin.reductor.reduccion(1, 23, 47) = -28.1

        ' -28.1 becomes -28.1 - 4.54102 = -32.64102.
        la_twin.reductor.reduccion(1, 23, 48) = -28.1

        la_twin.reductor.reduccion(1, 23, 49) = -24.2

        la_twin.reductor.reduccion(1, 23, 50) = -22

        la_twin.reductor.reduccion(1, 23, 51) = -22.7

        la_twin.reductor.reduccion(1, 23, 52) = -23

        la_twin.reductor.reduccion(1, 23, 53) = -22.4

        la_twin.reductor.reduccion(1, 23, 54) = -22.5

        la_twin.reductor.reduccion(1, 23, 55) = -25.1

        ' -24.3 here, -24.4 at mirror index 16.
        la_twin.reductor.reduccion(1, 23, 56) = -24.3

        la_twin.reductor.reduccion(1, 23, 57) = -17.5

        la_twin.reductor.reduccion(1, 23, 58) = -13.6

        la_twin.reductor.reduccion(1, 23, 59) = -14.6

        ' -14.9 equals index 12.
        la_twin.reductor.reduccion(1, 23, 60) = -14.9

        la_twin.reductor.reduccion(1, 23, 61) = -14.4

        la_twin.reductor.reduccion(1, 23, 62) = -13.5

        la_twin.reductor.reduccion(1, 23, 63) = -12.7

        ' -11 equals index 8.
        la_twin.reductor.reduccion(1, 23, 64) = -11

        la_twin.reductor.reduccion(1, 23, 65) = -7.17

        la_twin.reductor.reduccion(1, 23, 66) = -5.07

        la_twin.reductor.reduccion(1, 23, 67) = -5.88

        la_twin.reductor.reduccion(1, 23, 68) = -5.61

        la_twin.reductor.reduccion(1, 23, 69) = -3.58

        la_twin.reductor.reduccion(1, 23, 70) = -1.91

        la_twin.reductor.reduccion(1, 23, 71) = -0.463

        la_twin.reductor.reduccion(1, 23, 0) = 0.00825

        ' -0.731 becomes -0.731 - 4.54102 = -5.27202.
        la_twin.reductor.reduccion(1, 23, 1) = -0.731

        la_twin.reductor.reduccion(1, 23, 2) = -1.98

        la_twin.reductor.reduccion(1, 23, 3) = -4.35

        la_twin.reductor.reduccion(1, 23, 4) = -5.59

        la_twin.reductor.reduccion(1, 23, 5) = -4.49

        la_twin.reductor.reduccion(1, 23, 6) = -5.04

        la_twin.reductor.reduccion(1, 23, 7) = -8.45

        la_twin.reductor.reduccion(1, 23, 8) = -11

        la_twin.reductor.reduccion(1, 23, 9) = -12.4

        la_twin.reductor.reduccion(1, 23, 10) = -13.5

        la_twin.reductor.reduccion(1, 23, 11) = -14.6

        la_twin.reductor.reduccion(1, 23, 12) = -14.9

        la_twin.reductor.reduccion(1, 23, 13) = -12.7

        la_twin.reductor.reduccion(1, 23, 14) = -13.6

        la_twin.reductor.reduccion(1, 23, 15) = -20.6

        la_twin.reductor.reduccion(1, 23, 16) = -24.4

        la_twin.reductor.reduccion(1, 23, 17) = -23.1

        la_twin.reductor.reduccion(1, 23, 18) = -22.5

        la_twin.reductor.reduccion(1, 23, 19) = -22.9

        la_twin.reductor.reduccion(1, 23, 20) = -22.9

        la_twin.reductor.reduccion(1, 23, 21) = -21.6

        la_twin.reductor.reduccion(1, 23, 22) = -22.1

        la_twin.reductor.reduccion(1, 23, 23) = -26.1

        la_twin.reductor.reduccion(1, 23, 24) = -28.1

        la_twin.reductor.reduccion(1, 23, 25) = -27.3

        la_twin.reductor.reduccion(1, 23, 26) = -25.9

        la_twin.reductor.reduccion(1, 23, 27) = -23.1

        la_twin.reductor.reduccion(1, 23, 28) = -21.3

        la_twin.reductor.reduccion(1, 23, 29) = -20.4

        la_twin.reductor.reduccion(1, 23, 30) = -21

        la_twin.reductor.reduccion(1, 23, 31) = -25.3

        la_twin.reductor.reduccion(1, 23, 32) = -26.4

        la_twin.reductor.reduccion(1, 23, 33) = -22

        la_twin.reductor.reduccion(1, 23, 34) = -19.4

        la_twin.reductor.reduccion(1, 23, 35) = -18.6

        la_twin.reductor.reduccion(1, 23, 36) = -19.6

        ' Band 24 (frecuencia(24) = 4000). The lowest entry is -26.1, at indices 26 and 46.
        la_twin.reductor.reduccion(1, 24, 36) = -19.2

        la_twin.reductor.reduccion(1, 24, 37) = -21.9

        la_twin.reductor.reduccion(1, 24, 38) = -23.3

        la_twin.reductor.reduccion(1, 24, 39) = -22.8

        la_twin.reductor.reduccion(1, 24, 40) = -22.8

        la_twin.reductor.reduccion(1, 24, 41) = -24.5

        la_twin.reductor.reduccion(1, 24, 42) = -24.4

        la_twin.reductor.reduccion(1, 24, 43) = -20.9

        la_twin.reductor.reduccion(1, 24, 44) = -20.1

        la_twin.reductor.reduccion(1, 24, 45) = -24.2

        ' -26.1 becomes -26.1 - 4.8168 = -30.9168.
        la_twin.reductor.reduccion(1, 24, 46) = -26.1

        la_twin.reductor.reduccion(1, 24, 47) = -24.3

        la_twin.reductor.reduccion(1, 24, 48) = -23.3

        la_twin.reductor.reduccion(1, 24, 49) = -24.2

        la_twin.reductor.reduccion(1, 24, 50) = -23.8

        la_twin.reductor.reduccion(1, 24, 51) = -21.2

        ' -19.2 here, -19.3 at mirror index 20.
        la_twin.reductor.reduccion(1, 24, 52) = -19.2

        la_twin.reductor.reduccion(1, 24, 53) = -17.8

        la_twin.reductor.reduccion(1, 24, 54) = -17.5

        la_twin.reductor.reduccion(1, 24, 55) = -18.8

        la_twin.reductor.reduccion(1, 24, 56) = -19.5

        la_twin.reductor.reduccion(1, 24, 57) = -19.1

        la_twin.reductor.reduccion(1, 24, 58) = -18.8

        la_twin.reductor.reduccion(1, 24, 59) = -18.7

        ' -18.1 appears here, at index 12 and at index 65.
        la_twin.reductor.reduccion(1, 24, 60) = -18.1

        la_twin.reductor.reduccion(1, 24, 61) = -15.7

        la_twin.reductor.reduccion(1, 24, 62) = -15.5

        la_twin.reductor.reduccion(1, 24, 63) = -19.5

        ' -20.9 appears here, at index 8 and at index 43.
        la_twin.reductor.reduccion(1, 24, 64) = -20.9

        la_twin.reductor.reduccion(1, 24, 65) = -18.1

        la_twin.reductor.reduccion(1, 24, 66) = -15.9

        la_twin.reductor.reduccion(1, 24, 67) = -15.4

        la_twin.reductor.reduccion(1, 24, 68) = -12.7

        la_twin.reductor.reduccion(1, 24, 69) = -5.89

        la_twin.reductor.reduccion(1, 24, 70) = -1.47

        la_twin.reductor.reduccion(1, 24, 71) = -0.41

        la_twin.reductor.reduccion(1, 24, 0) = -0.0116

        ' 0.53 is the only positive entry in band 24. After the offset it is 0.53 - 4.8168 =
        ' -4.2868.
        la_twin.reductor.reduccion(1, 24, 1) = 0.53

        la_twin.reductor.reduccion(1, 24, 2) = -1.56

        la_twin.reductor.reduccion(1, 24, 3) = -8.23

        la_twin.reductor.reduccion(1, 24, 4) = -12.8

        la_twin.reductor.reduccion(1, 24, 5) = -14.1

        la_twin.reductor.reduccion(1, 24, 6) = -15.9

        la_twin.reductor.reduccion(1, 24, 7) = -19.7

        la_twin.reductor.reduccion(1, 24, 8) = -20.9

        la_twin.reductor.reduccion(1, 24, 9) = -17.2

        la_twin.reductor.reduccion(1, 24, 10) = -15.4

        la_twin.reductor.reduccion(1, 24, 11) = -17

        la_twin.reductor.reduccion(1, 24, 12) = -18.1

        la_twin.reductor.reduccion(1, 24, 13) = -18.4

        la_twin.reductor.reduccion(1, 24, 14) = -18.8

        la_twin.reductor.reduccion(1, 24, 15) = -19.5

        la_twin.reductor.reduccion(1, 24, 16) = -19.5

        la_twin.reductor.reduccion(1, 24, 17) = -18

        la_twin.reductor.reduccion(1, 24, 18) = -17.4

        la_twin.reductor.reduccion(1, 24, 19) = -18

        la_twin.reductor.reduccion(1, 24, 20) = -19.3

        la_twin.reductor.reduccion(1, 24, 21) = -22.2

        la_twin.reductor.reduccion(1, 24, 22) = -23.8

        la_twin.reductor.reduccion(1, 24, 23) = -23.1

        la_twin.reductor.reduccion(1, 24, 24) = -23.4

        la_twin.reductor.reduccion(1, 24, 25) = -25.9

        la_twin.reductor.reduccion(1, 24, 26) = -26.1

        la_twin.reductor.reduccion(1, 24, 27) = -21.7

        la_twin.reductor.reduccion(1, 24, 28) = -20

        la_twin.reductor.reduccion(1, 24, 29) = -23

        la_twin.reductor.reduccion(1, 24, 30) = -24.5

        la_twin.reductor.reduccion(1, 24, 31) = -23.4

        la_twin.reductor.reduccion(1, 24, 32) = -22.8

        la_twin.reductor.reduccion(1, 24, 33) = -23.7

        la_twin.reductor.reduccion(1, 24, 34) = -23.3

        la_twin.reductor.reduccion(1, 24, 35) = -21.9

        la_twin.reductor.reduccion(1, 24, 36) = -19.2

        ' Band 25 (frecuencia(25) = 5000). The lowest entry is -24.6, at indices 30 and 42.
        ' Indices 69 to 3 include positive entries up to 0.973.
        la_twin.reductor.reduccion(1, 25, 36) = -19.3

        la_twin.reductor.reduccion(1, 25, 37) = -18.9

        la_twin.reductor.reduccion(1, 25, 38) = -19.2

        la_twin.reductor.reduccion(1, 25, 39) = -20.4

        la_twin.reductor.reduccion(1, 25, 40) = -21.8

        la_twin.reductor.reduccion(1, 25, 41) = -24

        ' -24.6 becomes -24.6 - 5.55932 = -30.15932.
        la_twin.reductor.reduccion(1, 25, 42) = -24.6

        la_twin.reductor.reduccion(1, 25, 43) = -22.5

        la_twin.reductor.reduccion(1, 25, 44) = -20.8

        la_twin.reductor.reduccion(1, 25, 45) = -19.1

        la_twin.reductor.reduccion(1, 25, 46) = -18.6

        la_twin.reductor.reduccion(1, 25, 47) = -20.2

        ' -20.8 appears here and at indices 15, 24 and 44.
        la_twin.reductor.reduccion(1, 25, 48) = -20.8

        la_twin.reductor.reduccion(1, 25, 49) = -19.9

        la_twin.reductor.reduccion(1, 25, 50) = -19.4

        la_twin.reductor.reduccion(1, 25, 51) = -19.9

        la_twin.reductor.reduccion(1, 25, 52) = -19.8

        la_twin.reductor.reduccion(1, 25, 53) = -18.3

        la_twin.reductor.reduccion(1, 25, 54) = -18.2

        la_twin.reductor.reduccion(1, 25, 55) = -21

        ' -21.8 appears here, at index 16 and at index 40.
        la_twin.reductor.reduccion(1, 25, 56) = -21.8

        la_twin.reductor.reduccion(1, 25, 57) = -20

        la_twin.reductor.reduccion(1, 25, 58) = -17.7

        la_twin.reductor.reduccion(1, 25, 59) = -14.6

        ' -12.2 equals index 12.
        la_twin.reductor.reduccion(1, 25, 60) = -12.2

        la_twin.reductor.reduccion(1, 25, 61) = -10.3

        la_twin.reductor.reduccion(1, 25, 62) = -9.45

        la_twin.reductor.reduccion(1, 25, 63) = -9.97

        la_twin.reductor.reduccion(1, 25, 64) = -10.6

        la_twin.reductor.reduccion(1, 25, 65) = -12.5

        la_twin.reductor.reduccion(1, 25, 66) = -11.6

        la_twin.reductor.reduccion(1, 25, 67) = -5.94

        la_twin.reductor.reduccion(1, 25, 68) = -1.92

        la_twin.reductor.reduccion(1, 25, 69) = 0.00984

        ' 0.894 becomes 0.894 - 5.55932 = -4.66532.
        la_twin.reductor.reduccion(1, 25, 70) = 0.894

        la_twin.reductor.reduccion(1, 25, 71) = 0.188

        la_twin.reductor.reduccion(1, 25, 0) = -0.0135

        la_twin.reductor.reduccion(1, 25, 1) = 0.921

        ' 0.973 is the row's highest entry. After the offset it becomes 0.973 - 5.55932 =
        ' -4.58632.
        la_twin.reductor.reduccion(1, 25, 2) = 0.973

        la_twin.reductor.reduccion(1, 25, 3) = 0.406

        la_twin.reductor.reduccion(1, 25, 4) = -2.02

        la_twin.reductor.reduccion(1, 25, 5) = -8.2

        la_twin.reductor.reduccion(1, 25, 6) = -11.7

        la_twin.reductor.reduccion(1, 25, 7) = -11.1

        la_twin.reductor.reduccion(1, 25, 8) = -10.5

        la_twin.reductor.reduccion(1, 25, 9) = -9.51

        la_twin.reductor.reduccion(1, 25, 10) = -9.44

        la_twin.reductor.reduccion(1, 25, 11) = -10.4

        la_twin.reductor.reduccion(1, 25, 12) = -12.2

        la_twin.reductor.reduccion(1, 25, 13) = -15.1

        la_twin.reductor.reduccion(1, 25, 14) = -17.8

        la_twin.reductor.reduccion(1, 25, 15) = -20.8

        la_twin.reductor.reduccion(1, 25, 16) = -21.8

        la_twin.reductor.reduccion(1, 25, 17) = -19.3

        la_twin.reductor.reduccion(1, 25, 18) = -18.2

        la_twin.reductor.reduccion(1, 25, 19) = -19.3

        la_twin.reductor.reduccion(1, 25, 20) = -19.8

        la_twin.reductor.reduccion(1, 25, 21) = -19.4

        la_twin.reductor.reduccion(1, 25, 22) = -19.4

        la_twin.reductor.reduccion(1, 25, 23) = -20.6

        la_twin.reductor.reduccion(1, 25, 24) = -20.8

        la_twin.reductor.reduccion(1, 25, 25) = -19.1

        la_twin.reductor.reduccion(1, 25, 26) = -18.6

        la_twin.reductor.reduccion(1, 25, 27) = -19.5

        la_twin.reductor.reduccion(1, 25, 28) = -20.9

        la_twin.reductor.reduccion(1, 25, 29) = -23.6

        la_twin.reductor.reduccion(1, 25, 30) = -24.6

        la_twin.reductor.reduccion(1, 25, 31) = -23.1

        la_twin.reductor.reduccion(1, 25, 32) = -21.7

        la_twin.reductor.reduccion(1, 25, 33) = -20.1

        la_twin.reductor.reduccion(1, 25, 34) = -19.2

        la_twin.reductor.reduccion(1, 25, 35) = -18.9

        la_twin.reductor.reduccion(1, 25, 36) = -19.3

        ' Band 26 (frecuencia(26) = 6300). The lowest entry is -31.9, at index 25.
        la_twin.reductor.reduccion(1, 26, 36) = -20.7

        la_twin.reductor.reduccion(1, 26, 37) = -21.9

        la_twin.reductor.reduccion(1, 26, 38) = -22.7

        la_twin.reductor.reduccion(1, 26, 39) = -23.6

        la_twin.reductor.reduccion(1, 26, 40) = -23.1

        la_twin.reductor.reduccion(1, 26, 41) = -19.7

        la_twin.reductor.reduccion(1, 26, 42) = -18.5

        la_twin.reductor.reduccion(1, 26, 43) = -20.1

        la_twin.reductor.reduccion(1, 26, 44) = -23

        la_twin.reductor.reduccion(1, 26, 45) = -28.7

        ' -31.6 also appears at index 26. After the offset it is -31.6 - 4.44249 = -36.04249.
        la_twin.reductor.reduccion(1, 26, 46) = -31.6

        la_twin.reductor.reduccion(1, 26, 47) = -30.2

        la_twin.reductor.reduccion(1, 26, 48) = -29.2

        la_twin.reductor.reduccion(1, 26, 49) = -29.2

        la_twin.reductor.reduccion(1, 26, 50) = -28.2

        la_twin.reductor.reduccion(1, 26, 51) = -25.2

        la_twin.reductor.reduccion(1, 26, 52) = -23.3

        la_twin.reductor.reduccion(1, 26, 53) = -23.3

        la_twin.reductor.reduccion(1, 26, 54) = -23

        la_twin.reductor.reduccion(1, 26, 55) = -22.3

        la_twin.reductor.reduccion(1, 26, 56) = -21.2

        la_twin.reductor.reduccion(1, 26, 57) = -19.5

        la_twin.reductor.reduccion(1, 26, 58) = -18.5

        la_twin.reductor.reduccion(1, 26, 59) = -18.4

        ' -18.8 equals index 12.
        la_twin.reductor.reduccion(1, 26, 60) = -18.8

        la_twin.reductor.reduccion(1, 26, 61) = -21

        la_twin.reductor.reduccion(1, 26, 62) = -20.8

        la_twin.reductor.reduccion(1, 26, 63) = -15.8

        ' -13.6 here, -13.5 at mirror index 8.
        la_twin.reductor.reduccion(1, 26, 64) = -13.6

        la_twin.reductor.reduccion(1, 26, 65) = -16.4

        ' -16.7 equals index 6.
        la_twin.reductor.reduccion(1, 26, 66) = -16.7

        la_twin.reductor.reduccion(1, 26, 67) = -13

        la_twin.reductor.reduccion(1, 26, 68) = -9.74

        la_twin.reductor.reduccion(1, 26, 69) = -6.98

        la_twin.reductor.reduccion(1, 26, 70) = -4.35

        la_twin.reductor.reduccion(1, 26, 71) = -1.03

        la_twin.reductor.reduccion(1, 26, 0) = 0.0252

        ' -2.06 becomes -2.06 - 4.44249 = -6.50249.
        la_twin.reductor.reduccion(1, 26, 1) = -2.06

        la_twin.reductor.reduccion(1, 26, 2) = -4.41

        la_twin.reductor.reduccion(1, 26, 3) = -6.86

        la_twin.reductor.reduccion(1, 26, 4) = -9.82

        la_twin.reductor.reduccion(1, 26, 5) = -14.5

        la_twin.reductor.reduccion(1, 26, 6) = -16.7

        la_twin.reductor.reduccion(1, 26, 7) = -13.8

        la_twin.reductor.reduccion(1, 26, 8) = -13.5

        la_twin.reductor.reduccion(1, 26, 9) = -18.3

        la_twin.reductor.reduccion(1, 26, 10) = -20.8

        la_twin.reductor.reduccion(1, 26, 11) = -19.6

        la_twin.reductor.reduccion(1, 26, 12) = -18.8

        la_twin.reductor.reduccion(1, 26, 13) = -18.2

        la_twin.reductor.reduccion(1, 26, 14) = -18.5

        la_twin.reductor.reduccion(1, 26, 15) = -20

        la_twin.reductor.reduccion(1, 26, 16) = -21.3

        la_twin.reductor.reduccion(1, 26, 17) = -22.3

        la_twin.reductor.reduccion(1, 26, 18) = -23

        la_twin.reductor.reduccion(1, 26, 19) = -22.6

        la_twin.reductor.reduccion(1, 26, 20) = -23.4

        la_twin.reductor.reduccion(1, 26, 21) = -26.3

        la_twin.reductor.reduccion(1, 26, 22) = -28.2

        la_twin.reductor.reduccion(1, 26, 23) = -28.5

        la_twin.reductor.reduccion(1, 26, 24) = -29.2

        ' -31.9 becomes -31.9 - 4.44249 = -36.34249, band 26's lowest value after the loop.
        la_twin.reductor.reduccion(1, 26, 25) = -31.9

        la_twin.reductor.reduccion(1, 26, 26) = -31.6

        la_twin.reductor.reduccion(1, 26, 27) = -26.7

        la_twin.reductor.reduccion(1, 26, 28) = -22.8

        la_twin.reductor.reduccion(1, 26, 29) = -19.5

        la_twin.reductor.reduccion(1, 26, 30) = -18.5

        la_twin.reductor.reduccion(1, 26, 31) = -21.4

        la_twin.reductor.reduccion(1, 26, 32) = -23.1

        la_twin.reductor.reduccion(1, 26, 33) = -23.1

        la_twin.reductor.reduccion(1, 26, 34) = -22.7

        la_twin.reductor.reduccion(1, 26, 35) = -21.9

        la_twin.reductor.reduccion(1, 26, 36) = -20.7

        ' Band 27 (frecuencia(27) = 8000). The lowest entry is -21.4, at indices 12 and 60. The
        ' largest entry is 1.32, at index 1.
        la_twin.reductor.reduccion(1, 27, 36) = -14.6

        la_twin.reductor.reduccion(1, 27, 37) = -17.6

        la_twin.reductor.reduccion(1, 27, 38) = -19.1

        la_twin.reductor.reduccion(1, 27, 39) = -17.9

        la_twin.reductor.reduccion(1, 27, 40) = -17.4

        la_twin.reductor.reduccion(1, 27, 41) = -17.7

        la_twin.reductor.reduccion(1, 27, 42) = -18.3

        la_twin.reductor.reduccion(1, 27, 43) = -19.7

        la_twin.reductor.reduccion(1, 27, 44) = -20.5

        la_twin.reductor.reduccion(1, 27, 45) = -20.5

        la_twin.reductor.reduccion(1, 27, 46) = -19.8

        la_twin.reductor.reduccion(1, 27, 47) = -17.3

        ' -16.4 appears here and at indices 18, 24, 54 and 57.
        la_twin.reductor.reduccion(1, 27, 48) = -16.4

        la_twin.reductor.reduccion(1, 27, 49) = -17.9

        la_twin.reductor.reduccion(1, 27, 50) = -19.1

        la_twin.reductor.reduccion(1, 27, 51) = -20.2

        la_twin.reductor.reduccion(1, 27, 52) = -20

        la_twin.reductor.reduccion(1, 27, 53) = -17.2

        la_twin.reductor.reduccion(1, 27, 54) = -16.4

        la_twin.reductor.reduccion(1, 27, 55) = -19.5

        ' -20.3 equals index 16.
        la_twin.reductor.reduccion(1, 27, 56) = -20.3

        la_twin.reductor.reduccion(1, 27, 57) = -16.4

        la_twin.reductor.reduccion(1, 27, 58) = -15.4

        la_twin.reductor.reduccion(1, 27, 59) = -20.7

        ' -21.4 becomes -21.4 - 10.82577 = -32.22577.
        la_twin.reductor.reduccion(1, 27, 60) = -21.4

        la_twin.reductor.reduccion(1, 27, 61) = -13

        ' -8.97 here, -8.95 at mirror index 10.
        la_twin.reductor.reduccion(1, 27, 62) = -8.97

        la_twin.reductor.reduccion(1, 27, 63) = -12.6

        la_twin.reductor.reduccion(1, 27, 64) = -13.7

        la_twin.reductor.reduccion(1, 27, 65) = -11.1

        la_twin.reductor.reduccion(1, 27, 66) = -8.48

        la_twin.reductor.reduccion(1, 27, 67) = -6.13

        la_twin.reductor.reduccion(1, 27, 68) = -3.68

        la_twin.reductor.reduccion(1, 27, 69) = -0.498

        ' 1.11 becomes 1.11 - 10.82577 = -9.71577.
        la_twin.reductor.reduccion(1, 27, 70) = 1.11

        la_twin.reductor.reduccion(1, 27, 71) = 0.224

        la_twin.reductor.reduccion(1, 27, 0) = -0.0193

        ' 1.32 becomes 1.32 - 10.82577 = -9.50577, band 27's highest value after the loop.
        la_twin.reductor.reduccion(1, 27, 1) = 1.32

        la_twin.reductor.reduccion(1, 27, 2) = 1.14

        la_twin.reductor.reduccion(1, 27, 3) = -1.3

        la_twin.reductor.reduccion(1, 27, 4) = -3.73

        la_twin.reductor.reduccion(1, 27, 5) = -6.03

        la_twin.reductor.reduccion(1, 27, 6) = -8.54

        la_twin.reductor.reduccion(1, 27, 7) = -12.4

        la_twin.reductor.reduccion(1, 27, 8) = -13.7

        la_twin.reductor.reduccion(1, 27, 9) = -9.16

        la_twin.reductor.reduccion(1, 27, 10) = -8.95

        la_twin.reductor.reduccion(1, 27, 11) = -17.5

        la_twin.reductor.reduccion(1, 27, 12) = -21.4

        la_twin.reductor.reduccion(1, 27, 13) = -17

        la_twin.reductor.reduccion(1, 27, 14) = -15.4

        la_twin.reductor.reduccion(1, 27, 15) = -19

        la_twin.reductor.reduccion(1, 27, 16) = -20.3

        la_twin.reductor.reduccion(1, 27, 17) = -17.3

        la_twin.reductor.reduccion(1, 27, 18) = -16.4

        la_twin.reductor.reduccion(1, 27, 19) = -18.8

        la_twin.reductor.reduccion(1, 27, 20) = -20.1

        la_twin.reductor.reduccion(1, 27, 21) = -19.8

        la_twin.reductor.reduccion(1, 27, 22) = -19

        la_twin.reductor.reduccion(1, 27, 23) = -16.9

        la_twin.reductor.reduccion(1, 27, 24) = -16.4

        la_twin.reductor.reduccion(1, 27, 25) = -18.4

        la_twin.reductor.reduccion(1, 27, 26) = -19.9

        la_twin.reductor.reduccion(1, 27, 27) = -20.5

        la_twin.reductor.reduccion(1, 27, 28) = -20.4

        la_twin.reductor.reduccion(1, 27, 29) = -19.2

        la_twin.reductor.reduccion(1, 27, 30) = -18.2

        la_twin.reductor.reduccion(1, 27, 31) = -17.5

        la_twin.reductor.reduccion(1, 27, 32) = -17.5

        la_twin.reductor.reduccion(1, 27, 33) = -19

        la_twin.reductor.reduccion(1, 27, 34) = -19.1

        la_twin.reductor.reduccion(1, 27, 35) = -17.6

        la_twin.reductor.reduccion(1, 27, 36) = -14.6

        ' Band 28 (frecuencia(28) = 10000). The lowest entry is -23.2, at indices 32, 36 and 40.
        ' Entries near index 0 reach 4.88.
        la_twin.reductor.reduccion(1, 28, 36) = -23.2

        la_twin.reductor.reduccion(1, 28, 37) = -18.1

        la_twin.reductor.reduccion(1, 28, 38) = -16.5

        la_twin.reductor.reduccion(1, 28, 39) = -21.8

        ' -23.2 becomes -23.2 - 7.53968 = -30.73968.
        la_twin.reductor.reduccion(1, 28, 40) = -23.2

        la_twin.reductor.reduccion(1, 28, 41) = -17.7

        la_twin.reductor.reduccion(1, 28, 42) = -15

        la_twin.reductor.reduccion(1, 28, 43) = -16.7

        la_twin.reductor.reduccion(1, 28, 44) = -18

        la_twin.reductor.reduccion(1, 28, 45) = -18.8

        la_twin.reductor.reduccion(1, 28, 46) = -19.4

        la_twin.reductor.reduccion(1, 28, 47) = -19.6

        la_twin.reductor.reduccion(1, 28, 48) = -20.2

        la_twin.reductor.reduccion(1, 28, 49) = -21.9

        la_twin.reductor.reduccion(1, 28, 50) = -22.3

        la_twin.reductor.reduccion(1, 28, 51) = -21.2

        la_twin.reductor.reduccion(1, 28, 52) = -19.5

        la_twin.reductor.reduccion(1, 28, 53) = -16

        ' -15.1 appears here, at index 18 and at index 30.
        la_twin.reductor.reduccion(1, 28, 54) = -15.1

        la_twin.reductor.reduccion(1, 28, 55) = -19.8

        la_twin.reductor.reduccion(1, 28, 56) = -20.9

        la_twin.reductor.reduccion(1, 28, 57) = -15.2

        ' -12.2 here, -12.3 at mirror index 14.
        la_twin.reductor.reduccion(1, 28, 58) = -12.2

        la_twin.reductor.reduccion(1, 28, 59) = -14.5

        la_twin.reductor.reduccion(1, 28, 60) = -14.2

        la_twin.reductor.reduccion(1, 28, 61) = -7.8

        ' -5.85 here, -5.8 at mirror index 10.
        la_twin.reductor.reduccion(1, 28, 62) = -5.85

        la_twin.reductor.reduccion(1, 28, 63) = -12

        ' -14.6 here, -14.5 at mirror index 8.
        la_twin.reductor.reduccion(1, 28, 64) = -14.6

        la_twin.reductor.reduccion(1, 28, 65) = -12.1

        la_twin.reductor.reduccion(1, 28, 66) = -9.14

        la_twin.reductor.reduccion(1, 28, 67) = -5.78

        la_twin.reductor.reduccion(1, 28, 68) = -2.19

        ' 2.91 becomes 2.91 - 7.53968 = -4.62968.
        la_twin.reductor.reduccion(1, 28, 69) = 2.91

        ' 4.78 becomes 4.78 - 7.53968 = -2.75968.
        la_twin.reductor.reduccion(1, 28, 70) = 4.78

        la_twin.reductor.reduccion(1, 28, 71) = 1.05

        ' Index 0 of band 28 is -0.0548. After the band 28 offset: -0.0548 - 7.53968 = -7.59448.
        la_twin.reductor.reduccion(1, 28, 0) = -0.0548

        ' 3.93 becomes 3.93 - 7.53968 = -3.60968.
        la_twin.reductor.reduccion(1, 28, 1) = 3.93

        la_twin.reductor.reduccion(1, 28, 2) = 4.88

        la_twin.reductor.reduccion(1, 28, 3) = 1.29

        la_twin.reductor.reduccion(1, 28, 4) = -2.31

        la_twin.reductor.reduccion(1, 28, 5) = -5.89

        la_twin.reductor.reduccion(1, 28, 6) = -9.22

        la_twin.reductor.reduccion(1, 28, 7) = -13.7

        la_twin.reductor.reduccion(1, 28, 8) = -14.5

        la_twin.reductor.reduccion(1, 28, 9) = -8.03

        la_twin.reductor.reduccion(1, 28, 10) = -5.8

        la_twin.reductor.reduccion(1, 28, 11) = -11.3

        la_twin.reductor.reduccion(1, 28, 12) = -14.2

        la_twin.reductor.reduccion(1, 28, 13) = -11.9

        la_twin.reductor.reduccion(1, 28, 14) = -12.3

        la_twin.reductor.reduccion(1, 28, 15) = -18.4

        la_twin.reductor.reduccion(1, 28, 16) = -20.8

        la_twin.reductor.reduccion(1, 28, 17) = -16.6

        la_twin.reductor.reduccion(1, 28, 18) = -15.1

        la_twin.reductor.reduccion(1, 28, 19) = -17.5

        la_twin.reductor.reduccion(1, 28, 20) = -19.6

        la_twin.reductor.reduccion(1, 28, 21) = -21.6

        la_twin.reductor.reduccion(1, 28, 22) = -22.3

        la_twin.reductor.reduccion(1, 28, 23) = -21.1

        la_twin.reductor.reduccion(1, 28, 24) = -20.1

        la_twin.reductor.reduccion(1, 28, 25) = -19.8

        la_twin.reductor.reduccion(1, 28, 26) = -19.4

        la_twin.reductor.reduccion(1, 28, 27) = -18.9

        la_twin.reductor.reduccion(1, 28, 28) = -17.9

        la_twin.reductor.reduccion(1, 28, 29) = -15

        la_twin.reductor.reduccion(1, 28, 30) = -15.1

        la_twin.reductor.reduccion(1, 28, 31) = -21.1

        la_twin.reductor.reduccion(1, 28, 32) = -23.2

        la_twin.reductor.reduccion(1, 28, 33) = -18.2

        la_twin.reductor.reduccion(1, 28, 34) = -16.4

        la_twin.reductor.reduccion(1, 28, 35) = -18.1

        la_twin.reductor.reduccion(1, 28, 36) = -23.2

        ' Band 29 (frecuencia(29) = 12500). The lowest entry is -28.9, at index 27.
        la_twin.reductor.reduccion(1, 29, 36) = -25.5

        la_twin.reductor.reduccion(1, 29, 37) = -26.3

        la_twin.reductor.reduccion(1, 29, 38) = -26.9

        la_twin.reductor.reduccion(1, 29, 39) = -27.2

        la_twin.reductor.reduccion(1, 29, 40) = -27.3

        la_twin.reductor.reduccion(1, 29, 41) = -26.8

        la_twin.reductor.reduccion(1, 29, 42) = -27

        la_twin.reductor.reduccion(1, 29, 43) = -28.2

        ' -28.8 equals index 28.
        la_twin.reductor.reduccion(1, 29, 44) = -28.8

        la_twin.reductor.reduccion(1, 29, 45) = -28.6

        la_twin.reductor.reduccion(1, 29, 46) = -28.4

        la_twin.reductor.reduccion(1, 29, 47) = -28.6

        la_twin.reductor.reduccion(1, 29, 48) = -27.9

        la_twin.reductor.reduccion(1, 29, 49) = -25.4

        ' -24.5 equals index 22.
        la_twin.reductor.reduccion(1, 29, 50) = -24.5

        la_twin.reductor.reduccion(1, 29, 51) = -26.6

        la_twin.reductor.reduccion(1, 29, 52) = -27.8

        la_twin.reductor.reduccion(1, 29, 53) = -27.6

        la_twin.reductor.reduccion(1, 29, 54) = -26.9

        la_twin.reductor.reduccion(1, 29, 55) = -25.6

        la_twin.reductor.reduccion(1, 29, 56) = -23.7

        la_twin.reductor.reduccion(1, 29, 57) = -19.9

        ' -18.5 equals index 14.
        la_twin.reductor.reduccion(1, 29, 58) = -18.5

        la_twin.reductor.reduccion(1, 29, 59) = -22.7

        ' -22.8 equals index 12.
        la_twin.reductor.reduccion(1, 29, 60) = -22.8

        la_twin.reductor.reduccion(1, 29, 61) = -15.2

        la_twin.reductor.reduccion(1, 29, 62) = -10.5

        la_twin.reductor.reduccion(1, 29, 63) = -9.51

        la_twin.reductor.reduccion(1, 29, 64) = -9.7

        la_twin.reductor.reduccion(1, 29, 65) = -12

        la_twin.reductor.reduccion(1, 29, 66) = -13.4

        la_twin.reductor.reduccion(1, 29, 67) = -14.3

        la_twin.reductor.reduccion(1, 29, 68) = -12.6

        la_twin.reductor.reduccion(1, 29, 69) = -6.29

        la_twin.reductor.reduccion(1, 29, 70) = -2.06

        la_twin.reductor.reduccion(1, 29, 71) = -0.541

        la_twin.reductor.reduccion(1, 29, 0) = -0.00533

        ' 0.0627 is the only positive entry in band 29. After the offset it is 0.0627 - 1.94412 =
        ' -1.88142.
        la_twin.reductor.reduccion(1, 29, 1) = 0.0627

        la_twin.reductor.reduccion(1, 29, 2) = -2.17

        la_twin.reductor.reduccion(1, 29, 3) = -8.67

        la_twin.reductor.reduccion(1, 29, 4) = -12.7

        la_twin.reductor.reduccion(1, 29, 5) = -13.6

        la_twin.reductor.reduccion(1, 29, 6) = -13.3

        la_twin.reductor.reduccion(1, 29, 7) = -10.9

        la_twin.reductor.reduccion(1, 29, 8) = -9.62

        la_twin.reductor.reduccion(1, 29, 9) = -8.65

        la_twin.reductor.reduccion(1, 29, 10) = -10.6

        la_twin.reductor.reduccion(1, 29, 11) = -18.7

        la_twin.reductor.reduccion(1, 29, 12) = -22.8

        la_twin.reductor.reduccion(1, 29, 13) = -19.4

        la_twin.reductor.reduccion(1, 29, 14) = -18.5

        la_twin.reductor.reduccion(1, 29, 15) = -21.4

        la_twin.reductor.reduccion(1, 29, 16) = -23.7

        la_twin.reductor.reduccion(1, 29, 17) = -25.6

        la_twin.reductor.reduccion(1, 29, 18) = -26.9

        la_twin.reductor.reduccion(1, 29, 19) = -27.9

        la_twin.reductor.reduccion(1, 29, 20) = -27.7

        la_twin.reductor.reduccion(1, 29, 21) = -25.3

        la_twin.reductor.reduccion(1, 29, 22) = -24.5

        la_twin.reductor.reduccion(1, 29, 23) = -26.6

        la_twin.reductor.reduccion(1, 29, 24) = -27.9

        la_twin.reductor.reduccion(1, 29, 25) = -28.1

        la_twin.reductor.reduccion(1, 29, 26) = -28.4

        ' -28.9 becomes -28.9 - 1.94412 = -30.84412.
        la_twin.reductor.reduccion(1, 29, 27) = -28.9

        la_twin.reductor.reduccion(1, 29, 28) = -28.8

        la_twin.reductor.reduccion(1, 29, 29) = -27.6

        la_twin.reductor.reduccion(1, 29, 30) = -26.9

        la_twin.reductor.reduccion(1, 29, 31) = -27.2

        la_twin.reductor.reduccion(1, 29, 32) = -27.3

        la_twin.reductor.reduccion(1, 29, 33) = -27.2

        la_twin.reductor.reduccion(1, 29, 34) = -26.9

        la_twin.reductor.reduccion(1, 29, 35) = -26.3

        la_twin.reductor.reduccion(1, 29, 36) = -25.5

        ' Band 30 (frecuencia(30) = 16000). The lowest entry is -38.6, at index 28.
        la_twin.reductor.reduccion(1, 30, 36) = -33.8

        la_twin.reductor.reduccion(1, 30, 37) = -32.3

        la_twin.reductor.reduccion(1, 30, 38) = -30.9

        la_twin.reductor.reduccion(1, 30, 39) = -29.5

        la_twin.reductor.reduccion(1, 30, 40) = -29.1

        la_twin.reductor.reduccion(1, 30, 41) = -29.4

        la_twin.reductor.reduccion(1, 30, 42) = -31.3

        la_twin.reductor.reduccion(1, 30, 43) = -36.8

        ' -38.5 here, -38.6 at mirror index 28. After the offset it is -38.5 - 0.90704 =
        ' -39.40704.
        la_twin.reductor.reduccion(1, 30, 44) = -38.5

        la_twin.reductor.reduccion(1, 30, 45) = -34

        la_twin.reductor.reduccion(1, 30, 46) = -31.3

        la_twin.reductor.reduccion(1, 30, 47) = -31.4

        la_twin.reductor.reduccion(1, 30, 48) = -31.3

        la_twin.reductor.reduccion(1, 30, 49) = -30.2

        la_twin.reductor.reduccion(1, 30, 50) = -30.4

        la_twin.reductor.reduccion(1, 30, 51) = -33.1

        la_twin.reductor.reduccion(1, 30, 52) = -34.5

        la_twin.reductor.reduccion(1, 30, 53) = -34.6

        la_twin.reductor.reduccion(1, 30, 54) = -33.7

        la_twin.reductor.reduccion(1, 30, 55) = -30.7

        la_twin.reductor.reduccion(1, 30, 56) = -29.2

        la_twin.reductor.reduccion(1, 30, 57) = -30.5

        la_twin.reductor.reduccion(1, 30, 58) = -30

        la_twin.reductor.reduccion(1, 30, 59) = -26.4

        ' -23.6 equals index 12.
        la_twin.reductor.reduccion(1, 30, 60) = -23.6

        la_twin.reductor.reduccion(1, 30, 61) = -22

        la_twin.reductor.reduccion(1, 30, 62) = -20.8

        la_twin.reductor.reduccion(1, 30, 63) = -20.4

        la_twin.reductor.reduccion(1, 30, 64) = -19.8

        la_twin.reductor.reduccion(1, 30, 65) = -18.1

        ' -18.2 here, -18 at mirror index 6.
        la_twin.reductor.reduccion(1, 30, 66) = -18.2

        la_twin.reductor.reduccion(1, 30, 67) = -23

        ' -22.5 here, -22.6 at mirror index 4.
        la_twin.reductor.reduccion(1, 30, 68) = -22.5

        la_twin.reductor.reduccion(1, 30, 69) = -13.4

        la_twin.reductor.reduccion(1, 30, 70) = -6.4

        la_twin.reductor.reduccion(1, 30, 71) = -1.57

        la_twin.reductor.reduccion(1, 30, 0) = 0.0191

        ' -1.95 becomes -1.95 - 0.90704 = -2.85704.
        la_twin.reductor.reduccion(1, 30, 1) = -1.95

        la_twin.reductor.reduccion(1, 30, 2) = -6.68

        la_twin.reductor.reduccion(1, 30, 3) = -17.2

        la_twin.reductor.reduccion(1, 30, 4) = -22.6

        la_twin.reductor.reduccion(1, 30, 5) = -19.6

        la_twin.reductor.reduccion(1, 30, 6) = -18

        la_twin.reductor.reduccion(1, 30, 7) = -19

        la_twin.reductor.reduccion(1, 30, 8) = -19.8

        la_twin.reductor.reduccion(1, 30, 9) = -20.1

        la_twin.reductor.reduccion(1, 30, 10) = -20.8

        la_twin.reductor.reduccion(1, 30, 11) = -21.8

        la_twin.reductor.reduccion(1, 30, 12) = -23.6

        la_twin.reductor.reduccion(1, 30, 13) = -27.8

        la_twin.reductor.reduccion(1, 30, 14) = -30

        la_twin.reductor.reduccion(1, 30, 15) = -28.9

        la_twin.reductor.reduccion(1, 30, 16) = -29.2

        la_twin.reductor.reduccion(1, 30, 17) = -31.9

        la_twin.reductor.reduccion(1, 30, 18) = -33.8

        la_twin.reductor.reduccion(1, 30, 19) = -34.7

        la_twin.reductor.reduccion(1, 30, 20) = -34.4

        la_twin.reductor.reduccion(1, 30, 21) = -31.8

        la_twin.reductor.reduccion(1, 30, 22) = -30.4

        la_twin.reductor.reduccion(1, 30, 23) = -31

        la_twin.reductor.reduccion(1, 30, 24) = -31.2

        la_twin.reductor.reduccion(1, 30, 25) = -30.3

        la_twin.reductor.reduccion(1, 30, 26) = -31.4

        la_twin.reductor.reduccion(1, 30, 27) = -36.8

        ' -38.6 becomes -38.6 - 0.90704 = -39.50704, band 30's lowest value after the loop.
        la_twin.reductor.reduccion(1, 30, 28) = -38.6

        la_twin.reductor.reduccion(1, 30, 29) = -34.2

        la_twin.reductor.reduccion(1, 30, 30) = -31.1

        la_twin.reductor.reduccion(1, 30, 31) = -29.6

        la_twin.reductor.reduccion(1, 30, 32) = -29.1

        la_twin.reductor.reduccion(1, 30, 33) = -29.9

        la_twin.reductor.reduccion(1, 30, 34) = -30.9

        la_twin.reductor.reduccion(1, 30, 35) = -32.3

        la_twin.reductor.reduccion(1, 30, 36) = -33.8

        ' Band 31 (frecuencia(31) = 20000). The lowest entry is -41.7, at index 52. It has the
        ' widest swing in the table.
        la_twin.reductor.reduccion(1, 31, 36) = -23.2

        ' -31 equals index 35.
        la_twin.reductor.reduccion(1, 31, 37) = -31

        ' -34.4 here, -34.5 at mirror index 34.
        la_twin.reductor.reduccion(1, 31, 38) = -34.4

        la_twin.reductor.reduccion(1, 31, 39) = -31.4

        la_twin.reductor.reduccion(1, 31, 40) = -28.9

        la_twin.reductor.reduccion(1, 31, 41) = -26

        la_twin.reductor.reduccion(1, 31, 42) = -25.9

        la_twin.reductor.reduccion(1, 31, 43) = -30.4

        la_twin.reductor.reduccion(1, 31, 44) = -34

        la_twin.reductor.reduccion(1, 31, 45) = -37.2

        ' -38.3 here, -38.4 at mirror index 26.
        la_twin.reductor.reduccion(1, 31, 46) = -38.3

        la_twin.reductor.reduccion(1, 31, 47) = -35.5

        la_twin.reductor.reduccion(1, 31, 48) = -34.7

        la_twin.reductor.reduccion(1, 31, 49) = -36.9

        la_twin.reductor.reduccion(1, 31, 50) = -38.9

        la_twin.reductor.reduccion(1, 31, 51) = -41.4

        la_twin.reductor.reduccion(1, 31, 52) = -41.7

        la_twin.reductor.reduccion(1, 31, 53) = -39.3

        la_twin.reductor.reduccion(1, 31, 54) = -35.5

        la_twin.reductor.reduccion(1, 31, 55) = -27.8

        la_twin.reductor.reduccion(1, 31, 56) = -24.1

        la_twin.reductor.reduccion(1, 31, 57) = -27.2

        la_twin.reductor.reduccion(1, 31, 58) = -28.2

        la_twin.reductor.reduccion(1, 31, 59) = -26

        ' -23.1 appears here and at indices 12, 63 and 69.
        la_twin.reductor.reduccion(1, 31, 60) = -23.1

        la_twin.reductor.reduccion(1, 31, 61) = -16.9

        la_twin.reductor.reduccion(1, 31, 62) = -15.5

        la_twin.reductor.reduccion(1, 31, 63) = -23.1

        la_twin.reductor.reduccion(1, 31, 64) = -26

        la_twin.reductor.reduccion(1, 31, 65) = -22.5

        la_twin.reductor.reduccion(1, 31, 66) = -18

        la_twin.reductor.reduccion(1, 31, 67) = -9.3

        ' -8.38 here against -7.95 at mirror index 4.
        la_twin.reductor.reduccion(1, 31, 68) = -8.38

        la_twin.reductor.reduccion(1, 31, 69) = -23.1

        ' -25.8 is a deep dip two steps from index 0. Index 2 holds -26.1.
        la_twin.reductor.reduccion(1, 31, 70) = -25.8

        ' -5.82 becomes -5.82 - 6.13691 = -11.95691.
        la_twin.reductor.reduccion(1, 31, 71) = -5.82

        ' Band 31 is the only row whose index 0 is well away from zero: 0.255. After the offset it
        ' becomes 0.255 - 6.13691 = -5.88191.
        la_twin.reductor.reduccion(1, 31, 0) = 0.255

        ' -18.7 becomes -18.7 - 6.13691 = -24.83691.
        la_twin.reductor.reduccion(1, 31, 1) = -18.7

        la_twin.reductor.reduccion(1, 31, 2) = -26.1

        la_twin.reductor.reduccion(1, 31, 3) = -13.5

        la_twin.reductor.reduccion(1, 31, 4) = -7.95

        la_twin.reductor.reduccion(1, 31, 5) = -13.3

        la_twin.reductor.reduccion(1, 31, 6) = -18.4

        la_twin.reductor.reduccion(1, 31, 7) = -24.5

        la_twin.reductor.reduccion(1, 31, 8) = -26

        la_twin.reductor.reduccion(1, 31, 9) = -18.4

        la_twin.reductor.reduccion(1, 31, 10) = -15.4

        la_twin.reductor.reduccion(1, 31, 11) = -19.6

        la_twin.reductor.reduccion(1, 31, 12) = -23.1

        la_twin.reductor.reduccion(1, 31, 13) = -26.8

        la_twin.reductor.reduccion(1, 31, 14) = -28.1

        la_twin.reductor.reduccion(1, 31, 15) = -24.1

        la_twin.reductor.reduccion(1, 31, 16) = -24.1

        la_twin.reductor.reduccion(1, 31, 17) = -30.5

        la_twin.reductor.reduccion(1, 31, 18) = -35.6

        la_twin.reductor.reduccion(1, 31, 19) = -39.8

        ' -41.6 sits at the mirror of index 52 (72 - 52 = 20), within 0.1 of the row's low.
        la_twin.reductor.reduccion(1, 31, 20) = -41.6

        la_twin.reductor.reduccion(1, 31, 21) = -40.4

        la_twin.reductor.reduccion(1, 31, 22) = -38.8

        la_twin.reductor.reduccion(1, 31, 23) = -35.7

        la_twin.reductor.reduccion(1, 31, 24) = -34.8

        la_twin.reductor.reduccion(1, 31, 25) = -37.5

        la_twin.reductor.reduccion(1, 31, 26) = -38.4

        la_twin.reductor.reduccion(1, 31, 27) = -36.7

        la_twin.reductor.reduccion(1, 31, 28) = -33.9

        la_twin.reductor.reduccion(1, 31, 29) = -28.5

        la_twin.reductor.reduccion(1, 31, 30) = -25.9

        la_twin.reductor.reduccion(1, 31, 31) = -27.1

        la_twin.reductor.reduccion(1, 31, 32) = -29

        la_twin.reductor.reduccion(1, 31, 33) = -33.8

        la_twin.reductor.reduccion(1, 31, 34) = -34.5

        la_twin.reductor.reduccion(1, 31, 35) = -31

        la_twin.reductor.reduccion(1, 31, 36) = -23.2

        ' Applies each band's calibration offset to every angle index. It runs only after every
        ' table entry is written, so any entry set after this loop would keep its raw value.
        For i = 0 To 72

            ' Band 1 offset. Worked value: -0.00152 - 49.59928 = -49.6008. Bands 1 to 4 share raw
            ' values, so their results differ only by the gaps between offsets.
            la_twin.reductor.reduccion(1, 1, i) = la_twin.reductor.reduccion(1, 1, i) - 49.59928
            ' Band 2 offset is 7.97255 smaller than band 1's (49.59928 - 41.62673). Index 0
            ' becomes -41.62825.
            la_twin.reductor.reduccion(1, 2, i) = la_twin.reductor.reduccion(1, 2, i) - 41.62673
            ' Band 3 offset is 7.97264 below band 2's. Index 0 becomes -33.65561.
            la_twin.reductor.reduccion(1, 3, i) = la_twin.reductor.reduccion(1, 3, i) - 33.65409
            ' Band 4 offset is again 7.97264 below band 3's. Index 0 becomes -25.68297.
            la_twin.reductor.reduccion(1, 4, i) = la_twin.reductor.reduccion(1, 4, i) - 25.68145
            ' Band 5 offset steps down by 8.0284. Index 0 becomes -17.65457.
            la_twin.reductor.reduccion(1, 5, i) = la_twin.reductor.reduccion(1, 5, i) - 17.65305
            ' Band 6: index 0 becomes 0.00513 - 16.74911 = -16.74398.
            la_twin.reductor.reduccion(1, 6, i) = la_twin.reductor.reduccion(1, 6, i) - 16.74911
            ' Band 7: index 0 becomes 0.00673 - 9.9047 = -9.89797.
            la_twin.reductor.reduccion(1, 7, i) = la_twin.reductor.reduccion(1, 7, i) - 9.9047
            ' Band 8: index 0 becomes 0.00603 - 6.2872 = -6.28117.
            la_twin.reductor.reduccion(1, 8, i) = la_twin.reductor.reduccion(1, 8, i) - 6.2872
            ' Band 9: index 0 becomes 0.000161 - 4.52907 = -4.528909.
            la_twin.reductor.reduccion(1, 9, i) = la_twin.reductor.reduccion(1, 9, i) - 4.52907
            ' Band 10: index 0 becomes 0.000815 - 3.75809 = -3.757275.
            la_twin.reductor.reduccion(1, 10, i) = la_twin.reductor.reduccion(1, 10, i) - 3.75809
            ' Band 11: index 0 becomes 0.000962 - 2.91463 = -2.913668.
            la_twin.reductor.reduccion(1, 11, i) = la_twin.reductor.reduccion(1, 11, i) - 2.91463
            ' Band 12's offset is larger than band 11's. Index 0 becomes 0.00148 - 5.05253 =
            ' -5.05105.
            la_twin.reductor.reduccion(1, 12, i) = la_twin.reductor.reduccion(1, 12, i) - 5.05253
            ' Band 13: index 0 becomes 0.000165 - 4.08772 = -4.087555.
            la_twin.reductor.reduccion(1, 13, i) = la_twin.reductor.reduccion(1, 13, i) - 4.08772
            ' Band 14: index 0 becomes -0.00141 - 0.77123 = -0.77264.
            la_twin.reductor.reduccion(1, 14, i) = la_twin.reductor.reduccion(1, 14, i) - 0.77123
            ' Band 15: index 0 becomes 0.002 - 1.93648 = -1.93448.
            la_twin.reductor.reduccion(1, 15, i) = la_twin.reductor.reduccion(1, 15, i) - 1.93648
            ' Band 16: index 0 becomes -0.000675 - 0.68304 = -0.683715.
            la_twin.reductor.reduccion(1, 16, i) = la_twin.reductor.reduccion(1, 16, i) - 0.68304
            ' Band 17: index 0 becomes 0.00937 - 2.43871 = -2.42934.
            la_twin.reductor.reduccion(1, 17, i) = la_twin.reductor.reduccion(1, 17, i) - 2.43871
            ' Band 18: index 0 becomes 0.0022 - 1.08602 = -1.08382.
            la_twin.reductor.reduccion(1, 18, i) = la_twin.reductor.reduccion(1, 18, i) - 1.08602
            ' Band 19: index 0 becomes 0.0152 - 1.0075 = -0.9923.
            la_twin.reductor.reduccion(1, 19, i) = la_twin.reductor.reduccion(1, 19, i) - 1.0075
            ' Band 20: index 0 becomes 0.0161 - 1.06609 = -1.04999.
            la_twin.reductor.reduccion(1, 20, i) = la_twin.reductor.reduccion(1, 20, i) - 1.06609
            ' Band 21 keeps its written values. Index 0 stays 0.00849.
            la_twin.reductor.reduccion(1, 21, i) = la_twin.reductor.reduccion(1, 21, i)
            ' Band 22: index 0 becomes -0.0293 - 0.81054 = -0.83984.
            la_twin.reductor.reduccion(1, 22, i) = la_twin.reductor.reduccion(1, 22, i) - 0.81054
            ' Band 23: index 0 becomes 0.00825 - 4.54102 = -4.53277.
            la_twin.reductor.reduccion(1, 23, i) = la_twin.reductor.reduccion(1, 23, i) - 4.54102
            ' Band 24: index 0 becomes -0.0116 - 4.8168 = -4.8284.
            la_twin.reductor.reduccion(1, 24, i) = la_twin.reductor.reduccion(1, 24, i) - 4.8168
            ' Band 25: index 0 becomes -0.0135 - 5.55932 = -5.57282.
            la_twin.reductor.reduccion(1, 25, i) = la_twin.reductor.reduccion(1, 25, i) - 5.55932
            ' Band 26: index 0 becomes 0.0252 - 4.44249 = -4.41729.
            la_twin.reductor.reduccion(1, 26, i) = la_twin.reductor.reduccion(1, 26, i) - 4.44249
            ' Band 27 has the largest offset above band 5. Index 0 becomes -0.0193 - 10.82577 =
            ' -10.84507.
            la_twin.reductor.reduccion(1, 27, i) = la_twin.reductor.reduccion(1, 27, i) - 10.82577
            ' Band 28: index 0 becomes -0.0548 - 7.53968 = -7.59448. The peak of 4.88 at index 2
            ' becomes -2.65968.
            la_twin.reductor.reduccion(1, 28, i) = la_twin.reductor.reduccion(1, 28, i) - 7.53968
            ' Band 29: index 0 becomes -0.00533 - 1.94412 = -1.94945.
            la_twin.reductor.reduccion(1, 29, i) = la_twin.reductor.reduccion(1, 29, i) - 1.94412
            ' Band 30: index 0 becomes 0.0191 - 0.90704 = -0.88794.
            la_twin.reductor.reduccion(1, 30, i) = la_twin.reductor.reduccion(1, 30, i) - 0.90704
            ' Band 31: index 0 becomes 0.255 - 6.13691 = -5.88191. The low of -41.7 at index 52
            ' becomes -47.83691.
            la_twin.reductor.reduccion(1, 31, i) = la_twin.reductor.reduccion(1, 31, i) - 6.13691


        Next

    End Sub

End Class
