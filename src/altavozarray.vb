Public Class altavozarray

    Public name As String = ""
    Public imagen As figura2d
    Public imagen_instalacion As figura2d
    Public reductor As reductor_polar
    Public hpf As Cross_over
    Public peso As Double
    Public max_spl As Double = 130
    ' Splay steps in degrees, 1 to numero_de_angulamientos; index 0 is unused.
    Public numero_de_angulamientos As Integer
    Public angulamiento(16) As Double
    Public numeroDePuntoAnclajeInferior As Integer
    Public numeroDePuntoAnclajeSuperior As Integer
    Public estado As Boolean

    Public angulo As Double
    Public indicepolar As Integer
    Public reduccion_angulo As Double
    Public reduccion_crossover As Double
    Public reduccion_del_aire As Double
    Public distancia As Double
    Public amplitud As Double
    Public angulodefase As Double

    'de aquí para adelante son únicos en cada bocina.
    Public gain_master As Double
    Public delay_master As Double
    ' 0 or PI, added to the phase.
    Public polaridad As Double
    ' Amplitude multiplier: 1 on, 0 muted.
    Public mute As Integer = 1
    Public gain As Double
    Public delay As Double

    ' Legacy geometry: (x, y) is p1, the top hang point; p4 is the bottom hang point and pr the
    ' acoustic centre (vertex 0 of the default outline).
    Public x As Double
    Public y As Double
    Public p1 As New punto
    Public p4 As New punto
    Public pr As New punto
    Public p1p4 As Double = 0.334
    Public p1pr As Double = 0.172
    Public angulop1p4 As Double = 270
    Public angulop1pr As Double = 270


    Public Sub actualizarp()

        imagen.actualizar_puntos()

        ' Angles turn clockwise with imagen.rotacion, as in subbajo. At rotation 0 this gives
        ' p4 = (x, y - 0.334) and pr = (x, y - 0.172).
        p1.x = x
        p1.y = y
        p4.x = p1.x + p1p4 * Math.Cos(radian(angulop1p4 - imagen.rotacion))
        p4.y = p1.y + p1p4 * Math.Sin(radian(angulop1p4 - imagen.rotacion))
        pr.x = p1.x + p1pr * Math.Cos(radian(angulop1pr - imagen.rotacion))
        pr.y = p1.y + p1pr * Math.Sin(radian(angulop1pr - imagen.rotacion))

    End Sub

    Public Function radian(ByVal angulo As Double) As Double

        Return angulo * Math.PI / 180

    End Function

    Public Sub New()

        imagen = New figura2d
        imagen_instalacion = New figura2d
        reductor = New reductor_polar
        hpf = New Cross_over()

    End Sub

End Class
