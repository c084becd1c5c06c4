''' <summary>
''' View window of the installation picture, in field units (metres, Y up). The scale is
''' factor_de_zoom_inicial * factorzoom pixels per metre, so at factorzoom 1 the starting 30 m
''' width fills 300 pixels.
''' </summary>
Public Class parametros_de_visualizacion_2d

#Region "Variables"
    Public factor_de_zoom_inicial As Double = 10
    Public ancho_inicial As Double = 30
    Public factorzoom As Double = 1
    Public ancho As Double = 30
    Public alto As Double = 50
    Public xizquierdo As Double = 0
    Public xderecho As Double = 30
    Public yabajo As Double = 0
    Public yarriba As Double = 50
    ' View origin and cursor point saved at MouseDown, used as the base while dragging.
    Public xizquierdo__ As Double
    Public yabajo__ As Double
    Public xinicio As Double
    Public yinicio As Double
    ' Point under the cursor while it moves over the picture.
    Public x_inmediato As Double
    Public y_inmediato As Double
#End Region

#Region "Métodos"
    ''' <summary>
    ''' World X to pixel column, the inverse of the mouse conversion in PictureBox8_MouseMove.
    ''' </summary>
    Public Function ordenada(ByVal x As Double) As Double
        Return (x - xizquierdo) * factorzoom * factor_de_zoom_inicial
    End Function

    ''' <summary>
    ''' World Y to pixel row, flipped against the picture height so larger Y sits higher.
    ''' </summary>
    Public Function absisa(ByVal y As Double, ByVal altoPx As Integer) As Double
        Return altoPx - (y - yabajo) * factorzoom * factor_de_zoom_inicial
    End Function

    ''' <summary>
    ''' Narrows the view by a tenth, keeping the point under the cursor on the same pixel.
    ''' </summary>
    Public Sub zoomin(ByVal altoPx As Integer)
        zoom(ancho * 0.9, altoPx)
    End Sub

    ''' <summary>
    ''' Widens the view by the step zoomin narrows it, keeping the point under the cursor on the
    ''' same pixel.
    ''' </summary>
    Public Sub zoomout(ByVal altoPx As Integer)
        zoom(ancho / 0.9, altoPx)
    End Sub

    Private Sub zoom(ByVal ancho_nuevo As Double, ByVal altoPx As Integer)
        ' Pixel offsets of the anchor point are taken with the scale from before the step.
        Dim px As Double = ordenada(x_inmediato)
        Dim py As Double = altoPx - absisa(y_inmediato, altoPx)
        ancho = ancho_nuevo
        factorzoom = ancho_inicial / ancho
        Dim s As Double = factorzoom * factor_de_zoom_inicial
        alto = altoPx / s
        xizquierdo = x_inmediato - px / s
        xderecho = xizquierdo + ancho
        yabajo = y_inmediato - py / s
        yarriba = yabajo + alto
    End Sub
#End Region

End Class
