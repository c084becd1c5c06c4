Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(726, 649)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(40, 15)
        Me.Label31.TabIndex = 358
        Me.Label31.Text = "Mic 3:"
        '
        'npsfinmediato3
        '
        Me.npsfinmediato3.AutoSize = True
        Me.npsfinmediato3.BackColor = System.Drawing.Color.Yellow
        Me.npsfinmediato3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato3.Location = New System.Drawing.Point(767, 649)
        Me.npsfinmediato3.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato3.Name = "npsfinmediato3"
        Me.npsfinmediato3.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato3.TabIndex = 355
        Me.npsfinmediato3.Text = "-"
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(929, 649)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(40, 15)
        Me.Label63.TabIndex = 475
        Me.Label63.Text = "Mic 5:"
        '
        'npsfinmediato5
        '
        Me.npsfinmediato5.AutoSize = True
        Me.npsfinmediato5.BackColor = System.Drawing.Color.Cyan
        Me.npsfinmediato5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato5.Location = New System.Drawing.Point(975, 649)
        Me.npsfinmediato5.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato5.Name = "npsfinmediato5"
        Me.npsfinmediato5.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato5.TabIndex = 474
        Me.npsfinmediato5.Text = "-"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(823, 649)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(40, 15)
        Me.Label69.TabIndex = 477
        Me.Label69.Text = "Mic 4:"
        '
        'npsfinmediato4
        '
        Me.npsfinmediato4.AutoSize = True
        Me.npsfinmediato4.BackColor = System.Drawing.Color.OrangeRed
        Me.npsfinmediato4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato4.Location = New System.Drawing.Point(864, 649)
        Me.npsfinmediato4.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato4.Name = "npsfinmediato4"
        Me.npsfinmediato4.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato4.TabIndex = 476
        Me.npsfinmediato4.Text = "-"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(823, 667)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(40, 15)
        Me.Label68.TabIndex = 487
        Me.Label68.Text = "Mic 9:"
        '
        'npsfinmediato9
        '
        Me.npsfinmediato9.AutoSize = True
        Me.npsfinmediato9.BackColor = System.Drawing.Color.White
        Me.npsfinmediato9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato9.Location = New System.Drawing.Point(864, 667)
        Me.npsfinmediato9.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato9.Name = "npsfinmediato9"
        Me.npsfinmediato9.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato9.TabIndex = 486
        Me.npsfinmediato9.Text = "-"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(929, 667)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(47, 15)
        Me.Label71.TabIndex = 485
        Me.Label71.Text = "Mic 10:"
        '
        'npsfinmediato10
        '
        Me.npsfinmediato10.AutoSize = True
        Me.npsfinmediato10.BackColor = System.Drawing.Color.Lime
        Me.npsfinmediato10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato10.Location = New System.Drawing.Point(975, 667)
        Me.npsfinmediato10.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato10.Name = "npsfinmediato10"
        Me.npsfinmediato10.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato10.TabIndex = 484
        Me.npsfinmediato10.Text = "-"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(726, 667)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(40, 15)
        Me.Label73.TabIndex = 483
        Me.Label73.Text = "Mic 8:"
        '
        'npsfinmediato8
        '
        Me.npsfinmediato8.AutoSize = True
        Me.npsfinmediato8.BackColor = System.Drawing.Color.CadetBlue
        Me.npsfinmediato8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato8.Location = New System.Drawing.Point(767, 667)
        Me.npsfinmediato8.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato8.Name = "npsfinmediato8"
        Me.npsfinmediato8.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato8.TabIndex = 482
        Me.npsfinmediato8.Text = "-"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.Location = New System.Drawing.Point(629, 667)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(40, 15)
        Me.Label75.TabIndex = 481
        Me.Label75.Text = "Mic 7:"
        '
        'npsfinmediato7
        '
        Me.npsfinmediato7.AutoSize = True
        Me.npsfinmediato7.BackColor = System.Drawing.Color.Fuchsia
        Me.npsfinmediato7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato7.Location = New System.Drawing.Point(670, 667)
        Me.npsfinmediato7.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato7.Name = "npsfinmediato7"
        Me.npsfinmediato7.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato7.TabIndex = 480
        Me.npsfinmediato7.Text = "-"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.Location = New System.Drawing.Point(532, 667)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(40, 15)
        Me.Label77.TabIndex = 479
        Me.Label77.Text = "Mic 6:"
        '
        'npsfinmediato6
        '
        Me.npsfinmediato6.AutoSize = True
        Me.npsfinmediato6.BackColor = System.Drawing.Color.Pink
        Me.npsfinmediato6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato6.Location = New System.Drawing.Point(573, 667)
        Me.npsfinmediato6.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato6.Name = "npsfinmediato6"
        Me.npsfinmediato6.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato6.TabIndex = 478
        Me.npsfinmediato6.Text = "-"
        '
        'setarray
        '
        Me.setarray.BackColor = System.Drawing.SystemColors.Control
        Me.setarray.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setarray.ForeColor = System.Drawing.Color.Black
        Me.setarray.Location = New System.Drawing.Point(0, 68)
        Me.setarray.Name = "setarray"
        Me.setarray.Size = New System.Drawing.Size(131, 24)
        Me.setarray.TabIndex = 488
        Me.setarray.Text = "Array"
        Me.setarray.UseVisualStyleBackColor = False
        '
        'xinmediato
        '
        Me.xinmediato.AccessibleDescription = """hola"""
        Me.xinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xinmediato.BackColor = System.Drawing.Color.White
        Me.xinmediato.Location = New System.Drawing.Point(525, 396)
        Me.xinmediato.Name = "xinmediato"
        Me.xinmediato.Size = New System.Drawing.Size(57, 20)
        Me.xinmediato.TabIndex = 463
        '
        'yinmediato
        '
        Me.yinmediato.AccessibleDescription = """hola"""
        Me.yinmediato.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.yinmediato.BackColor = System.Drawing.Color.White
        Me.yinmediato.Location = New System.Drawing.Point(588, 396)
        Me.yinmediato.Name = "yinmediato"
        Me.yinmediato.Size = New System.Drawing.Size(57, 20)
        Me.yinmediato.TabIndex = 501
        '
        'ymemoria
        '
        Me.ymemoria.AccessibleDescription = """hola"""
        Me.ymemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.ymemoria.BackColor = System.Drawing.Color.White
        Me.ymemoria.Location = New System.Drawing.Point(962, 395)
        Me.ymemoria.Name = "ymemoria"
        Me.ymemoria.Size = New System.Drawing.Size(57, 20)
        Me.ymemoria.TabIndex = 503
        '
        'xmemoria
        '
        Me.xmemoria.AccessibleDescription = """hola"""
        Me.xmemoria.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.xmemoria.BackColor = System.Drawing.Color.White
        Me.xmemoria.Location = New System.Drawing.Point(899, 395)
        Me.xmemoria.Name = "xmemoria"
        Me.xmemoria.Size = New System.Drawing.Size(57, 20)
        Me.xmemoria.TabIndex = 502
        '
        'subs
        '
        Me.subs.BackColor = System.Drawing.SystemColors.Control
        Me.subs.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.subs.ForeColor = System.Drawing.Color.Black
        Me.subs.Location = New System.Drawing.Point(131, 68)
        Me.subs.Name = "subs"
        Me.subs.Size = New System.Drawing.Size(131, 24)
        Me.subs.TabIndex = 513
        Me.subs.Text = "Spk - Subs"
        Me.subs.UseVisualStyleBackColor = False
        '
        'boton_instalacion
        '
        Me.boton_instalacion.BackColor = System.Drawing.SystemColors.Control
        Me.boton_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_instalacion.ForeColor = System.Drawing.Color.Black
        Me.boton_instalacion.Location = New System.Drawing.Point(262, 68)
        Me.boton_instalacion.Name = "boton_instalacion"
        Me.boton_instalacion.Size = New System.Drawing.Size(131, 24)
        Me.boton_instalacion.TabIndex = 522
        Me.boton_instalacion.Text = "Instalación"
        Me.boton_instalacion.UseVisualStyleBackColor = False
        '
        'crosover
        '
        Me.crosover.BackColor = System.Drawing.SystemColors.Control
        Me.crosover.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.crosover.ForeColor = System.Drawing.Color.Black
        Me.crosover.Location = New System.Drawing.Point(997, 97)
        Me.crosover.Name = "crosover"
        Me.crosover.Size = New System.Drawing.Size(76, 24)
        Me.crosover.TabIndex = 523
        Me.crosover.Text = "Crossover"
        Me.crosover.UseVisualStyleBackColor = False
        Me.crosover.Visible = False
        '
        'botonopciones
        '
        Me.botonopciones.BackColor = System.Drawing.SystemColors.Control
        Me.botonopciones.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botonopciones.ForeColor = System.Drawing.Color.Black
        Me.botonopciones.Location = New System.Drawing.Point(656, 68)
        Me.botonopciones.Name = "botonopciones"
        Me.botonopciones.Size = New System.Drawing.Size(131, 24)
        Me.botonopciones.TabIndex = 524
        Me.botonopciones.Text = "Opciones"
        Me.botonopciones.UseVisualStyleBackColor = False
        '
        'boton_microfonos
        '
        Me.boton_microfonos.BackColor = System.Drawing.SystemColors.Control
        Me.boton_microfonos.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.boton_microfonos.ForeColor = System.Drawing.Color.Black
        Me.boton_microfonos.Location = New System.Drawing.Point(525, 68)
        Me.boton_microfonos.Name = "boton_microfonos"
        Me.boton_microfonos.Size = New System.Drawing.Size(131, 24)
        Me.boton_microfonos.TabIndex = 525
        Me.boton_microfonos.Text = "Mics"
        Me.boton_microfonos.UseVisualStyleBackColor = False
        '
        'lineas
        '
        Me.lineas.BackColor = System.Drawing.SystemColors.Control
        Me.lineas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lineas.ForeColor = System.Drawing.Color.Black
        Me.lineas.Location = New System.Drawing.Point(394, 68)
        Me.lineas.Name = "lineas"
        Me.lineas.Size = New System.Drawing.Size(131, 24)
        Me.lineas.TabIndex = 526
        Me.lineas.Text = "Dibujar"
        Me.lineas.UseVisualStyleBackColor = False
        '
        'acercade
        '
        Me.acercade.BackColor = System.Drawing.Color.LightGray
        Me.acercade.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.acercade.ForeColor = System.Drawing.Color.Black
        Me.acercade.Location = New System.Drawing.Point(7, 231)
        Me.acercade.Name = "acercade"
        Me.acercade.Size = New System.Drawing.Size(231, 46)
        Me.acercade.TabIndex = 527
        Me.acercade.Text = "Créditos"
        Me.acercade.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.LightGray
        Me.Button29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(7, 118)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(231, 46)
        Me.Button29.TabIndex = 528
        Me.Button29.Text = "Guardar"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.LightGray
        Me.Button31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(7, 61)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(231, 46)
        Me.Button31.TabIndex = 529
        Me.Button31.Text = "Abrir "
        Me.Button31.UseVisualStyleBackColor = False
        '
        'panelmicrofonos
        '
        Me.panelmicrofonos.AutoScroll = True
        Me.panelmicrofonos.BackColor = System.Drawing.SystemColors.Control
        Me.panelmicrofonos.Controls.Add(Me.TextBox1)
        Me.panelmicrofonos.Controls.Add(Me.Button10)
        Me.panelmicrofonos.Controls.Add(Me.Button9)
        Me.panelmicrofonos.Controls.Add(Me.Button8)
        Me.panelmicrofonos.Controls.Add(Me.Button7)
        Me.panelmicrofonos.Controls.Add(Me.Label1)
        Me.panelmicrofonos.Controls.Add(Me.my10)
        Me.panelmicrofonos.Controls.Add(Me.mx10)
        Me.panelmicrofonos.Controls.Add(Me.my9)
        Me.panelmicrofonos.Controls.Add(Me.mx9)
        Me.panelmicrofonos.Controls.Add(Me.my8)
        Me.panelmicrofonos.Controls.Add(Me.mx8)
        Me.panelmicrofonos.Controls.Add(Me.my7)
        Me.panelmicrofonos.Controls.Add(Me.mx7)
        Me.panelmicrofonos.Controls.Add(Me.my6)
        Me.panelmicrofonos.Controls.Add(Me.mx6)
        Me.panelmicrofonos.Controls.Add(Me.my5)
        Me.panelmicrofonos.Controls.Add(Me.mx5)
        Me.panelmicrofonos.Controls.Add(Me.my4)
        Me.panelmicrofonos.Controls.Add(Me.mx4)
        Me.panelmicrofonos.Controls.Add(Me.my3)
        Me.panelmicrofonos.Controls.Add(Me.mx3)
        Me.panelmicrofonos.Controls.Add(Me.my2)
        Me.panelmicrofonos.Controls.Add(Me.mx2)
        Me.panelmicrofonos.Controls.Add(Me.my1)
        Me.panelmicrofonos.Controls.Add(Me.mx1)
        Me.panelmicrofonos.Controls.Add(Me.borramic10)
        Me.panelmicrofonos.Controls.Add(Me.borramic9)
        Me.panelmicrofonos.Controls.Add(Me.borramic8)
        Me.panelmicrofonos.Controls.Add(Me.borramic5)
        Me.panelmicrofonos.Controls.Add(Me.borramic6)
        Me.panelmicrofonos.Controls.Add(Me.borramic7)
        Me.panelmicrofonos.Controls.Add(Me.borramic4)
        Me.panelmicrofonos.Controls.Add(Me.borramic1)
        Me.panelmicrofonos.Controls.Add(Me.borramic2)
        Me.panelmicrofonos.Controls.Add(Me.borramic3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic10)
        Me.panelmicrofonos.Controls.Add(Me.mico10)
        Me.panelmicrofonos.Controls.Add(Me.check_mic9)
        Me.panelmicrofonos.Controls.Add(Me.mico9)
        Me.panelmicrofonos.Controls.Add(Me.check_mic8)
        Me.panelmicrofonos.Controls.Add(Me.check_mic7)
        Me.panelmicrofonos.Controls.Add(Me.check_mic6)
        Me.panelmicrofonos.Controls.Add(Me.check_mic5)
        Me.panelmicrofonos.Controls.Add(Me.check_mic4)
        Me.panelmicrofonos.Controls.Add(Me.mico7)
        Me.panelmicrofonos.Controls.Add(Me.mico8)
        Me.panelmicrofonos.Controls.Add(Me.mico4)
        Me.panelmicrofonos.Controls.Add(Me.mico5)
        Me.panelmicrofonos.Controls.Add(Me.mico6)
        Me.panelmicrofonos.Controls.Add(Me.mico1)
        Me.panelmicrofonos.Controls.Add(Me.mico2)
        Me.panelmicrofonos.Controls.Add(Me.mico3)
        Me.panelmicrofonos.Controls.Add(Me.check_mic1)
        Me.panelmicrofonos.Controls.Add(Me.check_mic2)
        Me.panelmicrofonos.Controls.Add(Me.check_mic3)
        Me.panelmicrofonos.Location = New System.Drawing.Point(596, 481)
        Me.panelmicrofonos.Name = "panelmicrofonos"
        Me.panelmicrofonos.Size = New System.Drawing.Size(81, 51)
        Me.panelmicrofonos.TabIndex = 532
        Me.panelmicrofonos.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(43, 526)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(282, 125)
        Me.TextBox1.TabIndex = 575
        Me.TextBox1.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(189, 450)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 574
        Me.Button10.Text = "factor zoom"
        Me.Button10.UseVisualStyleBackColor = True
        Me.Button10.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(57, 476)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 573
        Me.Button9.Text = "arriba"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(153, 481)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 572
        Me.Button8.Text = "rango dina"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(46, 450)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 571
        Me.Button7.Text = "abajo"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 22)
        Me.Label1.TabIndex = 570
        Me.Label1.Text = "Mics"
        '
        'my10
        '
        Me.my10.DecimalPlaces = 2
        Me.my10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my10.Location = New System.Drawing.Point(192, 297)
        Me.my10.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my10.Name = "my10"
        Me.my10.Size = New System.Drawing.Size(103, 26)
        Me.my10.TabIndex = 551
        '
        'mx10
        '
        Me.mx10.DecimalPlaces = 2
        Me.mx10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx10.Location = New System.Drawing.Point(83, 297)
        Me.mx10.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx10.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx10.Name = "mx10"
        Me.mx10.Size = New System.Drawing.Size(103, 26)
        Me.mx10.TabIndex = 550
        '
        'my9
        '
        Me.my9.DecimalPlaces = 2
        Me.my9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my9.Location = New System.Drawing.Point(192, 271)
        Me.my9.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my9.Name = "my9"
        Me.my9.Size = New System.Drawing.Size(103, 26)
        Me.my9.TabIndex = 549
        '
        'mx9
        '
        Me.mx9.DecimalPlaces = 2
        Me.mx9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx9.Location = New System.Drawing.Point(83, 271)
        Me.mx9.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx9.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx9.Name = "mx9"
        Me.mx9.Size = New System.Drawing.Size(103, 26)
        Me.mx9.TabIndex = 548
        '
        'my8
        '
        Me.my8.DecimalPlaces = 2
        Me.my8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my8.Location = New System.Drawing.Point(192, 243)
        Me.my8.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my8.Name = "my8"
        Me.my8.Size = New System.Drawing.Size(103, 26)
        Me.my8.TabIndex = 547
        '
        'mx8
        '
        Me.mx8.DecimalPlaces = 2
        Me.mx8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx8.Location = New System.Drawing.Point(83, 243)
        Me.mx8.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx8.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx8.Name = "mx8"
        Me.mx8.Size = New System.Drawing.Size(103, 26)
        Me.mx8.TabIndex = 546
        '
        'my7
        '
        Me.my7.DecimalPlaces = 2
        Me.my7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my7.Location = New System.Drawing.Point(192, 218)
        Me.my7.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my7.Name = "my7"
        Me.my7.Size = New System.Drawing.Size(103, 26)
        Me.my7.TabIndex = 545
        '
        'mx7
        '
        Me.mx7.DecimalPlaces = 2
        Me.mx7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx7.Location = New System.Drawing.Point(83, 218)
        Me.mx7.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx7.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx7.Name = "mx7"
        Me.mx7.Size = New System.Drawing.Size(103, 26)
        Me.mx7.TabIndex = 544
        '
        'my6
        '
        Me.my6.DecimalPlaces = 2
        Me.my6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my6.Location = New System.Drawing.Point(192, 190)
        Me.my6.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my6.Name = "my6"
        Me.my6.Size = New System.Drawing.Size(103, 26)
        Me.my6.TabIndex = 543
        '
        'mx6
        '
        Me.mx6.DecimalPlaces = 2
        Me.mx6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx6.Location = New System.Drawing.Point(83, 190)
        Me.mx6.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx6.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx6.Name = "mx6"
        Me.mx6.Size = New System.Drawing.Size(103, 26)
        Me.mx6.TabIndex = 542
        '
        'my5
        '
        Me.my5.DecimalPlaces = 2
        Me.my5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my5.Location = New System.Drawing.Point(192, 164)
        Me.my5.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my5.Name = "my5"
        Me.my5.Size = New System.Drawing.Size(103, 26)
        Me.my5.TabIndex = 541
        '
        'mx5
        '
        Me.mx5.DecimalPlaces = 2
        Me.mx5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx5.Location = New System.Drawing.Point(83, 164)
        Me.mx5.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx5.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx5.Name = "mx5"
        Me.mx5.Size = New System.Drawing.Size(103, 26)
        Me.mx5.TabIndex = 540
        '
        'my4
        '
        Me.my4.DecimalPlaces = 2
        Me.my4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my4.Location = New System.Drawing.Point(192, 138)
        Me.my4.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my4.Name = "my4"
        Me.my4.Size = New System.Drawing.Size(103, 26)
        Me.my4.TabIndex = 539
        '
        'mx4
        '
        Me.mx4.DecimalPlaces = 2
        Me.mx4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx4.Location = New System.Drawing.Point(83, 138)
        Me.mx4.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx4.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx4.Name = "mx4"
        Me.mx4.Size = New System.Drawing.Size(103, 26)
        Me.mx4.TabIndex = 538
        '
        'my3
        '
        Me.my3.DecimalPlaces = 2
        Me.my3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my3.Location = New System.Drawing.Point(192, 113)
        Me.my3.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my3.Name = "my3"
        Me.my3.Size = New System.Drawing.Size(103, 26)
        Me.my3.TabIndex = 537
        '
        'mx3
        '
        Me.mx3.DecimalPlaces = 2
        Me.mx3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx3.Location = New System.Drawing.Point(83, 113)
        Me.mx3.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx3.Name = "mx3"
        Me.mx3.Size = New System.Drawing.Size(103, 26)
        Me.mx3.TabIndex = 536
        '
        'my2
        '
        Me.my2.DecimalPlaces = 2
        Me.my2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my2.Location = New System.Drawing.Point(192, 87)
        Me.my2.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my2.Name = "my2"
        Me.my2.Size = New System.Drawing.Size(103, 26)
        Me.my2.TabIndex = 535
        '
        'mx2
        '
        Me.mx2.DecimalPlaces = 2
        Me.mx2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx2.Location = New System.Drawing.Point(83, 87)
        Me.mx2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx2.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx2.Name = "mx2"
        Me.mx2.Size = New System.Drawing.Size(103, 26)
        Me.mx2.TabIndex = 534
        '
        'my1
        '
        Me.my1.DecimalPlaces = 2
        Me.my1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.my1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.my1.Location = New System.Drawing.Point(192, 60)
        Me.my1.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.my1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.my1.Name = "my1"
        Me.my1.Size = New System.Drawing.Size(103, 26)
        Me.my1.TabIndex = 533
        '
        'mx1
        '
        Me.mx1.DecimalPlaces = 2
        Me.mx1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mx1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.mx1.Location = New System.Drawing.Point(83, 60)
        Me.mx1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.mx1.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.mx1.Name = "mx1"
        Me.mx1.Size = New System.Drawing.Size(103, 26)
        Me.mx1.TabIndex = 532
        '
        'borramic10
        '
        Me.borramic10.BackColor = System.Drawing.Color.LightGray
        Me.borramic10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic10.Location = New System.Drawing.Point(296, 298)
        Me.borramic10.Name = "borramic10"
        Me.borramic10.Size = New System.Drawing.Size(30, 23)
        Me.borramic10.TabIndex = 511
        Me.borramic10.Text = "X"
        Me.borramic10.UseVisualStyleBackColor = False
        Me.borramic10.Visible = False
        '
        'borramic9
        '
        Me.borramic9.BackColor = System.Drawing.Color.LightGray
        Me.borramic9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic9.Location = New System.Drawing.Point(296, 272)
        Me.borramic9.Name = "borramic9"
        Me.borramic9.Size = New System.Drawing.Size(30, 23)
        Me.borramic9.TabIndex = 510
        Me.borramic9.Text = "X"
        Me.borramic9.UseVisualStyleBackColor = False
        Me.borramic9.Visible = False
        '
        'borramic8
        '
        Me.borramic8.BackColor = System.Drawing.Color.LightGray
        Me.borramic8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic8.Location = New System.Drawing.Point(296, 245)
        Me.borramic8.Name = "borramic8"
        Me.borramic8.Size = New System.Drawing.Size(30, 23)
        Me.borramic8.TabIndex = 509
        Me.borramic8.Text = "X"
        Me.borramic8.UseVisualStyleBackColor = False
        Me.borramic8.Visible = False
        '
        'borramic5
        '
        Me.borramic5.BackColor = System.Drawing.Color.LightGray
        Me.borramic5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic5.Location = New System.Drawing.Point(295, 168)
        Me.borramic5.Name = "borramic5"
        Me.borramic5.Size = New System.Drawing.Size(30, 23)
        Me.borramic5.TabIndex = 506
        Me.borramic5.Text = "X"
        Me.borramic5.UseVisualStyleBackColor = False
        Me.borramic5.Visible = False
        '
        'borramic6
        '
        Me.borramic6.BackColor = System.Drawing.Color.LightGray
        Me.borramic6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic6.Location = New System.Drawing.Point(295, 195)
        Me.borramic6.Name = "borramic6"
        Me.borramic6.Size = New System.Drawing.Size(30, 23)
        Me.borramic6.TabIndex = 507
        Me.borramic6.Text = "X"
        Me.borramic6.UseVisualStyleBackColor = False
        Me.borramic6.Visible = False
        '
        'borramic7
        '
        Me.borramic7.BackColor = System.Drawing.Color.LightGray
        Me.borramic7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic7.Location = New System.Drawing.Point(295, 219)
        Me.borramic7.Name = "borramic7"
        Me.borramic7.Size = New System.Drawing.Size(30, 23)
        Me.borramic7.TabIndex = 508
        Me.borramic7.Text = "X"
        Me.borramic7.UseVisualStyleBackColor = False
        Me.borramic7.Visible = False
        '
        'borramic4
        '
        Me.borramic4.BackColor = System.Drawing.Color.LightGray
        Me.borramic4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic4.Location = New System.Drawing.Point(295, 142)
        Me.borramic4.Name = "borramic4"
        Me.borramic4.Size = New System.Drawing.Size(30, 23)
        Me.borramic4.TabIndex = 505
        Me.borramic4.Text = "X"
        Me.borramic4.UseVisualStyleBackColor = False
        Me.borramic4.Visible = False
        '
        'borramic1
        '
        Me.borramic1.BackColor = System.Drawing.Color.LightGray
        Me.borramic1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic1.Location = New System.Drawing.Point(295, 60)
        Me.borramic1.Name = "borramic1"
        Me.borramic1.Size = New System.Drawing.Size(30, 23)
        Me.borramic1.TabIndex = 502
        Me.borramic1.Text = "X"
        Me.borramic1.UseVisualStyleBackColor = False
        Me.borramic1.Visible = False
        '
        'borramic2
        '
        Me.borramic2.BackColor = System.Drawing.Color.LightGray
        Me.borramic2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic2.Location = New System.Drawing.Point(295, 91)
        Me.borramic2.Name = "borramic2"
        Me.borramic2.Size = New System.Drawing.Size(30, 23)
        Me.borramic2.TabIndex = 503
        Me.borramic2.Text = "X"
        Me.borramic2.UseVisualStyleBackColor = False
        Me.borramic2.Visible = False
        '
        'borramic3
        '
        Me.borramic3.BackColor = System.Drawing.Color.LightGray
        Me.borramic3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.borramic3.Location = New System.Drawing.Point(295, 117)
        Me.borramic3.Name = "borramic3"
        Me.borramic3.Size = New System.Drawing.Size(30, 23)
        Me.borramic3.TabIndex = 504
        Me.borramic3.Text = "X"
        Me.borramic3.UseVisualStyleBackColor = False
        Me.borramic3.Visible = False
        '
        'check_mic10
        '
        Me.check_mic10.AutoSize = True
        Me.check_mic10.BackColor = System.Drawing.Color.Lime
        Me.check_mic10.Location = New System.Drawing.Point(15, 299)
        Me.check_mic10.Name = "check_mic10"
        Me.check_mic10.Size = New System.Drawing.Size(15, 14)
        Me.check_mic10.TabIndex = 463
        Me.check_mic10.UseVisualStyleBackColor = False
        '
        'mico10
        '
        Me.mico10.BackColor = System.Drawing.Color.Lime
        Me.mico10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mico10.Location = New System.Drawing.Point(37, 297)
        Me.mico10.Name = "mico10"
        Me.mico10.Size = New System.Drawing.Size(40, 30)
        Me.mico10.TabIndex = 491
        Me.mico10.Text = "M10"
        Me.mico10.UseVisualStyleBackColor = False
        '
        'check_mic9
        '
        Me.check_mic9.AutoSize = True
        Me.check_mic9.BackColor = System.Drawing.Color.White
        Me.check_mic9.Location = New System.Drawing.Point(15, 272)
        Me.check_mic9.Name = "check_mic9"
        Me.check_mic9.Size = New System.Drawing.Size(15, 14)
        Me.check_mic9.TabIndex = 464
        Me.check_mic9.UseVisualStyleBackColor = False
        '
        'mico9
        '
        Me.mico9.BackColor = System.Drawing.Color.White
        Me.mico9.Location = New System.Drawing.Point(37, 270)
        Me.mico9.Name = "mico9"
        Me.mico9.Size = New System.Drawing.Size(40, 30)
        Me.mico9.TabIndex = 490
        Me.mico9.Text = "M9"
        Me.mico9.UseVisualStyleBackColor = False
        '
        'check_mic8
        '
        Me.check_mic8.AutoSize = True
        Me.check_mic8.BackColor = System.Drawing.Color.CadetBlue
        Me.check_mic8.Location = New System.Drawing.Point(15, 245)
        Me.check_mic8.Name = "check_mic8"
        Me.check_mic8.Size = New System.Drawing.Size(15, 14)
        Me.check_mic8.TabIndex = 465
        Me.check_mic8.UseVisualStyleBackColor = False
        '
        'check_mic7
        '
        Me.check_mic7.AutoSize = True
        Me.check_mic7.BackColor = System.Drawing.Color.Fuchsia
        Me.check_mic7.Location = New System.Drawing.Point(15, 219)
        Me.check_mic7.Name = "check_mic7"
        Me.check_mic7.Size = New System.Drawing.Size(15, 14)
        Me.check_mic7.TabIndex = 466
        Me.check_mic7.UseVisualStyleBackColor = False
        '
        'check_mic6
        '
        Me.check_mic6.AutoSize = True
        Me.check_mic6.BackColor = System.Drawing.Color.Pink
        Me.check_mic6.Location = New System.Drawing.Point(15, 192)
        Me.check_mic6.Name = "check_mic6"
        Me.check_mic6.Size = New System.Drawing.Size(15, 14)
        Me.check_mic6.TabIndex = 467
        Me.check_mic6.UseVisualStyleBackColor = False
        '
        'check_mic5
        '
        Me.check_mic5.AutoSize = True
        Me.check_mic5.BackColor = System.Drawing.Color.Cyan
        Me.check_mic5.Location = New System.Drawing.Point(15, 166)
        Me.check_mic5.Name = "check_mic5"
        Me.check_mic5.Size = New System.Drawing.Size(15, 14)
        Me.check_mic5.TabIndex = 468
        Me.check_mic5.UseVisualStyleBackColor = False
        '
        'check_mic4
        '
        Me.check_mic4.AutoSize = True
        Me.check_mic4.BackColor = System.Drawing.Color.Red
        Me.check_mic4.Location = New System.Drawing.Point(15, 139)
        Me.check_mic4.Name = "check_mic4"
        Me.check_mic4.Size = New System.Drawing.Size(15, 14)
        Me.check_mic4.TabIndex = 469
        Me.check_mic4.UseVisualStyleBackColor = False
        '
        'mico7
        '
        Me.mico7.BackColor = System.Drawing.Color.Fuchsia
        Me.mico7.Location = New System.Drawing.Point(37, 217)
        Me.mico7.Name = "mico7"
        Me.mico7.Size = New System.Drawing.Size(40, 30)
        Me.mico7.TabIndex = 482
        Me.mico7.Text = "M7"
        Me.mico7.UseVisualStyleBackColor = False
        '
        'mico8
        '
        Me.mico8.BackColor = System.Drawing.Color.CadetBlue
        Me.mico8.Location = New System.Drawing.Point(37, 243)
        Me.mico8.Name = "mico8"
        Me.mico8.Size = New System.Drawing.Size(40, 30)
        Me.mico8.TabIndex = 483
        Me.mico8.Text = "M8"
        Me.mico8.UseVisualStyleBackColor = False
        '
        'mico4
        '
        Me.mico4.BackColor = System.Drawing.Color.OrangeRed
        Me.mico4.Location = New System.Drawing.Point(37, 137)
        Me.mico4.Name = "mico4"
        Me.mico4.Size = New System.Drawing.Size(40, 30)
    End Sub

End Class
