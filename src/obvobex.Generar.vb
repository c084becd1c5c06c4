' Routes the generate button to DIBUJADOR(True) and copies PictureBox1 click coordinates into the
' memory fields, then into x and y.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    Private Sub botongenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles botongenerar.Click
        decisionnueva()
    End Sub

    Private Sub decisionnueva()

        DIBUJADOR(True)

    End Sub

    Private Sub PictureBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseClick
        xmemoria.Text = xinmediato.Text
        ymemoria.Text = yinmediato.Text

        ' The memory fields are already updated when estado stops the x and y change.
        If arrayelipsis.estado = True Then

            Exit Sub

        End If

        ' Val turns empty or non-numeric text into 0.
        x.Value = Val(xmemoria.Text)
        y.Value = Val(ymemoria.Text)

    End Sub

    Private Sub MOVE_PICTUREBOX1()

    End Sub
End Class
