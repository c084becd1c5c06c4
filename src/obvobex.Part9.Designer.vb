Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(obvobex))
        Label55.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.Location = New System.Drawing.Point(26, 0)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(100, 22)
        Label55.TabIndex = 588
        Label55.Text = "Instalación"
        Panel7.BackColor = System.Drawing.SystemColors.Control
        Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Panel7.Controls.Add(Button11)
        Panel7.Controls.Add(Button12)
        Panel7.Controls.Add(Button13)
        Panel7.Controls.Add(Button14)
        Panel7.Controls.Add(Button15)
        Panel7.Controls.Add(Button16)
        Panel7.Controls.Add(Button17)
        Panel7.Controls.Add(Button18)
        Panel7.Controls.Add(Button20)
        Panel7.Controls.Add(Button23)
        Panel7.Location = New System.Drawing.Point(366, 50)
        Panel7.Name = "Panel7"
        Panel7.Size = New System.Drawing.Size(29, 226)
        Panel7.TabIndex = 1094
        Panel7.Visible = False
        Button11.Image = My.Resources.Resources.boton_nuevo
        Button11.Location = New System.Drawing.Point(3, 1)
        Button11.Name = "Button11"
        Button11.Size = New System.Drawing.Size(20, 20)
        Button11.TabIndex = 1086
        Button11.UseVisualStyleBackColor = True
        Button12.BackColor = System.Drawing.SystemColors.Control
        Button12.Image = My.Resources.Resources.boton_linea_de_audiencia
        Button12.Location = New System.Drawing.Point(3, 200)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(20, 20)
        Button12.TabIndex = 1093
        Button12.UseVisualStyleBackColor = False
        Button13.BackColor = System.Drawing.SystemColors.Control
        Button13.Image = My.Resources.Resources.boton_guardar
        Button13.Location = New System.Drawing.Point(3, 45)
        Button13.Name = "Button13"
        Button13.Size = New System.Drawing.Size(20, 20)
        Button13.TabIndex = 1076
        Button13.UseVisualStyleBackColor = False
        Button14.BackColor = System.Drawing.SystemColors.Control
        Button14.Image = My.Resources.Resources.boton_medir
        Button14.Location = New System.Drawing.Point(3, 179)
        Button14.Name = "Button14"
        Button14.Size = New System.Drawing.Size(20, 20)
        Button14.TabIndex = 1092
        Button14.UseVisualStyleBackColor = False
        Button15.Image = My.Resources.Resources.boton_abrir
        Button15.Location = New System.Drawing.Point(3, 23)
        Button15.Name = "Button15"
        Button15.Size = New System.Drawing.Size(20, 20)
        Button15.TabIndex = 1085
        Button15.UseVisualStyleBackColor = True
        Button16.BackColor = System.Drawing.SystemColors.Control
        Button16.Image = My.Resources.Resources.boton_borra_todos_los_humano2
        Button16.Location = New System.Drawing.Point(3, 158)
        Button16.Name = "Button16"
        Button16.Size = New System.Drawing.Size(20, 20)
        Button16.TabIndex = 1091
        Button16.UseVisualStyleBackColor = False
        Button17.BackColor = System.Drawing.SystemColors.Control
        Button17.Image = My.Resources.Resources.boton_linea_de_paint1
        Button17.Location = New System.Drawing.Point(3, 95)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(20, 20)
        Button17.TabIndex = 1087
        Button17.UseVisualStyleBackColor = False
        Button18.BackColor = System.Drawing.SystemColors.Control
        Button18.Image = My.Resources.Resources.boton_borra_todas_lineas
        Button18.Location = New System.Drawing.Point(3, 137)
        Button18.Name = "Button18"
        Button18.Size = New System.Drawing.Size(20, 20)
        Button18.TabIndex = 1090
        Button18.UseVisualStyleBackColor = False
        Button20.BackColor = System.Drawing.SystemColors.Control
        Button20.Image = My.Resources.Resources.boton_goma2
        Button20.Location = New System.Drawing.Point(3, 74)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(20, 20)
        Button20.TabIndex = 1088
        Button20.UseVisualStyleBackColor = False
        Button23.BackColor = System.Drawing.SystemColors.Control
        Button23.Image = My.Resources.Resources.boton_humano2
        Button23.Location = New System.Drawing.Point(3, 116)
        Button23.Name = "Button23"
        Button23.Size = New System.Drawing.Size(20, 20)
        Button23.TabIndex = 1089
        Button23.UseVisualStyleBackColor = False
        Label42.AutoSize = True
        Label42.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.Location = New System.Drawing.Point(317, 586)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(11, 15)
        Label42.TabIndex = 585
        Label42.Text = "-"
        Label43.AutoSize = True
        Label43.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.Location = New System.Drawing.Point(317, 601)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(11, 15)
        Label43.TabIndex = 584
        Label43.Text = "-"
        Label44.AutoSize = True
        Label44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.Location = New System.Drawing.Point(127, 601)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(11, 15)
        Label44.TabIndex = 583
        Label44.Text = "-"
        Label45.AutoSize = True
        Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.Location = New System.Drawing.Point(178, 601)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(92, 15)
        Label45.TabIndex = 582
        Label45.Text = "Alto del arreglo:"
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.Location = New System.Drawing.Point(178, 586)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(133, 15)
        Label51.TabIndex = 581
        Label51.Text = "Peso total del sistema:"
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.Location = New System.Drawing.Point(16, 601)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(105, 15)
        Label52.TabIndex = 580
        Label52.Text = "Número de cajas:"
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.Location = New System.Drawing.Point(16, 586)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(154, 15)
        Label53.TabIndex = 579
        Label53.Text = "Line array Zalvaria LA-212n"
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.Location = New System.Drawing.Point(16, 570)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(67, 15)
        Label54.TabIndex = 578
        Label54.Text = "Instalación"
        PictureBox6.Image = My.Resources.Resources.barray_instalacion_clara
        PictureBox6.Location = New System.Drawing.Point(58, 532)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New System.Drawing.Size(300, 31)
        PictureBox6.TabIndex = 15
        PictureBox6.TabStop = False
        PictureBox6.Visible = False
        PictureBox7.Image = My.Resources.Resources.barrax_instalacion_clara
        PictureBox7.Location = New System.Drawing.Point(4, 31)
        PictureBox7.Name = "PictureBox7"
        PictureBox7.Size = New System.Drawing.Size(57, 500)
        PictureBox7.TabIndex = 14
        PictureBox7.TabStop = False
        PictureBox7.Visible = False
        PictureBox8.BackColor = System.Drawing.SystemColors.Control
        PictureBox8.Image = My.Resources.Resources.fondo_blanco_utilitario_instalacion
        PictureBox8.Location = New System.Drawing.Point(58, 31)
        PictureBox8.Name = "PictureBox8"
        PictureBox8.Size = New System.Drawing.Size(300, 500)
        PictureBox8.TabIndex = 13
        PictureBox8.TabStop = False
        y_actual_instalacion.AccessibleDescription = """hola"""
        y_actual_instalacion.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        y_actual_instalacion.BackColor = System.Drawing.Color.White
        y_actual_instalacion.Location = New System.Drawing.Point(553, 619)
        y_actual_instalacion.Name = "y_actual_instalacion"
        y_actual_instalacion.Size = New System.Drawing.Size(70, 20)
        y_actual_instalacion.TabIndex = 592
        y_actual_instalacion.Visible = False
        x_actual_instalacion.AccessibleDescription = """hola"""
        x_actual_instalacion.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        x_actual_instalacion.BackColor = System.Drawing.Color.White
        x_actual_instalacion.Location = New System.Drawing.Point(465, 619)
        x_actual_instalacion.Name = "x_actual_instalacion"
        x_actual_instalacion.Size = New System.Drawing.Size(70, 20)
        x_actual_instalacion.TabIndex = 591
        x_actual_instalacion.Visible = False
        Panel8.AutoScroll = True
        Panel8.BackColor = System.Drawing.Color.Brown
        Panel8.Controls.Add(Label56)
        Panel8.Location = New System.Drawing.Point(841, 0)
        Panel8.Name = "Panel8"
        Panel8.Size = New System.Drawing.Size(74, 23)
        Panel8.TabIndex = 591
        Panel8.Visible = False
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Label56.Location = New System.Drawing.Point(3, 1)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(58, 16)
        Label56.TabIndex = 888
        Label56.Text = "basurita:"
        PictureBox10.Image = My.Resources.Resources.eeuu
        PictureBox10.Location = New System.Drawing.Point(1053, 17)
        PictureBox10.Name = "PictureBox10"
        PictureBox10.Size = New System.Drawing.Size(25, 15)
        PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox10.TabIndex = 594
        PictureBox10.TabStop = False
        PictureBox9.Image = My.Resources.Resources.mexico
        PictureBox9.Location = New System.Drawing.Point(1053, 0)
        PictureBox9.Name = "PictureBox9"
        PictureBox9.Size = New System.Drawing.Size(25, 15)
        PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox9.TabIndex = 593
        PictureBox9.TabStop = False
        PictureBox2.Image = My.Resources.Resources.parte_superior_tamaño_razonable
        PictureBox2.Location = New System.Drawing.Point(0, 0)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(1050, 68)
        PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        PictureBox2.TabIndex = 569
        PictureBox2.TabStop = False
        rejilla_db.Image = My.Resources.Resources.db_claro
        rejilla_db.Location = New System.Drawing.Point(475, 437)
        rejilla_db.Name = "rejilla_db"
        rejilla_db.Size = New System.Drawing.Size(50, 140)
        rejilla_db.TabIndex = 554
        rejilla_db.TabStop = False
        rejilla_frecuencias.Cursor = System.Windows.Forms.Cursors.Cross
        rejilla_frecuencias.Image = My.Resources.Resources.rejillafrecuencias_clara
        rejilla_frecuencias.Location = New System.Drawing.Point(525, 577)
        rejilla_frecuencias.Name = "rejilla_frecuencias"
        rejilla_frecuencias.Size = New System.Drawing.Size(500, 28)
        rejilla_frecuencias.TabIndex = 536
        rejilla_frecuencias.TabStop = False
        colores.Image = My.Resources.Resources.barra2
        colores.InitialImage = Nothing
        colores.Location = New System.Drawing.Point(440, 124)
        colores.Name = "colores"
        colores.Size = New System.Drawing.Size(25, 400)
        colores.TabIndex = 519
        colores.TabStop = False
        barrax.Image = My.Resources.Resources.barra_clara_x
        barrax.Location = New System.Drawing.Point(526, 363)
        barrax.Name = "barrax"
        barrax.Size = New System.Drawing.Size(499, 24)
        barrax.TabIndex = 496
        barrax.TabStop = False
        respfrecuencia.BackColor = System.Drawing.Color.PapayaWhip
        respfrecuencia.Cursor = System.Windows.Forms.Cursors.Cross
        respfrecuencia.Image = My.Resources.Resources.hoja1
        respfrecuencia.Location = New System.Drawing.Point(525, 437)
        respfrecuencia.Name = "respfrecuencia"
        respfrecuencia.Size = New System.Drawing.Size(500, 140)
        respfrecuencia.TabIndex = 179
        respfrecuencia.TabStop = False
        barray.Image = My.Resources.Resources.barra_clara_y
        barray.Location = New System.Drawing.Point(468, 162)
        barray.Name = "barray"
        barray.Size = New System.Drawing.Size(58, 200)
        barray.TabIndex = 75
        barray.TabStop = False
        PictureBox1.Cursor = System.Windows.Forms.Cursors.Cross
        PictureBox1.Image = My.Resources.Resources.base
        PictureBox1.Location = New System.Drawing.Point(526, 162)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(500, 200)
        PictureBox1.TabIndex = 0
        PictureBox1.TabStop = False
        Panel39.BackColor = System.Drawing.SystemColors.Control
        Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel39.Controls.Add(jTempFaren)
        Panel39.Controls.Add(Label353)
        Panel39.Controls.Add(jHumedad)
        Panel39.Controls.Add(Label354)
        Panel39.Controls.Add(jTempCelcius)
        Panel39.Controls.Add(Label355)
        Panel39.Controls.Add(jAirAttenuation)
        Panel39.Location = New System.Drawing.Point(20, 388)
        Panel39.Name = "Panel39"
        Panel39.Size = New System.Drawing.Size(324, 129)
        Panel39.TabIndex = 5203
        jTempFaren.BackColor = System.Drawing.Color.White
        jTempFaren.Font = New System.Drawing.Font("Arial", 12.0!)
        jTempFaren.ForeColor = System.Drawing.Color.Black
        jTempFaren.Location = New System.Drawing.Point(183, 34)
        jTempFaren.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        jTempFaren.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        jTempFaren.Name = "jTempFaren"
        jTempFaren.Size = New System.Drawing.Size(80, 26)
        jTempFaren.TabIndex = 1073
        jTempFaren.Value = New Decimal(New Integer() {77, 0, 0, 0})
        Label353.AutoSize = True
        Label353.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label353.Location = New System.Drawing.Point(1, 38)
        Label353.Name = "Label353"
        Label353.Size = New System.Drawing.Size(160, 16)
        Label353.TabIndex = 1072
        Label353.Text = "Temperature (Fahrenheit) :"
        jHumedad.BackColor = System.Drawing.Color.White
        jHumedad.Font = New System.Drawing.Font("Arial", 12.0!)
        jHumedad.ForeColor = System.Drawing.Color.Black
        jHumedad.Location = New System.Drawing.Point(183, 89)
        jHumedad.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        jHumedad.Name = "jHumedad"
        jHumedad.Size = New System.Drawing.Size(80, 26)
        jHumedad.TabIndex = 1071
        jHumedad.Value = New Decimal(New Integer() {60, 0, 0, 0})
        Label354.AutoSize = True
        Label354.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label354.Location = New System.Drawing.Point(1, 93)
        Label354.Name = "Label354"
        Label354.Size = New System.Drawing.Size(91, 16)
        Label354.TabIndex = 1070
        Label354.Text = "Humidity (%) :"
        jTempCelcius.BackColor = System.Drawing.Color.White
        jTempCelcius.Font = New System.Drawing.Font("Arial", 12.0!)
        jTempCelcius.ForeColor = System.Drawing.Color.Black
        jTempCelcius.Location = New System.Drawing.Point(183, 61)
        jTempCelcius.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        jTempCelcius.Name = "jTempCelcius"
        jTempCelcius.Size = New System.Drawing.Size(80, 26)
        jTempCelcius.TabIndex = 599
        jTempCelcius.Value = New Decimal(New Integer() {25, 0, 0, 0})
        Label355.AutoSize = True
        Label355.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label355.Location = New System.Drawing.Point(1, 65)
        Label355.Name = "Label355"
        Label355.Size = New System.Drawing.Size(140, 16)
        Label355.TabIndex = 599
        Label355.Text = "Temperature (celcius) :"
        jAirAttenuation.AutoSize = True
        jAirAttenuation.Location = New System.Drawing.Point(6, 3)
        jAirAttenuation.Name = "jAirAttenuation"
        jAirAttenuation.Size = New System.Drawing.Size(94, 17)
        jAirAttenuation.TabIndex = 1069
        jAirAttenuation.Text = "Air attenuation"
        jAirAttenuation.UseVisualStyleBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1092, 742)
        Me.Controls.Add(PictureBox10)
        Me.Controls.Add(PictureBox9)
        Me.Controls.Add(Panel8)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(Panel10)
        Me.Controls.Add(panelproyecto)
        Me.Controls.Add(y_actual_instalacion)
        Me.Controls.Add(Panelcreararray)
        Me.Controls.Add(x_actual_instalacion)
        Me.Controls.Add(Button6)
        Me.Controls.Add(distancia)
        Me.Controls.Add(Button1)
        Me.Controls.Add(panel_vista_aerea)
        Me.Controls.Add(panelopciones)
        Me.Controls.Add(paneldibuja)
        Me.Controls.Add(panelcrossover)
        Me.Controls.Add(panelinstalacion)
        Me.Controls.Add(Panelsubbajos)
        Me.Controls.Add(Panelarray)
        Me.Controls.Add(Label2)
        Me.Controls.Add(PictureBox2)
        Me.Controls.Add(actualiza_resp_frecuencia)
        Me.Controls.Add(rejilla_db)
        Me.Controls.Add(rejilla_frecuencias)
        Me.Controls.Add(panelmicrofonos)
        Me.Controls.Add(Me.lineas)
        Me.Controls.Add(boton_microfonos)
        Me.Controls.Add(botonopciones)
        Me.Controls.Add(crosover)
        Me.Controls.Add(boton_instalacion)
        Me.Controls.Add(colores)
        Me.Controls.Add(subs)
        Me.Controls.Add(ymemoria)
        Me.Controls.Add(xmemoria)
        Me.Controls.Add(yinmediato)
        Me.Controls.Add(xinmediato)
        Me.Controls.Add(barrax)
        Me.Controls.Add(setarray)
        Me.Controls.Add(Label68)
        Me.Controls.Add(npsfinmediato9)
        Me.Controls.Add(Label71)
        Me.Controls.Add(npsfinmediato10)
        Me.Controls.Add(Label73)
        Me.Controls.Add(npsfinmediato8)
        Me.Controls.Add(Label75)
        Me.Controls.Add(npsfinmediato7)
        Me.Controls.Add(Label77)
        Me.Controls.Add(npsfinmediato6)
        Me.Controls.Add(Label69)
        Me.Controls.Add(npsfinmediato4)
        Me.Controls.Add(Label63)
        Me.Controls.Add(npsfinmediato5)
        Me.Controls.Add(Label31)
        Me.Controls.Add(npsfinmediato3)
        Me.Controls.Add(Label21)
        Me.Controls.Add(npsfinmediato2)
        Me.Controls.Add(Label17)
        Me.Controls.Add(Label16)
        Me.Controls.Add(frecinmediata)
        Me.Controls.Add(npsfinmediato)
        Me.Controls.Add(Label13)
        Me.Controls.Add(elijesmoothing)
        Me.Controls.Add(anchobanda)
        Me.Controls.Add(Label14)
        Me.Controls.Add(respfrecuencia)
        Me.Controls.Add(cajafrecuencia)
        Me.Controls.Add(Label30)
        Me.Controls.Add(Label29)
        Me.Controls.Add(ProgressBar1)
        Me.Controls.Add(Label25)
        Me.Controls.Add(barray)
        Me.Controls.Add(botongenerar)
        Me.Controls.Add(PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "obvobex"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "G.P.A. ZALVARIA "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(cajafrecuencia, System.ComponentModel.ISupportInitialize).EndInit()
        panelmicrofonos.ResumeLayout(false)
        panelmicrofonos.PerformLayout
        CType(my10,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx10,System.ComponentModel.ISupportInitialize).EndInit
        CType(my9,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx9,System.ComponentModel.ISupportInitialize).EndInit
        CType(my8,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx8,System.ComponentModel.ISupportInitialize).EndInit
        CType(my7,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx7,System.ComponentModel.ISupportInitialize).EndInit
        CType(my6,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx6,System.ComponentModel.ISupportInitialize).EndInit
        CType(my5,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx5,System.ComponentModel.ISupportInitialize).EndInit
        CType(my4,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx4,System.ComponentModel.ISupportInitialize).EndInit
        CType(my3,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx3,System.ComponentModel.ISupportInitialize).EndInit
        CType(my2,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx2,System.ComponentModel.ISupportInitialize).EndInit
        CType(my1,System.ComponentModel.ISupportInitialize).EndInit
        CType(mx1,System.ComponentModel.ISupportInitialize).EndInit
        Panelarray.ResumeLayout(false)
        Panelarray.PerformLayout
        CType(delay7,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay8,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay6,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay5,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay4,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay3,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay2,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay1,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay11,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay10,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay9,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay16,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay12,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay15,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay14,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay13,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain_master,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay_master,System.ComponentModel.ISupportInitialize).EndInit
        CType(xsuperior,System.ComponentModel.ISupportInitialize).EndInit
        CType(ysuperior,System.ComponentModel.ISupportInitialize).EndInit
        CType(numerodeclusters,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotaciontotal,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain16,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain15,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain14,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain13,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain12,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain11,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain10,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain9,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain8,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain7,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain6,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain5,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain4,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain3,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain2,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain1,System.ComponentModel.ISupportInitialize).EndInit
        Panelsubbajos.ResumeLayout(false)
        Panelsubbajos.PerformLayout
        CType(gain_master_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay_master_bajos,System.ComponentModel.ISupportInitialize).EndInit
        TabControl1.ResumeLayout(false)
        TabPage1.ResumeLayout(false)
        TabPage1.PerformLayout
        CType(rotacion8_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion7_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion6_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion5_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion4_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion3_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion2_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion1_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion10_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion9_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax7_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax8_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax6_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax5_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax4_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax3_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax2_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax1_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax10_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax9_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay15_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay7_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay16_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay8_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay11_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay6_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay12_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay5_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay14_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay4_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay13_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay3_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax15_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay2_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax16_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay1_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax11_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay10_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax12_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajay9_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax14_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion14_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(cajax13_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion13_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion12_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion11_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion16_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(rotacion15_bajos,System.ComponentModel.ISupportInitialize).EndInit
        TabPage2.ResumeLayout(false)
        TabPage2.PerformLayout
        CType(delay7_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay8_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay6_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay5_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay4_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay3_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay2_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay1_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay10_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay9_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain16_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain15_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain14_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain13_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain12_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain1_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain11_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain2_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain3_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain4_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain5_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain6_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain7_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain8_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain9_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(gain10_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay13_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay14_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay12_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay15_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay11_bajos,System.ComponentModel.ISupportInitialize).EndInit
        CType(delay16_bajos,System.ComponentModel.ISupportInitialize).EndInit
        Panelcreararray.ResumeLayout(false)
        Panelcreararray.PerformLayout
        CType(angulacion,System.ComponentModel.ISupportInitialize).EndInit
        CType(numerodeclusters_creararray,System.ComponentModel.ISupportInitialize).EndInit
        CType(y,System.ComponentModel.ISupportInitialize).EndInit
        CType(x,System.ComponentModel.ISupportInitialize).EndInit
        panelinstalacion.ResumeLayout(false)
        panelinstalacion.PerformLayout
        CType(barrax_instalacion,System.ComponentModel.ISupportInitialize).EndInit
        CType(barray_instalacion,System.ComponentModel.ISupportInitialize).EndInit
        CType(recipiente,System.ComponentModel.ISupportInitialize).EndInit
        panelcrossover.ResumeLayout(false)
        panelcrossover.PerformLayout
        Panel9.ResumeLayout(false)
        Panel9.PerformLayout
        CType(NumericUpDown2,System.ComponentModel.ISupportInitialize).EndInit
        CType(frecorte,System.ComponentModel.ISupportInitialize).EndInit
        Panel3.ResumeLayout(false)
        Panel3.PerformLayout
        Panel4.ResumeLayout(false)
        Panel4.PerformLayout
        paneldibuja.ResumeLayout(false)
        paneldibuja.PerformLayout
        Panel2.ResumeLayout(false)
        Panel2.PerformLayout
        CType(x1_superficie,System.ComponentModel.ISupportInitialize).EndInit
        CType(y1_superficie,System.ComponentModel.ISupportInitialize).EndInit
        CType(y2_superficie,System.ComponentModel.ISupportInitialize).EndInit
        CType(x2_superficie,System.ComponentModel.ISupportInitialize).EndInit
        Panel5.ResumeLayout(false)
        Panel5.PerformLayout
        CType(x1,System.ComponentModel.ISupportInitialize).EndInit
        CType(y1,System.ComponentModel.ISupportInitialize).EndInit
        CType(y2,System.ComponentModel.ISupportInitialize).EndInit
        CType(x2,System.ComponentModel.ISupportInitialize).EndInit
        panelopciones.ResumeLayout(false)
        panelopciones.PerformLayout
        Panel6.ResumeLayout(false)
        Panel6.PerformLayout
        CType(presicionvelocidad,System.ComponentModel.ISupportInitialize).EndInit
        panel_vista_aerea.ResumeLayout(false)
        panel_vista_aerea.PerformLayout
        CType(barrax_aereo,System.ComponentModel.ISupportInitialize).EndInit
        CType(barray_aereo,System.ComponentModel.ISupportInitialize).EndInit
        CType(NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        CType(altura,System.ComponentModel.ISupportInitialize).EndInit
        CType(vista_aerea,System.ComponentModel.ISupportInitialize).EndInit
        panelproyecto.ResumeLayout(false)
        panelproyecto.PerformLayout
        Panel10.ResumeLayout(false)
        Panel1.ResumeLayout(false)
        Panel1.PerformLayout
        Panel7.ResumeLayout(false)
        CType(PictureBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(PictureBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(PictureBox8,System.ComponentModel.ISupportInitialize).EndInit
        Panel8.ResumeLayout(false)
        Panel8.PerformLayout
        CType(PictureBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(PictureBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(PictureBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(rejilla_db,System.ComponentModel.ISupportInitialize).EndInit
        CType(rejilla_frecuencias,System.ComponentModel.ISupportInitialize).EndInit
        CType(colores,System.ComponentModel.ISupportInitialize).EndInit
        CType(barrax,System.ComponentModel.ISupportInitialize).EndInit
        CType(respfrecuencia,System.ComponentModel.ISupportInitialize).EndInit
        CType(barray,System.ComponentModel.ISupportInitialize).EndInit
        CType(PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Panel39.ResumeLayout(false)
        Panel39.PerformLayout
        CType(jTempFaren,System.ComponentModel.ISupportInitialize).EndInit
        CType(jHumedad,System.ComponentModel.ISupportInitialize).EndInit
        CType(jTempCelcius,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
