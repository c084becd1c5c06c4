Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label89.Size = New System.Drawing.Size(99, 18)
        Me.Label89.TabIndex = 13
        Me.Label89.Text = "Tipo de filtro"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.orden4)
        Me.Panel3.Controls.Add(Me.orden1)
        Me.Panel3.Controls.Add(Me.orden3)
        Me.Panel3.Controls.Add(Me.orden2)
        Me.Panel3.Location = New System.Drawing.Point(23, 280)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 135)
        Me.Panel3.TabIndex = 12
        '
        'orden4
        '
        Me.orden4.AutoSize = True
        Me.orden4.Checked = True
        Me.orden4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden4.Location = New System.Drawing.Point(3, 102)
        Me.orden4.Name = "orden4"
        Me.orden4.Size = New System.Drawing.Size(80, 20)
        Me.orden4.TabIndex = 3
        Me.orden4.TabStop = True
        Me.orden4.Text = "4to orden"
        Me.orden4.UseVisualStyleBackColor = True
        '
        'orden1
        '
        Me.orden1.AutoSize = True
        Me.orden1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden1.Location = New System.Drawing.Point(3, 3)
        Me.orden1.Name = "orden1"
        Me.orden1.Size = New System.Drawing.Size(78, 20)
        Me.orden1.TabIndex = 0
        Me.orden1.Text = "1er orden"
        Me.orden1.UseVisualStyleBackColor = True
        '
        'orden3
        '
        Me.orden3.AutoSize = True
        Me.orden3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden3.Location = New System.Drawing.Point(3, 69)
        Me.orden3.Name = "orden3"
        Me.orden3.Size = New System.Drawing.Size(80, 20)
        Me.orden3.TabIndex = 2
        Me.orden3.Text = "3er orden"
        Me.orden3.UseVisualStyleBackColor = True
        '
        'orden2
        '
        Me.orden2.AutoSize = True
        Me.orden2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.orden2.Location = New System.Drawing.Point(3, 36)
        Me.orden2.Name = "orden2"
        Me.orden2.Size = New System.Drawing.Size(81, 20)
        Me.orden2.TabIndex = 1
        Me.orden2.Text = "2do orden"
        Me.orden2.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.linkwitz)
        Me.Panel4.Controls.Add(Me.bessel)
        Me.Panel4.Controls.Add(Me.butterworth)
        Me.Panel4.Location = New System.Drawing.Point(23, 142)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 105)
        Me.Panel4.TabIndex = 11
        '
        'linkwitz
        '
        Me.linkwitz.AutoSize = True
        Me.linkwitz.Checked = True
        Me.linkwitz.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.linkwitz.Location = New System.Drawing.Point(3, 3)
        Me.linkwitz.Name = "linkwitz"
        Me.linkwitz.Size = New System.Drawing.Size(106, 20)
        Me.linkwitz.TabIndex = 0
        Me.linkwitz.TabStop = True
        Me.linkwitz.Text = "Linkwitz-Riley"
        Me.linkwitz.UseVisualStyleBackColor = True
        '
        'bessel
        '
        Me.bessel.AutoSize = True
        Me.bessel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bessel.Location = New System.Drawing.Point(3, 69)
        Me.bessel.Name = "bessel"
        Me.bessel.Size = New System.Drawing.Size(64, 20)
        Me.bessel.TabIndex = 2
        Me.bessel.Text = "Bessel"
        Me.bessel.UseVisualStyleBackColor = True
        '
        'butterworth
        '
        Me.butterworth.AutoSize = True
        Me.butterworth.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.butterworth.Location = New System.Drawing.Point(3, 36)
        Me.butterworth.Name = "butterworth"
        Me.butterworth.Size = New System.Drawing.Size(94, 20)
        Me.butterworth.TabIndex = 1
        Me.butterworth.Text = "Butterworth"
        Me.butterworth.UseVisualStyleBackColor = True
        '
        'paneldibuja
        '
        Me.paneldibuja.Controls.Add(Me.medirdistancia)
        Me.paneldibuja.Controls.Add(Me.Label5)
        Me.paneldibuja.Controls.Add(Me.blocdenotas)
        Me.paneldibuja.Controls.Add(Me.Button4)
        Me.paneldibuja.Controls.Add(Me.dibujasuperficie)
        Me.paneldibuja.Controls.Add(Me.Button2)
        Me.paneldibuja.Controls.Add(Me.Panel2)
        Me.paneldibuja.Controls.Add(Me.dibujahumano)
        Me.paneldibuja.Controls.Add(Me.borrar_todo)
        Me.paneldibuja.Controls.Add(Me.borrar)
        Me.paneldibuja.Controls.Add(Me.Panel5)
        Me.paneldibuja.Controls.Add(Me.borrar_ultima)
        Me.paneldibuja.Controls.Add(Me.dibujoactivado)
        Me.paneldibuja.Location = New System.Drawing.Point(6, 420)
        Me.paneldibuja.Name = "paneldibuja"
        Me.paneldibuja.Size = New System.Drawing.Size(200, 40)
        Me.paneldibuja.TabIndex = 586
        Me.paneldibuja.Visible = False
        '
        'medirdistancia
        '
        Me.medirdistancia.BackColor = System.Drawing.Color.LightGray
        Me.medirdistancia.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.medirdistancia.ForeColor = System.Drawing.Color.Black
        Me.medirdistancia.Location = New System.Drawing.Point(6, 154)
        Me.medirdistancia.Name = "medirdistancia"
        Me.medirdistancia.Size = New System.Drawing.Size(205, 30)
        Me.medirdistancia.TabIndex = 8
        Me.medirdistancia.Text = "Medir distancia"
        Me.medirdistancia.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 396)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Bloc de notas:"
        '
        'blocdenotas
        '
        Me.blocdenotas.Location = New System.Drawing.Point(6, 416)
        Me.blocdenotas.Multiline = True
        Me.blocdenotas.Name = "blocdenotas"
        Me.blocdenotas.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.blocdenotas.Size = New System.Drawing.Size(415, 220)
        Me.blocdenotas.TabIndex = 12
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.LightGray
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(216, 118)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(205, 30)
        Me.Button4.TabIndex = 7
        Me.Button4.Text = "Eliminar todas las superficies"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'dibujasuperficie
        '
        Me.dibujasuperficie.BackColor = System.Drawing.Color.LightGray
        Me.dibujasuperficie.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dibujasuperficie.ForeColor = System.Drawing.Color.Black
        Me.dibujasuperficie.Location = New System.Drawing.Point(6, 118)
        Me.dibujasuperficie.Name = "dibujasuperficie"
        Me.dibujasuperficie.Size = New System.Drawing.Size(205, 30)
        Me.dibujasuperficie.TabIndex = 6
        Me.dibujasuperficie.Text = "Dibuja superficie"
        Me.dibujasuperficie.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightGray
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(216, 82)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(205, 30)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Borrar todos los humanos"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.x1_superficie)
        Me.Panel2.Controls.Add(Me.Label90)
        Me.Panel2.Controls.Add(Me.y1_superficie)
        Me.Panel2.Controls.Add(Me.Label91)
        Me.Panel2.Controls.Add(Me.Label92)
        Me.Panel2.Controls.Add(Me.y2_superficie)
        Me.Panel2.Controls.Add(Me.Label93)
        Me.Panel2.Controls.Add(Me.x2_superficie)
        Me.Panel2.Controls.Add(Me.Label94)
        Me.Panel2.Location = New System.Drawing.Point(6, 294)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(415, 92)
        Me.Panel2.TabIndex = 10
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.LightGray
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(258, 27)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(150, 56)
        Me.Button3.TabIndex = 9
        Me.Button3.Text = "Superficie de público desde (x1,y1) a (x2,y2)"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'x1_superficie
        '
        Me.x1_superficie.DecimalPlaces = 2
        Me.x1_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1_superficie.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x1_superficie.Location = New System.Drawing.Point(33, 27)
        Me.x1_superficie.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x1_superficie.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x1_superficie.Name = "x1_superficie"
        Me.x1_superficie.Size = New System.Drawing.Size(90, 26)
        Me.x1_superficie.TabIndex = 2
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(3, 31)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(21, 15)
        Me.Label90.TabIndex = 1
        Me.Label90.Text = "x1:"
        '
        'y1_superficie
        '
        Me.y1_superficie.DecimalPlaces = 2
        Me.y1_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1_superficie.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y1_superficie.Location = New System.Drawing.Point(160, 27)
        Me.y1_superficie.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.y1_superficie.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.y1_superficie.Name = "y1_superficie"
        Me.y1_superficie.Size = New System.Drawing.Size(90, 26)
        Me.y1_superficie.TabIndex = 4
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.Location = New System.Drawing.Point(130, 31)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(21, 15)
        Me.Label91.TabIndex = 3
        Me.Label91.Text = "y1:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(3, 3)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(232, 16)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Ingresar superficie por coordenadas:"
        '
        'y2_superficie
        '
        Me.y2_superficie.DecimalPlaces = 2
        Me.y2_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2_superficie.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y2_superficie.Location = New System.Drawing.Point(160, 57)
        Me.y2_superficie.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.y2_superficie.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.y2_superficie.Name = "y2_superficie"
        Me.y2_superficie.Size = New System.Drawing.Size(90, 26)
        Me.y2_superficie.TabIndex = 8
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(130, 61)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(21, 15)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "y2:"
        '
        'x2_superficie
        '
        Me.x2_superficie.DecimalPlaces = 2
        Me.x2_superficie.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2_superficie.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x2_superficie.Location = New System.Drawing.Point(33, 57)
        Me.x2_superficie.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x2_superficie.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x2_superficie.Name = "x2_superficie"
        Me.x2_superficie.Size = New System.Drawing.Size(90, 26)
        Me.x2_superficie.TabIndex = 6
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(3, 61)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(21, 15)
        Me.Label94.TabIndex = 5
        Me.Label94.Text = "x2:"
        '
        'dibujahumano
        '
        Me.dibujahumano.BackColor = System.Drawing.Color.LightGray
        Me.dibujahumano.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dibujahumano.ForeColor = System.Drawing.Color.Black
        Me.dibujahumano.Location = New System.Drawing.Point(6, 82)
        Me.dibujahumano.Name = "dibujahumano"
        Me.dibujahumano.Size = New System.Drawing.Size(205, 30)
        Me.dibujahumano.TabIndex = 4
        Me.dibujahumano.Text = "Dibuja  humano"
        Me.dibujahumano.UseVisualStyleBackColor = False
        '
        'borrar_todo
        '
        Me.borrar_todo.BackColor = System.Drawing.Color.LightGray
        Me.borrar_todo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borrar_todo.ForeColor = System.Drawing.Color.Black
        Me.borrar_todo.Location = New System.Drawing.Point(216, 46)
        Me.borrar_todo.Name = "borrar_todo"
        Me.borrar_todo.Size = New System.Drawing.Size(205, 30)
        Me.borrar_todo.TabIndex = 3
        Me.borrar_todo.Text = "Borrar todas las lineas"
        Me.borrar_todo.UseVisualStyleBackColor = False
        '
        'borrar
        '
        Me.borrar.BackColor = System.Drawing.Color.LightGray
        Me.borrar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borrar.ForeColor = System.Drawing.Color.Black
        Me.borrar.Location = New System.Drawing.Point(216, 10)
        Me.borrar.Name = "borrar"
        Me.borrar.Size = New System.Drawing.Size(205, 30)
        Me.borrar.TabIndex = 1
        Me.borrar.Text = "Borrar"
        Me.borrar.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.ingresalinea)
        Me.Panel5.Controls.Add(Me.x1)
        Me.Panel5.Controls.Add(Me.Label95)
        Me.Panel5.Controls.Add(Me.y1)
        Me.Panel5.Controls.Add(Me.Label96)
        Me.Panel5.Controls.Add(Me.Label97)
        Me.Panel5.Controls.Add(Me.y2)
        Me.Panel5.Controls.Add(Me.Label98)
        Me.Panel5.Controls.Add(Me.x2)
        Me.Panel5.Controls.Add(Me.Label99)
        Me.Panel5.Location = New System.Drawing.Point(6, 194)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(415, 92)
        Me.Panel5.TabIndex = 9
        '
        'ingresalinea
        '
        Me.ingresalinea.BackColor = System.Drawing.Color.LightGray
        Me.ingresalinea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ingresalinea.ForeColor = System.Drawing.Color.Black
        Me.ingresalinea.Location = New System.Drawing.Point(258, 27)
        Me.ingresalinea.Name = "ingresalinea"
        Me.ingresalinea.Size = New System.Drawing.Size(150, 56)
        Me.ingresalinea.TabIndex = 9
        Me.ingresalinea.Text = "Linea desde (x1,y1) a (x2,y2)"
        Me.ingresalinea.UseVisualStyleBackColor = False
        '
        'x1
        '
        Me.x1.DecimalPlaces = 2
        Me.x1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x1.Location = New System.Drawing.Point(33, 27)
        Me.x1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x1.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x1.Name = "x1"
        Me.x1.Size = New System.Drawing.Size(90, 26)
        Me.x1.TabIndex = 2
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(3, 31)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(21, 15)
        Me.Label95.TabIndex = 1
        Me.Label95.Text = "x1:"
        '
        'y1
        '
        Me.y1.DecimalPlaces = 2
        Me.y1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y1.Location = New System.Drawing.Point(160, 27)
        Me.y1.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.y1.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(90, 26)
        Me.y1.TabIndex = 4
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(130, 31)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(21, 15)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = "y1:"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label97.Location = New System.Drawing.Point(3, 3)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(203, 16)
        Me.Label97.TabIndex = 0
        Me.Label97.Text = "Ingresar linea por coordenadas:"
        '
        'y2
        '
        Me.y2.DecimalPlaces = 2
        Me.y2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y2.Location = New System.Drawing.Point(160, 57)
        Me.y2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.y2.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(90, 26)
        Me.y2.TabIndex = 8
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(130, 61)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(21, 15)
        Me.Label98.TabIndex = 7
        Me.Label98.Text = "y2:"
        '
        'x2
        '
        Me.x2.DecimalPlaces = 2
        Me.x2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x2.Location = New System.Drawing.Point(33, 57)
        Me.x2.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x2.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x2.Name = "x2"
        Me.x2.Size = New System.Drawing.Size(90, 26)
        Me.x2.TabIndex = 6
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(3, 61)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(21, 15)
        Me.Label99.TabIndex = 5
        Me.Label99.Text = "x2:"
        '
        'borrar_ultima
        '
        Me.borrar_ultima.BackColor = System.Drawing.Color.LightGray
        Me.borrar_ultima.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borrar_ultima.ForeColor = System.Drawing.Color.Black
        Me.borrar_ultima.Location = New System.Drawing.Point(6, 46)
        Me.borrar_ultima.Name = "borrar_ultima"
        Me.borrar_ultima.Size = New System.Drawing.Size(205, 30)
        Me.borrar_ultima.TabIndex = 2
        Me.borrar_ultima.Text = "Borrar última"
        Me.borrar_ultima.UseVisualStyleBackColor = False
        '
        'dibujoactivado
        '
        Me.dibujoactivado.BackColor = System.Drawing.Color.LightGray
        Me.dibujoactivado.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dibujoactivado.ForeColor = System.Drawing.Color.Black
        Me.dibujoactivado.Location = New System.Drawing.Point(6, 10)
        Me.dibujoactivado.Name = "dibujoactivado"
        Me.dibujoactivado.Size = New System.Drawing.Size(205, 30)
        Me.dibujoactivado.TabIndex = 0
        Me.dibujoactivado.Text = "Dibuja linea"
        Me.dibujoactivado.UseVisualStyleBackColor = False
        '
        'panelopciones
        '
        Me.panelopciones.Controls.Add(Me.CheckBox19)
        Me.panelopciones.Controls.Add(Me.Button25)
        Me.panelopciones.Controls.Add(Me.Label57)
        Me.panelopciones.Controls.Add(Me.Button24)
        Me.panelopciones.Controls.Add(Me.Label111)
        Me.panelopciones.Controls.Add(Me.tipodeautoangulamiento)
        Me.panelopciones.Controls.Add(Me.inviertecolores)
        Me.panelopciones.Controls.Add(Me.rayos)
        Me.panelopciones.Controls.Add(Me.CheckBox2)
        Me.panelopciones.Controls.Add(Me.CheckBox1)
        Me.panelopciones.Controls.Add(Me.Label106)
        Me.panelopciones.Controls.Add(Me.check_automaticamente)
        Me.panelopciones.Controls.Add(Me.Panel6)
        Me.panelopciones.Controls.Add(Me.Panel39)
        Me.panelopciones.Location = New System.Drawing.Point(212, 420)
        Me.panelopciones.Name = "panelopciones"
        Me.panelopciones.Size = New System.Drawing.Size(200, 40)
        Me.panelopciones.TabIndex = 587
        Me.panelopciones.Visible = False
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox19.Location = New System.Drawing.Point(15, 298)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(310, 20)
        Me.CheckBox19.TabIndex = 7
        Me.CheckBox19.Text = "Modo imperial (Se usan pies en vez de metros)"
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Location = New System.Drawing.Point(290, 357)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(90, 26)
        Me.Button25.TabIndex = 12
        Me.Button25.Text = "English"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(15, 362)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(123, 16)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "Idioma / Language:"
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.Location = New System.Drawing.Point(190, 357)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(90, 26)
        Me.Button24.TabIndex = 11
        Me.Button24.Text = "Español"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.Location = New System.Drawing.Point(15, 330)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(170, 16)
        Me.Label111.TabIndex = 8
        Me.Label111.Text = "Tipo de auto-angulamiento:"
        '
        'tipodeautoangulamiento
        '
        Me.tipodeautoangulamiento.BackColor = System.Drawing.Color.White
        Me.tipodeautoangulamiento.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tipodeautoangulamiento.ForeColor = System.Drawing.Color.Black
        Me.tipodeautoangulamiento.FormattingEnabled = True
        Me.tipodeautoangulamiento.Items.AddRange(New Object() {"Estadístico", "Geométrico"})
        Me.tipodeautoangulamiento.Location = New System.Drawing.Point(190, 326)
        Me.tipodeautoangulamiento.Name = "tipodeautoangulamiento"
        Me.tipodeautoangulamiento.Size = New System.Drawing.Size(150, 26)
        Me.tipodeautoangulamiento.TabIndex = 9
        Me.tipodeautoangulamiento.Text = "Geométrico"
        '
        'inviertecolores
        '
        Me.inviertecolores.AutoSize = True
        Me.inviertecolores.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.inviertecolores.Location = New System.Drawing.Point(15, 273)
        Me.inviertecolores.Name = "inviertecolores"
        Me.inviertecolores.Size = New System.Drawing.Size(180, 20)
        Me.inviertecolores.TabIndex = 6
        Me.inviertecolores.Text = "Invertir colores de fondo"
        Me.inviertecolores.UseVisualStyleBackColor = True
        '
        'rayos
        '
        Me.rayos.AutoSize = True
        Me.rayos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rayos.Location = New System.Drawing.Point(15, 248)
        Me.rayos.Name = "rayos"
        Me.rayos.Size = New System.Drawing.Size(174, 20)
        Me.rayos.TabIndex = 5
        Me.rayos.Text = "Dibujar rayos line array"
        Me.rayos.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.Location = New System.Drawing.Point(15, 223)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(284, 20)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "Dibujar grilla de Respuesta de Frecuencia"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(15, 198)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(220, 20)
        Me.CheckBox1.TabIndex = 3
        Me.CheckBox1.Text = "Dibujar grilla de Campo Sonoro"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(12, 15)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(90, 22)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "Opciones"
        '
        'check_automaticamente
        '
        Me.check_automaticamente.AutoSize = True
        Me.check_automaticamente.Checked = True
        Me.check_automaticamente.CheckState = System.Windows.Forms.CheckState.Checked
        Me.check_automaticamente.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.check_automaticamente.Location = New System.Drawing.Point(15, 55)
        Me.check_automaticamente.Name = "check_automaticamente"
        Me.check_automaticamente.Size = New System.Drawing.Size(340, 20)
        Me.check_automaticamente.TabIndex = 1
        Me.check_automaticamente.Text = "Actualiza Respuesta de Frecuencia automáticamente"
        Me.check_automaticamente.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label101)
        Me.Panel6.Controls.Add(Me.Label102)
        Me.Panel6.Controls.Add(Me.Label103)
        Me.Panel6.Controls.Add(Me.Label104)
        Me.Panel6.Controls.Add(Me.Label105)
        Me.Panel6.Controls.Add(Me.presicionvelocidad)
        Me.Panel6.Location = New System.Drawing.Point(15, 82)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(395, 104)
        Me.Panel6.TabIndex = 2
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(3, 3)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(222, 16)
        Me.Label101.TabIndex = 0
        Me.Label101.Text = "Precisión/Rapidez (Campo Sonoro)"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(300, 68)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(42, 16)
        Me.Label102.TabIndex = 4
        Me.Label102.Text = "Mejor"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(55, 68)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(42, 16)
        Me.Label103.TabIndex = 2
        Me.Label103.Text = "Mejor"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(300, 84)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(68, 16)
        Me.Label104.TabIndex = 5
        Me.Label104.Text = "Velocidad"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(55, 84)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(76, 16)
        Me.Label105.TabIndex = 3
        Me.Label105.Text = "Resolución"
        '
        'presicionvelocidad
        '
        Me.presicionvelocidad.Location = New System.Drawing.Point(60, 22)
        Me.presicionvelocidad.Minimum = 1
        Me.presicionvelocidad.Name = "presicionvelocidad"
        Me.presicionvelocidad.Size = New System.Drawing.Size(270, 45)
        Me.presicionvelocidad.TabIndex = 1
        Me.presicionvelocidad.Value = 2
        '
        'panel_vista_aerea
        '
        Me.panel_vista_aerea.Controls.Add(Me.barrax_aereo)
        Me.panel_vista_aerea.Controls.Add(Me.barray_aereo)
        Me.panel_vista_aerea.Controls.Add(Me.Label110)
        Me.panel_vista_aerea.Controls.Add(Me.Label100)
        Me.panel_vista_aerea.Controls.Add(Me.Label38)
        Me.panel_vista_aerea.Controls.Add(Me.Label37)
        Me.panel_vista_aerea.Controls.Add(Me.Label27)
        Me.panel_vista_aerea.Controls.Add(Me.NumericUpDown1)
        Me.panel_vista_aerea.Controls.Add(Me.Label6)
        Me.panel_vista_aerea.Controls.Add(Me.altura)
        Me.panel_vista_aerea.Controls.Add(Me.z3d)
        Me.panel_vista_aerea.Controls.Add(Me.Button5)
        Me.panel_vista_aerea.Controls.Add(Me.y3d)
        Me.panel_vista_aerea.Controls.Add(Me.vista_aerea)
        Me.panel_vista_aerea.Controls.Add(Me.x3d)
        Me.panel_vista_aerea.Location = New System.Drawing.Point(6, 470)
        Me.panel_vista_aerea.Name = "panel_vista_aerea"
        Me.panel_vista_aerea.Size = New System.Drawing.Size(200, 40)
        Me.panel_vista_aerea.TabIndex = 589
        Me.panel_vista_aerea.Visible = False
        '
        'barrax_aereo
        '
        Me.barrax_aereo.Image = My.Resources.Resources.barra_clara_x
        Me.barrax_aereo.Location = New System.Drawing.Point(61, 351)
        Me.barrax_aereo.Name = "barrax_aereo"
        Me.barrax_aereo.Size = New System.Drawing.Size(300, 24)
        Me.barrax_aereo.TabIndex = 3
        Me.barrax_aereo.TabStop = False
        '
        'barray_aereo
        '
        Me.barray_aereo.Image = My.Resources.Resources.barra_clara_y
        Me.barray_aereo.Location = New System.Drawing.Point(3, 50)
        Me.barray_aereo.Name = "barray_aereo"
        Me.barray_aereo.Size = New System.Drawing.Size(58, 300)
        Me.barray_aereo.TabIndex = 1
        Me.barray_aereo.TabStop = False
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(12, 15)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(105, 22)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "Vista aérea"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(229, 388)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(16, 16)
        Me.Label100.TabIndex = 8
        Me.Label100.Text = "z:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(145, 388)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "y:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(61, 388)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 4
        Me.Label37.Text = "x:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(10, 452)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(70, 16)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Z inferior:"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DecimalPlaces = 2
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(190, 448)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(90, 26)
        Me.NumericUpDown1.TabIndex = 13
        Me.NumericUpDown1.Value = New Decimal(New Integer() {15, 0, 0, -2147483648})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(10, 420)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(146, 16)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Altura de escucha (y):"
        '
        'altura
        '
        Me.altura.DecimalPlaces = 2
        Me.altura.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.altura.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.altura.Location = New System.Drawing.Point(190, 416)
        Me.altura.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.altura.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.altura.Name = "altura"
        Me.altura.Size = New System.Drawing.Size(90, 26)
        Me.altura.TabIndex = 11
        Me.altura.Value = New Decimal(New Integer() {17, 0, 0, 65536})
        '
        'z3d
        '
        Me.z3d.AccessibleDescription = """hola"""
        Me.z3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.z3d.BackColor = System.Drawing.Color.White
        Me.z3d.Location = New System.Drawing.Point(248, 385)
        Me.z3d.Name = "z3d"
        Me.z3d.Size = New System.Drawing.Size(57, 20)
        Me.z3d.TabIndex = 9
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(61, 490)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(152, 26)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Generar"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'y3d
        '
        Me.y3d.AccessibleDescription = """hola"""
        Me.y3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.y3d.BackColor = System.Drawing.Color.White
        Me.y3d.Location = New System.Drawing.Point(164, 385)
        Me.y3d.Name = "y3d"
        Me.y3d.Size = New System.Drawing.Size(57, 20)
        Me.y3d.TabIndex = 7
        '
        'vista_aerea
        '
        Me.vista_aerea.Cursor = System.Windows.Forms.Cursors.Cross
        Me.vista_aerea.Image = My.Resources.Resources.fondo_blanco_utilitario_instalacion
        Me.vista_aerea.Location = New System.Drawing.Point(61, 50)
        Me.vista_aerea.Name = "vista_aerea"
        Me.vista_aerea.Size = New System.Drawing.Size(300, 300)
        Me.vista_aerea.TabIndex = 2
        Me.vista_aerea.TabStop = False
        '
        'x3d
        '
        Me.x3d.AccessibleDescription = """hola"""
        Me.x3d.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.x3d.BackColor = System.Drawing.Color.White
        Me.x3d.Location = New System.Drawing.Point(80, 385)
        Me.x3d.Name = "x3d"
        Me.x3d.Size = New System.Drawing.Size(57, 20)
        Me.x3d.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(918, 68)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 24)
        Me.Button1.TabIndex = 531
        Me.Button1.Text = "Vista aérea"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'distancia
        '
        Me.distancia.AutoSize = True
        Me.distancia.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.distancia.Location = New System.Drawing.Point(653, 418)
        Me.distancia.Name = "distancia"
        Me.distancia.Size = New System.Drawing.Size(118, 16)
        Me.distancia.TabIndex = 595
        Me.distancia.Text = "Distancia medida:"
        Me.distancia.Visible = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(787, 68)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(131, 24)
        Me.Button6.TabIndex = 530
        Me.Button6.Text = "Proyecto"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'panelproyecto
        '
        Me.panelproyecto.Controls.Add(Me.ayuda)
        Me.panelproyecto.Controls.Add(Me.guardarcomo)
        Me.panelproyecto.Controls.Add(Me.Label82)
        Me.panelproyecto.Controls.Add(Me.acercade)
        Me.panelproyecto.Controls.Add(Me.Button29)
        Me.panelproyecto.Controls.Add(Me.Button31)
        Me.panelproyecto.Location = New System.Drawing.Point(212, 470)
        Me.panelproyecto.Name = "panelproyecto"
        Me.panelproyecto.Size = New System.Drawing.Size(200, 40)
        Me.panelproyecto.TabIndex = 590
        Me.panelproyecto.Visible = False
        '
        'ayuda
        '
        Me.ayuda.BackColor = System.Drawing.Color.LightGray
        Me.ayuda.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ayuda.ForeColor = System.Drawing.Color.Black
        Me.ayuda.Location = New System.Drawing.Point(7, 288)
        Me.ayuda.Name = "ayuda"
        Me.ayuda.Size = New System.Drawing.Size(231, 46)
        Me.ayuda.TabIndex = 2
        Me.ayuda.Text = "Ayuda"
        Me.ayuda.UseVisualStyleBackColor = False
        Me.ayuda.Visible = False
        '
        'guardarcomo
        '
        Me.guardarcomo.BackColor = System.Drawing.Color.LightGray
        Me.guardarcomo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.guardarcomo.ForeColor = System.Drawing.Color.Black
        Me.guardarcomo.Location = New System.Drawing.Point(7, 175)
        Me.guardarcomo.Name = "guardarcomo"
        Me.guardarcomo.Size = New System.Drawing.Size(231, 46)
        Me.guardarcomo.TabIndex = 1
        Me.guardarcomo.Text = "Guardar cómo"
        Me.guardarcomo.UseVisualStyleBackColor = False
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(12, 15)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(83, 22)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "Proyecto"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel10.Controls.Add(Me.Button22)
        Me.Panel10.Controls.Add(Me.dubujasuperficie_boton)
        Me.Panel10.Controls.Add(Me.Button19)
        Me.Panel10.Controls.Add(Me.medirdistancia_boton)
        Me.Panel10.Controls.Add(Me.Button21)
        Me.Panel10.Controls.Add(Me.borra_todos_humanos_boton)
        Me.Panel10.Controls.Add(Me.dibujoactivado_boton)
        Me.Panel10.Controls.Add(Me.borrar_todas_lineas_boton)
        Me.Panel10.Controls.Add(Me.borrar_boton)
        Me.Panel10.Controls.Add(Me.dibujahumano_boton)
        Me.Panel10.Location = New System.Drawing.Point(1034, 181)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(29, 226)
        Me.Panel10.TabIndex = 596
        Me.Panel10.Visible = False
        '
        'Button22
        '
        Me.Button22.Image = My.Resources.Resources.boton_nuevo
        Me.Button22.Location = New System.Drawing.Point(3, 1)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(20, 20)
        Me.Button22.TabIndex = 0
        Me.Button22.UseVisualStyleBackColor = True
        '
        'dubujasuperficie_boton
        '
        Me.dubujasuperficie_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dubujasuperficie_boton.Image = My.Resources.Resources.boton_linea_de_audiencia
        Me.dubujasuperficie_boton.Location = New System.Drawing.Point(3, 200)
        Me.dubujasuperficie_boton.Name = "dubujasuperficie_boton"
        Me.dubujasuperficie_boton.Size = New System.Drawing.Size(20, 20)
        Me.dubujasuperficie_boton.TabIndex = 9
        Me.dubujasuperficie_boton.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Image = My.Resources.Resources.boton_guardar
        Me.Button19.Location = New System.Drawing.Point(3, 45)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(20, 20)
        Me.Button19.TabIndex = 2
        Me.Button19.UseVisualStyleBackColor = False
        '
        'medirdistancia_boton
        '
        Me.medirdistancia_boton.BackColor = System.Drawing.SystemColors.Control
        Me.medirdistancia_boton.Image = My.Resources.Resources.boton_medir
        Me.medirdistancia_boton.Location = New System.Drawing.Point(3, 179)
        Me.medirdistancia_boton.Name = "medirdistancia_boton"
        Me.medirdistancia_boton.Size = New System.Drawing.Size(20, 20)
        Me.medirdistancia_boton.TabIndex = 8
        Me.medirdistancia_boton.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Image = My.Resources.Resources.boton_abrir
        Me.Button21.Location = New System.Drawing.Point(3, 23)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(20, 20)
        Me.Button21.TabIndex = 1
        Me.Button21.UseVisualStyleBackColor = True
        '
        'borra_todos_humanos_boton
        '
        Me.borra_todos_humanos_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borra_todos_humanos_boton.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Me.borra_todos_humanos_boton.Location = New System.Drawing.Point(3, 158)
        Me.borra_todos_humanos_boton.Name = "borra_todos_humanos_boton"
        Me.borra_todos_humanos_boton.Size = New System.Drawing.Size(20, 20)
        Me.borra_todos_humanos_boton.TabIndex = 7
        Me.borra_todos_humanos_boton.UseVisualStyleBackColor = False
        '
        'dibujoactivado_boton
        '
        Me.dibujoactivado_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujoactivado_boton.Image = My.Resources.Resources.boton_linea_de_paint1
        Me.dibujoactivado_boton.Location = New System.Drawing.Point(3, 95)
        Me.dibujoactivado_boton.Name = "dibujoactivado_boton"
        Me.dibujoactivado_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujoactivado_boton.TabIndex = 4
        Me.dibujoactivado_boton.UseVisualStyleBackColor = False
        '
        'borrar_todas_lineas_boton
        '
        Me.borrar_todas_lineas_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_todas_lineas_boton.Image = My.Resources.Resources.boton_borra_todas_lineas
        Me.borrar_todas_lineas_boton.Location = New System.Drawing.Point(3, 137)
        Me.borrar_todas_lineas_boton.Name = "borrar_todas_lineas_boton"
        Me.borrar_todas_lineas_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_todas_lineas_boton.TabIndex = 6
        Me.borrar_todas_lineas_boton.UseVisualStyleBackColor = False
        '
        'borrar_boton
        '
        Me.borrar_boton.BackColor = System.Drawing.SystemColors.Control
        Me.borrar_boton.Image = My.Resources.Resources.boton_goma2
        Me.borrar_boton.Location = New System.Drawing.Point(3, 74)
        Me.borrar_boton.Name = "borrar_boton"
        Me.borrar_boton.Size = New System.Drawing.Size(20, 20)
        Me.borrar_boton.TabIndex = 3
        Me.borrar_boton.UseVisualStyleBackColor = False
        '
        'dibujahumano_boton
        '
        Me.dibujahumano_boton.BackColor = System.Drawing.SystemColors.Control
        Me.dibujahumano_boton.Image = My.Resources.Resources.boton_humano2
        Me.dibujahumano_boton.Location = New System.Drawing.Point(3, 116)
        Me.dibujahumano_boton.Name = "dibujahumano_boton"
        Me.dibujahumano_boton.Size = New System.Drawing.Size(20, 20)
        Me.dibujahumano_boton.TabIndex = 5
        Me.dibujahumano_boton.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Panel7)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Controls.Add(Me.PictureBox8)
        Me.Panel1.Location = New System.Drawing.Point(6, 520)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 40)
        Me.Panel1.TabIndex = 597
        Me.Panel1.Visible = False
        '
        'TextBox5
        '
        Me.TextBox5.AccessibleDescription = """hola"""
        Me.TextBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(244, 619)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(70, 20)
        Me.TextBox5.TabIndex = 592
        Me.TextBox5.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = """hola"""
        Me.TextBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(168, 619)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(70, 20)
        Me.TextBox4.TabIndex = 591
        Me.TextBox4.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = """hola"""
        Me.TextBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(92, 619)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(70, 20)
        Me.TextBox3.TabIndex = 590
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = """hola"""
        Me.TextBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(16, 619)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(70, 20)
        Me.TextBox2.TabIndex = 589
        Me.TextBox2.Visible = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
    End Sub

End Class
