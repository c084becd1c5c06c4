Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'mico4
        '
        Me.mico4.TabIndex = 479
        Me.mico4.Text = "M4"
        Me.mico4.UseVisualStyleBackColor = False
        '
        'mico5
        '
        Me.mico5.BackColor = System.Drawing.Color.Cyan
        Me.mico5.Location = New System.Drawing.Point(37, 164)
        Me.mico5.Name = "mico5"
        Me.mico5.Size = New System.Drawing.Size(40, 30)
        Me.mico5.TabIndex = 480
        Me.mico5.Text = "M5"
        Me.mico5.UseVisualStyleBackColor = False
        '
        'mico6
        '
        Me.mico6.BackColor = System.Drawing.Color.Pink
        Me.mico6.Location = New System.Drawing.Point(37, 190)
        Me.mico6.Name = "mico6"
        Me.mico6.Size = New System.Drawing.Size(40, 30)
        Me.mico6.TabIndex = 481
        Me.mico6.Text = "M6"
        Me.mico6.UseVisualStyleBackColor = False
        '
        'mico1
        '
        Me.mico1.BackColor = System.Drawing.Color.Red
        Me.mico1.Location = New System.Drawing.Point(36, 59)
        Me.mico1.Name = "mico1"
        Me.mico1.Size = New System.Drawing.Size(40, 30)
        Me.mico1.TabIndex = 272
        Me.mico1.Text = "M1"
        Me.mico1.UseVisualStyleBackColor = False
        '
        'mico2
        '
        Me.mico2.BackColor = System.Drawing.Color.Green
        Me.mico2.Location = New System.Drawing.Point(36, 86)
        Me.mico2.Name = "mico2"
        Me.mico2.Size = New System.Drawing.Size(40, 30)
        Me.mico2.TabIndex = 273
        Me.mico2.Text = "M2"
        Me.mico2.UseVisualStyleBackColor = False
        '
        'mico3
        '
        Me.mico3.BackColor = System.Drawing.Color.Yellow
        Me.mico3.Location = New System.Drawing.Point(36, 112)
        Me.mico3.Name = "mico3"
        Me.mico3.Size = New System.Drawing.Size(40, 30)
        Me.mico3.TabIndex = 274
        Me.mico3.Text = "M3"
        Me.mico3.UseVisualStyleBackColor = False
        '
        'check_mic1
        '
        Me.check_mic1.AutoSize = True
        Me.check_mic1.BackColor = System.Drawing.Color.Blue
        Me.check_mic1.Location = New System.Drawing.Point(15, 61)
        Me.check_mic1.Name = "check_mic1"
        Me.check_mic1.Size = New System.Drawing.Size(15, 14)
        Me.check_mic1.TabIndex = 336
        Me.check_mic1.UseVisualStyleBackColor = False
        '
        'check_mic2
        '
        Me.check_mic2.AutoSize = True
        Me.check_mic2.BackColor = System.Drawing.Color.Green
        Me.check_mic2.Location = New System.Drawing.Point(15, 88)
        Me.check_mic2.Name = "check_mic2"
        Me.check_mic2.Size = New System.Drawing.Size(15, 14)
        Me.check_mic2.TabIndex = 335
        Me.check_mic2.UseVisualStyleBackColor = False
        '
        'check_mic3
        '
        Me.check_mic3.AutoSize = True
        Me.check_mic3.BackColor = System.Drawing.Color.Yellow
        Me.check_mic3.Location = New System.Drawing.Point(15, 114)
        Me.check_mic3.Name = "check_mic3"
        Me.check_mic3.Size = New System.Drawing.Size(15, 14)
        Me.check_mic3.TabIndex = 334
        Me.check_mic3.UseVisualStyleBackColor = False
        '
        'actualiza_resp_frecuencia
        '
        Me.actualiza_resp_frecuencia.Location = New System.Drawing.Point(827, 611)
        Me.actualiza_resp_frecuencia.Name = "actualiza_resp_frecuencia"
        Me.actualiza_resp_frecuencia.Size = New System.Drawing.Size(94, 36)
        Me.actualiza_resp_frecuencia.TabIndex = 558
        Me.actualiza_resp_frecuencia.Text = "Actualiza Respuesta Frecuencia"
        Me.actualiza_resp_frecuencia.UseVisualStyleBackColor = True
        Me.actualiza_resp_frecuencia.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(444, 692)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 15)
        Me.Label2.TabIndex = 570
        Me.Label2.Text = "DRALATEC ELECTRONICS"
        '
        'Panelarray
        '
        Me.Panelarray.AutoScroll = True
        Me.Panelarray.Controls.Add(Me.ComboSubPropio)
        Me.Panelarray.Controls.Add(Me.ComboBox16)
        Me.Panelarray.Controls.Add(Me.delay7)
        Me.Panelarray.Controls.Add(Me.ComboBox15)
        Me.Panelarray.Controls.Add(Me.delay8)
        Me.Panelarray.Controls.Add(Me.ComboBox14)
        Me.Panelarray.Controls.Add(Me.delay6)
        Me.Panelarray.Controls.Add(Me.ComboBox13)
        Me.Panelarray.Controls.Add(Me.delay5)
        Me.Panelarray.Controls.Add(Me.ComboBox12)
        Me.Panelarray.Controls.Add(Me.delay4)
        Me.Panelarray.Controls.Add(Me.ComboBox11)
        Me.Panelarray.Controls.Add(Me.delay3)
        Me.Panelarray.Controls.Add(Me.ComboBox10)
        Me.Panelarray.Controls.Add(Me.delay2)
        Me.Panelarray.Controls.Add(Me.ComboBox9)
        Me.Panelarray.Controls.Add(Me.delay1)
        Me.Panelarray.Controls.Add(Me.delay11)
        Me.Panelarray.Controls.Add(Me.ComboBox8)
        Me.Panelarray.Controls.Add(Me.delay10)
        Me.Panelarray.Controls.Add(Me.ComboBox7)
        Me.Panelarray.Controls.Add(Me.delay9)
        Me.Panelarray.Controls.Add(Me.ComboBox6)
        Me.Panelarray.Controls.Add(Me.delay16)
        Me.Panelarray.Controls.Add(Me.ComboBox5)
        Me.Panelarray.Controls.Add(Me.Label59)
        Me.Panelarray.Controls.Add(Me.ComboBox4)
        Me.Panelarray.Controls.Add(Me.delay12)
        Me.Panelarray.Controls.Add(Me.ComboBox3)
        Me.Panelarray.Controls.Add(Me.delay15)
        Me.Panelarray.Controls.Add(Me.ComboBox2)
        Me.Panelarray.Controls.Add(Me.delay14)
        Me.Panelarray.Controls.Add(Me.ComboBox1)
        Me.Panelarray.Controls.Add(Me.delay13)
        Me.Panelarray.Controls.Add(Me.autoangulamiento)
        Me.Panelarray.Controls.Add(Me.gain_master)
        Me.Panelarray.Controls.Add(Me.Label32)
        Me.Panelarray.Controls.Add(Me.delay_master)
        Me.Panelarray.Controls.Add(Me.Label33)
        Me.Panelarray.Controls.Add(Me.mute_master)
        Me.Panelarray.Controls.Add(Me.Label20)
        Me.Panelarray.Controls.Add(Me.xsuperior)
        Me.Panelarray.Controls.Add(Me.ysuperior)
        Me.Panelarray.Controls.Add(Me.Label22)
        Me.Panelarray.Controls.Add(Me.numerodeclusters)
        Me.Panelarray.Controls.Add(Me.rotaciontotal)
        Me.Panelarray.Controls.Add(Me.Label23)
        Me.Panelarray.Controls.Add(Me.elije_modelo_de_array)
        Me.Panelarray.Controls.Add(Me.mute16)
        Me.Panelarray.Controls.Add(Me.gain16)
        Me.Panelarray.Controls.Add(Me.fase16)
        Me.Panelarray.Controls.Add(Me.Label26)
        Me.Panelarray.Controls.Add(Me.cajay16)
        Me.Panelarray.Controls.Add(Me.cajax16)
        Me.Panelarray.Controls.Add(Me.mute15)
        Me.Panelarray.Controls.Add(Me.mute14)
        Me.Panelarray.Controls.Add(Me.mute13)
        Me.Panelarray.Controls.Add(Me.gain15)
        Me.Panelarray.Controls.Add(Me.gain14)
        Me.Panelarray.Controls.Add(Me.gain13)
        Me.Panelarray.Controls.Add(Me.fase15)
        Me.Panelarray.Controls.Add(Me.fase14)
        Me.Panelarray.Controls.Add(Me.fase13)
        Me.Panelarray.Controls.Add(Me.cajax13)
        Me.Panelarray.Controls.Add(Me.cajay13)
        Me.Panelarray.Controls.Add(Me.Label28)
        Me.Panelarray.Controls.Add(Me.Label3)
        Me.Panelarray.Controls.Add(Me.Label4)
        Me.Panelarray.Controls.Add(Me.cajax14)
        Me.Panelarray.Controls.Add(Me.cajay15)
        Me.Panelarray.Controls.Add(Me.cajax15)
        Me.Panelarray.Controls.Add(Me.cajay14)
        Me.Panelarray.Controls.Add(Me.mute12)
        Me.Panelarray.Controls.Add(Me.gain12)
        Me.Panelarray.Controls.Add(Me.fase12)
        Me.Panelarray.Controls.Add(Me.Label15)
        Me.Panelarray.Controls.Add(Me.cajay12)
        Me.Panelarray.Controls.Add(Me.cajax12)
        Me.Panelarray.Controls.Add(Me.mute11)
        Me.Panelarray.Controls.Add(Me.mute10)
        Me.Panelarray.Controls.Add(Me.mute9)
        Me.Panelarray.Controls.Add(Me.mute8)
        Me.Panelarray.Controls.Add(Me.mute7)
        Me.Panelarray.Controls.Add(Me.mute6)
        Me.Panelarray.Controls.Add(Me.mute5)
        Me.Panelarray.Controls.Add(Me.mute4)
        Me.Panelarray.Controls.Add(Me.mute3)
        Me.Panelarray.Controls.Add(Me.mute2)
        Me.Panelarray.Controls.Add(Me.mute1)
        Me.Panelarray.Controls.Add(Me.gain11)
        Me.Panelarray.Controls.Add(Me.gain10)
        Me.Panelarray.Controls.Add(Me.gain9)
        Me.Panelarray.Controls.Add(Me.gain8)
        Me.Panelarray.Controls.Add(Me.gain7)
        Me.Panelarray.Controls.Add(Me.gain6)
        Me.Panelarray.Controls.Add(Me.gain5)
        Me.Panelarray.Controls.Add(Me.gain4)
        Me.Panelarray.Controls.Add(Me.gain3)
        Me.Panelarray.Controls.Add(Me.gain2)
        Me.Panelarray.Controls.Add(Me.Label62)
        Me.Panelarray.Controls.Add(Me.gain1)
        Me.Panelarray.Controls.Add(Me.fase11)
        Me.Panelarray.Controls.Add(Me.fase10)
        Me.Panelarray.Controls.Add(Me.fase9)
        Me.Panelarray.Controls.Add(Me.fase8)
        Me.Panelarray.Controls.Add(Me.fase7)
        Me.Panelarray.Controls.Add(Me.fase6)
        Me.Panelarray.Controls.Add(Me.fase5)
        Me.Panelarray.Controls.Add(Me.fase4)
        Me.Panelarray.Controls.Add(Me.fase3)
        Me.Panelarray.Controls.Add(Me.fase2)
        Me.Panelarray.Controls.Add(Me.fase1)
        Me.Panelarray.Controls.Add(Me.Label61)
        Me.Panelarray.Controls.Add(Me.Label60)
        Me.Panelarray.Controls.Add(Me.Label58)
        Me.Panelarray.Controls.Add(Me.Label47)
        Me.Panelarray.Controls.Add(Me.Label46)
        Me.Panelarray.Controls.Add(Me.cajax9)
        Me.Panelarray.Controls.Add(Me.cajay9)
        Me.Panelarray.Controls.Add(Me.Label48)
        Me.Panelarray.Controls.Add(Me.Label49)
        Me.Panelarray.Controls.Add(Me.Label50)
        Me.Panelarray.Controls.Add(Me.cajax10)
        Me.Panelarray.Controls.Add(Me.cajay11)
        Me.Panelarray.Controls.Add(Me.cajax11)
        Me.Panelarray.Controls.Add(Me.cajay10)
        Me.Panelarray.Controls.Add(Me.cajax1)
        Me.Panelarray.Controls.Add(Me.cajay1)
        Me.Panelarray.Controls.Add(Me.Label7)
        Me.Panelarray.Controls.Add(Me.Label8)
        Me.Panelarray.Controls.Add(Me.Label9)
        Me.Panelarray.Controls.Add(Me.Label10)
        Me.Panelarray.Controls.Add(Me.Label11)
        Me.Panelarray.Controls.Add(Me.Label12)
        Me.Panelarray.Controls.Add(Me.Label18)
        Me.Panelarray.Controls.Add(Me.Label19)
        Me.Panelarray.Controls.Add(Me.cajay5)
        Me.Panelarray.Controls.Add(Me.cajax7)
        Me.Panelarray.Controls.Add(Me.cajax8)
        Me.Panelarray.Controls.Add(Me.cajax6)
        Me.Panelarray.Controls.Add(Me.cajax4)
        Me.Panelarray.Controls.Add(Me.cajay6)
        Me.Panelarray.Controls.Add(Me.cajay7)
        Me.Panelarray.Controls.Add(Me.cajay8)
        Me.Panelarray.Controls.Add(Me.cajax2)
        Me.Panelarray.Controls.Add(Me.cajax5)
        Me.Panelarray.Controls.Add(Me.cajay3)
        Me.Panelarray.Controls.Add(Me.cajay4)
        Me.Panelarray.Controls.Add(Me.cajax3)
        Me.Panelarray.Controls.Add(Me.cajay2)
        Me.Panelarray.Location = New System.Drawing.Point(4, 262)
        Me.Panelarray.Name = "Panelarray"
        Me.Panelarray.Size = New System.Drawing.Size(394, 147)
        Me.Panelarray.TabIndex = 573
        Me.Panelarray.Visible = False
        '
        'ComboSubPropio
        '
        Me.ComboSubPropio.BackColor = System.Drawing.Color.White
        Me.ComboSubPropio.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboSubPropio.ForeColor = System.Drawing.Color.Black
        Me.ComboSubPropio.FormattingEnabled = True
        Me.ComboSubPropio.Items.AddRange(New Object() {"0 Subs", "1 Subs", "2 Subs"})
        Me.ComboSubPropio.Location = New System.Drawing.Point(280, 6)
        Me.ComboSubPropio.Name = "ComboSubPropio"
        Me.ComboSubPropio.Size = New System.Drawing.Size(102, 26)
        Me.ComboSubPropio.TabIndex = 903
        Me.ComboSubPropio.Text = "0 Subs"
        Me.ComboSubPropio.Visible = False
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox16.Location = New System.Drawing.Point(321, 460)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox16.TabIndex = 902
        Me.ComboBox16.Tag = "16"
        '
        'delay7
        '
        Me.delay7.BackColor = System.Drawing.Color.Silver
        Me.delay7.DecimalPlaces = 2
        Me.delay7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7.ForeColor = System.Drawing.Color.Black
        Me.delay7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7.Location = New System.Drawing.Point(250, 215)
        Me.delay7.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay7.Name = "delay7"
        Me.delay7.Size = New System.Drawing.Size(65, 26)
        Me.delay7.TabIndex = 770
        Me.delay7.Tag = "7"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox15.Location = New System.Drawing.Point(321, 434)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox15.TabIndex = 901
        Me.ComboBox15.Tag = "15"
        '
        'delay8
        '
        Me.delay8.BackColor = System.Drawing.Color.Silver
        Me.delay8.DecimalPlaces = 2
        Me.delay8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8.ForeColor = System.Drawing.Color.Black
        Me.delay8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8.Location = New System.Drawing.Point(250, 243)
        Me.delay8.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay8.Name = "delay8"
        Me.delay8.Size = New System.Drawing.Size(65, 26)
        Me.delay8.TabIndex = 771
        Me.delay8.Tag = "8"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox14.Location = New System.Drawing.Point(321, 407)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox14.TabIndex = 900
        Me.ComboBox14.Tag = "14"
        '
        'delay6
        '
        Me.delay6.BackColor = System.Drawing.Color.Silver
        Me.delay6.DecimalPlaces = 2
        Me.delay6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6.ForeColor = System.Drawing.Color.Black
        Me.delay6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6.Location = New System.Drawing.Point(250, 190)
        Me.delay6.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay6.Name = "delay6"
        Me.delay6.Size = New System.Drawing.Size(65, 26)
        Me.delay6.TabIndex = 769
        Me.delay6.Tag = "6"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox13.Location = New System.Drawing.Point(321, 382)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox13.TabIndex = 899
        Me.ComboBox13.Tag = "13"
        '
        'delay5
        '
        Me.delay5.BackColor = System.Drawing.Color.Silver
        Me.delay5.DecimalPlaces = 2
        Me.delay5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5.ForeColor = System.Drawing.Color.Black
        Me.delay5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5.Location = New System.Drawing.Point(250, 164)
        Me.delay5.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay5.Name = "delay5"
        Me.delay5.Size = New System.Drawing.Size(65, 26)
        Me.delay5.TabIndex = 768
        Me.delay5.Tag = "5"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox12.Location = New System.Drawing.Point(321, 355)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox12.TabIndex = 898
        Me.ComboBox12.Tag = "12"
        '
        'delay4
        '
        Me.delay4.BackColor = System.Drawing.Color.Silver
        Me.delay4.DecimalPlaces = 2
        Me.delay4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4.ForeColor = System.Drawing.Color.Black
        Me.delay4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4.Location = New System.Drawing.Point(250, 137)
        Me.delay4.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay4.Name = "delay4"
        Me.delay4.Size = New System.Drawing.Size(65, 26)
        Me.delay4.TabIndex = 767
        Me.delay4.Tag = "4"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox11.Location = New System.Drawing.Point(321, 328)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox11.TabIndex = 897
        Me.ComboBox11.Tag = "11"
        '
        'delay3
        '
        Me.delay3.BackColor = System.Drawing.Color.Silver
        Me.delay3.DecimalPlaces = 2
        Me.delay3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3.ForeColor = System.Drawing.Color.Black
        Me.delay3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3.Location = New System.Drawing.Point(250, 111)
        Me.delay3.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay3.Name = "delay3"
        Me.delay3.Size = New System.Drawing.Size(65, 26)
        Me.delay3.TabIndex = 766
        Me.delay3.Tag = "3"
        '
        'ComboBox10
        '
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox10.Location = New System.Drawing.Point(321, 301)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox10.TabIndex = 896
        Me.ComboBox10.Tag = "10"
        '
        'delay2
        '
        Me.delay2.BackColor = System.Drawing.Color.Silver
        Me.delay2.DecimalPlaces = 2
        Me.delay2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2.ForeColor = System.Drawing.Color.Black
        Me.delay2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2.Location = New System.Drawing.Point(250, 86)
        Me.delay2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay2.Name = "delay2"
        Me.delay2.Size = New System.Drawing.Size(65, 26)
        Me.delay2.TabIndex = 765
        Me.delay2.Tag = "2"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox9.Location = New System.Drawing.Point(321, 263)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox9.TabIndex = 895
        Me.ComboBox9.Tag = "9"
        '
        'delay1
        '
        Me.delay1.BackColor = System.Drawing.Color.Silver
        Me.delay1.DecimalPlaces = 2
        Me.delay1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1.ForeColor = System.Drawing.Color.Black
        Me.delay1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1.Location = New System.Drawing.Point(250, 60)
        Me.delay1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay1.Name = "delay1"
        Me.delay1.Size = New System.Drawing.Size(65, 26)
        Me.delay1.TabIndex = 764
        Me.delay1.Tag = "1"
        '
        'delay11
        '
        Me.delay11.BackColor = System.Drawing.Color.Silver
        Me.delay11.DecimalPlaces = 2
        Me.delay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11.ForeColor = System.Drawing.Color.Black
        Me.delay11.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11.Location = New System.Drawing.Point(250, 324)
        Me.delay11.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay11.Name = "delay11"
        Me.delay11.Size = New System.Drawing.Size(65, 26)
        Me.delay11.TabIndex = 789
        Me.delay11.Tag = "11"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox8.Location = New System.Drawing.Point(321, 237)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox8.TabIndex = 894
        Me.ComboBox8.Tag = "8"
        '
        'delay10
        '
        Me.delay10.BackColor = System.Drawing.Color.Silver
        Me.delay10.DecimalPlaces = 2
        Me.delay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10.ForeColor = System.Drawing.Color.Black
        Me.delay10.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10.Location = New System.Drawing.Point(250, 298)
        Me.delay10.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay10.Name = "delay10"
        Me.delay10.Size = New System.Drawing.Size(65, 26)
        Me.delay10.TabIndex = 788
        Me.delay10.Tag = "10"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox7.Location = New System.Drawing.Point(321, 212)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox7.TabIndex = 893
        Me.ComboBox7.Tag = "7"
        '
        'delay9
        '
        Me.delay9.BackColor = System.Drawing.Color.Silver
        Me.delay9.DecimalPlaces = 2
        Me.delay9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9.ForeColor = System.Drawing.Color.Black
        Me.delay9.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9.Location = New System.Drawing.Point(250, 269)
        Me.delay9.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay9.Name = "delay9"
        Me.delay9.Size = New System.Drawing.Size(65, 26)
        Me.delay9.TabIndex = 787
        Me.delay9.Tag = "9"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox6.Location = New System.Drawing.Point(321, 185)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox6.TabIndex = 892
        Me.ComboBox6.Tag = "6"
        '
        'delay16
        '
        Me.delay16.BackColor = System.Drawing.Color.Silver
        Me.delay16.DecimalPlaces = 2
        Me.delay16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16.ForeColor = System.Drawing.Color.Black
        Me.delay16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16.Location = New System.Drawing.Point(250, 461)
        Me.delay16.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay16.Name = "delay16"
        Me.delay16.Size = New System.Drawing.Size(65, 26)
        Me.delay16.TabIndex = 871
        Me.delay16.Tag = "16"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox5.Location = New System.Drawing.Point(321, 158)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox5.TabIndex = 891
        Me.ComboBox5.Tag = "5"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.Color.Green
        Me.Label59.Location = New System.Drawing.Point(253, 42)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(53, 13)
        Me.Label59.TabIndex = 793
        Me.Label59.Text = "Delay(ms)"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox4.Location = New System.Drawing.Point(321, 135)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox4.TabIndex = 890
        Me.ComboBox4.Tag = "4"
        '
        'delay12
        '
        Me.delay12.BackColor = System.Drawing.Color.Silver
        Me.delay12.DecimalPlaces = 2
        Me.delay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12.ForeColor = System.Drawing.Color.Black
        Me.delay12.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12.Location = New System.Drawing.Point(250, 352)
        Me.delay12.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay12.Name = "delay12"
        Me.delay12.Size = New System.Drawing.Size(65, 26)
        Me.delay12.TabIndex = 835
        Me.delay12.Tag = "12"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox3.Location = New System.Drawing.Point(321, 110)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox3.TabIndex = 889
        Me.ComboBox3.Tag = "3"
        '
        'delay15
        '
        Me.delay15.BackColor = System.Drawing.Color.Silver
        Me.delay15.DecimalPlaces = 2
        Me.delay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15.ForeColor = System.Drawing.Color.Black
        Me.delay15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15.Location = New System.Drawing.Point(250, 433)
        Me.delay15.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay15.Name = "delay15"
        Me.delay15.Size = New System.Drawing.Size(65, 26)
        Me.delay15.TabIndex = 856
        Me.delay15.Tag = "15"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox2.Location = New System.Drawing.Point(321, 85)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox2.TabIndex = 888
        Me.ComboBox2.Tag = "2"
        '
        'delay14
        '
        Me.delay14.BackColor = System.Drawing.Color.Silver
        Me.delay14.DecimalPlaces = 2
        Me.delay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14.ForeColor = System.Drawing.Color.Black
        Me.delay14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14.Location = New System.Drawing.Point(250, 407)
        Me.delay14.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay14.Name = "delay14"
        Me.delay14.Size = New System.Drawing.Size(65, 26)
        Me.delay14.TabIndex = 855
        Me.delay14.Tag = "14"
        '
        'ComboBox1
        '
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.ComboBox1.Location = New System.Drawing.Point(321, 60)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(61, 21)
        Me.ComboBox1.TabIndex = 887
        Me.ComboBox1.Tag = "1"
        '
        'delay13
        '
        Me.delay13.BackColor = System.Drawing.Color.Silver
        Me.delay13.DecimalPlaces = 2
        Me.delay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13.ForeColor = System.Drawing.Color.Black
        Me.delay13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13.Location = New System.Drawing.Point(250, 378)
        Me.delay13.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay13.Name = "delay13"
        Me.delay13.Size = New System.Drawing.Size(65, 26)
        Me.delay13.TabIndex = 854
        Me.delay13.Tag = "13"
        '
        'autoangulamiento
        '
        Me.autoangulamiento.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.autoangulamiento.ForeColor = System.Drawing.Color.Black
        Me.autoangulamiento.Location = New System.Drawing.Point(8, 601)
        Me.autoangulamiento.Name = "autoangulamiento"
        Me.autoangulamiento.Size = New System.Drawing.Size(341, 27)
        Me.autoangulamiento.TabIndex = 665
        Me.autoangulamiento.Text = "Auto - Angulamiento"
        Me.autoangulamiento.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.autoangulamiento.UseVisualStyleBackColor = True
        '
        'gain_master
        '
        Me.gain_master.BackColor = System.Drawing.Color.Silver
        Me.gain_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain_master.ForeColor = System.Drawing.Color.Black
        Me.gain_master.Location = New System.Drawing.Point(232, 567)
        Me.gain_master.Maximum = New Decimal(New Integer() {0, 0, 0, 0})
        Me.gain_master.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain_master.Name = "gain_master"
        Me.gain_master.Size = New System.Drawing.Size(50, 26)
        Me.gain_master.TabIndex = 883
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(229, 551)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(51, 13)
        Me.Label32.TabIndex = 886
        Me.Label32.Text = "Gain (dB)"
        '
        'delay_master
        '
        Me.delay_master.BackColor = System.Drawing.Color.Silver
        Me.delay_master.DecimalPlaces = 2
        Me.delay_master.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay_master.ForeColor = System.Drawing.Color.Black
        Me.delay_master.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay_master.Location = New System.Drawing.Point(286, 566)
        Me.delay_master.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.delay_master.Name = "delay_master"
        Me.delay_master.Size = New System.Drawing.Size(63, 26)
        Me.delay_master.TabIndex = 882
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(286, 550)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(53, 13)
        Me.Label33.TabIndex = 885
        Me.Label33.Text = "Delay(ms)"
        '
        'mute_master
        '
        Me.mute_master.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute_master.Location = New System.Drawing.Point(206, 568)
        Me.mute_master.Name = "mute_master"
        Me.mute_master.Size = New System.Drawing.Size(20, 20)
        Me.mute_master.TabIndex = 884
        Me.mute_master.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(65, 507)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(61, 13)
        Me.Label20.TabIndex = 875
        Me.Label20.Text = "Ubicación :"
        '
        'xsuperior
        '
        Me.xsuperior.BackColor = System.Drawing.Color.Silver
        Me.xsuperior.DecimalPlaces = 2
        Me.xsuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.xsuperior.ForeColor = System.Drawing.Color.Black
        Me.xsuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.xsuperior.Location = New System.Drawing.Point(135, 502)
        Me.xsuperior.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.xsuperior.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.xsuperior.Name = "xsuperior"
        Me.xsuperior.Size = New System.Drawing.Size(99, 26)
        Me.xsuperior.TabIndex = 876
        '
        'ysuperior
        '
        Me.ysuperior.BackColor = System.Drawing.Color.Silver
        Me.ysuperior.DecimalPlaces = 2
        Me.ysuperior.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ysuperior.ForeColor = System.Drawing.Color.Black
        Me.ysuperior.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.ysuperior.Location = New System.Drawing.Point(245, 502)
        Me.ysuperior.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.ysuperior.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.ysuperior.Name = "ysuperior"
        Me.ysuperior.Size = New System.Drawing.Size(104, 26)
        Me.ysuperior.TabIndex = 877
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(58, 542)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 13)
        Me.Label22.TabIndex = 878
        Me.Label22.Text = "Nº de cajas :"
        '
        'numerodeclusters
        '
        Me.numerodeclusters.BackColor = System.Drawing.Color.Silver
        Me.numerodeclusters.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters.ForeColor = System.Drawing.Color.Black
        Me.numerodeclusters.Location = New System.Drawing.Point(135, 534)
        Me.numerodeclusters.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters.Name = "numerodeclusters"
        Me.numerodeclusters.Size = New System.Drawing.Size(50, 26)
        Me.numerodeclusters.TabIndex = 879
        '
        'rotaciontotal
        '
        Me.rotaciontotal.BackColor = System.Drawing.Color.Silver
        Me.rotaciontotal.DecimalPlaces = 1
        Me.rotaciontotal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotaciontotal.ForeColor = System.Drawing.Color.Black
        Me.rotaciontotal.Location = New System.Drawing.Point(135, 566)
        Me.rotaciontotal.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.rotaciontotal.Minimum = New Decimal(New Integer() {25, 0, 0, -2147483648})
        Me.rotaciontotal.Name = "rotaciontotal"
        Me.rotaciontotal.Size = New System.Drawing.Size(69, 26)
        Me.rotaciontotal.TabIndex = 880
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(50, 575)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(79, 13)
        Me.Label23.TabIndex = 881
        Me.Label23.Text = "Rotación total :"
        '
        'elije_modelo_de_array
        '
        Me.elije_modelo_de_array.BackColor = System.Drawing.Color.White
        Me.elije_modelo_de_array.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_de_array.ForeColor = System.Drawing.Color.Black
        Me.elije_modelo_de_array.FormattingEnabled = True
        Me.elije_modelo_de_array.Items.AddRange(New Object() {"Zalvaria LA-212n", "Zalvaria LA-212a", "Zalvaria LA-112a", "Zalvaria LA-108a + SB-118", "Zalvaria LA-Twin", "Zalvaria ST-212A", "Zalvaria LA-205 + MB-118", "Zalvaria ST-112A", "Zalvaria LA-115P", "Zalvaria LA-208Ad"})
        Me.elije_modelo_de_array.Location = New System.Drawing.Point(53, 6)
        Me.elije_modelo_de_array.Name = "elije_modelo_de_array"
        Me.elije_modelo_de_array.Size = New System.Drawing.Size(221, 26)
        Me.elije_modelo_de_array.TabIndex = 574
        Me.elije_modelo_de_array.Text = "Zalvaria LA-212a"
        '
        'mute16
        '
        Me.mute16.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute16.Location = New System.Drawing.Point(21, 462)
        Me.mute16.Name = "mute16"
        Me.mute16.Size = New System.Drawing.Size(20, 20)
        Me.mute16.TabIndex = 874
        Me.mute16.Tag = "16"
        Me.mute16.UseVisualStyleBackColor = True
        '
        'gain16
        '
        Me.gain16.BackColor = System.Drawing.Color.Silver
        Me.gain16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16.ForeColor = System.Drawing.Color.Black
        Me.gain16.Location = New System.Drawing.Point(179, 460)
        Me.gain16.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain16.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16.Name = "gain16"
        Me.gain16.Size = New System.Drawing.Size(65, 26)
        Me.gain16.TabIndex = 873
        Me.gain16.Tag = "16"
        '
        'fase16
        '
        Me.fase16.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase16.Location = New System.Drawing.Point(396, 922)
        Me.fase16.Name = "fase16"
        Me.fase16.Size = New System.Drawing.Size(17, 20)
        Me.fase16.TabIndex = 872
        Me.fase16.UseVisualStyleBackColor = True
        Me.fase16.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(3, 467)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 866
        Me.Label26.Text = "16"
        '
        'cajay16
        '
        Me.cajay16.BackColor = System.Drawing.Color.Silver
        Me.cajay16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay16.Location = New System.Drawing.Point(113, 461)
        Me.cajay16.Name = "cajay16"
        Me.cajay16.Size = New System.Drawing.Size(60, 26)
        Me.cajay16.TabIndex = 867
        Me.cajay16.Tag = "16"
        '
        'cajax16
        '
        Me.cajax16.BackColor = System.Drawing.Color.Silver
        Me.cajax16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax16.Location = New System.Drawing.Point(47, 463)
        Me.cajax16.Name = "cajax16"
        Me.cajax16.Size = New System.Drawing.Size(60, 26)
        Me.cajax16.TabIndex = 868
        Me.cajax16.Tag = "16"
        '
        'mute15
        '
        Me.mute15.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute15.Location = New System.Drawing.Point(21, 434)
        Me.mute15.Name = "mute15"
        Me.mute15.Size = New System.Drawing.Size(20, 20)
        Me.mute15.TabIndex = 865
        Me.mute15.Tag = "15"
        Me.mute15.UseVisualStyleBackColor = True
        '
        'mute14
        '
        Me.mute14.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute14.Location = New System.Drawing.Point(21, 409)
        Me.mute14.Name = "mute14"
        Me.mute14.Size = New System.Drawing.Size(20, 20)
        Me.mute14.TabIndex = 864
        Me.mute14.Tag = "14"
        Me.mute14.UseVisualStyleBackColor = True
        '
        'mute13
        '
        Me.mute13.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute13.Location = New System.Drawing.Point(21, 381)
        Me.mute13.Name = "mute13"
    End Sub

End Class
