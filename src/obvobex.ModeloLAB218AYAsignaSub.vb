' Builds the LAB-218a subwoofer model in the lab218a object and copies models into numbered slots
' of the subbajo array. The configuration sets a high-pass and a low-pass crossover, a 2D outline
' of seven vertices joined by seven segments, an off-axis reduction table and a maximum SPL.
' asigna_sub_bajo copies name, type, weight, outline, reduction table, max SPL and both filters
' from a source model into one slot. asigna_sub_bajo_respald copies only the reduction table and
' max SPL. In both configuration and copying, the outline arrays are filled before
' actualizar_puntos is called.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form



#Region "Configuracion LAB-218a"
    Sub zzz_configuracion_lab218a()
        With lab218a
            .nombre = "LAB-218a"
            ' Cutoff 32 for the high-pass and 90 for the low-pass; asigna_sub_bajo later reads
            ' these settings back through the filter getters.
            .hpf.inicializar(32, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
            .lpf.inicializar(90, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)
            .imagen.numero_de_puntos = 7
            .imagen.numero_de_lineas = 7
            Dim ancho, largo, profundidad As Single
            ancho = 0.56
            largo = 0.779
            profundidad = 0.1
            ' Vertices 2 to 5 form a rectangle 0.56 wide (Y from -0.28 to 0.28) and 0.779 long,
            ' extending along negative X from the front edge at X = 0. Vertices 6 and 7 sit 0.1
            ' behind that front edge, and vertex 1 is its centre.
            .imagen.vertice(1).X = 0
            .imagen.vertice(1).Y = 0
            .imagen.vertice(2).X = 0
            .imagen.vertice(2).Y = ancho / 2
            .imagen.vertice(3).X = 0
            .imagen.vertice(3).Y = -ancho / 2
            .imagen.vertice(4).X = -largo
            .imagen.vertice(4).Y = -ancho / 2
            .imagen.vertice(5).X = -largo
            .imagen.vertice(5).Y = ancho / 2
            .imagen.vertice(6).X = -profundidad
            .imagen.vertice(6).Y = -ancho / 2
            .imagen.vertice(7).X = -profundidad
            .imagen.vertice(7).Y = ancho / 2
            ' Segments 1 to 4 close the rectangle (2-3-4-5-2). Segment 5 joins 6 and 7, and
            ' segments 6 and 7 join both of them to vertex 1, forming a wedge.
            .imagen.par_de_puntos(1).numero_1 = 2
            .imagen.par_de_puntos(1).numero_2 = 3
            .imagen.par_de_puntos(2).numero_1 = 3
            .imagen.par_de_puntos(2).numero_2 = 4
            .imagen.par_de_puntos(3).numero_1 = 4
            .imagen.par_de_puntos(3).numero_2 = 5
            .imagen.par_de_puntos(4).numero_1 = 5
            .imagen.par_de_puntos(4).numero_2 = 2
            .imagen.par_de_puntos(5).numero_1 = 6
            .imagen.par_de_puntos(5).numero_2 = 7
            .imagen.par_de_puntos(6).numero_1 = 6
            .imagen.par_de_puntos(6).numero_2 = 1
            .imagen.par_de_puntos(7).numero_1 = 1
            .imagen.par_de_puntos(7).numero_2 = 7
            .imagen.actualizar_puntos()

            'REDUCCION EN OFF-AXIS POR CABEZAL
            .reductor.reduccion(1, 1, 0) = -26.14206
            .reductor.reduccion(1, 2, 0) = -20.6095
            .reductor.reduccion(1, 3, 0) = -16.8313
            .reductor.reduccion(1, 4, 0) = -6.8109
            .reductor.reduccion(1, 5, 0) = -2.3493
            .reductor.reduccion(1, 6, 0) = -2.3548
            .reductor.reduccion(1, 7, 0) = -4.5439
            .reductor.reduccion(1, 8, 0) = -4.0282
            .reductor.reduccion(1, 9, 0) = -1.2176
            .reductor.reduccion(1, 10, 0) = -0.1451
            ' Index 11 is the only entry set to zero reduction; every other entry set here is
            ' negative.
            .reductor.reduccion(1, 11, 0) = 0
            .reductor.reduccion(1, 12, 0) = -1.6438
            ' Indices 13 to 31 reuse the index 12 value of -1.6438, so the table stays flat from
            ' index 12 upward. Only the first index 1 and the third index 0 are filled.
            For a = 13 To 31
                .reductor.reduccion(1, a, 0) = .reductor.reduccion(1, 12, 0)
            Next

            .max_spl = 136
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Leaves the slot's name, outline and filters unchanged, replacing only the reduction table
    ''' and max SPL.
    ''' </summary>
    Sub asigna_sub_bajo_respald(ByVal modelo As subbajo, ByVal numero As Integer)

        Me.subbajo(numero).reductor = modelo.reductor
        Me.subbajo(numero).max_spl = modelo.max_spl
    End Sub

    Sub asigna_sub_bajo(ByVal parlante As subbajo, ByVal indice As Integer)

        Me.subbajo(indice).nombre = parlante.nombre
        Me.subbajo(indice).tipo = parlante.tipo
        Me.subbajo(indice).peso = parlante.peso

        Me.subbajo(indice).imagen.numero_de_puntos = parlante.imagen.numero_de_puntos
        Me.subbajo(indice).imagen.numero_de_lineas = parlante.imagen.numero_de_lineas
        ' Both loops stop at the source counts, so destination entries above those counts keep
        ' their previous values.
        For a = 1 To parlante.imagen.numero_de_puntos
            Me.subbajo(indice).imagen.vertice(a).X = parlante.imagen.vertice(a).X
            Me.subbajo(indice).imagen.vertice(a).Y = parlante.imagen.vertice(a).Y
        Next
        For a = 1 To parlante.imagen.numero_de_lineas
            Me.subbajo(indice).imagen.par_de_puntos(a).numero_1 = parlante.imagen.par_de_puntos(a).numero_1
            Me.subbajo(indice).imagen.par_de_puntos(a).numero_2 = parlante.imagen.par_de_puntos(a).numero_2
        Next
        Me.subbajo(indice).imagen.actualizar_puntos()

        Me.subbajo(indice).reductor = parlante.reductor
        Me.subbajo(indice).max_spl = parlante.max_spl
        ' Updates the slot's existing filter objects through setters, one setting at a time.
        Me.subbajo(indice).lpf.setFreq_de_corte(parlante.lpf.getFreq_de_corte())
        Me.subbajo(indice).lpf.setTipoDeFiltro(parlante.lpf.getTipoDeFiltro())
        Me.subbajo(indice).lpf.setOrden(parlante.lpf.getOrden())
        Me.subbajo(indice).lpf.setTipoRadiador(parlante.lpf.getTipoRadiador())

        Me.subbajo(indice).hpf.setFreq_de_corte(parlante.hpf.getFreq_de_corte())
        Me.subbajo(indice).hpf.setTipoDeFiltro(parlante.hpf.getTipoDeFiltro())
        Me.subbajo(indice).hpf.setOrden(parlante.hpf.getOrden())
        Me.subbajo(indice).hpf.setTipoRadiador(parlante.hpf.getTipoRadiador())

    End Sub

End Class
