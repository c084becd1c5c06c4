Public Class ArranqueTests

    <Fact>
    Public Sub Load_builds_the_models_and_the_default_array()
        Dim f = Programa.Abrir()
        Try
            Assert.True(f.OBVOBEX_ESTA_ENCENDIDO)
            Assert.Equal(6, f.line_array.numero_de_speakers)
            Assert.NotNull(f.PictureBox1.Image)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
