' Copies one speaker model, parlante, into every slot of the form's line array and then resets
' each slot's rotation choices. Data moves in passes over slots 1 to numero_maximo_de_speakers:
' first the main outline, high-pass filter, reductor and max_spl; then the installation outline;
' then the list of angles. A last pass sets weight, zeroes rotations and refills the rotaciones
' combo boxes while controles_deshabilitados is True. line_array.actualizar_puntos runs once at
' the end, after every slot is filled.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Public Sub asigna_array(ByVal parlante As altavozarray)
        Dim i As Integer
        ' Every slot gets the same values, and slot 0 is never written.
        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).name = parlante.name
            line_array.speaker(i).imagen.numero_de_puntos = parlante.imagen.numero_de_puntos
            line_array.speaker(i).imagen.numero_de_lineas = parlante.imagen.numero_de_lineas
            line_array.speaker(i).numeroDePuntoAnclajeInferior = parlante.numeroDePuntoAnclajeInferior 'en realidad no debería existir
            line_array.speaker(i).numeroDePuntoAnclajeSuperior = parlante.numeroDePuntoAnclajeSuperior 'en realidad no debería existir
            Dim j As Integer
            ' Vertices run from index 0 through numero_de_puntos inclusive, so a count of 4 copies
            ' five points; segments in par_de_puntos start at 1.
            For j = 0 To parlante.imagen.numero_de_puntos
                line_array.speaker(i).imagen.vertice(j).X = parlante.imagen.vertice(j).X
                line_array.speaker(i).imagen.vertice(j).Y = parlante.imagen.vertice(j).Y
            Next j
            For j = 1 To parlante.imagen.numero_de_lineas
                line_array.speaker(i).imagen.par_de_puntos(j).numero_1 = parlante.imagen.par_de_puntos(j).numero_1
                line_array.speaker(i).imagen.par_de_puntos(j).numero_2 = parlante.imagen.par_de_puntos(j).numero_2
            Next
            ' The filter is set up by calling inicializar on the slot's own hpf, with the cutoff,
            ' filter type, order and radiator type read from the source's getters.
            line_array.speaker(i).hpf.inicializar(CType(parlante.hpf.getFreq_de_corte, Double), CInt(parlante.hpf.getTipoDeFiltro), CInt(parlante.hpf.getOrden), CInt(parlante.hpf.getTipoRadiador))
            ' This call comes after the vertices and segments are copied, so it works on the new
            ' outline.
            line_array.speaker(i).imagen.actualizar_puntos()
            line_array.speaker(i).reductor = parlante.reductor
            line_array.speaker(i).max_spl = parlante.max_spl
        Next
        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).imagen_instalacion.numero_de_puntos = parlante.imagen_instalacion.numero_de_puntos
            line_array.speaker(i).imagen_instalacion.numero_de_lineas = parlante.imagen_instalacion.numero_de_lineas
            Dim j As Integer
            For j = 0 To parlante.imagen_instalacion.numero_de_puntos
                line_array.speaker(i).imagen_instalacion.vertice(j).X = parlante.imagen_instalacion.vertice(j).X
                line_array.speaker(i).imagen_instalacion.vertice(j).Y = parlante.imagen_instalacion.vertice(j).Y
            Next j
            For j = 1 To parlante.imagen_instalacion.numero_de_lineas
                line_array.speaker(i).imagen_instalacion.par_de_puntos(j).numero_1 = parlante.imagen_instalacion.par_de_puntos(j).numero_1
                line_array.speaker(i).imagen_instalacion.par_de_puntos(j).numero_2 = parlante.imagen_instalacion.par_de_puntos(j).numero_2
            Next
            line_array.speaker(i).imagen_instalacion.actualizar_puntos()
        Next
        For i = 1 To line_array.numero_maximo_de_speakers
            line_array.speaker(i).numero_de_angulamientos = parlante.numero_de_angulamientos
            Dim j As Integer
            ' The bound is the count just copied, converted with CInt; a count of zero leaves the
            ' loop empty.
            For j = 1 To CInt(line_array.speaker(i).numero_de_angulamientos)
                line_array.speaker(i).angulamiento(j) = parlante.angulamiento(j)
            Next
        Next
        ' The flag stays True only while the combo boxes are cleared and refilled, and is reset
        ' right after.
        controles_deshabilitados = True
        Dim c As Integer
        For c = 1 To line_array.numero_maximo_de_speakers
            Dim j As Integer
            line_array.speaker(c).peso = parlante.peso
            line_array.speaker(c).imagen.rotacion = 0
            line_array.speaker(c).imagen.rotacion_propia = 0
            rotaciones(c).Items.Clear()
            ' Empty Text leaves each combo with no angle shown after the refill.
            rotaciones(c).Text = ""
            For j = 1 To CInt(parlante.numero_de_angulamientos)
                ' The items come from slot 1's angles, which the previous pass already made equal
                ' to parlante's.
                rotaciones(c).Items.Add(line_array.speaker(1).angulamiento(j))
            Next
        Next
        controles_deshabilitados = False
        ' This runs once, after all slots hold the new model.
        line_array.actualizar_puntos()
    End Sub


End Class
