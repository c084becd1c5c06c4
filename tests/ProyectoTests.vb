''' <summary>
''' Checks how project text is read back, for the current version and for an older one. Guardar sets
''' up a window and captures the text that guarda_variable_proyecto produces, then closes that
''' window. Each test reads the text into a fresh window with abre_archivo_proyecto, so every value
''' checked must come from the text. The tests are then the array, subs and mics; a removed key; and
''' the colour inversion of the field.
''' </summary>
Public Class ProyectoTests

    ' A project written by guarda_variable_proyecto with an array, sub 2 and mic 3 set up. For
    ' an older version the version key is rewritten, and so are the sub keys that older files
    ' wrote without the "_" after the index (the ones the 125 reader asks for).
    Private Shared Function Guardar(version As String) As String
        Dim f = Programa.Abrir()
        Try
            f.numerodeclusters.Value = 8
            f.xsuperior.Value = 4.5D
            f.ysuperior.Value = 7
            f.rotaciontotal.Value = -3
            f.rotaciones(3).SelectedIndex = 2
            f.ganancia(2).Value = -4
            f.estados_bajos(2).Checked = True
            f.coordenadax_bajos(2).Value = 6
            f.coordenaday_bajos(2).Value = 1
            f.gains_bajos(2).Value = -6
            f.mxx(3).Value = 12.5D
            f.myy(3).Value = 2
            f.check_mic(3).Checked = True
            f.guarda_variable_proyecto()
            If version = "2" Then Return f.proyecto
            ' Removes the "_" that follows the index in rotacionsub, gainsub and delaysub keys,
            ' e.g. "gainsub2_" becomes "gainsub2", while the other keys are left as written.
            Dim viejo = Text.RegularExpressions.Regex.Replace(f.proyecto, "(rotacionsub|gainsub|delaysub)(\d+)_", "$1$2")
            ' Only the version key changes, so the same values are read back under either
            ' version's key names.
            Return viejo.Replace("versionactualdegpa2:", "versionactualdegpa" & version & ":")
        Finally
            Programa.Cerrar(f)
        End Try
    End Function

    <Theory>
    <InlineData("2")>
    <InlineData("1")>
    Public Sub Un_proyecto_guardado_se_lee_con_el_mismo_array_subs_y_mics(version As String)
        Dim texto = Guardar(version)
        Dim f = Programa.Abrir()
        Try
            f.abre_archivo_proyecto(texto, "prueba.gpae")
            Dim la = f.line_array
            Assert.Equal(8, la.numero_de_speakers)
            Assert.Equal(New PointF(4.5, 7), la.ubicacion)
            Assert.Equal(-3, la.rotacion)
            Assert.Equal(CDbl(f.rotaciones(3).Items(2)), la.speaker(3).imagen.rotacion_propia)
            Assert.Equal(0, la.speaker(4).imagen.rotacion_propia)
            Assert.Equal(-4, la.speaker(2).gain)
            ' Speaker 8's angle equals the array rotation, -3, plus speaker 3's own angle, the
            ' only own angle set here; it is compared to 6 decimals.
            Assert.Equal(-3 + la.speaker(3).imagen.rotacion_propia, la.speaker(8).imagen.rotacion, 6)
            Assert.True(f.subbajo(2).estado)
            Assert.False(f.subbajo(1).estado)
            Assert.Equal(New PointF(6, 1), f.subbajo(2).imagen.ubicacion)
            Assert.Equal(-6, f.subbajo(2).gain)
            Assert.True(f.mic(3).estado)
            Assert.False(f.mic(1).estado)
            Assert.Equal(12.5, f.mic(3).x)
            Assert.Equal(2, f.mic(3).y)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Theory>
    <InlineData("2")>
    <InlineData("1")>
    Public Sub Una_clave_que_falta_se_lee_como_error(version As String)
        Dim texto = Guardar(version)
        Dim i = texto.IndexOf("modelo_subbajo2_")
        ' Cuts from "modelo_subbajo2_" up to and including the next ":", so both the key and its
        ' separator are gone and the text after it stays readable.
        texto = texto.Remove(i, texto.IndexOf(":", i) - i + 1)
        Dim f = Programa.Abrir()
        Try
            f.abre_archivo_proyecto(texto, "prueba.gpae")
            ' With its key missing, sub 2's model box reads "BS-218" while sub 1's does not; this
            ' is the asserted result of reading a missing key.
            Assert.Equal("BS-218", f.modelo_sub(2).Text)
            Assert.NotEqual("BS-218", f.modelo_sub(1).Text)
        Finally
            Programa.Cerrar(f)
        End Try
    End Sub

    <Fact>
    Public Sub Invertir_colores_cambia_el_fondo_del_campo()
        Dim f = Programa.Abrir()
        Try
            f.inviertecolores.Checked = True
            Assert.Equal(Color.Black.ToArgb, CType(f.PictureBox1.Image, Bitmap).GetPixel(480, 10).ToArgb)
            f.inviertecolores.Checked = False
            Assert.Equal(Color.White.ToArgb, CType(f.PictureBox1.Image, Bitmap).GetPixel(480, 10).ToArgb)
        Finally
            ' Runs even when an assert fails between the two checks, so the inversion is turned
            ' off before the window is disposed.
            Colors.inversionColores(False)
            Programa.Cerrar(f)
        End Try
    End Sub

End Class
