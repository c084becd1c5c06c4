<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dibuja
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.numerodelineas = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'numerodelineas
        '
        Me.numerodelineas.AutoSize = True
        Me.numerodelineas.Location = New System.Drawing.Point(12, 9)
        Me.numerodelineas.Name = "numerodelineas"
        Me.numerodelineas.Size = New System.Drawing.Size(13, 13)
        Me.numerodelineas.TabIndex = 0
        Me.numerodelineas.Text = "0"
        '
        'dibuja
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 100)
        Me.Controls.Add(Me.numerodelineas)
        Me.Name = "dibuja"
        Me.Text = "dibuja"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numerodelineas As System.Windows.Forms.Label
End Class
