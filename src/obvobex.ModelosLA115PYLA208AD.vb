' Builds the built-in settings of two loudspeaker models, stored on the form's la115p and la208ad
' objects: name, weight, high-pass crossover, maximum SPL, two outline drawings, a list of angle
' steps and a reduction table. Each drawing is a set of vertices plus pairs of vertex indices,
' with each pair giving one segment to draw. Both subs follow the same sequence. The reduction
' table is read from an embedded text resource holding measured values at every second position
' from 0 to 36 for each of 31 bands. It is then shifted so its peak is 0, filled at the odd
' positions by averaging, and mirrored so it covers positions 0 to 72.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Sets up la115p in a fixed order: model data first, then the two drawings, the angle list and
    ''' the band list, and last the reduction table, whose build steps depend on running in the
    ''' order shown.
    ''' </summary>
    Private Sub zzz_configuracion_la115p()
        la115p.name = "LA-115P"
        la115p.reductor.correccion_guia_de_onda = True
        la115p.peso = 51.5
        ' The high-pass is initialised at 80 Hz as a Butterworth filter with a 12 dB/oct slope,
        ' using the Cross_over constants for a speaker output.
        la115p.hpf.inicializar(80, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_12dB_OCT, Cross_over.SPEAKER)
        la115p.max_spl = 132
        Dim altura, anchura As Single

        ' altura is the front height, anchura the depth and b the height of the back face. Y
        ' values are negated, so the drawing hangs below Y = 0.
        altura = 0.43
        anchura = 0.54
        Dim b As Single = 0.35
        Dim letra As Integer
        Dim f As Integer

        la115p.imagen.numero_de_puntos = 5
        la115p.imagen.numero_de_lineas = 6

        ' Vertex 0 is the middle of the front face, and 1 and 2 are its top and bottom. Vertices 3
        ' and 4 form the back face of height b, centred on the same axis. With altura 0.43 and b
        ' 0.35, vertex 3 is at Y -0.04 and vertex 4 at -0.39, and their midpoint -0.215 equals
        ' -altura/2.
        la115p.imagen.vertice(0).X = 0
        la115p.imagen.vertice(0).Y = -altura / 2

        la115p.imagen.vertice(1).X = 0
        la115p.imagen.vertice(1).Y = 0

        la115p.imagen.vertice(2).X = 0
        la115p.imagen.vertice(2).Y = -altura

        la115p.imagen.vertice(3).X = -anchura
        la115p.imagen.vertice(3).Y = -(altura - b) / 2

        la115p.imagen.vertice(4).X = -anchura
        la115p.imagen.vertice(4).Y = -(altura - b) / 2 - b

        ' X = 100 puts vertex 5 far in front on the centre axis, so the segment from vertex 0
        ' becomes an aiming line.
        la115p.imagen.vertice(5).X = 100
        la115p.imagen.vertice(5).Y = -altura / 2

        ' Vertices 6 to 8 are fixed coordinates that do not scale with altura or anchura. Of
        ' these, only 7 and 8 are used by the pairs below.
        la115p.imagen.vertice(6).X = 0.08
        la115p.imagen.vertice(6).Y = -0.349

        la115p.imagen.vertice(7).X = -0.304
        la115p.imagen.vertice(7).Y = -0.03

        la115p.imagen.vertice(8).X = -0.304
        la115p.imagen.vertice(8).Y = -0.319

        ' Vertices 9 and 10 repeat the axis from vertex 5 to vertex 0. They are copied from vertex
        ' 0, so they follow altura.
        la115p.imagen.vertice(9).X = 100
        la115p.imagen.vertice(9).Y = la115p.imagen.vertice(0).Y

        la115p.imagen.vertice(10).X = la115p.imagen.vertice(0).X
        la115p.imagen.vertice(10).Y = la115p.imagen.vertice(0).Y

        ' Pair 1 joins vertex 0 to itself. Pairs 2 to 5 trace the outline 1-2, 1-3, 3-4 and 4-2,
        ' and pair 6 draws the axis 0-5.
        la115p.imagen.par_de_puntos(1).numero_1 = 0
        la115p.imagen.par_de_puntos(1).numero_2 = 0

        la115p.imagen.par_de_puntos(2).numero_1 = 1
        la115p.imagen.par_de_puntos(2).numero_2 = 2

        la115p.imagen.par_de_puntos(3).numero_1 = 1
        la115p.imagen.par_de_puntos(3).numero_2 = 3

        la115p.imagen.par_de_puntos(4).numero_1 = 3
        la115p.imagen.par_de_puntos(4).numero_2 = 4

        la115p.imagen.par_de_puntos(5).numero_1 = 4
        la115p.imagen.par_de_puntos(5).numero_2 = 2

        la115p.imagen.par_de_puntos(6).numero_1 = 0
        la115p.imagen.par_de_puntos(6).numero_2 = 5

        ' Pairs 7 to 9 trace the inner contour 2-8-7-1. Pair 10 repeats the front edge 1-2, and
        ' pair 11 draws the axis again through vertices 9 and 10.
        la115p.imagen.par_de_puntos(7).numero_1 = 2
        la115p.imagen.par_de_puntos(7).numero_2 = 8

        la115p.imagen.par_de_puntos(8).numero_1 = 8
        la115p.imagen.par_de_puntos(8).numero_2 = 7

        la115p.imagen.par_de_puntos(9).numero_1 = 7
        la115p.imagen.par_de_puntos(9).numero_2 = 1

        la115p.imagen.par_de_puntos(10).numero_1 = 1
        la115p.imagen.par_de_puntos(10).numero_2 = 2

        la115p.imagen.par_de_puntos(11).numero_1 = 9
        la115p.imagen.par_de_puntos(11).numero_2 = 10

        ' The installation drawing reuses the cabinet corners 0 to 5. It adds vertices 8 and 9 at
        ' Y 0.015, just above the top edge, running from the back to the front, and vertex 10 at
        ' the back-bottom corner.
        la115p.imagen_instalacion.numero_de_puntos = 10
        la115p.imagen_instalacion.numero_de_lineas = 7

        la115p.imagen_instalacion.vertice(0).X = 0
        la115p.imagen_instalacion.vertice(0).Y = -0.172

        la115p.imagen_instalacion.vertice(0).X = 0
        la115p.imagen_instalacion.vertice(0).Y = -altura / 2

        la115p.imagen_instalacion.vertice(1).X = 0
        la115p.imagen_instalacion.vertice(1).Y = 0

        la115p.imagen_instalacion.vertice(2).X = 0
        la115p.imagen_instalacion.vertice(2).Y = -altura

        la115p.imagen_instalacion.vertice(3).X = -anchura
        la115p.imagen_instalacion.vertice(3).Y = -(altura - b) / 2

        la115p.imagen_instalacion.vertice(4).X = -anchura
        la115p.imagen_instalacion.vertice(4).Y = -(altura - b) / 2 - b

        la115p.imagen_instalacion.vertice(5).X = 100
        la115p.imagen_instalacion.vertice(5).Y = -altura / 2

        la115p.imagen_instalacion.vertice(8).X = -anchura
        la115p.imagen_instalacion.vertice(8).Y = +0.015

        la115p.imagen_instalacion.vertice(9).X = 0
        la115p.imagen_instalacion.vertice(9).Y = +0.015

        la115p.imagen_instalacion.vertice(10).X = -anchura
        la115p.imagen_instalacion.vertice(10).Y = -altura

        ' actualizar_puntos is called only on the installation drawing, after all of its vertices
        ' are set.
        la115p.imagen_instalacion.actualizar_puntos()

        ' The angle list has eight entries: index 1 to 8 holds the values 0 to 7, so each index is
        ' its value plus one.
        la115p.numero_de_angulamientos = 8

        la115p.angulamiento(1) = 0
        la115p.angulamiento(2) = 1
        la115p.angulamiento(3) = 2
        la115p.angulamiento(4) = 3
        la115p.angulamiento(5) = 4
        la115p.angulamiento(6) = 5
        la115p.angulamiento(7) = 6
        la115p.angulamiento(8) = 7

        ' There are 31 bands at the one-third-octave centre frequencies from 20 Hz to 20 kHz.
        ' Index f in the reduction table refers to frequencia(f).
        la115p.reductor.numero_de_frecuencias = 31

        la115p.reductor.frecuencia(1) = 20
        la115p.reductor.frecuencia(2) = 25
        la115p.reductor.frecuencia(3) = 31.5
        la115p.reductor.frecuencia(4) = 40
        la115p.reductor.frecuencia(5) = 50
        la115p.reductor.frecuencia(6) = 63
        la115p.reductor.frecuencia(7) = 80
        la115p.reductor.frecuencia(8) = 100
        la115p.reductor.frecuencia(9) = 125
        la115p.reductor.frecuencia(10) = 160
        la115p.reductor.frecuencia(11) = 200
        la115p.reductor.frecuencia(12) = 250
        la115p.reductor.frecuencia(13) = 315
        la115p.reductor.frecuencia(14) = 400
        la115p.reductor.frecuencia(15) = 500
        la115p.reductor.frecuencia(16) = 630
        la115p.reductor.frecuencia(17) = 800
        la115p.reductor.frecuencia(18) = 1000
        la115p.reductor.frecuencia(19) = 1250
        la115p.reductor.frecuencia(20) = 1600
        la115p.reductor.frecuencia(21) = 2000
        la115p.reductor.frecuencia(22) = 2500
        la115p.reductor.frecuencia(23) = 3150
        la115p.reductor.frecuencia(24) = 4000
        la115p.reductor.frecuencia(25) = 5000
        la115p.reductor.frecuencia(26) = 6300
        la115p.reductor.frecuencia(27) = 8000
        la115p.reductor.frecuencia(28) = 10000
        la115p.reductor.frecuencia(29) = 12500
        la115p.reductor.frecuencia(30) = 16000
        la115p.reductor.frecuencia(31) = 20000

        'inventado
        la115p.reductor.correccion_guia_de_onda = True

        ' Clears positions 0 to 72 of every band in slot 1, which is the only first index this sub
        ' writes.
        For f = 1 To 31
            For letra = 0 To 72
                la115p.reductor.reduccion(1, f, letra) = 0
            Next
        Next
        ' The resource holds one number per line, grouped by position: for each even position from
        ' 0 to 36, all 31 bands in order, which is 19 × 31 = 589 lines. Val turns each line into a
        ' number and gives 0 for text it cannot parse.
        Dim streamer As New System.IO.StringReader(My.Resources.la115)
        For letra = 0 To 36 Step 2
            For f = 1 To 31
                la115p.reductor.reduccion(1, f, letra) = Val(streamer.ReadLine())
            Next
        Next
        streamer.Close()

        'reniedo

        Dim maximoreduccion As Single
        ' The peak search covers only the even positions just loaded. The odd ones are still 0 at
        ' this point and would otherwise force the peak to at least 0. The starting value of -1000
        ' lies below the expected readings.
        maximoreduccion = -1000
        For f = 1 To 31
            For letra = 0 To 36 Step 2
                If la115p.reductor.reduccion(1, f, letra) > maximoreduccion Then maximoreduccion = la115p.reductor.reduccion(1, f, letra)
            Next
        Next

        For f = 1 To 31
            For letra = 0 To 36 Step 2
                ' Subtracting the peak makes the largest loaded value 0 and every other value zero
                ' or negative. For example, with a peak of 5, a reading of 2 becomes -3.
                la115p.reductor.reduccion(1, f, letra) = la115p.reductor.reduccion(1, f, letra) - maximoreduccion
            Next
        Next

        'PRIMERA INTERPOLACION
        For f = 1 To 31
            For letra = 1 To 35 Step 2
                ' Each odd position from 1 to 35 becomes the mean of its even neighbours. For
                ' example, with -4 at position 0 and -2 at position 2, position 1 gets -3.
                ' Position 36 keeps its measured value.
                la115p.reductor.reduccion(1, f, letra) = (la115p.reductor.reduccion(1, f, letra + 1) + la115p.reductor.reduccion(1, f, letra - 1)) / 2
            Next
        Next

        'SIMETRIA
        For f = 1 To 31
            For letra = 0 To 36
                ' Mirrors around position 36: 72 - letra copies 0 into 72, 1 into 71 and 36 onto
                ' itself, so positions 37 to 72 repeat positions 35 down to 0. This runs after the
                ' averaging so the mirrored half includes the odd positions.
                la115p.reductor.reduccion(1, f, 72 - letra) = la115p.reductor.reduccion(1, f, letra)
            Next
        Next
    End Sub

    ''' <summary>
    ''' Builds la208ad the same way as la115p, with its own dimensions, crossover and resource. Its
    ''' fixed vertices 6 to 8 use the same coordinates as in the la115p drawing.
    ''' </summary>
    Private Sub zzz_configuracion_la208Ad()
        la208ad.name = "LA-208Ad"
        'CONFIGURACIONES ORIGINALES
        la208ad.reductor.correccion_guia_de_onda = True
        'PESOS
        la208ad.peso = 24.6
        'HPF
        la208ad.hpf.inicializar(250, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        'MAXIMA PRESION
        la208ad.max_spl = 129
        'SISTEMA MODELO 3 VECTORES
        Dim altura, anchura As Single

        ' With altura 0.247 and b 0.18, vertex 3 sits at Y -0.0335 and vertex 4 at -0.2135,
        ' centred on -altura/2 = -0.1235.
        altura = 0.247
        anchura = 0.43
        Dim b As Single = 0.18
        Dim letra As Integer
        Dim f As Integer

        la208ad.imagen.numero_de_puntos = 5
        la208ad.imagen.numero_de_lineas = 6

        la208ad.imagen.vertice(0).X = 0
        la208ad.imagen.vertice(0).Y = -altura / 2

        la208ad.imagen.vertice(1).X = 0
        la208ad.imagen.vertice(1).Y = 0

        la208ad.imagen.vertice(2).X = 0
        la208ad.imagen.vertice(2).Y = -altura

        la208ad.imagen.vertice(3).X = -anchura
        la208ad.imagen.vertice(3).Y = -(altura - b) / 2

        la208ad.imagen.vertice(4).X = -anchura
        la208ad.imagen.vertice(4).Y = -(altura - b) / 2 - b

        la208ad.imagen.vertice(5).X = 100
        la208ad.imagen.vertice(5).Y = -altura / 2

        ' These are the same fixed values as in the la115p drawing, so the inner contour from
        ' pairs 7 to 9 does not follow this cabinet's size.
        la208ad.imagen.vertice(6).X = 0.08
        la208ad.imagen.vertice(6).Y = -0.349

        la208ad.imagen.vertice(7).X = -0.304
        la208ad.imagen.vertice(7).Y = -0.03

        la208ad.imagen.vertice(8).X = -0.304
        la208ad.imagen.vertice(8).Y = -0.319

        la208ad.imagen.vertice(9).X = 100
        la208ad.imagen.vertice(9).Y = la208ad.imagen.vertice(0).Y

        la208ad.imagen.vertice(10).X = la208ad.imagen.vertice(0).X
        la208ad.imagen.vertice(10).Y = la208ad.imagen.vertice(0).Y

        la208ad.imagen.par_de_puntos(1).numero_1 = 0
        la208ad.imagen.par_de_puntos(1).numero_2 = 0

        la208ad.imagen.par_de_puntos(2).numero_1 = 1
        la208ad.imagen.par_de_puntos(2).numero_2 = 2

        la208ad.imagen.par_de_puntos(3).numero_1 = 1
        la208ad.imagen.par_de_puntos(3).numero_2 = 3

        la208ad.imagen.par_de_puntos(4).numero_1 = 3
        la208ad.imagen.par_de_puntos(4).numero_2 = 4

        la208ad.imagen.par_de_puntos(5).numero_1 = 4
        la208ad.imagen.par_de_puntos(5).numero_2 = 2

        la208ad.imagen.par_de_puntos(6).numero_1 = 0
        la208ad.imagen.par_de_puntos(6).numero_2 = 5

        la208ad.imagen.par_de_puntos(7).numero_1 = 2
        la208ad.imagen.par_de_puntos(7).numero_2 = 8

        la208ad.imagen.par_de_puntos(8).numero_1 = 8
        la208ad.imagen.par_de_puntos(8).numero_2 = 7

        la208ad.imagen.par_de_puntos(9).numero_1 = 7
        la208ad.imagen.par_de_puntos(9).numero_2 = 1

        la208ad.imagen.par_de_puntos(10).numero_1 = 1
        la208ad.imagen.par_de_puntos(10).numero_2 = 2

        la208ad.imagen.par_de_puntos(11).numero_1 = 9
        la208ad.imagen.par_de_puntos(11).numero_2 = 10

        la208ad.imagen_instalacion.numero_de_puntos = 10
        la208ad.imagen_instalacion.numero_de_lineas = 7

        la208ad.imagen_instalacion.vertice(0).X = 0
        la208ad.imagen_instalacion.vertice(0).Y = -0.172

        la208ad.imagen_instalacion.vertice(0).X = 0
        la208ad.imagen_instalacion.vertice(0).Y = -altura / 2

        la208ad.imagen_instalacion.vertice(1).X = 0
        la208ad.imagen_instalacion.vertice(1).Y = 0

        la208ad.imagen_instalacion.vertice(2).X = 0
        la208ad.imagen_instalacion.vertice(2).Y = -altura

        la208ad.imagen_instalacion.vertice(3).X = -anchura
        la208ad.imagen_instalacion.vertice(3).Y = -(altura - b) / 2

        la208ad.imagen_instalacion.vertice(4).X = -anchura
        la208ad.imagen_instalacion.vertice(4).Y = -(altura - b) / 2 - b

        la208ad.imagen_instalacion.vertice(5).X = 100
        la208ad.imagen_instalacion.vertice(5).Y = -altura / 2

        ' The raised line at Y 0.015 runs from the back, at X -0.43, to the front, at X 0.
        la208ad.imagen_instalacion.vertice(8).X = -anchura
        la208ad.imagen_instalacion.vertice(8).Y = +0.015

        la208ad.imagen_instalacion.vertice(9).X = 0
        la208ad.imagen_instalacion.vertice(9).Y = +0.015

        la208ad.imagen_instalacion.vertice(10).X = -anchura
        la208ad.imagen_instalacion.vertice(10).Y = -altura

        la208ad.imagen_instalacion.actualizar_puntos()


        ' The angle list matches la115p: index i holds i - 1.
        la208ad.numero_de_angulamientos = 8

        la208ad.angulamiento(1) = 0
        la208ad.angulamiento(2) = 1
        la208ad.angulamiento(3) = 2
        la208ad.angulamiento(4) = 3
        la208ad.angulamiento(5) = 4
        la208ad.angulamiento(6) = 5
        la208ad.angulamiento(7) = 6
        la208ad.angulamiento(8) = 7

        la208ad.reductor.numero_de_frecuencias = 31

        la208ad.reductor.frecuencia(1) = 20
        la208ad.reductor.frecuencia(2) = 25
        la208ad.reductor.frecuencia(3) = 31.5
        la208ad.reductor.frecuencia(4) = 40
        la208ad.reductor.frecuencia(5) = 50
        la208ad.reductor.frecuencia(6) = 63
        la208ad.reductor.frecuencia(7) = 80
        la208ad.reductor.frecuencia(8) = 100
        la208ad.reductor.frecuencia(9) = 125
        la208ad.reductor.frecuencia(10) = 160
        la208ad.reductor.frecuencia(11) = 200
        la208ad.reductor.frecuencia(12) = 250
        la208ad.reductor.frecuencia(13) = 315
        la208ad.reductor.frecuencia(14) = 400
        la208ad.reductor.frecuencia(15) = 500
        la208ad.reductor.frecuencia(16) = 630
        la208ad.reductor.frecuencia(17) = 800
        la208ad.reductor.frecuencia(18) = 1000
        la208ad.reductor.frecuencia(19) = 1250
        la208ad.reductor.frecuencia(20) = 1600
        la208ad.reductor.frecuencia(21) = 2000
        la208ad.reductor.frecuencia(22) = 2500
        la208ad.reductor.frecuencia(23) = 3150
        la208ad.reductor.frecuencia(24) = 4000
        la208ad.reductor.frecuencia(25) = 5000
        la208ad.reductor.frecuencia(26) = 6300
        la208ad.reductor.frecuencia(27) = 8000
        la208ad.reductor.frecuencia(28) = 10000
        la208ad.reductor.frecuencia(29) = 12500
        la208ad.reductor.frecuencia(30) = 16000
        la208ad.reductor.frecuencia(31) = 20000

        'inventado
        la208ad.reductor.correccion_guia_de_onda = True

        For f = 1 To 31
            For letra = 0 To 72
                la208ad.reductor.reduccion(1, f, letra) = 0
            Next
        Next
        ' The la208ad resource must follow the same 589-line layout, grouped by position and then
        ' by band, or values land in the wrong cells.
        Dim streamer As New System.IO.StringReader(My.Resources.la208ad)
        For letra = 0 To 36 Step 2
            For f = 1 To 31
                la208ad.reductor.reduccion(1, f, letra) = Val(streamer.ReadLine())
            Next
        Next
        streamer.Close()
        'reniedo

        Dim maximoreduccion As Single ' Por maximo relativo
        ' As before, only the loaded even positions take part in the peak search, because the odd
        ' ones are still 0.
        maximoreduccion = -1000
        For f = 1 To 31
            For letra = 0 To 36 Step 2
                If la208ad.reductor.reduccion(1, f, letra) > maximoreduccion Then maximoreduccion = la208ad.reductor.reduccion(1, f, letra)
            Next
        Next

        For f = 1 To 31
            For letra = 0 To 36 Step 2
                ' After this shift, the largest la208ad reading is 0 and the others are measured
                ' relative to it.
                la208ad.reductor.reduccion(1, f, letra) = la208ad.reductor.reduccion(1, f, letra) - maximoreduccion
            Next
        Next

        'PRIMERA INTERPOLACION
        For f = 1 To 31
            For letra = 1 To 35 Step 2
                ' Odd positions average their already-shifted neighbours, so they also stay at or
                ' below 0.
                la208ad.reductor.reduccion(1, f, letra) = (la208ad.reductor.reduccion(1, f, letra + 1) + la208ad.reductor.reduccion(1, f, letra - 1)) / 2
            Next
        Next

        'SIMETRIA
        For f = 1 To 31
            For letra = 0 To 36
                ' Mirroring writes positions 36 to 72, with 36 onto itself, which completes all 73
                ' positions of each band.
                la208ad.reductor.reduccion(1, f, 72 - letra) = la208ad.reductor.reduccion(1, f, letra)
            Next
        Next
    End Sub

End Class
