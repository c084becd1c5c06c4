''' <summary>
''' Lays out a hung speaker array: up to two subwoofer units at the top and up to 16 speakers
''' chained below them, all turned by one rotation. Both positioning routines first copy modelSub's
''' outline into each subwoofer slot through autoCopiaImagenDeModelo, so modelSub must be set
''' beforehand. They then place the subwoofers from ubicacion and pick the first speaker's start
''' point from the subwoofer count. Each further speaker starts at a point of the one before it and
''' adds its own angle to the previous rotation. A second chain of installation images is then laid
''' out from ubicacion itself.
''' </summary>
Public Class linearray

#Region "Variables"

    ''' <summary>
    ''' The constructor fixes these at 16 and 2, and they bound the arrays and the loops that mark
    ''' or copy slots.
    ''' </summary>
    Public numero_maximo_de_speakers As Integer
    Public numero_maximo_de_subbajos As Integer

    Public estado As Boolean
    Public speaker() As altavozarray
    Public ubicacion As PointF
    Public rotacion As Double
    ''' <summary>
    ''' Speakers 1 to numero_de_speakers are laid out and marked active, so this must not exceed
    ''' numero_maximo_de_speakers.
    ''' </summary>
    Public numero_de_speakers As Integer

    Public lapiz As System.Drawing.Pen

    Public subbajo() As subbajo
    ''' <summary>
    ''' Selects the 0, 1 or 2 branch when positioning; any other value leaves the first speaker's
    ''' start at (0, 0) in actualizar_puntos and at ubicacion in actualizar_puntos2.
    ''' </summary>
    Public numero_de_subbajos As Integer

    Public modelSub As ModeloDeSub
    Public model As ModeloDeLineArray

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Places subbajo(1) on every call, whatever numero_de_subbajos is, and takes the next start
    ''' point from the anchor points of the computed outlines.
    ''' </summary>
    Public Sub actualizar_puntos()
        autoCopiaImagenDeModelo()
        Dim i As Integer
        Dim punto As PointF
        Dim PuntoDeUnion As PointF
        punto = New PointF
        PuntoDeUnion = New PointF
        PuntoDeUnion.X = 0
        ' The join offset is half a subwoofer height along -Y before rotation, so with alto 0.561
        ' and no rotation the first subwoofer's location is 0.2805 less in Y than ubicacion.
        PuntoDeUnion.Y = (Me.subbajo(1).alto) / 2 * (-1)
        PuntoDeUnion = Me.subbajo(1).imagen.rotar(PuntoDeUnion, Me.rotacion)
        Me.subbajo(1).imagen.ubicacion.X = Me.ubicacion.X + PuntoDeUnion.X
        Me.subbajo(1).imagen.ubicacion.Y = Me.ubicacion.Y + PuntoDeUnion.Y
        Me.subbajo(1).imagen.rotacion = Me.rotacion
        Me.subbajo(1).imagen.actualizar_puntos()
        If numero_de_subbajos = 0 Then
            punto.X = Me.ubicacion.X
            punto.Y = Me.ubicacion.Y
        ElseIf numero_de_subbajos = 1 Then
            punto.X = Me.subbajo(1).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).X
            punto.Y = Me.subbajo(1).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).Y
        ElseIf numero_de_subbajos = 2 Then
            ' The second subwoofer is offset from the first one's lower anchor by the same rotated
            ' half height.
            Me.subbajo(2).imagen.ubicacion.X = Me.subbajo(1).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).X + PuntoDeUnion.X
            Me.subbajo(2).imagen.ubicacion.Y = Me.subbajo(1).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).Y + PuntoDeUnion.Y
            Me.subbajo(2).imagen.rotacion = Me.rotacion
            Me.subbajo(2).imagen.actualizar_puntos()
            ' The anchor number is read from subbajo(1); autoCopiaImagenDeModelo gave both slots
            ' the model's value.
            punto.X = Me.subbajo(2).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).X
            punto.Y = Me.subbajo(2).imagen.p(Me.subbajo(1).imagen.numeroDePuntoAnclajeInferior).Y
        End If
        ' The first speaker is made active even when numero_de_speakers is 0.
        Me.speaker(1).estado = True
        Me.speaker(1).imagen.ubicacion.X = punto.X
        Me.speaker(1).imagen.ubicacion.Y = punto.Y
        Me.speaker(1).imagen.rotacion = Me.rotacion
        Me.speaker(1).imagen.actualizar_puntos()

        ' Rotations accumulate: with rotacion 0 and rotacion_propia 2 and 3 on speakers 2 and 3,
        ' their rotations are 2 and 5. Each speaker also starts at point 2 of the previous
        ' outline, so speakers must be processed from 1 upward.
        For i = 2 To Me.numero_de_speakers
            Me.speaker(i).imagen.rotacion = Me.speaker(i).imagen.rotacion_propia + Me.speaker(i - 1).imagen.rotacion
            Me.speaker(i).imagen.ubicacion = Me.speaker(i - 1).imagen.p(2)
            Me.speaker(i).imagen.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen.actualizar_puntos()
            Me.speaker(i).estado = True
        Next

        ' Marks the slots beyond the active count inactive, so with numero_de_speakers 0 speaker 1
        ' ends up inactive after all.
        If Me.numero_de_speakers < Me.numero_maximo_de_speakers Then
            For i = Me.numero_de_speakers + 1 To Me.numero_maximo_de_speakers
                Me.speaker(i).estado = False
            Next
        End If


        ' The installation chain starts at ubicacion rather than below the subwoofers.
        Me.speaker(1).imagen_instalacion.ubicacion.X = Me.ubicacion.X
        Me.speaker(1).imagen_instalacion.ubicacion.Y = Me.ubicacion.Y
        Me.speaker(1).imagen_instalacion.rotacion = Me.rotacion
        Me.speaker(1).imagen_instalacion.actualizar_puntos()

        For i = 2 To Me.numero_de_speakers
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i).imagen_instalacion.rotacion_propia + Me.speaker(i - 1).imagen_instalacion.rotacion
            Me.speaker(i).imagen_instalacion.ubicacion = Me.speaker(i - 1).imagen_instalacion.p(2)
            ' This second assignment wins, so each installation image takes the rotation already
            ' computed for the matching speaker image.
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen_instalacion.actualizar_puntos()
            Me.speaker(i).estado = True
        Next
    End Sub

    ''' <summary>
    ''' Takes the subwoofer and first-speaker positions from multiples of subbajo(1).alto rather
    ''' than from computed anchor points, and leaves the subwoofers unmoved when there are none.
    ''' </summary>
    Public Sub actualizar_puntos2()
        autoCopiaImagenDeModelo()
        Dim i As Integer
        Dim punto As PointF
        punto.X = Me.ubicacion.X
        punto.Y = Me.ubicacion.Y
        Dim PuntoDeUnion As PointF
        Dim PuntoDeUnion1 As PointF
        Dim PuntoDeUnion2 As PointF

        If Me.numero_de_subbajos = 0 Then
        ElseIf Me.numero_de_subbajos = 1 Then

            PuntoDeUnion.X = 0
            PuntoDeUnion.Y = (Me.subbajo(1).alto) / 2 * (-1)
            PuntoDeUnion = Me.subbajo(1).imagen.rotar(PuntoDeUnion, Me.rotacion)
            PuntoDeUnion1.X = 0
            ' With alto 0.561, the subwoofer centre is 0.2805 and the speaker start 0.561 from
            ' ubicacion along -Y, before rotation.
            PuntoDeUnion1.Y = (Me.subbajo(1).alto) * (-1)
            PuntoDeUnion1 = Me.subbajo(1).imagen.rotar(PuntoDeUnion1, Me.rotacion)
            Me.subbajo(1).imagen.ubicacion.Y = Me.ubicacion.Y + PuntoDeUnion.Y
            Me.subbajo(1).imagen.ubicacion.X = Me.ubicacion.X + PuntoDeUnion.X
            Me.subbajo(1).imagen.rotacion = Me.rotacion
            Me.subbajo(1).imagen.actualizar_puntos()
            punto.X = Me.ubicacion.X + PuntoDeUnion1.X
            punto.Y = Me.ubicacion.Y + PuntoDeUnion1.Y

        ElseIf Me.numero_de_subbajos = 2 Then

            PuntoDeUnion.X = 0
            PuntoDeUnion.Y = (Me.subbajo(1).alto) / 2 * (-1)
            PuntoDeUnion = Me.subbajo(1).imagen.rotar(PuntoDeUnion, Me.rotacion)
            PuntoDeUnion1.X = 0
            ' Puts the second subwoofer centre at 1.5 heights and the speaker start at 2 heights,
            ' for example 0.8415 and 1.122 with alto 0.561.
            PuntoDeUnion1.Y = (Me.subbajo(1).alto) / 2 * (-1) - Me.subbajo(1).alto
            PuntoDeUnion1 = Me.subbajo(1).imagen.rotar(PuntoDeUnion1, Me.rotacion)
            PuntoDeUnion2.X = 0
            PuntoDeUnion2.Y = (Me.subbajo(1).alto) * (-2)
            PuntoDeUnion2 = Me.subbajo(1).imagen.rotar(PuntoDeUnion2, Me.rotacion)
            Me.subbajo(1).imagen.ubicacion.Y = Me.ubicacion.Y + PuntoDeUnion.Y
            Me.subbajo(1).imagen.ubicacion.X = Me.ubicacion.X + PuntoDeUnion.X
            Me.subbajo(1).imagen.rotacion = Me.rotacion
            Me.subbajo(1).imagen.actualizar_puntos()
            Me.subbajo(2).imagen.ubicacion.Y = Me.ubicacion.Y + PuntoDeUnion1.Y
            Me.subbajo(2).imagen.ubicacion.X = Me.ubicacion.X + PuntoDeUnion1.X
            Me.subbajo(2).imagen.rotacion = Me.rotacion
            Me.subbajo(2).imagen.actualizar_puntos()
            punto.X = Me.ubicacion.X + PuntoDeUnion2.X
            punto.Y = Me.ubicacion.Y + PuntoDeUnion2.Y
        End If

        Me.speaker(1).estado = True
        Me.speaker(1).imagen.ubicacion.X = punto.X
        Me.speaker(1).imagen.ubicacion.Y = punto.Y
        Me.speaker(1).imagen.rotacion = Me.rotacion
        Me.speaker(1).imagen.actualizar_puntos()

        For i = 2 To Me.numero_de_speakers
            Me.speaker(i).imagen.rotacion = Me.speaker(i).imagen.rotacion_propia + Me.speaker(i - 1).imagen.rotacion
            ' Here each speaker starts at the previous speaker's lower anchor point instead of at
            ' point 2.
            Me.speaker(i).imagen.ubicacion = Me.speaker(i - 1).imagen.p(speaker(i - 1).numeroDePuntoAnclajeInferior)
            Me.speaker(i).imagen.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen.actualizar_puntos()
            Me.speaker(i).estado = True
        Next

        If Me.numero_de_speakers < Me.numero_maximo_de_speakers Then
            For i = Me.numero_de_speakers + 1 To Me.numero_maximo_de_speakers
                Me.speaker(i).estado = False
            Next
        End If


        Me.speaker(1).imagen_instalacion.ubicacion.X = Me.ubicacion.X
        Me.speaker(1).imagen_instalacion.ubicacion.Y = Me.ubicacion.Y
        Me.speaker(1).imagen_instalacion.rotacion = Me.rotacion
        Me.speaker(1).imagen_instalacion.actualizar_puntos()

        For i = 2 To Me.numero_de_speakers
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i).imagen_instalacion.rotacion_propia + Me.speaker(i - 1).imagen_instalacion.rotacion
            Me.speaker(i).imagen_instalacion.ubicacion = Me.speaker(i - 1).imagen_instalacion.p(2)
            Me.speaker(i).imagen_instalacion.rotacion = Me.speaker(i - 1).imagen.rotacion + Me.speaker(i).imagen.rotacion_propia
            Me.speaker(i).imagen_instalacion.actualizar_puntos()
            Me.speaker(i).estado = True
        Next
    End Sub

    ''' <summary>
    ''' Copies shape data, not computed points, from modelSub into every subwoofer slot up to
    ''' numero_maximo_de_subbajos; each image's actualizar_puntos computes positions later. modelSub
    ''' must be assigned before any call.
    ''' </summary>
    Public Sub autoCopiaImagenDeModelo()
        Dim figuraTempSubbajo As subbajo
        For j = 1 To Me.numero_maximo_de_subbajos
            figuraTempSubbajo = Me.subbajo(j)

            figuraTempSubbajo.imagen.numero_de_puntos = Me.modelSub.imagen.numero_de_puntos
            figuraTempSubbajo.imagen.numero_de_lineas = Me.modelSub.imagen.numero_de_lineas
            figuraTempSubbajo.imagen.numeroDePuntoAnclajeInferior = Me.modelSub.imagen.numeroDePuntoAnclajeInferior
            figuraTempSubbajo.imagen.numeroDePuntoAnclajeSuperior = Me.modelSub.imagen.numeroDePuntoAnclajeSuperior
            figuraTempSubbajo.alto = Me.modelSub.alto
            figuraTempSubbajo.profundidad = Me.modelSub.profundidad

            ' Only entries 1 up to the model's counts are copied, so any higher entries left from
            ' an earlier shape stay as they were.
            For i = 1 To Me.modelSub.imagen.numero_de_puntos
                figuraTempSubbajo.imagen.vertice(i).x = Me.modelSub.imagen.vertice(i).x
                figuraTempSubbajo.imagen.vertice(i).y = Me.modelSub.imagen.vertice(i).y
            Next
            For k = 1 To Me.modelSub.imagen.numero_de_lineas
                figuraTempSubbajo.imagen.par_de_puntos(k).numero_1 = Me.modelSub.imagen.par_de_puntos(k).numero_1
                figuraTempSubbajo.imagen.par_de_puntos(k).numero_2 = Me.modelSub.imagen.par_de_puntos(k).numero_2
            Next
        Next
    End Sub

    ''' <summary>
    ''' The arrays are sized 0 to 16 and 0 to 2 and filled from index 1, leaving slot 0 unset.
    ''' </summary>
    Public Sub New()
        Me.numero_maximo_de_speakers = 16
        Me.numero_maximo_de_subbajos = 2
        ReDim Me.speaker(Me.numero_maximo_de_speakers)
        ReDim Me.subbajo(2)
        Me.numero_de_subbajos = 0
        For i = 1 To Me.numero_maximo_de_speakers
            Me.speaker(i) = New altavozarray
        Next
        Me.lapiz = New Pen(Color.Black)
        For i = 1 To 2
            Me.subbajo(i) = New subbajo
        Next

    End Sub

    ''' <summary>
    ''' Copies the given unit's name, type, weight, outline, reductor and max_spl into both slots
    ''' and recomputes each outline at its current place; alto and profundidad are not copied.
    ''' autoCopiaImagenDeModelo replaces this outline from modelSub on the next positioning call.
    ''' </summary>
    Public Sub recibe_subbajo(ByVal parlante As subbajo)
        Dim i As Integer
        For j = 1 To 2
            Me.subbajo(j).nombre = parlante.nombre
            Me.subbajo(j).tipo = parlante.tipo
            Me.subbajo(j).peso = parlante.peso
            Me.subbajo(j).imagen.numero_de_puntos = parlante.imagen.numero_de_puntos
            Me.subbajo(j).imagen.numero_de_lineas = parlante.imagen.numero_de_lineas
            For i = 1 To parlante.imagen.numero_de_puntos
                Me.subbajo(j).imagen.vertice(i).X = parlante.imagen.vertice(i).X
                Me.subbajo(j).imagen.vertice(i).Y = parlante.imagen.vertice(i).Y
            Next
            For i = 1 To parlante.imagen.numero_de_lineas
                Me.subbajo(j).imagen.par_de_puntos(i).numero_1 = parlante.imagen.par_de_puntos(i).numero_1
                Me.subbajo(j).imagen.par_de_puntos(i).numero_2 = parlante.imagen.par_de_puntos(i).numero_2
            Next
            Me.subbajo(j).imagen.actualizar_puntos()
            Me.subbajo(j).reductor = parlante.reductor
            Me.subbajo(j).max_spl = parlante.max_spl
        Next
    End Sub

#End Region

End Class
