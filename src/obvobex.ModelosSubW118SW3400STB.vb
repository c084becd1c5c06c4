Partial Public Class obvobex
    Inherits Form

#Region "speaker load"
    ''' <summary>
    ''' Fills the shared w118d object in place: name, weight, max_spl, both filters, an outline and
    ''' a 31-entry table. Nothing is returned, so this must run before any code reads w118d. Running
    ''' it again overwrites the same fields with the same values.
    ''' </summary>
    Public Sub zzz_configuracion_w118d()
        w118d.nombre = "W118D"
        w118d.peso = 34 '14 sin frente inlcuye frente
        w118d.max_spl = 130
        ' Each filter is set through inicializar with value, type, slope and role, in that order.
        ' Here hpf gets 80 and lpf gets 250; the other three routines use the same argument order.
        w118d.hpf.inicializar(80, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        w118d.lpf.inicializar(250, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)

        ' The counts are set before the arrays are filled and match what follows: seven vertices
        ' and five point pairs, each assigned from index 1.
        w118d.imagen.numero_de_puntos = 7
        w118d.imagen.numero_de_lineas = 5
        ' Outline sizes share the units of the vertex coordinates. With ancho 0.54, every side
        ' vertex sits at Y = ±0.27, and the back edge is at X = -0.72.
        Dim ancho As Single = 0.54
        Dim largo_total As Single = 0.72
        Dim largo_bobina As Single
        largo_bobina = 0.1

        'apoyar con cada punto resumido
        w118d.imagen.vertice(1).X = 0
        ' Vertex 1 stays at the origin and appears in no pair, so it is never an end of a drawn
        ' line. The front edge lies on X = 0, and the body extends toward negative X.
        w118d.imagen.vertice(1).Y = 0
        w118d.imagen.vertice(2).X = 0
        w118d.imagen.vertice(2).Y = ancho / 2
        w118d.imagen.vertice(3).X = 0
        w118d.imagen.vertice(3).Y = -ancho / 2
        w118d.imagen.vertice(4).X = -largo_total
        w118d.imagen.vertice(4).Y = -ancho / 2
        w118d.imagen.vertice(5).X = -largo_total
        w118d.imagen.vertice(5).Y = ancho / 2
        ' Vertices 6 and 7 sit largo_bobina (0.1) behind the front edge, one on each side, giving
        ' a cross line inside the rectangle.
        w118d.imagen.vertice(6).X = -largo_bobina
        w118d.imagen.vertice(6).Y = -ancho / 2
        w118d.imagen.vertice(7).X = -largo_bobina
        w118d.imagen.vertice(7).Y = ancho / 2
        'el cuadrado
        w118d.imagen.par_de_puntos(1).numero_1 = 2
        ' Pairs 1 to 4 chain 2-3-4-5 and back to 2, closing the rectangle. Each pair holds two
        ' vertex numbers, so reordering the vertices means renumbering these.
        w118d.imagen.par_de_puntos(1).numero_2 = 3
        w118d.imagen.par_de_puntos(2).numero_1 = 3
        w118d.imagen.par_de_puntos(2).numero_2 = 4
        w118d.imagen.par_de_puntos(3).numero_1 = 4
        w118d.imagen.par_de_puntos(3).numero_2 = 5
        w118d.imagen.par_de_puntos(4).numero_1 = 5
        w118d.imagen.par_de_puntos(4).numero_2 = 2

        ' Pair 5 joins vertices 6 and 7 and is the fifth line counted in numero_de_lineas.
        w118d.imagen.par_de_puntos(5).numero_1 = 6
        w118d.imagen.par_de_puntos(5).numero_2 = 7
        ' This call comes after every vertex and pair is assigned, so anything it derives from
        ' them sees the finished outline.
        w118d.imagen.actualizar_puntos()
        ' Only the middle index varies, from 1 to 31. The first index is fixed at 1 and the third
        ' at 0 in all four routines.
        w118d.reductor.reduccion(1, 1, 0) = -20.09856
        w118d.reductor.reduccion(1, 2, 0) = -15.61015
        w118d.reductor.reduccion(1, 3, 0) = -10.518
        w118d.reductor.reduccion(1, 4, 0) = -4.13072
        ' The table reaches 0 at index 5 and falls off on both sides. It drops to about -20 at
        ' index 1 and falls steadily above index 5 up to index 18.
        w118d.reductor.reduccion(1, 5, 0) = 0
        w118d.reductor.reduccion(1, 6, 0) = -0.6737
        w118d.reductor.reduccion(1, 7, 0) = -1.5391
        w118d.reductor.reduccion(1, 8, 0) = -3.86672
        w118d.reductor.reduccion(1, 9, 0) = -9.17337
        w118d.reductor.reduccion(1, 10, 0) = -16.1911
        w118d.reductor.reduccion(1, 11, 0) = -19.98546
        w118d.reductor.reduccion(1, 12, 0) = -24.05806
        w118d.reductor.reduccion(1, 13, 0) = -27.89872
        w118d.reductor.reduccion(1, 14, 0) = -31.62025
        w118d.reductor.reduccion(1, 15, 0) = -35.42977
        w118d.reductor.reduccion(1, 16, 0) = -39.27278
        w118d.reductor.reduccion(1, 17, 0) = -42.98032
        w118d.reductor.reduccion(1, 18, 0) = -45.09476
        ' From index 18 up, the value is held flat at -45.09476 through index 31. The entries are
        ' written out one by one rather than in a loop.
        w118d.reductor.reduccion(1, 19, 0) = -45.09476
        w118d.reductor.reduccion(1, 20, 0) = -45.09476
        w118d.reductor.reduccion(1, 21, 0) = -45.09476
        w118d.reductor.reduccion(1, 22, 0) = -45.09476
        w118d.reductor.reduccion(1, 23, 0) = -45.09476
        w118d.reductor.reduccion(1, 24, 0) = -45.09476
        w118d.reductor.reduccion(1, 25, 0) = -45.09476
        w118d.reductor.reduccion(1, 26, 0) = -45.09476
        w118d.reductor.reduccion(1, 27, 0) = -45.09476
        w118d.reductor.reduccion(1, 28, 0) = -45.09476
        w118d.reductor.reduccion(1, 29, 0) = -45.09476
        w118d.reductor.reduccion(1, 30, 0) = -45.09476
        w118d.reductor.reduccion(1, 31, 0) = -45.09476
    End Sub

    ''' <summary>
    ''' Same layout as the W118D routine, applied to sw3400. It has a wider, longer outline (0.58 by
    ''' 0.88), hpf at 25 with an 18 dB slope, and lpf at 80. No weight is assigned.
    ''' </summary>
    Public Sub zzz_configuracion_sw3400()
        sw3400.nombre = "LAB-3400"
        sw3400.max_spl = 137
        sw3400.hpf.inicializar(25, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        sw3400.lpf.inicializar(80, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)

        sw3400.imagen.numero_de_puntos = 7
        sw3400.imagen.numero_de_lineas = 5
        Dim ancho As Single = 0.58
        Dim largo_total As Single = 0.88
        Dim largo_bobina As Single
        largo_bobina = 0.1

        'apoyar con cada punto resumido
        sw3400.imagen.vertice(1).X = 0
        sw3400.imagen.vertice(1).Y = 0
        sw3400.imagen.vertice(2).X = 0
        sw3400.imagen.vertice(2).Y = ancho / 2
        sw3400.imagen.vertice(3).X = 0
        sw3400.imagen.vertice(3).Y = -ancho / 2
        sw3400.imagen.vertice(4).X = -largo_total
        sw3400.imagen.vertice(4).Y = -ancho / 2
        sw3400.imagen.vertice(5).X = -largo_total
        sw3400.imagen.vertice(5).Y = ancho / 2
        sw3400.imagen.vertice(6).X = -largo_bobina
        sw3400.imagen.vertice(6).Y = -ancho / 2
        sw3400.imagen.vertice(7).X = -largo_bobina
        sw3400.imagen.vertice(7).Y = ancho / 2
        'el cuadrado
        sw3400.imagen.par_de_puntos(1).numero_1 = 2
        sw3400.imagen.par_de_puntos(1).numero_2 = 3
        sw3400.imagen.par_de_puntos(2).numero_1 = 3
        sw3400.imagen.par_de_puntos(2).numero_2 = 4
        sw3400.imagen.par_de_puntos(3).numero_1 = 4
        sw3400.imagen.par_de_puntos(3).numero_2 = 5
        sw3400.imagen.par_de_puntos(4).numero_1 = 5
        sw3400.imagen.par_de_puntos(4).numero_2 = 2

        sw3400.imagen.par_de_puntos(5).numero_1 = 6
        sw3400.imagen.par_de_puntos(5).numero_2 = 7
        sw3400.imagen.actualizar_puntos()
        ' Here the peak is -0.0025 at index 5, and the low side drops to about -33 at index 1.
        sw3400.reductor.reduccion(1, 1, 0) = -32.95696
        sw3400.reductor.reduccion(1, 2, 0) = -21.74492
        sw3400.reductor.reduccion(1, 3, 0) = -10.6371
        sw3400.reductor.reduccion(1, 4, 0) = -1.2919
        sw3400.reductor.reduccion(1, 5, 0) = -0.0025
        sw3400.reductor.reduccion(1, 6, 0) = -1.94713
        sw3400.reductor.reduccion(1, 7, 0) = -4.39835
        sw3400.reductor.reduccion(1, 8, 0) = -9.61069
        sw3400.reductor.reduccion(1, 9, 0) = -17.92756
        sw3400.reductor.reduccion(1, 10, 0) = -31.48375
        sw3400.reductor.reduccion(1, 11, 0) = -34.15616
        sw3400.reductor.reduccion(1, 12, 0) = -37.11512
        sw3400.reductor.reduccion(1, 13, 0) = -41.61271
        sw3400.reductor.reduccion(1, 14, 0) = -45.50298
        sw3400.reductor.reduccion(1, 15, 0) = -46.17005
        ' Entries 16 to 31 come from a formula instead of literals. Because / is floating division
        ' in Visual Basic, i / 5 is fractional. For example, i = 16 gives -47.04317 - 3.2 =
        ' -50.24317, and i = 31 gives -53.24317, a fall of 0.2 per step.
        For i As Integer = 16 To 31
            sw3400.reductor.reduccion(1, i, 0) = -47.04317 - i / 5
        Next
    End Sub

    ''' <summary>
    ''' Same layout again for stb118: an outline 0.6 wide by 0.73 long, with Butterworth on both
    ''' filters at 32 and 90.
    ''' </summary>
    Public Sub zzz_configuracion_stb118()
        stb118.nombre = "STB-118"
        stb118.max_spl = 129.6
        stb118.hpf.inicializar(32, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        stb118.lpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)

        stb118.imagen.numero_de_puntos = 7
        stb118.imagen.numero_de_lineas = 5
        Dim ancho As Single = 0.6
        Dim largo_total As Single = 0.73
        Dim largo_bobina As Single
        largo_bobina = 0.1

        'apoyar con cada punto resumido
        stb118.imagen.vertice(1).X = 0
        stb118.imagen.vertice(1).Y = 0
        stb118.imagen.vertice(2).X = 0
        stb118.imagen.vertice(2).Y = ancho / 2
        stb118.imagen.vertice(3).X = 0
        stb118.imagen.vertice(3).Y = -ancho / 2
        stb118.imagen.vertice(4).X = -largo_total
        stb118.imagen.vertice(4).Y = -ancho / 2
        stb118.imagen.vertice(5).X = -largo_total
        stb118.imagen.vertice(5).Y = ancho / 2
        stb118.imagen.vertice(6).X = -largo_bobina
        stb118.imagen.vertice(6).Y = -ancho / 2
        stb118.imagen.vertice(7).X = -largo_bobina
        stb118.imagen.vertice(7).Y = ancho / 2
        'el cuadrado
        stb118.imagen.par_de_puntos(1).numero_1 = 2
        stb118.imagen.par_de_puntos(1).numero_2 = 3
        stb118.imagen.par_de_puntos(2).numero_1 = 3
        stb118.imagen.par_de_puntos(2).numero_2 = 4
        stb118.imagen.par_de_puntos(3).numero_1 = 4
        stb118.imagen.par_de_puntos(3).numero_2 = 5
        stb118.imagen.par_de_puntos(4).numero_1 = 5
        stb118.imagen.par_de_puntos(4).numero_2 = 2

        stb118.imagen.par_de_puntos(5).numero_1 = 6
        stb118.imagen.par_de_puntos(5).numero_2 = 7
        stb118.imagen.actualizar_puntos()
        stb118.reductor.reduccion(1, 1, 0) = -22.4249
        stb118.reductor.reduccion(1, 2, 0) = -17.68964
        stb118.reductor.reduccion(1, 3, 0) = -11.50254
        stb118.reductor.reduccion(1, 4, 0) = -1.69363
        stb118.reductor.reduccion(1, 5, 0) = -0.46529
        ' This table peaks at index 6 (-0.00314) rather than index 5, which holds -0.46529.
        stb118.reductor.reduccion(1, 6, 0) = -0.00314
        stb118.reductor.reduccion(1, 7, 0) = -2.49995
        stb118.reductor.reduccion(1, 8, 0) = -5.75862
        stb118.reductor.reduccion(1, 9, 0) = -11.80466
        stb118.reductor.reduccion(1, 10, 0) = -18.73371
        stb118.reductor.reduccion(1, 11, 0) = -22.08947
        stb118.reductor.reduccion(1, 12, 0) = -26.50455
        stb118.reductor.reduccion(1, 13, 0) = -29.46826
        ' Indices 13 to 15 repeat -29.46826. The loop below then starts at -50.24317 for index 16,
        ' a step of about 20.8.
        stb118.reductor.reduccion(1, 14, 0) = -29.46826
        stb118.reductor.reduccion(1, 15, 0) = -29.46826
        ' Same formula and range as the sw3400 loop, so these 16 entries equal that table's
        ' entries exactly.
        For i As Integer = 16 To 31
            stb118.reductor.reduccion(1, i, 0) = -47.04317 - i / 5
        Next
    End Sub

    ''' <summary>
    ''' Same layout for stb218. It shares stb118's filter settings (32 and 90, both Butterworth) but
    ''' has a 0.56 by 0.76 outline and a higher max_spl of 135.7.
    ''' </summary>
    Public Sub zzz_configuracion_stb218()
        stb218.nombre = "STB-218"
        stb218.max_spl = 135.7
        stb218.hpf.inicializar(32, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        stb218.lpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)

        stb218.imagen.numero_de_puntos = 7
        stb218.imagen.numero_de_lineas = 5
        Dim ancho As Single = 0.56
        Dim largo_total As Single = 0.76
        Dim largo_bobina As Single
        largo_bobina = 0.1

        'apoyar con cada punto resumido
        stb218.imagen.vertice(1).X = 0
        stb218.imagen.vertice(1).Y = 0
        stb218.imagen.vertice(2).X = 0
        stb218.imagen.vertice(2).Y = ancho / 2
        stb218.imagen.vertice(3).X = 0
        stb218.imagen.vertice(3).Y = -ancho / 2
        stb218.imagen.vertice(4).X = -largo_total
        stb218.imagen.vertice(4).Y = -ancho / 2
        stb218.imagen.vertice(5).X = -largo_total
        stb218.imagen.vertice(5).Y = ancho / 2
        stb218.imagen.vertice(6).X = -largo_bobina
        stb218.imagen.vertice(6).Y = -ancho / 2
        stb218.imagen.vertice(7).X = -largo_bobina
        stb218.imagen.vertice(7).Y = ancho / 2
        'el cuadrado
        stb218.imagen.par_de_puntos(1).numero_1 = 2
        stb218.imagen.par_de_puntos(1).numero_2 = 3
        stb218.imagen.par_de_puntos(2).numero_1 = 3
        stb218.imagen.par_de_puntos(2).numero_2 = 4
        stb218.imagen.par_de_puntos(3).numero_1 = 4
        stb218.imagen.par_de_puntos(3).numero_2 = 5
        stb218.imagen.par_de_puntos(4).numero_1 = 5
        stb218.imagen.par_de_puntos(4).numero_2 = 2

        stb218.imagen.par_de_puntos(5).numero_1 = 6
        stb218.imagen.par_de_puntos(5).numero_2 = 7
        stb218.imagen.actualizar_puntos()
        stb218.reductor.reduccion(1, 1, 0) = -26.69826
        stb218.reductor.reduccion(1, 2, 0) = -21.85088
        stb218.reductor.reduccion(1, 3, 0) = -13.74034
        stb218.reductor.reduccion(1, 4, 0) = -2.78899
        ' The peak is -0.0026 at index 5, close to the -0.0025 in sw3400's table.
        stb218.reductor.reduccion(1, 5, 0) = -0.0026
        stb218.reductor.reduccion(1, 6, 0) = -1.8998
        stb218.reductor.reduccion(1, 7, 0) = -3.58366
        stb218.reductor.reduccion(1, 8, 0) = -6.66116
        stb218.reductor.reduccion(1, 9, 0) = -12.79711
        stb218.reductor.reduccion(1, 10, 0) = -22.79863
        stb218.reductor.reduccion(1, 11, 0) = -24.61304
        stb218.reductor.reduccion(1, 12, 0) = -30.6418
        ' Indices 13 to 15 hold -33.68168 before the shared formula takes over at index 16 with
        ' -50.24317.
        stb218.reductor.reduccion(1, 13, 0) = -33.68168
        stb218.reductor.reduccion(1, 14, 0) = -33.68168
        stb218.reductor.reduccion(1, 15, 0) = -33.68168
        ' This loop is identical to those in the sw3400 and stb118 routines. A change to the
        ' formula must be made in all three to keep the tables in step.
        For i As Integer = 16 To 31
            stb218.reductor.reduccion(1, i, 0) = -47.04317 - i / 5
        Next
    End Sub

#End Region
End Class
