<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class bodega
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
        Me.muteon = New System.Windows.Forms.PictureBox()
        Me.muteoff = New System.Windows.Forms.PictureBox()
        Me.faseinv = New System.Windows.Forms.PictureBox()
        Me.faseok = New System.Windows.Forms.PictureBox()
        Me.barraxrespaldo = New System.Windows.Forms.PictureBox()
        Me.barrayrespaldo = New System.Windows.Forms.PictureBox()
        Me.barrax_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.barray_aereo_borrador = New System.Windows.Forms.PictureBox()
        Me.respaldofrecuencias = New System.Windows.Forms.PictureBox()
        Me.respaldo_db = New System.Windows.Forms.PictureBox()
        Me.respaldo_resp_frecuencia = New System.Windows.Forms.PictureBox()
        Me.borrador_instalacion = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.memoriavisual = New System.Windows.Forms.PictureBox()
        Me.borra = New System.Windows.Forms.PictureBox()
        CType(Me.muteon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.muteoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.faseinv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.faseok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borrador_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'muteon
        '
        Me.muteon.Image = New System.Drawing.Bitmap(20, 20)
        Me.muteon.Location = New System.Drawing.Point(0, 0)
        Me.muteon.Name = "muteon"
        Me.muteon.Size = New System.Drawing.Size(20, 20)
        Me.muteon.TabIndex = 0
        Me.muteon.TabStop = False
        '
        'muteoff
        '
        Me.muteoff.Image = New System.Drawing.Bitmap(20, 20)
        Me.muteoff.Location = New System.Drawing.Point(0, 20)
        Me.muteoff.Name = "muteoff"
        Me.muteoff.Size = New System.Drawing.Size(20, 20)
        Me.muteoff.TabIndex = 1
        Me.muteoff.TabStop = False
        '
        'faseinv
        '
        Me.faseinv.Image = New System.Drawing.Bitmap(17, 20)
        Me.faseinv.Location = New System.Drawing.Point(0, 40)
        Me.faseinv.Name = "faseinv"
        Me.faseinv.Size = New System.Drawing.Size(17, 20)
        Me.faseinv.TabIndex = 2
        Me.faseinv.TabStop = False
        '
        'faseok
        '
        Me.faseok.Image = New System.Drawing.Bitmap(17, 20)
        Me.faseok.Location = New System.Drawing.Point(0, 60)
        Me.faseok.Name = "faseok"
        Me.faseok.Size = New System.Drawing.Size(17, 20)
        Me.faseok.TabIndex = 3
        Me.faseok.TabStop = False
        '
        'barraxrespaldo
        '
        Me.barraxrespaldo.Image = hoja(500, 24, System.Drawing.Color.White)
        Me.barraxrespaldo.Location = New System.Drawing.Point(0, 80)
        Me.barraxrespaldo.Name = "barraxrespaldo"
        Me.barraxrespaldo.Size = New System.Drawing.Size(500, 24)
        Me.barraxrespaldo.TabIndex = 4
        Me.barraxrespaldo.TabStop = False
        '
        'barrayrespaldo
        '
        Me.barrayrespaldo.Image = hoja(58, 200, System.Drawing.Color.White)
        Me.barrayrespaldo.Location = New System.Drawing.Point(0, 104)
        Me.barrayrespaldo.Name = "barrayrespaldo"
        Me.barrayrespaldo.Size = New System.Drawing.Size(58, 200)
        Me.barrayrespaldo.TabIndex = 5
        Me.barrayrespaldo.TabStop = False
        '
        'barrax_aereo_borrador
        '
        Me.barrax_aereo_borrador.Image = hoja(500, 24, System.Drawing.Color.White)
        Me.barrax_aereo_borrador.Location = New System.Drawing.Point(0, 304)
        Me.barrax_aereo_borrador.Name = "barrax_aereo_borrador"
        Me.barrax_aereo_borrador.Size = New System.Drawing.Size(500, 24)
        Me.barrax_aereo_borrador.TabIndex = 6
        Me.barrax_aereo_borrador.TabStop = False
        '
        'barray_aereo_borrador
        '
        Me.barray_aereo_borrador.Image = hoja(58, 300, System.Drawing.Color.White)
        Me.barray_aereo_borrador.Location = New System.Drawing.Point(0, 328)
        Me.barray_aereo_borrador.Name = "barray_aereo_borrador"
        Me.barray_aereo_borrador.Size = New System.Drawing.Size(58, 300)
        Me.barray_aereo_borrador.TabIndex = 7
        Me.barray_aereo_borrador.TabStop = False
        '
        'respaldofrecuencias
        '
        Me.respaldofrecuencias.Image = hoja(500, 28, System.Drawing.Color.White)
        Me.respaldofrecuencias.Location = New System.Drawing.Point(0, 628)
        Me.respaldofrecuencias.Name = "respaldofrecuencias"
        Me.respaldofrecuencias.Size = New System.Drawing.Size(500, 28)
        Me.respaldofrecuencias.TabIndex = 8
        Me.respaldofrecuencias.TabStop = False
        '
        'respaldo_db
        '
        Me.respaldo_db.Image = hoja(50, 140, System.Drawing.Color.White)
        Me.respaldo_db.Location = New System.Drawing.Point(0, 656)
        Me.respaldo_db.Name = "respaldo_db"
        Me.respaldo_db.Size = New System.Drawing.Size(50, 140)
        Me.respaldo_db.TabIndex = 9
        Me.respaldo_db.TabStop = False
        '
        'respaldo_resp_frecuencia
        '
        Me.respaldo_resp_frecuencia.Image = hoja(500, 140, System.Drawing.Color.White)
        Me.respaldo_resp_frecuencia.Location = New System.Drawing.Point(0, 796)
        Me.respaldo_resp_frecuencia.Name = "respaldo_resp_frecuencia"
        Me.respaldo_resp_frecuencia.Size = New System.Drawing.Size(500, 140)
        Me.respaldo_resp_frecuencia.TabIndex = 10
        Me.respaldo_resp_frecuencia.TabStop = False
        '
        'borrador_instalacion
        '
        Me.borrador_instalacion.Image = hoja(300, 500, System.Drawing.Color.White)
        Me.borrador_instalacion.Location = New System.Drawing.Point(0, 936)
        Me.borrador_instalacion.Name = "borrador_instalacion"
        Me.borrador_instalacion.Size = New System.Drawing.Size(300, 500)
        Me.borrador_instalacion.TabIndex = 11
        Me.borrador_instalacion.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = hoja(57, 500, System.Drawing.Color.White)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 1436)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(57, 500)
        Me.PictureBox7.TabIndex = 12
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = hoja(300, 31, System.Drawing.Color.White)
        Me.PictureBox6.Location = New System.Drawing.Point(0, 1936)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(300, 31)
        Me.PictureBox6.TabIndex = 13
        Me.PictureBox6.TabStop = False
        '
        'memoriavisual
        '
        Me.memoriavisual.Image = hoja(500, 200, System.Drawing.Color.White)
        Me.memoriavisual.Location = New System.Drawing.Point(0, 1967)
        Me.memoriavisual.Name = "memoriavisual"
        Me.memoriavisual.Size = New System.Drawing.Size(500, 200)
        Me.memoriavisual.TabIndex = 14
        Me.memoriavisual.TabStop = False
        '
        'borra
        '
        Me.borra.Image = hoja(600, 400, System.Drawing.Color.White)
        Me.borra.Location = New System.Drawing.Point(0, 2167)
        Me.borra.Name = "borra"
        Me.borra.Size = New System.Drawing.Size(600, 400)
        Me.borra.TabIndex = 15
        Me.borra.TabStop = False
        '
        'bodega
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 500)
        Me.Controls.Add(Me.borra)
        Me.Controls.Add(Me.memoriavisual)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.borrador_instalacion)
        Me.Controls.Add(Me.respaldo_resp_frecuencia)
        Me.Controls.Add(Me.respaldo_db)
        Me.Controls.Add(Me.respaldofrecuencias)
        Me.Controls.Add(Me.barray_aereo_borrador)
        Me.Controls.Add(Me.barrax_aereo_borrador)
        Me.Controls.Add(Me.barrayrespaldo)
        Me.Controls.Add(Me.barraxrespaldo)
        Me.Controls.Add(Me.faseok)
        Me.Controls.Add(Me.faseinv)
        Me.Controls.Add(Me.muteoff)
        Me.Controls.Add(Me.muteon)
        Me.Name = "bodega"
        Me.Text = "bodega"
        CType(Me.muteon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.muteoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.faseinv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.faseok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barraxrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrayrespaldo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barrax_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.barray_aereo_borrador, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldofrecuencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_db, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.respaldo_resp_frecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borrador_instalacion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoriavisual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.borra, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents muteon As System.Windows.Forms.PictureBox
    Friend WithEvents muteoff As System.Windows.Forms.PictureBox
    Friend WithEvents faseinv As System.Windows.Forms.PictureBox
    Friend WithEvents faseok As System.Windows.Forms.PictureBox
    Friend WithEvents barraxrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barrayrespaldo As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents barray_aereo_borrador As System.Windows.Forms.PictureBox
    Friend WithEvents respaldofrecuencias As System.Windows.Forms.PictureBox
    Friend WithEvents respaldo_db As System.Windows.Forms.PictureBox
    Friend WithEvents respaldo_resp_frecuencia As System.Windows.Forms.PictureBox
    Friend WithEvents borrador_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents memoriavisual As System.Windows.Forms.PictureBox
    Friend WithEvents borra As System.Windows.Forms.PictureBox
End Class
