''' <summary>
''' Asks whether to save the project before it is closed or another one is opened. The callers
''' ignore the answer, so "Sí" saves here, as the main form's save button does; "No" only closes.
''' </summary>
Public Class desea_guardar

    ''' <summary>
    ''' The caller has already rebuilt obvobex.proyecto. A project without a file goes through the
    ''' main form's save dialog, whose FileOk handler writes it and keeps the path.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If obvobex.proyecto_guardado = False Then
            obvobex.SaveFileDialog1.Filter = "*.gpae|*.gpae"
            obvobex.SaveFileDialog1.FileName = ""
            obvobex.SaveFileDialog1.RestoreDirectory = True
            obvobex.SaveFileDialog1.ShowDialog()
        Else
            Dim Manejologg As New System.IO.StreamWriter(obvobex.ruta_proyecto_guardado)
            Manejologg.Write(obvobex.proyecto)
            Manejologg.Close()
        End If
    End Sub

End Class
