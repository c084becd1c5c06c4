''' <summary>
''' Keeps shared tables of preset line-array and subwoofer models, with one builder routine per
''' model. Each builder increments the counter for its kind and uses the new value as the slot, so
''' the first model lands in slot 1 and slot 0 stays empty. A builder then creates the model, sets
''' its values, assigns a new figura2d before calling generaImagenSimple, and fills respuesta from
''' slot 1 to 31.
''' </summary>
Public Class Modelos

#Region "Variables"
    ''' <summary>
    ''' Slots 1 to 10 hold models, so an eleventh builder call of one kind indexes slot 11 and
    ''' throws.
    ''' </summary>
    Public Shared lineArrayModel(10) As ModeloDeLineArray
    ''' <summary>
    ''' Counts the models built so far and doubles as the index of the most recent one.
    ''' </summary>
    Public Shared numeroDeModelosLineArray As Integer = 0
    Public Shared subModel(10) As ModeloDeSub
    Public Shared numeroDeModelosSub As Integer = 0


#End Region

#Region "Metodos"

    ''' <summary>
    ''' Registers the subwoofers in a fixed order: MB-118 in slot 1, SB-118 in slot 2 and W118d in
    ''' slot 3. A second call appends copies in slots 4 to 6 instead of replacing them.
    ''' </summary>
    Public Shared Sub inicializar()
        mb118()
        sb118()
        w118d()
    End Sub

    Public Shared Sub cla228()
        numeroDeModelosLineArray = numeroDeModelosLineArray + 1
        ' LA is the slot just claimed, and every later line writes through it.
        Dim LA As Integer = numeroDeModelosLineArray

        lineArrayModel(LA) = New ModeloDeLineArray
        lineArrayModel(LA).name = "CLA-228"
        For a = 1 To 31
            For b = 0 To 36
            Next
        Next

        ' Mirrors each row about column 36: column 36+b takes column 36-b, so column 37 copies 35
        ' and column 72 copies 0, while column 36 and row 0 stay as they are.
        For a = 1 To 31
            For b = 0 To 36
                lineArrayModel(LA).patron(a, b + 36) = lineArrayModel(LA).patron(a, 36 - b)
            Next
        Next

        lineArrayModel(LA).alto = 1
        lineArrayModel(LA).profundidad = 2
        lineArrayModel(LA).trasero = 0.1

        ' generaImagenSimple writes into imagen, so the figura2d must exist first.
        lineArrayModel(LA).imagen = New figura2d
        lineArrayModel(LA).generaImagenSimple()
    End Sub

    Public Shared Sub w118d()
        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim SB As Integer = numeroDeModelosSub

        subModel(SB) = New ModeloDeSub
        subModel(SB).name = "W118d"
        subModel(SB).peso = 35.5
        subModel(SB).maxSpl = 130
        ' hpf and lpf already exist from the ModeloDeSub constructor, so they are configured in
        ' place.
        subModel(SB).hpf.inicializar(20, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        subModel(SB).lpf.inicializar(500, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)
        subModel(SB).alto = 0.505
        subModel(SB).profundidad = 0.65

        subModel(SB).imagen = New figura2d
        subModel(SB).generaImagenSimple()
        ' Unlike the other two builders, this one also computes the outline's points right away.
        subModel(SB).imagen.actualizar_puntos()

        ' Slot 5 holds the largest value, 0, and slots 18 to 31 repeat one final value.
        subModel(SB).respuesta(1) = -20.09856
        subModel(SB).respuesta(2) = -15.61015
        subModel(SB).respuesta(3) = -10.518
        subModel(SB).respuesta(4) = -4.13072
        subModel(SB).respuesta(5) = 0
        subModel(SB).respuesta(6) = -0.6737
        subModel(SB).respuesta(7) = -1.5391
        subModel(SB).respuesta(8) = -3.86672
        subModel(SB).respuesta(9) = -9.17337
        subModel(SB).respuesta(10) = -16.1911
        subModel(SB).respuesta(11) = -19.98546
        subModel(SB).respuesta(12) = -24.05806
        subModel(SB).respuesta(13) = -27.89872
        subModel(SB).respuesta(14) = -31.62025
        subModel(SB).respuesta(15) = -35.42977
        subModel(SB).respuesta(16) = -39.27278
        subModel(SB).respuesta(17) = -42.98032
        subModel(SB).respuesta(18) = -45.09476
        subModel(SB).respuesta(19) = -45.09476
        subModel(SB).respuesta(20) = -45.09476
        subModel(SB).respuesta(21) = -45.09476
        subModel(SB).respuesta(22) = -45.09476
        subModel(SB).respuesta(23) = -45.09476
        subModel(SB).respuesta(24) = -45.09476
        subModel(SB).respuesta(25) = -45.09476
        subModel(SB).respuesta(26) = -45.09476
        subModel(SB).respuesta(27) = -45.09476
        subModel(SB).respuesta(28) = -45.09476
        subModel(SB).respuesta(29) = -45.09476
        subModel(SB).respuesta(30) = -45.09476
        subModel(SB).respuesta(31) = -45.09476

    End Sub

    Public Shared Sub sb118()
        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim SB As Integer = numeroDeModelosSub

        subModel(SB) = New ModeloDeSub
        subModel(SB).name = "SB-118"
        subModel(SB).peso = 34
        subModel(SB).maxSpl = 125
        subModel(SB).hpf.inicializar(32, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_18dB_OCT, Cross_over.SPEAKER)
        subModel(SB).lpf.inicializar(90, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)
        subModel(SB).alto = 0.561
        subModel(SB).profundidad = 0.593

        subModel(SB).imagen = New figura2d
        subModel(SB).generaImagenSimple()

        ' The largest value, 0, sits in slot 15.
        subModel(SB).respuesta(1) = -23.68183
        subModel(SB).respuesta(2) = -20.20309
        subModel(SB).respuesta(3) = -15.59839
        subModel(SB).respuesta(4) = -9.96238
        subModel(SB).respuesta(5) = -6.35962
        subModel(SB).respuesta(6) = -2.90512
        subModel(SB).respuesta(7) = -0.47479
        subModel(SB).respuesta(8) = -1.07354
        subModel(SB).respuesta(9) = -0.93657
        subModel(SB).respuesta(10) = -1.88726
        subModel(SB).respuesta(11) = -2.22435
        subModel(SB).respuesta(12) = -0.90551
        subModel(SB).respuesta(13) = -1.36559
        subModel(SB).respuesta(14) = -0.40698
        subModel(SB).respuesta(15) = 0
        subModel(SB).respuesta(16) = -1.86173
        subModel(SB).respuesta(17) = -6.96702
        subModel(SB).respuesta(18) = -3.04562
        ' Past slot 18 the response falls by 3 per slot, so slot 19 is -6.04562 and slot 31 is
        ' -42.04562.
        For i = 19 To 31
            subModel(SB).respuesta(i) = subModel(SB).respuesta(18) - 3 * (i - 18)
        Next
    End Sub

    Public Shared Sub mb118()
        numeroDeModelosSub = numeroDeModelosSub + 1
        Dim SB As Integer = numeroDeModelosSub

        subModel(SB) = New ModeloDeSub
        subModel(SB).name = "MB-118"
        subModel(SB).peso = 34
        subModel(SB).hpf.inicializar(80, Cross_over.TYPE_BUTTERWORTH, Cross_over.SLOPE_24dB_OCT, Cross_over.SPEAKER)
        subModel(SB).lpf.inicializar(250, Cross_over.TYPE_LINKWITZ_RILEY, Cross_over.SLOPE_24dB_OCT, Cross_over.SUBBAJO)
        subModel(SB).maxSpl = 130
        subModel(SB).alto = 0.54
        subModel(SB).profundidad = 0.4

        subModel(SB).imagen = New figura2d
        subModel(SB).imagen.numeroDePuntoAnclajeInferior = 3
        subModel(SB).generaImagenSimple()

        subModel(SB).respuesta(1) = -30
        subModel(SB).respuesta(2) = -25
        subModel(SB).respuesta(3) = -20
        subModel(SB).respuesta(4) = -17
        subModel(SB).respuesta(5) = -13.56333
        subModel(SB).respuesta(6) = -9.84435
        subModel(SB).respuesta(7) = -1.8254
        subModel(SB).respuesta(8) = -2.3654
        subModel(SB).respuesta(9) = 0.0029
        subModel(SB).respuesta(10) = -0.5967
        subModel(SB).respuesta(11) = 0
        subModel(SB).respuesta(12) = -1
        subModel(SB).respuesta(13) = -4
        subModel(SB).respuesta(14) = -17.98083
        subModel(SB).respuesta(15) = -25.73983
        ' Each slot past 15 drops by 3 per slot from slot 15, so slot 16 is -28.73983 and slot 31
        ' is -73.73983.
        For i = 16 To 31
            subModel(SB).respuesta(i) = subModel(SB).respuesta(15) - 3 * (i - 15)
        Next

    End Sub

#End Region

End Class
