''' <summary>
''' Small box picture for the installation view. p1, p2 and p3 are the pixel positions of the
''' picture's upper-left, upper-right and lower-left corners; the sizes are in pixels, and the
''' _original ones are the sizes before zoom.
''' </summary>
Public Class altavocete

    Public p1 As New punto
    Public p2 As New punto
    Public p3 As New punto
    Public largoarriba As Double
    Public largoabajo As Double
    Public ancho As Double
    Public alto As Double
    Public largoarriba_original As Double
    Public largoabajo_original As Double
    Public ancho_original As Double
    Public alto_original As Double

End Class
