''' <summary>
''' Places and draws the free-standing subwoofers of the main form (obvobex.subbajo). It is never
''' shown; the main form calls it through its default instance.
''' </summary>
Public Class bajos

    ''' <summary>
    ''' Places subwoofer n at the cursor, as the digit keys do.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal n As Integer)
        nuevosubbajo(n, obvobex.xahora / obvobex.unidad_de_medida, obvobex.yahora / obvobex.unidad_de_medida)
    End Sub

    ''' <summary>
    ''' Turns on subwoofer n at (x, y), given in the unit shown to the user, and writes the place
    ''' into its boxes. An n outside 1 to numeromaximodesubbajos, or a place outside the range of
    ''' its boxes, changes nothing.
    ''' </summary>
    Public Sub nuevosubbajo(ByVal n As Integer, ByVal x As Double, ByVal y As Double)
        If n < 1 Or n > obvobex.numeromaximodesubbajos Then Exit Sub
        If Not obvobex.cabe(obvobex.coordenadax_bajos(n), x) Or Not obvobex.cabe(obvobex.coordenaday_bajos(n), y) Then Exit Sub
        obvobex.subbajo(n).estado = True
        obvobex.subbajo(n).imagen.ubicacion.X = x * obvobex.unidad_de_medida
        obvobex.subbajo(n).imagen.ubicacion.Y = y * obvobex.unidad_de_medida
        obvobex.subbajo(n).actualizarp()
        obvobex.controles_deshabilitados = True
        obvobex.coordenadax_bajos(n).Enabled = True
        obvobex.coordenaday_bajos(n).Enabled = True
        obvobex.coordenadax_bajos(n).Value = x
        obvobex.coordenaday_bajos(n).Value = y
        obvobex.estados_bajos(n).Checked = True
        obvobex.controles_deshabilitados = False
        obvobex.variacion_respuesta_frecuencia()
    End Sub

    ''' <summary>
    ''' Draws the outline of every subwoofer that is on, as dibujar_line_array draws the array's
    ''' own subwoofers, and hands back the same Graphics.
    ''' </summary>
    Public Function dibujasubbajos(ByVal campo As Graphics) As Graphics
        Dim pluma As New Pen(Colors.colorDeLineArray, 1)
        For i As Integer = 1 To obvobex.numeromaximodesubbajos
            If obvobex.subbajo(i).estado Then
                With obvobex.subbajo(i).imagen
                    For k As Integer = 1 To .numero_de_puntos
                        .punto(k).X = obvobex.ordenada(.p(k).X)
                        .punto(k).Y = obvobex.absisa(.p(k).Y)
                    Next
                    For k As Integer = 1 To .numero_de_lineas
                        campo.DrawLine(pluma, .punto(.par_de_puntos(k).numero_1), .punto(.par_de_puntos(k).numero_2))
                    Next
                End With
            End If
        Next
        pluma.Dispose()
        Return campo
    End Function

End Class
