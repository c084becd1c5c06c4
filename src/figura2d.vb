''' <summary>
''' Outline of a box in field units (metres, Y up). vertice holds the model from index 0,
''' actualizar_puntos places it in p, and the drawing code turns p into the pixel points punto
''' and the segments linea. par_de_puntos and linea are used from index 1.
''' </summary>
Public Class figura2d

#Region "Variables"
    ''' <summary>
    ''' The two vertex indices joined by one line.
    ''' </summary>
    Public Structure par_de_numeros
        Public numero_1 As Integer
        Public numero_2 As Integer
    End Structure

    ' numero_de_puntos is the highest vertex index, numero_de_lineas the last pair index.
    Public numero_de_puntos As Integer
    Public numero_de_lineas As Integer
    Public vertice(20) As PointF
    Public par_de_puntos(20) As par_de_numeros
    Public p(20) As PointF
    Public punto(20) As Point
    Public linea(20) As lineas
    Public ubicacion As PointF
    ' Degrees, positive turns clockwise. rotacion is absolute; rotacion_propia is only the turn
    ' relative to the box above, which the line array adds into rotacion.
    Public rotacion As Double
    Public rotacion_propia As Double
    Public numeroDePuntoAnclajeSuperior As Integer
    Public numeroDePuntoAnclajeInferior As Integer
#End Region

#Region "Métodos"
    ''' <summary>
    ''' Turns every vertex by rotacion about the model origin and moves it to ubicacion, so a
    ''' vertex at (0, 0) lands on ubicacion.
    ''' </summary>
    Public Sub actualizar_puntos()
        Dim r As PointF
        For i = 0 To p.Length - 1
            r = rotar(vertice(i), rotacion)
            p(i).X = ubicacion.X + r.X
            p(i).Y = ubicacion.Y + r.Y
        Next
    End Sub

    ''' <summary>
    ''' Turns v clockwise by angulo degrees about (0, 0). Example: (1, 0) at 90 gives (0, -1).
    ''' </summary>
    Public Function rotar(ByVal v As PointF, ByVal angulo As Double) As PointF
        Dim t As Double = angulo * Math.PI / 180
        rotar.X = v.X * Math.Cos(t) + v.Y * Math.Sin(t)
        rotar.Y = -v.X * Math.Sin(t) + v.Y * Math.Cos(t)
    End Function

    Public Sub New()
        For k = 0 To linea.Length - 1
            linea(k) = New lineas
        Next
    End Sub
#End Region

End Class
