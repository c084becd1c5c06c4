''' <summary>
''' Models one subwoofer cabinet: fixed outline geometry plus per-box settings such as gain, delay,
''' polarity, mute and its two Cross_over filters. Its outline is seven points placed from the
''' position x, y and a rotation in degrees. actualizarp refreshes imagen first, then builds p1 from
''' the centre and every other point from p1, so p1 must be computed before the rest. The
''' constructor creates imagen, reductor, hpf and lpf so they are ready before first use.
''' </summary>
Public Class subbajo

    Public nombre As String = "sub"
    Public imagen As figura2d
    Public tipo As Integer = 0
    Public angulo As Single
    Public indicepolar As Integer
    Public reduccion_angulo As Single
    Public alto As Double
    Public profundidad As Double
    Public hpf As Cross_over
    Public lpf As Cross_over
    Public peso As Integer = 34
    Public x As Double
    Public y As Double

    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p5 As New punto
    Public p6 As New punto
    Public rotacion As Double
    Public rotacionmostrable As Single
    Public estado As Boolean

    ''' <summary>
    ''' Distances from p1 to each outline point, in the same units as x and y; paired with the
    ''' angulop1 angles they form polar offsets.
    ''' </summary>
    Public p1p2 As Double = 0.779
    Public p1p3 As Double = 0.9593961643
    Public p1p4 As Double = 0.56
    Public p1p5 As Double = 0.7
    Public p1p6 As Double = 0.8964373932
    Public p1pr As Double = 0.8277928485
    Public xypr As Double = 0.8277928485
    ''' <summary>
    ''' At rotacion 0, xypr and anguloxyp1 put p1 about 0.779 left of and 0.280 above (x, y), and pr
    ''' then lands back on (x, y).
    ''' </summary>
    Public anguloxyp1 As Double = 160.229778
    Public angulop1p2 As Double = 0
    Public angulop1p3 As Double = 324.28876228
    Public angulop1p4 As Double = 270
    Public angulop1p5 As Double = 0
    Public angulop1p6 As Double = 321.3401918
    Public angulop1pr As Double = 340.2297781
    'de aquí para adelante son únicos en cada bocina.
    Public gain_master As Double
    Public delay_master As Double
    Public polaridad As Double
    Public mute As Integer = 1
    Public gain As Double
    Public delay As Double
    Public distancia
    Public amplitud
    Public angulodefase
    Public reduccion_crossover As Double
    Public reductor As reductor_polar
    Public reduccion_frecuencia As Double
    Public lugarnumerox As Integer = 4
    Public lugarnumeroy As Integer = 4
    Public max_spl As Double = 130


    Public Sub actualizarp()


        imagen.actualizar_puntos()


        p1.x = x + xypr * Math.Cos(radian(anguloxyp1 - rotacion))
        p1.y = y + xypr * Math.Sin(radian(anguloxyp1 - rotacion))
        ' p2 and p5 use 360 - rotacion, so they run along one edge from p1; at rotacion 0, p2 sits
        ' at (x, y + 0.280).
        p2.x = p1.x + p1p2 * Math.Cos(radian(360 - rotacion))
        p2.y = p1.y + p1p2 * Math.Sin(radian(360 - rotacion))
        p3.x = p1.x + p1p3 * Math.Cos(radian(angulop1p3 - rotacion))
        p3.y = p1.y + p1p3 * Math.Sin(radian(angulop1p3 - rotacion))
        p4.x = p1.x + p1p4 * Math.Cos(radian(angulop1p4 - rotacion))
        p4.y = p1.y + p1p4 * Math.Sin(radian(angulop1p4 - rotacion))
        pr.x = p1.x + p1pr * Math.Cos(radian(angulop1pr - rotacion))
        pr.y = p1.y + p1pr * Math.Sin(radian(angulop1pr - rotacion))
        p5.x = p1.x + p1p5 * Math.Cos(radian(360 - rotacion))
        p5.y = p1.y + p1p5 * Math.Sin(radian(360 - rotacion))
        p6.x = p1.x + p1p6 * Math.Cos(radian(angulop1p6 - rotacion))
        p6.y = p1.y + p1p6 * Math.Sin(radian(angulop1p6 - rotacion))

    End Sub


    ''' <summary>
    ''' Converts degrees to radians for Math.Cos and Math.Sin, so 180 becomes Math.PI.
    ''' </summary>
    Public Function radian(ByVal angulo As Double)

        Return angulo * Math.PI / 180

    End Function

    Public Sub New()

        imagen = New figura2d
        reductor = New reductor_polar
        hpf = New Cross_over()
        lpf = New Cross_over()

    End Sub

End Class
