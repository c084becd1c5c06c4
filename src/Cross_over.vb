''' <summary>
''' One filter: high-pass for a SPEAKER, low-pass for a SUBBAJO. The SLOPE codes are the filter
''' order (6 dB/oct per order), so getOrden can be passed back to inicializar.
''' </summary>
Public Class Cross_over

    Public Const TYPE_BUTTERWORTH As Integer = 1
    Public Const TYPE_LINKWITZ_RILEY As Integer = 2
    Public Const SLOPE_6dB_OCT As Integer = 1
    Public Const SLOPE_12dB_OCT As Integer = 2
    Public Const SLOPE_18dB_OCT As Integer = 3
    Public Const SLOPE_24dB_OCT As Integer = 4
    Public Const SPEAKER As Integer = 1
    Public Const SUBBAJO As Integer = 2

    Private freq_de_corte As Double
    Private tipo_de_filtro As Integer
    Private orden_del_filtro As Integer
    Private tipo_radiador As Integer

    Public Sub inicializar(ByVal frecuencia As Double, ByVal tipo As Integer, ByVal orden As Integer, ByVal radiador As Integer)
        freq_de_corte = frecuencia
        tipo_de_filtro = tipo
        orden_del_filtro = orden
        tipo_radiador = radiador
    End Sub

    ''' <summary>
    ''' Magnitude in dB (0 or below) at f Hz; 0 while no cut-off is set. With r = fc/f (high-pass)
    ''' or f/fc (low-pass) and order n: Butterworth |H|² = 1/(1+r^2n), -3.01 dB at fc;
    ''' Linkwitz-Riley |H| = 1/(1+r^n), a squared Butterworth of order n/2, -6.02 dB at fc.
    ''' </summary>
    Public Function Attenuation(ByVal f As Double) As Double
        If f <= 0 Or freq_de_corte <= 0 Then Return 0
        Dim r As Double = freq_de_corte / f
        If tipo_radiador = SUBBAJO Then r = f / freq_de_corte
        If tipo_de_filtro = TYPE_LINKWITZ_RILEY Then Return -20 * Math.Log10(1 + r ^ orden_del_filtro)
        Return -10 * Math.Log10(1 + r ^ (2 * orden_del_filtro))
    End Function

    Public Function getFreq_de_corte() As Double
        Return freq_de_corte
    End Function

    Public Sub setFreq_de_corte(ByVal valor As Double)
        freq_de_corte = valor
    End Sub

    Public Function getTipoDeFiltro() As Integer
        Return tipo_de_filtro
    End Function

    Public Sub setTipoDeFiltro(ByVal valor As Integer)
        tipo_de_filtro = valor
    End Sub

    Public Function getOrden() As Integer
        Return orden_del_filtro
    End Function

    Public Sub setOrden(ByVal valor As Integer)
        orden_del_filtro = valor
    End Sub

    Public Function getTipoRadiador() As Integer
        Return tipo_radiador
    End Function

    Public Sub setTipoRadiador(ByVal valor As Integer)
        tipo_radiador = valor
    End Sub

End Class
