<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class instalacion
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
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox()
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox()
        Me.fondo_instalacion = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la112 = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la212 = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la108a = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la_twin = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_evo212a = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la205 = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_st112 = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la115 = New System.Windows.Forms.PictureBox()
        Me.caja_bitmap_la208 = New System.Windows.Forms.PictureBox()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fondo_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la108a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la_twin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_evo212a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_st112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.caja_bitmap_la208, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Image = bodega.hoja(336, 31, System.Drawing.Color.White)
        Me.barraxrespaldo.Location = New System.Drawing.Point(0, 0)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(336, 31)
        Me.barraxrespaldo.TabIndex = 0
        Me.barraxrespaldo.TabStop = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Image = bodega.hoja(57, 560, System.Drawing.Color.White)
        Me.barrayrespaldo.Location = New System.Drawing.Point(0, 31)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(57, 560)
        Me.barrayrespaldo.TabIndex = 1
        Me.barrayrespaldo.TabStop = False
        '
        'fondo_instalacion
        '
        Me.fondo_instalacion.Image = bodega.hoja(335, 560, System.Drawing.Color.White)
        Me.fondo_instalacion.Location = New System.Drawing.Point(0, 591)
        Me.fondo_instalacion.Name = "fondo_instalacion"
        Me.fondo_instalacion.Size = New System.Drawing.Size(335, 560)
        Me.fondo_instalacion.TabIndex = 2
        Me.fondo_instalacion.TabStop = False
        '
        'caja_bitmap_la112
        '
        Me.caja_bitmap_la112.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la112.Location = New System.Drawing.Point(0, 1151)
        Me.caja_bitmap_la112.Name = "caja_bitmap_la112"
        Me.caja_bitmap_la112.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la112.TabIndex = 3
        Me.caja_bitmap_la112.TabStop = False
        '
        'caja_bitmap_la212
        '
        Me.caja_bitmap_la212.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la212.Location = New System.Drawing.Point(0, 1171)
        Me.caja_bitmap_la212.Name = "caja_bitmap_la212"
        Me.caja_bitmap_la212.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la212.TabIndex = 4
        Me.caja_bitmap_la212.TabStop = False
        '
        'caja_bitmap_la108a
        '
        Me.caja_bitmap_la108a.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la108a.Location = New System.Drawing.Point(0, 1191)
        Me.caja_bitmap_la108a.Name = "caja_bitmap_la108a"
        Me.caja_bitmap_la108a.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la108a.TabIndex = 5
        Me.caja_bitmap_la108a.TabStop = False
        '
        'caja_bitmap_la_twin
        '
        Me.caja_bitmap_la_twin.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la_twin.Location = New System.Drawing.Point(0, 1211)
        Me.caja_bitmap_la_twin.Name = "caja_bitmap_la_twin"
        Me.caja_bitmap_la_twin.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la_twin.TabIndex = 6
        Me.caja_bitmap_la_twin.TabStop = False
        '
        'caja_bitmap_evo212a
        '
        Me.caja_bitmap_evo212a.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_evo212a.Location = New System.Drawing.Point(0, 1231)
        Me.caja_bitmap_evo212a.Name = "caja_bitmap_evo212a"
        Me.caja_bitmap_evo212a.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_evo212a.TabIndex = 7
        Me.caja_bitmap_evo212a.TabStop = False
        '
        'caja_bitmap_la205
        '
        Me.caja_bitmap_la205.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la205.Location = New System.Drawing.Point(0, 1251)
        Me.caja_bitmap_la205.Name = "caja_bitmap_la205"
        Me.caja_bitmap_la205.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la205.TabIndex = 8
        Me.caja_bitmap_la205.TabStop = False
        '
        'caja_bitmap_st112
        '
        Me.caja_bitmap_st112.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_st112.Location = New System.Drawing.Point(0, 1271)
        Me.caja_bitmap_st112.Name = "caja_bitmap_st112"
        Me.caja_bitmap_st112.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_st112.TabIndex = 9
        Me.caja_bitmap_st112.TabStop = False
        '
        'caja_bitmap_la115
        '
        Me.caja_bitmap_la115.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la115.Location = New System.Drawing.Point(0, 1291)
        Me.caja_bitmap_la115.Name = "caja_bitmap_la115"
        Me.caja_bitmap_la115.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la115.TabIndex = 10
        Me.caja_bitmap_la115.TabStop = False
        '
        'caja_bitmap_la208
        '
        Me.caja_bitmap_la208.Image = bodega.hoja(40, 20, System.Drawing.Color.Gray)
        Me.caja_bitmap_la208.Location = New System.Drawing.Point(0, 1311)
        Me.caja_bitmap_la208.Name = "caja_bitmap_la208"
        Me.caja_bitmap_la208.Size = New System.Drawing.Size(40, 20)
        Me.caja_bitmap_la208.TabIndex = 11
        Me.caja_bitmap_la208.TabStop = False
        '
        'instalacion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(336, 500)
        Me.Controls.Add(Me.caja_bitmap_la208)
        Me.Controls.Add(Me.caja_bitmap_la115)
        Me.Controls.Add(Me.caja_bitmap_st112)
        Me.Controls.Add(Me.caja_bitmap_la205)
        Me.Controls.Add(Me.caja_bitmap_evo212a)
        Me.Controls.Add(Me.caja_bitmap_la_twin)
        Me.Controls.Add(Me.caja_bitmap_la108a)
        Me.Controls.Add(Me.caja_bitmap_la212)
        Me.Controls.Add(Me.caja_bitmap_la112)
        Me.Controls.Add(Me.fondo_instalacion)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Name = "instalacion"
        Me.Text = "instalacion"
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fondo_instalacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la108a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la_twin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_evo212a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_st112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la115, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.caja_bitmap_la208, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents fondo_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la112 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la212 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la108a As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la_twin As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_evo212a As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la205 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_st112 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la115 As System.Windows.Forms.PictureBox
    Friend WithEvents caja_bitmap_la208 As System.Windows.Forms.PictureBox
End Class
