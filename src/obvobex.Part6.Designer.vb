Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.cajax16_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax16_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax16_bajos.Name = "cajax16_bajos"
        Me.cajax16_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax16_bajos.TabIndex = 1045
        '
        'cajay1_bajos
        '
        Me.cajay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay1_bajos.DecimalPlaces = 2
        Me.cajay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay1_bajos.Location = New System.Drawing.Point(102, 23)
        Me.cajay1_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay1_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay1_bajos.Name = "cajay1_bajos"
        Me.cajay1_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay1_bajos.TabIndex = 972
        '
        'cajax11_bajos
        '
        Me.cajax11_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax11_bajos.DecimalPlaces = 2
        Me.cajax11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax11_bajos.Location = New System.Drawing.Point(3, 290)
        Me.cajax11_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax11_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax11_bajos.Name = "cajax11_bajos"
        Me.cajax11_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax11_bajos.TabIndex = 1040
        '
        'cajay10_bajos
        '
        Me.cajay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay10_bajos.DecimalPlaces = 2
        Me.cajay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay10_bajos.Location = New System.Drawing.Point(102, 261)
        Me.cajay10_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay10_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay10_bajos.Name = "cajay10_bajos"
        Me.cajay10_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay10_bajos.TabIndex = 981
        '
        'cajax12_bajos
        '
        Me.cajax12_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax12_bajos.DecimalPlaces = 2
        Me.cajax12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax12_bajos.Location = New System.Drawing.Point(3, 316)
        Me.cajax12_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax12_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax12_bajos.Name = "cajax12_bajos"
        Me.cajax12_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax12_bajos.TabIndex = 1041
        '
        'cajay9_bajos
        '
        Me.cajay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajay9_bajos.DecimalPlaces = 2
        Me.cajay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajay9_bajos.Location = New System.Drawing.Point(102, 232)
        Me.cajay9_bajos.Maximum = New Decimal(New Integer() {90, 0, 0, 0})
        Me.cajay9_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajay9_bajos.Name = "cajay9_bajos"
        Me.cajay9_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajay9_bajos.TabIndex = 980
        '
        'cajax14_bajos
        '
        Me.cajax14_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax14_bajos.DecimalPlaces = 2
        Me.cajax14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax14_bajos.Location = New System.Drawing.Point(3, 369)
        Me.cajax14_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax14_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax14_bajos.Name = "cajax14_bajos"
        Me.cajax14_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax14_bajos.TabIndex = 1043
        '
        'rotacion14_bajos
        '
        Me.rotacion14_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion14_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion14_bajos.Location = New System.Drawing.Point(198, 369)
        Me.rotacion14_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion14_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion14_bajos.Name = "rotacion14_bajos"
        Me.rotacion14_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion14_bajos.TabIndex = 1003
        '
        'cajax13_bajos
        '
        Me.cajax13_bajos.BackColor = System.Drawing.Color.Silver
        Me.cajax13_bajos.DecimalPlaces = 2
        Me.cajax13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13_bajos.ForeColor = System.Drawing.Color.Black
        Me.cajax13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cajax13_bajos.Location = New System.Drawing.Point(3, 341)
        Me.cajax13_bajos.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.cajax13_bajos.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.cajax13_bajos.Name = "cajax13_bajos"
        Me.cajax13_bajos.Size = New System.Drawing.Size(90, 26)
        Me.cajax13_bajos.TabIndex = 1042
        '
        'rotacion13_bajos
        '
        Me.rotacion13_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion13_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion13_bajos.Location = New System.Drawing.Point(198, 341)
        Me.rotacion13_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion13_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion13_bajos.Name = "rotacion13_bajos"
        Me.rotacion13_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion13_bajos.TabIndex = 1002
        '
        'rotacion12_bajos
        '
        Me.rotacion12_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion12_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion12_bajos.Location = New System.Drawing.Point(198, 316)
        Me.rotacion12_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion12_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion12_bajos.Name = "rotacion12_bajos"
        Me.rotacion12_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion12_bajos.TabIndex = 1001
        '
        'rotacion11_bajos
        '
        Me.rotacion11_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion11_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion11_bajos.Location = New System.Drawing.Point(198, 290)
        Me.rotacion11_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion11_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion11_bajos.Name = "rotacion11_bajos"
        Me.rotacion11_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion11_bajos.TabIndex = 1000
        '
        'rotacion16_bajos
        '
        Me.rotacion16_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion16_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion16_bajos.Location = New System.Drawing.Point(198, 425)
        Me.rotacion16_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion16_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion16_bajos.Name = "rotacion16_bajos"
        Me.rotacion16_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion16_bajos.TabIndex = 1017
        '
        'rotacion15_bajos
        '
        Me.rotacion15_bajos.BackColor = System.Drawing.Color.Silver
        Me.rotacion15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rotacion15_bajos.ForeColor = System.Drawing.Color.Black
        Me.rotacion15_bajos.Location = New System.Drawing.Point(198, 395)
        Me.rotacion15_bajos.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.rotacion15_bajos.Minimum = New Decimal(New Integer() {180, 0, 0, -2147483648})
        Me.rotacion15_bajos.Name = "rotacion15_bajos"
        Me.rotacion15_bajos.Size = New System.Drawing.Size(60, 26)
        Me.rotacion15_bajos.TabIndex = 1016
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_16)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_15)
        Me.TabPage2.Controls.Add(Me.delay7_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_14)
        Me.TabPage2.Controls.Add(Me.delay8_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_13)
        Me.TabPage2.Controls.Add(Me.delay6_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_12)
        Me.TabPage2.Controls.Add(Me.delay5_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_11)
        Me.TabPage2.Controls.Add(Me.delay4_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_10)
        Me.TabPage2.Controls.Add(Me.delay3_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_9)
        Me.TabPage2.Controls.Add(Me.delay2_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_8)
        Me.TabPage2.Controls.Add(Me.delay1_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_7)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_6)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_5)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_4)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_3)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_2)
        Me.TabPage2.Controls.Add(Me.delay10_bajos)
        Me.TabPage2.Controls.Add(Me.delay9_bajos)
        Me.TabPage2.Controls.Add(Me.gain16_bajos)
        Me.TabPage2.Controls.Add(Me.gain15_bajos)
        Me.TabPage2.Controls.Add(Me.gain14_bajos)
        Me.TabPage2.Controls.Add(Me.Label36)
        Me.TabPage2.Controls.Add(Me.gain13_bajos)
        Me.TabPage2.Controls.Add(Me.Label34)
        Me.TabPage2.Controls.Add(Me.gain12_bajos)
        Me.TabPage2.Controls.Add(Me.gain1_bajos)
        Me.TabPage2.Controls.Add(Me.gain11_bajos)
        Me.TabPage2.Controls.Add(Me.gain2_bajos)
        Me.TabPage2.Controls.Add(Me.gain3_bajos)
        Me.TabPage2.Controls.Add(Me.gain4_bajos)
        Me.TabPage2.Controls.Add(Me.gain5_bajos)
        Me.TabPage2.Controls.Add(Me.gain6_bajos)
        Me.TabPage2.Controls.Add(Me.gain7_bajos)
        Me.TabPage2.Controls.Add(Me.gain8_bajos)
        Me.TabPage2.Controls.Add(Me.gain9_bajos)
        Me.TabPage2.Controls.Add(Me.gain10_bajos)
        Me.TabPage2.Controls.Add(Me.elije_modelo_sub_1)
        Me.TabPage2.Controls.Add(Me.delay13_bajos)
        Me.TabPage2.Controls.Add(Me.delay14_bajos)
        Me.TabPage2.Controls.Add(Me.delay12_bajos)
        Me.TabPage2.Controls.Add(Me.delay15_bajos)
        Me.TabPage2.Controls.Add(Me.delay11_bajos)
        Me.TabPage2.Controls.Add(Me.delay16_bajos)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(280, 508)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Procesamiento"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'elije_modelo_sub_16
        '
        Me.elije_modelo_sub_16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_16.FormattingEnabled = True
        Me.elije_modelo_sub_16.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_16.Location = New System.Drawing.Point(179, 422)
        Me.elije_modelo_sub_16.Name = "elije_modelo_sub_16"
        Me.elije_modelo_sub_16.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_16.TabIndex = 1080
        Me.elije_modelo_sub_16.Tag = "16"
        Me.elije_modelo_sub_16.Text = "LAB-218a"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Green
        Me.Label24.Location = New System.Drawing.Point(18, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(51, 13)
        Me.Label24.TabIndex = 942
        Me.Label24.Text = "Gain (dB)"
        '
        'elije_modelo_sub_15
        '
        Me.elije_modelo_sub_15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_15.FormattingEnabled = True
        Me.elije_modelo_sub_15.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_15.Location = New System.Drawing.Point(179, 395)
        Me.elije_modelo_sub_15.Name = "elije_modelo_sub_15"
        Me.elije_modelo_sub_15.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_15.TabIndex = 1079
        Me.elije_modelo_sub_15.Tag = "15"
        Me.elije_modelo_sub_15.Text = "LAB-218a"
        '
        'delay7_bajos
        '
        Me.delay7_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay7_bajos.DecimalPlaces = 2
        Me.delay7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay7_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay7_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay7_bajos.Location = New System.Drawing.Point(93, 177)
        Me.delay7_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay7_bajos.Name = "delay7_bajos"
        Me.delay7_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay7_bajos.TabIndex = 905
        '
        'elije_modelo_sub_14
        '
        Me.elije_modelo_sub_14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_14.FormattingEnabled = True
        Me.elije_modelo_sub_14.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_14.Location = New System.Drawing.Point(179, 366)
        Me.elije_modelo_sub_14.Name = "elije_modelo_sub_14"
        Me.elije_modelo_sub_14.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_14.TabIndex = 1078
        Me.elije_modelo_sub_14.Tag = "14"
        Me.elije_modelo_sub_14.Text = "LAB-218a"
        '
        'delay8_bajos
        '
        Me.delay8_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay8_bajos.DecimalPlaces = 2
        Me.delay8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay8_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay8_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay8_bajos.Location = New System.Drawing.Point(93, 205)
        Me.delay8_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay8_bajos.Name = "delay8_bajos"
        Me.delay8_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay8_bajos.TabIndex = 906
        '
        'elije_modelo_sub_13
        '
        Me.elije_modelo_sub_13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_13.FormattingEnabled = True
        Me.elije_modelo_sub_13.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_13.Location = New System.Drawing.Point(179, 340)
        Me.elije_modelo_sub_13.Name = "elije_modelo_sub_13"
        Me.elije_modelo_sub_13.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_13.TabIndex = 1077
        Me.elije_modelo_sub_13.Tag = "13"
        Me.elije_modelo_sub_13.Text = "LAB-218a"
        '
        'delay6_bajos
        '
        Me.delay6_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay6_bajos.DecimalPlaces = 2
        Me.delay6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay6_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay6_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay6_bajos.Location = New System.Drawing.Point(93, 152)
        Me.delay6_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay6_bajos.Name = "delay6_bajos"
        Me.delay6_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay6_bajos.TabIndex = 904
        '
        'elije_modelo_sub_12
        '
        Me.elije_modelo_sub_12.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_12.FormattingEnabled = True
        Me.elije_modelo_sub_12.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_12.Location = New System.Drawing.Point(179, 313)
        Me.elije_modelo_sub_12.Name = "elije_modelo_sub_12"
        Me.elije_modelo_sub_12.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_12.TabIndex = 1076
        Me.elije_modelo_sub_12.Tag = "12"
        Me.elije_modelo_sub_12.Text = "LAB-218a"
        '
        'delay5_bajos
        '
        Me.delay5_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay5_bajos.DecimalPlaces = 2
        Me.delay5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay5_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay5_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay5_bajos.Location = New System.Drawing.Point(93, 126)
        Me.delay5_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay5_bajos.Name = "delay5_bajos"
        Me.delay5_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay5_bajos.TabIndex = 903
        '
        'elije_modelo_sub_11
        '
        Me.elije_modelo_sub_11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_11.FormattingEnabled = True
        Me.elije_modelo_sub_11.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_11.Location = New System.Drawing.Point(179, 287)
        Me.elije_modelo_sub_11.Name = "elije_modelo_sub_11"
        Me.elije_modelo_sub_11.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_11.TabIndex = 1075
        Me.elije_modelo_sub_11.Tag = "11"
        Me.elije_modelo_sub_11.Text = "LAB-218a"
        '
        'delay4_bajos
        '
        Me.delay4_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay4_bajos.DecimalPlaces = 2
        Me.delay4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay4_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay4_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay4_bajos.Location = New System.Drawing.Point(93, 99)
        Me.delay4_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay4_bajos.Name = "delay4_bajos"
        Me.delay4_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay4_bajos.TabIndex = 902
        '
        'elije_modelo_sub_10
        '
        Me.elije_modelo_sub_10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_10.FormattingEnabled = True
        Me.elije_modelo_sub_10.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_10.Location = New System.Drawing.Point(179, 259)
        Me.elije_modelo_sub_10.Name = "elije_modelo_sub_10"
        Me.elije_modelo_sub_10.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_10.TabIndex = 1074
        Me.elije_modelo_sub_10.Tag = "10"
        Me.elije_modelo_sub_10.Text = "LAB-218a"
        '
        'delay3_bajos
        '
        Me.delay3_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay3_bajos.DecimalPlaces = 2
        Me.delay3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay3_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay3_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay3_bajos.Location = New System.Drawing.Point(93, 73)
        Me.delay3_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay3_bajos.Name = "delay3_bajos"
        Me.delay3_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay3_bajos.TabIndex = 901
        '
        'elije_modelo_sub_9
        '
        Me.elije_modelo_sub_9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_9.FormattingEnabled = True
        Me.elije_modelo_sub_9.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_9.Location = New System.Drawing.Point(179, 231)
        Me.elije_modelo_sub_9.Name = "elije_modelo_sub_9"
        Me.elije_modelo_sub_9.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_9.TabIndex = 1073
        Me.elije_modelo_sub_9.Tag = "9"
        Me.elije_modelo_sub_9.Text = "LAB-218a"
        '
        'delay2_bajos
        '
        Me.delay2_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay2_bajos.DecimalPlaces = 2
        Me.delay2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay2_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay2_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay2_bajos.Location = New System.Drawing.Point(93, 48)
        Me.delay2_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay2_bajos.Name = "delay2_bajos"
        Me.delay2_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay2_bajos.TabIndex = 900
        '
        'elije_modelo_sub_8
        '
        Me.elije_modelo_sub_8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_8.FormattingEnabled = True
        Me.elije_modelo_sub_8.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_8.Location = New System.Drawing.Point(179, 202)
        Me.elije_modelo_sub_8.Name = "elije_modelo_sub_8"
        Me.elije_modelo_sub_8.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_8.TabIndex = 1072
        Me.elije_modelo_sub_8.Tag = "8"
        Me.elije_modelo_sub_8.Text = "LAB-218a"
        '
        'delay1_bajos
        '
        Me.delay1_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay1_bajos.DecimalPlaces = 2
        Me.delay1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay1_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay1_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay1_bajos.Location = New System.Drawing.Point(93, 22)
        Me.delay1_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay1_bajos.Name = "delay1_bajos"
        Me.delay1_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay1_bajos.TabIndex = 899
        '
        'elije_modelo_sub_7
        '
        Me.elije_modelo_sub_7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_7.FormattingEnabled = True
        Me.elije_modelo_sub_7.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_7.Location = New System.Drawing.Point(179, 176)
        Me.elije_modelo_sub_7.Name = "elije_modelo_sub_7"
        Me.elije_modelo_sub_7.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_7.TabIndex = 1071
        Me.elije_modelo_sub_7.Tag = "7"
        Me.elije_modelo_sub_7.Text = "LAB-218a"
        '
        'elije_modelo_sub_6
        '
        Me.elije_modelo_sub_6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_6.FormattingEnabled = True
        Me.elije_modelo_sub_6.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_6.Location = New System.Drawing.Point(179, 150)
        Me.elije_modelo_sub_6.Name = "elije_modelo_sub_6"
        Me.elije_modelo_sub_6.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_6.TabIndex = 1070
        Me.elije_modelo_sub_6.Tag = "6"
        Me.elije_modelo_sub_6.Text = "LAB-218a"
        '
        'elije_modelo_sub_5
        '
        Me.elije_modelo_sub_5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_5.FormattingEnabled = True
        Me.elije_modelo_sub_5.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_5.Location = New System.Drawing.Point(179, 124)
        Me.elije_modelo_sub_5.Name = "elije_modelo_sub_5"
        Me.elije_modelo_sub_5.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_5.TabIndex = 1069
        Me.elije_modelo_sub_5.Tag = "5"
        Me.elije_modelo_sub_5.Text = "LAB-218a"
        '
        'elije_modelo_sub_4
        '
        Me.elije_modelo_sub_4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_4.FormattingEnabled = True
        Me.elije_modelo_sub_4.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_4.Location = New System.Drawing.Point(179, 100)
        Me.elije_modelo_sub_4.Name = "elije_modelo_sub_4"
        Me.elije_modelo_sub_4.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_4.TabIndex = 1068
        Me.elije_modelo_sub_4.Tag = "4"
        Me.elije_modelo_sub_4.Text = "LAB-218a"
        '
        'elije_modelo_sub_3
        '
        Me.elije_modelo_sub_3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_3.FormattingEnabled = True
        Me.elije_modelo_sub_3.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_3.Location = New System.Drawing.Point(179, 74)
        Me.elije_modelo_sub_3.Name = "elije_modelo_sub_3"
        Me.elije_modelo_sub_3.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_3.TabIndex = 1067
        Me.elije_modelo_sub_3.Tag = "3"
        Me.elije_modelo_sub_3.Text = "LAB-218a"
        '
        'elije_modelo_sub_2
        '
        Me.elije_modelo_sub_2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_2.FormattingEnabled = True
        Me.elije_modelo_sub_2.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_2.Location = New System.Drawing.Point(179, 48)
        Me.elije_modelo_sub_2.Name = "elije_modelo_sub_2"
        Me.elije_modelo_sub_2.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_2.TabIndex = 1066
        Me.elije_modelo_sub_2.Tag = "2"
        Me.elije_modelo_sub_2.Text = "LAB-218a"
        '
        'delay10_bajos
        '
        Me.delay10_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay10_bajos.DecimalPlaces = 2
        Me.delay10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay10_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay10_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay10_bajos.Location = New System.Drawing.Point(93, 260)
        Me.delay10_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay10_bajos.Name = "delay10_bajos"
        Me.delay10_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay10_bajos.TabIndex = 922
        '
        'delay9_bajos
        '
        Me.delay9_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay9_bajos.DecimalPlaces = 2
        Me.delay9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay9_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay9_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay9_bajos.Location = New System.Drawing.Point(93, 231)
        Me.delay9_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay9_bajos.Name = "delay9_bajos"
        Me.delay9_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay9_bajos.TabIndex = 921
        '
        'gain16_bajos
        '
        Me.gain16_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain16_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain16_bajos.Location = New System.Drawing.Point(6, 423)
        Me.gain16_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain16_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain16_bajos.Name = "gain16_bajos"
        Me.gain16_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain16_bajos.TabIndex = 1033
        '
        'gain15_bajos
        '
        Me.gain15_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain15_bajos.Location = New System.Drawing.Point(6, 394)
        Me.gain15_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain15_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15_bajos.Name = "gain15_bajos"
        Me.gain15_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain15_bajos.TabIndex = 1032
        '
        'gain14_bajos
        '
        Me.gain14_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain14_bajos.Location = New System.Drawing.Point(6, 366)
        Me.gain14_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain14_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14_bajos.Name = "gain14_bajos"
        Me.gain14_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain14_bajos.TabIndex = 1031
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.Color.Green
        Me.Label36.Location = New System.Drawing.Point(100, 8)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 13)
        Me.Label36.TabIndex = 928
        Me.Label36.Text = "Delay(ms)"
        '
        'gain13_bajos
        '
        Me.gain13_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain13_bajos.Location = New System.Drawing.Point(6, 340)
        Me.gain13_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain13_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13_bajos.Name = "gain13_bajos"
        Me.gain13_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain13_bajos.TabIndex = 1030
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(199, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(42, 13)
        Me.Label34.TabIndex = 930
        Me.Label34.Text = "Modelo"
        '
        'gain12_bajos
        '
        Me.gain12_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain12_bajos.Location = New System.Drawing.Point(6, 315)
        Me.gain12_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain12_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12_bajos.Name = "gain12_bajos"
        Me.gain12_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain12_bajos.TabIndex = 1029
        '
        'gain1_bajos
        '
        Me.gain1_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain1_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain1_bajos.Location = New System.Drawing.Point(6, 23)
        Me.gain1_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain1_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1_bajos.Name = "gain1_bajos"
        Me.gain1_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain1_bajos.TabIndex = 941
        '
        'gain11_bajos
        '
        Me.gain11_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain11_bajos.Location = New System.Drawing.Point(6, 289)
        Me.gain11_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain11_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11_bajos.Name = "gain11_bajos"
        Me.gain11_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain11_bajos.TabIndex = 1028
        '
        'gain2_bajos
        '
        Me.gain2_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain2_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain2_bajos.Location = New System.Drawing.Point(6, 49)
        Me.gain2_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain2_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2_bajos.Name = "gain2_bajos"
        Me.gain2_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain2_bajos.TabIndex = 943
        '
        'gain3_bajos
        '
        Me.gain3_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain3_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain3_bajos.Location = New System.Drawing.Point(6, 74)
        Me.gain3_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain3_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3_bajos.Name = "gain3_bajos"
        Me.gain3_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain3_bajos.TabIndex = 944
        '
        'gain4_bajos
        '
        Me.gain4_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain4_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain4_bajos.Location = New System.Drawing.Point(6, 100)
        Me.gain4_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain4_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4_bajos.Name = "gain4_bajos"
        Me.gain4_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain4_bajos.TabIndex = 945
        '
        'gain5_bajos
        '
        Me.gain5_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain5_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain5_bajos.Location = New System.Drawing.Point(6, 126)
        Me.gain5_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain5_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5_bajos.Name = "gain5_bajos"
        Me.gain5_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain5_bajos.TabIndex = 946
        '
        'gain6_bajos
        '
        Me.gain6_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain6_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain6_bajos.Location = New System.Drawing.Point(6, 152)
        Me.gain6_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain6_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6_bajos.Name = "gain6_bajos"
        Me.gain6_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain6_bajos.TabIndex = 947
        '
        'gain7_bajos
        '
        Me.gain7_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain7_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain7_bajos.Location = New System.Drawing.Point(6, 177)
        Me.gain7_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain7_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7_bajos.Name = "gain7_bajos"
        Me.gain7_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain7_bajos.TabIndex = 948
        '
        'gain8_bajos
        '
        Me.gain8_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain8_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain8_bajos.Location = New System.Drawing.Point(6, 203)
    End Sub
End Class
