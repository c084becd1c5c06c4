' Lets the user pick a file, skip the first NumericUpDown1 lines, and append the next
' NumericUpDown2 lines to TextBox1, each after a line break.
Imports System.IO
Public Class utilitario

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim mio As New OpenFileDialog

        Dim lines As Integer
        Dim varaux As String = TextBox1.Text
        Dim num, num2 As Integer
        num = NumericUpDown1.Value
        num2 = NumericUpDown2.Value
        Dim point As String
        If mio.ShowDialog = Windows.Forms.DialogResult.OK Then
            Using archivo As New StreamReader(mio.OpenFile())
                For lines = 1 To num Step 1
                    archivo.ReadLine()
                Next
                For lines = 1 To num2 Step 1
                    ' Reading past the end returns Nothing, which concatenates as empty, so a
                    ' short file only adds blank lines.
                    point = point & vbCrLf & archivo.ReadLine()
                Next
            End Using
            TextBox1.Text = varaux & point
        End If


    End Sub
End Class
