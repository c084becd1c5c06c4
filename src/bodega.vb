''' <summary>
''' Hidden store of blank images. The main form copies them before drawing its rulers, charts and
''' views, and the mute and phase buttons take their pictures from here.
''' </summary>
Public Class bodega

    ''' <summary>
    ''' A new bitmap of the given size filled with one colour, used as placeholder image.
    ''' </summary>
    Friend Shared Function hoja(ByVal ancho As Integer, ByVal alto As Integer, ByVal fondo As Color) As Bitmap
        hoja = New Bitmap(ancho, alto)
        Graphics.FromImage(hoja).Clear(fondo)
    End Function

End Class
