''' <summary>
''' Holds one subwoofer preset: a response table, weight, maximum level, high-pass and low-pass
''' crossovers, size values and a rectangular 2D outline. Both crossovers and both arrays exist
''' after construction, but imagen does not, so callers assign a figura2d before generaImagenSimple,
''' as Modelos does.
''' </summary>
Public Class ModeloDeSub

#Region "Variables"
    Public numeroDeModelo As Integer
    Public name As String

    Public patron(31, 72) As Double '(rows,col) , de Top hasta Bot
    Public respuesta(31) As Double

    Public imagen As figura2d
    Public maxSpl As Double
    Public peso As Double
    Public hpf As Cross_over
    Public lpf As Cross_over

    Public alto As Double
    Public profundidad As Double
    Public trasero As Double
#End Region

#Region "Métodos"

    Public Sub New()

        Me.numeroDeModelo = 0
        Me.name = ""
        Me.patron = New Double(31, 72) {}
        Me.respuesta = New Double(31) {}

        Me.maxSpl = 100
        Me.peso = 10

        Me.alto = 1
        Me.profundidad = 1
        Me.trasero = 0.5

        Me.hpf = New Cross_over
        Me.lpf = New Cross_over
    End Sub

    ''' <summary>
    ''' Builds a rectangle centred vertically on the origin and reaching back to x = -profundidad:
    ''' with alto 0.561 and profundidad 0.593 the corners are (0, 0.2805), (-0.593, 0.2805),
    ''' (-0.593, -0.2805) and (0, -0.2805).
    ''' </summary>
    Public Sub generaImagenSimple()
        Me.imagen.numero_de_puntos = 4
        Me.imagen.numero_de_lineas = 4

        Me.imagen.vertice(1).X = 0
        Me.imagen.vertice(1).Y = Me.alto / 2

        Me.imagen.vertice(2).X = -1 * Me.profundidad
        Me.imagen.vertice(2).Y = Me.alto / 2

        Me.imagen.vertice(3).X = -1 * Me.profundidad
        Me.imagen.vertice(3).Y = Me.alto / -2

        Me.imagen.vertice(4).X = 0
        Me.imagen.vertice(4).Y = Me.alto / -2

        Me.imagen.par_de_puntos(1).numero_1 = 1
        Me.imagen.par_de_puntos(1).numero_2 = 2
        Me.imagen.par_de_puntos(2).numero_1 = 2
        Me.imagen.par_de_puntos(2).numero_2 = 3
        Me.imagen.par_de_puntos(3).numero_1 = 3
        Me.imagen.par_de_puntos(3).numero_2 = 4
        Me.imagen.par_de_puntos(4).numero_1 = 4
        Me.imagen.par_de_puntos(4).numero_2 = 1

        ' The anchors are the two front corners, vertices 1 and 4.
        Me.imagen.numeroDePuntoAnclajeSuperior = 1
        Me.imagen.numeroDePuntoAnclajeInferior = 4
    End Sub

#End Region

End Class
