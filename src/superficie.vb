''' <summary>
''' Describes a straight audience line from p1 to p2 and samples it at fixed steps along x, raising
''' each sample by alto_del_publico to listener height. actualizar_valores must be called again
''' after p1 or p2 change.
''' </summary>
Public Class superficie

    Public alto_del_publico As Double = 1.6
    Public p1 As New punto()
    Public p2 As New punto()
    Public estado As Boolean


    Public distancia As Double
    Public angulo As Double
    Public numero_de_pasos As Integer
    Public m As Double
    Public c As Double
    Public angulo_maximo As Double
    Public ancho_de_division As Double = 5
    Public numero_maximo_de_puntos As Integer = 1000
    Public punto(numero_maximo_de_puntos) As punto
    Public punto_final As New punto
    Public punto_inicial As New punto
    Public largox As Double

    Public Sub actualizar_valores()

        m = (p1.y - p2.y) / (p1.x - p2.x)
        c = p2.y - (m * (p2.x))
        largox = Math.Abs(p2.x - p1.x)
        ' The step count is truncated: from x 0 to 23 with width 5 it gives 4, so samples fall at
        ' 0, 5, 10, 15 and 20, and the true end is kept in punto_final.
        numero_de_pasos = Math.Truncate(largox / ancho_de_division)
        Dim i As Integer
        For i = 0 To numero_de_pasos
            punto(i).x = p1.x + (i * ancho_de_division * Math.Sign(p2.x - p1.x))
            punto(i).y = (m * punto(i).x) + c + alto_del_publico
        Next
        punto_final.x = p2.x
        punto_final.y = p2.y + alto_del_publico
        punto_inicial.x = p1.x
        punto_inicial.y = p1.y + alto_del_publico


    End Sub

    Public Sub New()

        Dim i As Integer
        For i = 0 To 1000
            punto(i) = New punto
        Next

    End Sub

End Class
