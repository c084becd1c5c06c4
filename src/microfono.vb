''' <summary>
''' Computes the outline points of a figure from its base point (x, y). actualizarp derives each
''' point from earlier ones using fixed lengths and two angles in degrees, which radian converts to
''' radians. It also fills the corner pairs of two circle boxes and a diafragma point, so the order
''' of the assignments matters.
''' </summary>
Public Class microfono

#Region "Variables"
    Public x As Double
    Public y As Double
    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p5 As New punto
    Public p6 As New punto
    Public p7 As New punto
    Public diafragma As New punto
    Public p1p2 As Double = (0.3)
    Public p2p3 As Double = (0.3)
    Public p2p4 As Double = (0.75)
    Public p4p5 As Double = (0.8)
    Public p4p6 As Double = (0.1)
    Public p4p7 As Double = (0.1)
    Public largo_del_mic As Double = (0.3)

    Public angulo1 As Double = (20)
    Public angulo2 As Double = (70)

    Public punto1_circulo1 As New punto
    Public punto2_circulo1 As New punto
    Public diametro_circulo1 As Double = (0.1)

    Public punto1_circulo2 As New punto
    Public punto2_circulo2 As New punto
    Public diametro_circulo2 As Double = (0.075)

    Public estado As Boolean
    Public lugarnumerox As Integer = 2
    Public lugarnumeroy As Integer = (-7)
    Public color As System.Drawing.Color

#End Region

#Region "Métodos"
    Public Sub actualizarp()
        Me.p1.x = Me.x
        Me.p1.y = Me.y
        ' With angulo1 20 and p1p2 0.3, p2 sits 0.2819 left of p1 and 0.1026 higher in Y, and p3
        ' sits twice as far left on p1's Y.
        Me.p2.x = p1.x - Math.Cos(radian(angulo1)) * Me.p1p2
        Me.p2.y = p1.y + Math.Sin(radian(angulo1)) * Me.p1p2
        Me.p3.x = p1.x - 2 * Math.Cos(radian(angulo1)) * Me.p1p2
        Me.p3.y = p1.y
        Me.p4.x = Me.p2.x
        Me.p4.y = p2.y + Me.p2p4

        ' These are the corners of the square around p4 with side diametro_circulo1, here offsets
        ' of plus or minus 0.05.
        Me.punto1_circulo1.x = Me.p4.x - Me.diametro_circulo1 / 2
        Me.punto1_circulo1.y = Me.p4.y + Me.diametro_circulo1 / 2
        Me.punto2_circulo1.x = Me.p4.x + Me.diametro_circulo1 / 2
        Me.punto2_circulo1.y = Me.p4.y - Me.diametro_circulo1 / 2

        ' With angulo2 70 and p4p5 0.8, p5 is 0.2736 left of p4 and 0.7518 higher in Y; p6 and p7
        ' then lie 0.15 to either side of p5.
        Me.p5.x = Me.p4.x - Math.Cos(radian(angulo2)) * Me.p4p5
        Me.p5.y = Me.p4.y + Math.Sin(radian(angulo2)) * Me.p4p5
        Me.p6.x = Me.p5.x + Me.largo_del_mic / 2
        Me.p6.y = Me.p5.y
        Me.p7.x = Me.p5.x - Me.largo_del_mic / 2
        Me.p7.y = Me.p5.y

        ' The second box lies wholly left of p7 and is one diametro_circulo2 wide; diafragma is
        ' its centre, 0.0375 left of p7.
        Me.punto1_circulo2.x = Me.p7.x - Me.diametro_circulo2
        Me.punto1_circulo2.y = Me.p7.y + Me.diametro_circulo2 / 2
        Me.punto2_circulo2.x = Me.p7.x
        Me.punto2_circulo2.y = Me.p7.y - Me.diametro_circulo2 / 2

        Me.diafragma.x = Me.p7.x - Me.diametro_circulo2 / 2
        Me.diafragma.y = Me.p7.y
    End Sub

    Public Function radian(ByVal angulo As Double)
        radian = angulo * Math.PI / 180
    End Function
#End Region


End Class
