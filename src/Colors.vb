''' <summary>
''' Colours of the sound-field drawing. The starting values are the light field, which matches
''' inviertecolores unchecked; inversionColores(True) switches to the dark field.
''' </summary>
Module Colors

    Public colorDeFondoCampoSonoro As Color = Color.White
    Public colorDeLineArray As Color = Color.Black
    Public colorLineas As Color = Color.Black
    Public colorHumanos As Color = Color.Black
    Public colorSuperficies As Color = Color.Black
    Public colorRejillasCampoSonoro As Color = Color.DarkGray
    Public colorMics As Color = Color.Black
    Public colorMedicion As Color = Color.Red
    Public brushPintaColorTextoMics As Brush = Brushes.Black

    Public Sub inversionColores(ByVal invertir As Boolean)
        Dim dibujo As Color = If(invertir, Color.White, Color.Black)
        colorDeFondoCampoSonoro = If(invertir, Color.Black, Color.White)
        colorDeLineArray = dibujo
        colorLineas = dibujo
        colorHumanos = dibujo
        colorSuperficies = dibujo
        colorMics = dibujo
        brushPintaColorTextoMics = New SolidBrush(dibujo)
    End Sub

End Module
