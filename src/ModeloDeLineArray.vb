''' <summary>
''' Holds one line-array preset: a pattern grid, a response table, a high-pass crossover, size
''' values and a 2D outline that generaImagenSimple builds. The constructor creates the arrays and
''' hpf but not imagen, so a figura2d must be assigned before generaImagenSimple runs, as the
''' builders in Modelos do.
''' </summary>
Public Class ModeloDeLineArray

#Region "Variables"
    Public numeroDeModelo As Integer
    Public name As String

    ''' <summary>
    ''' Bounds are inclusive, so rows 0 to 31 and columns 0 to 72 exist, and respuesta has slots 0
    ''' to 31.
    ''' </summary>
    Public patron(31, 72) As Double '(rows,col) , de Top hasta Bot
    Public respuesta(31) As Double

    Public imagen As figura2d
    Public hpf As Cross_over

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

        Me.alto = 1
        Me.profundidad = 1
        Me.trasero = 0.5

        Me.hpf = New Cross_over
    End Sub

    ''' <summary>
    ''' The Y values are fixed, so only profundidad changes the shape: with profundidad 2 the back
    ''' edge sits at x = -2 between y = -0.3 and y = -0.6.
    ''' </summary>
    Public Sub generaImagenSimple()
        Me.imagen.numero_de_puntos = 4
        Me.imagen.numero_de_lineas = 4

        Me.imagen.vertice(1).X = 0
        Me.imagen.vertice(1).Y = 0

        Me.imagen.vertice(2).X = -1 * Me.profundidad
        Me.imagen.vertice(2).Y = -0.3

        Me.imagen.vertice(3).X = -1 * Me.profundidad
        Me.imagen.vertice(3).Y = -0.6

        Me.imagen.vertice(4).X = 0
        Me.imagen.vertice(4).Y = -0.9

        Me.imagen.par_de_puntos(1).numero_1 = 1
        Me.imagen.par_de_puntos(1).numero_2 = 2
        Me.imagen.par_de_puntos(2).numero_1 = 2
        Me.imagen.par_de_puntos(2).numero_2 = 3
        Me.imagen.par_de_puntos(3).numero_1 = 3
        Me.imagen.par_de_puntos(3).numero_2 = 4
        Me.imagen.par_de_puntos(4).numero_1 = 4
        Me.imagen.par_de_puntos(4).numero_2 = 1

        Me.imagen.numeroDePuntoAnclajeSuperior = 1
        Me.imagen.numeroDePuntoAnclajeInferior = 4
    End Sub

#End Region

End Class
