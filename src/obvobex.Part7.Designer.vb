Partial Class obvobex
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'gain8_bajos
        '
        Me.gain8_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain8_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8_bajos.Name = "gain8_bajos"
        Me.gain8_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain8_bajos.TabIndex = 949
        '
        'gain9_bajos
        '
        Me.gain9_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain9_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain9_bajos.Location = New System.Drawing.Point(6, 231)
        Me.gain9_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain9_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9_bajos.Name = "gain9_bajos"
        Me.gain9_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain9_bajos.TabIndex = 950
        '
        'gain10_bajos
        '
        Me.gain10_bajos.BackColor = System.Drawing.Color.Silver
        Me.gain10_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10_bajos.ForeColor = System.Drawing.Color.Black
        Me.gain10_bajos.Location = New System.Drawing.Point(6, 260)
        Me.gain10_bajos.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain10_bajos.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10_bajos.Name = "gain10_bajos"
        Me.gain10_bajos.Size = New System.Drawing.Size(80, 26)
        Me.gain10_bajos.TabIndex = 951
        '
        'elije_modelo_sub_1
        '
        Me.elije_modelo_sub_1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elije_modelo_sub_1.FormattingEnabled = True
        Me.elije_modelo_sub_1.Items.AddRange(New Object() {"LAB-218a", "LAB-218"})
        Me.elije_modelo_sub_1.Location = New System.Drawing.Point(179, 22)
        Me.elije_modelo_sub_1.Name = "elije_modelo_sub_1"
        Me.elije_modelo_sub_1.Size = New System.Drawing.Size(100, 25)
        Me.elije_modelo_sub_1.TabIndex = 982
        Me.elije_modelo_sub_1.Tag = "1"
        Me.elije_modelo_sub_1.Text = "LAB-218a"
        '
        'delay13_bajos
        '
        Me.delay13_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay13_bajos.DecimalPlaces = 2
        Me.delay13_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay13_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay13_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay13_bajos.Location = New System.Drawing.Point(93, 340)
        Me.delay13_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay13_bajos.Name = "delay13_bajos"
        Me.delay13_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay13_bajos.TabIndex = 1006
        '
        'delay14_bajos
        '
        Me.delay14_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay14_bajos.DecimalPlaces = 2
        Me.delay14_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay14_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay14_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay14_bajos.Location = New System.Drawing.Point(93, 368)
        Me.delay14_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay14_bajos.Name = "delay14_bajos"
        Me.delay14_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay14_bajos.TabIndex = 1007
        '
        'delay12_bajos
        '
        Me.delay12_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay12_bajos.DecimalPlaces = 2
        Me.delay12_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay12_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay12_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay12_bajos.Location = New System.Drawing.Point(93, 315)
        Me.delay12_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay12_bajos.Name = "delay12_bajos"
        Me.delay12_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay12_bajos.TabIndex = 1005
        '
        'delay15_bajos
        '
        Me.delay15_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay15_bajos.DecimalPlaces = 2
        Me.delay15_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay15_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay15_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay15_bajos.Location = New System.Drawing.Point(93, 394)
        Me.delay15_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay15_bajos.Name = "delay15_bajos"
        Me.delay15_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay15_bajos.TabIndex = 1018
        '
        'delay11_bajos
        '
        Me.delay11_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay11_bajos.DecimalPlaces = 2
        Me.delay11_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay11_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay11_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay11_bajos.Location = New System.Drawing.Point(93, 289)
        Me.delay11_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay11_bajos.Name = "delay11_bajos"
        Me.delay11_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay11_bajos.TabIndex = 1004
        '
        'delay16_bajos
        '
        Me.delay16_bajos.BackColor = System.Drawing.Color.Silver
        Me.delay16_bajos.DecimalPlaces = 2
        Me.delay16_bajos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delay16_bajos.ForeColor = System.Drawing.Color.Black
        Me.delay16_bajos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.delay16_bajos.Location = New System.Drawing.Point(93, 423)
        Me.delay16_bajos.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.delay16_bajos.Name = "delay16_bajos"
        Me.delay16_bajos.Size = New System.Drawing.Size(80, 26)
        Me.delay16_bajos.TabIndex = 1019
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(3, 9)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(103, 22)
        Me.Label72.TabIndex = 1058
        Me.Label72.Text = "Spk - Subs"
        '
        'mute16_bajos
        '
        Me.mute16_bajos.Image = My.Resources.Resources.mute2
        Me.mute16_bajos.Location = New System.Drawing.Point(64, 487)
        Me.mute16_bajos.Name = "mute16_bajos"
        Me.mute16_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute16_bajos.TabIndex = 1039
        Me.mute16_bajos.UseVisualStyleBackColor = True
        '
        'mute15_bajos
        '
        Me.mute15_bajos.Image = My.Resources.Resources.mute2
        Me.mute15_bajos.Location = New System.Drawing.Point(64, 460)
        Me.mute15_bajos.Name = "mute15_bajos"
        Me.mute15_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute15_bajos.TabIndex = 1038
        Me.mute15_bajos.UseVisualStyleBackColor = True
        '
        'mute14_bajos
        '
        Me.mute14_bajos.Image = My.Resources.Resources.mute2
        Me.mute14_bajos.Location = New System.Drawing.Point(64, 431)
        Me.mute14_bajos.Name = "mute14_bajos"
        Me.mute14_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute14_bajos.TabIndex = 1037
        Me.mute14_bajos.UseVisualStyleBackColor = True
        '
        'mute13_bajos
        '
        Me.mute13_bajos.Image = My.Resources.Resources.mute2
        Me.mute13_bajos.Location = New System.Drawing.Point(64, 404)
        Me.mute13_bajos.Name = "mute13_bajos"
        Me.mute13_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute13_bajos.TabIndex = 1036
        Me.mute13_bajos.UseVisualStyleBackColor = True
        '
        'mute12_bajos
        '
        Me.mute12_bajos.Image = My.Resources.Resources.mute2
        Me.mute12_bajos.Location = New System.Drawing.Point(64, 379)
        Me.mute12_bajos.Name = "mute12_bajos"
        Me.mute12_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute12_bajos.TabIndex = 1035
        Me.mute12_bajos.UseVisualStyleBackColor = True
        '
        'mute11_bajos
        '
        Me.mute11_bajos.Image = My.Resources.Resources.mute2
        Me.mute11_bajos.Location = New System.Drawing.Point(64, 353)
        Me.mute11_bajos.Name = "mute11_bajos"
        Me.mute11_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute11_bajos.TabIndex = 1034
        Me.mute11_bajos.UseVisualStyleBackColor = True
        '
        'fase16_bajos
        '
        Me.fase16_bajos.Image = My.Resources.Resources.desactivada
        Me.fase16_bajos.Location = New System.Drawing.Point(87, 487)
        Me.fase16_bajos.Name = "fase16_bajos"
        Me.fase16_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase16_bajos.TabIndex = 1027
        Me.fase16_bajos.UseVisualStyleBackColor = True
        '
        'fase15_bajos
        '
        Me.fase15_bajos.Image = My.Resources.Resources.desactivada
        Me.fase15_bajos.Location = New System.Drawing.Point(87, 459)
        Me.fase15_bajos.Name = "fase15_bajos"
        Me.fase15_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase15_bajos.TabIndex = 1026
        Me.fase15_bajos.UseVisualStyleBackColor = True
        '
        'fase14_bajos
        '
        Me.fase14_bajos.Image = My.Resources.Resources.desactivada
        Me.fase14_bajos.Location = New System.Drawing.Point(87, 431)
        Me.fase14_bajos.Name = "fase14_bajos"
        Me.fase14_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase14_bajos.TabIndex = 1025
        Me.fase14_bajos.UseVisualStyleBackColor = True
        '
        'set2
        '
        Me.set2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set2.Location = New System.Drawing.Point(4, 112)
        Me.set2.Name = "set2"
        Me.set2.Size = New System.Drawing.Size(34, 22)
        Me.set2.TabIndex = 890
        Me.set2.Text = "2"
        Me.set2.UseVisualStyleBackColor = True
        '
        'fase13_bajos
        '
        Me.fase13_bajos.Image = My.Resources.Resources.desactivada
        Me.fase13_bajos.Location = New System.Drawing.Point(87, 404)
        Me.fase13_bajos.Name = "fase13_bajos"
        Me.fase13_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase13_bajos.TabIndex = 1024
        Me.fase13_bajos.UseVisualStyleBackColor = True
        '
        'fase12_bajos
        '
        Me.fase12_bajos.Image = My.Resources.Resources.desactivada
        Me.fase12_bajos.Location = New System.Drawing.Point(87, 379)
        Me.fase12_bajos.Name = "fase12_bajos"
        Me.fase12_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase12_bajos.TabIndex = 1023
        Me.fase12_bajos.UseVisualStyleBackColor = True
        '
        'fase11_bajos
        '
        Me.fase11_bajos.Image = My.Resources.Resources.desactivada
        Me.fase11_bajos.Location = New System.Drawing.Point(87, 353)
        Me.fase11_bajos.Name = "fase11_bajos"
        Me.fase11_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase11_bajos.TabIndex = 1022
        Me.fase11_bajos.UseVisualStyleBackColor = True
        '
        'set4
        '
        Me.set4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set4.Location = New System.Drawing.Point(4, 162)
        Me.set4.Name = "set4"
        Me.set4.Size = New System.Drawing.Size(34, 22)
        Me.set4.TabIndex = 889
        Me.set4.Text = "4"
        Me.set4.UseVisualStyleBackColor = True
        '
        'mute10_bajos
        '
        Me.mute10_bajos.Image = My.Resources.Resources.mute2
        Me.mute10_bajos.Location = New System.Drawing.Point(64, 324)
        Me.mute10_bajos.Name = "mute10_bajos"
        Me.mute10_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute10_bajos.TabIndex = 961
        Me.mute10_bajos.UseVisualStyleBackColor = True
        '
        'mute9_bajos
        '
        Me.mute9_bajos.Image = My.Resources.Resources.mute2
        Me.mute9_bajos.Location = New System.Drawing.Point(64, 297)
        Me.mute9_bajos.Name = "mute9_bajos"
        Me.mute9_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute9_bajos.TabIndex = 960
        Me.mute9_bajos.UseVisualStyleBackColor = True
        '
        'mute8_bajos
        '
        Me.mute8_bajos.Image = My.Resources.Resources.mute2
        Me.mute8_bajos.Location = New System.Drawing.Point(64, 268)
        Me.mute8_bajos.Name = "mute8_bajos"
        Me.mute8_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute8_bajos.TabIndex = 959
        Me.mute8_bajos.UseVisualStyleBackColor = True
        '
        'set5
        '
        Me.set5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set5.Location = New System.Drawing.Point(4, 188)
        Me.set5.Name = "set5"
        Me.set5.Size = New System.Drawing.Size(34, 22)
        Me.set5.TabIndex = 888
        Me.set5.Text = "5"
        Me.set5.UseVisualStyleBackColor = True
        '
        'mute7_bajos
        '
        Me.mute7_bajos.Image = My.Resources.Resources.mute2
        Me.mute7_bajos.Location = New System.Drawing.Point(64, 241)
        Me.mute7_bajos.Name = "mute7_bajos"
        Me.mute7_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute7_bajos.TabIndex = 958
        Me.mute7_bajos.UseVisualStyleBackColor = True
        '
        'mute6_bajos
        '
        Me.mute6_bajos.Image = My.Resources.Resources.mute2
        Me.mute6_bajos.Location = New System.Drawing.Point(64, 216)
        Me.mute6_bajos.Name = "mute6_bajos"
        Me.mute6_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute6_bajos.TabIndex = 957
        Me.mute6_bajos.UseVisualStyleBackColor = True
        '
        'mute5_bajos
        '
        Me.mute5_bajos.Image = My.Resources.Resources.mute2
        Me.mute5_bajos.Location = New System.Drawing.Point(64, 190)
        Me.mute5_bajos.Name = "mute5_bajos"
        Me.mute5_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute5_bajos.TabIndex = 956
        Me.mute5_bajos.UseVisualStyleBackColor = True
        '
        'set6
        '
        Me.set6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set6.Location = New System.Drawing.Point(4, 214)
        Me.set6.Name = "set6"
        Me.set6.Size = New System.Drawing.Size(34, 22)
        Me.set6.TabIndex = 887
        Me.set6.Text = "6"
        Me.set6.UseVisualStyleBackColor = True
        '
        'mute4_bajos
        '
        Me.mute4_bajos.Image = My.Resources.Resources.mute2
        Me.mute4_bajos.Location = New System.Drawing.Point(64, 164)
        Me.mute4_bajos.Name = "mute4_bajos"
        Me.mute4_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute4_bajos.TabIndex = 955
        Me.mute4_bajos.UseVisualStyleBackColor = True
        '
        'mute3_bajos
        '
        Me.mute3_bajos.Image = My.Resources.Resources.mute2
        Me.mute3_bajos.Location = New System.Drawing.Point(64, 137)
        Me.mute3_bajos.Name = "mute3_bajos"
        Me.mute3_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute3_bajos.TabIndex = 954
        Me.mute3_bajos.UseVisualStyleBackColor = True
        '
        'mute2_bajos
        '
        Me.mute2_bajos.Image = My.Resources.Resources.mute2
        Me.mute2_bajos.Location = New System.Drawing.Point(64, 112)
        Me.mute2_bajos.Name = "mute2_bajos"
        Me.mute2_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute2_bajos.TabIndex = 953
        Me.mute2_bajos.UseVisualStyleBackColor = True
        '
        'set7
        '
        Me.set7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set7.Location = New System.Drawing.Point(4, 241)
        Me.set7.Name = "set7"
        Me.set7.Size = New System.Drawing.Size(34, 22)
        Me.set7.TabIndex = 886
        Me.set7.Text = "7"
        Me.set7.UseVisualStyleBackColor = True
        '
        'mute1_bajos
        '
        Me.mute1_bajos.Image = My.Resources.Resources.mute2
        Me.mute1_bajos.Location = New System.Drawing.Point(64, 86)
        Me.mute1_bajos.Name = "mute1_bajos"
        Me.mute1_bajos.Size = New System.Drawing.Size(20, 20)
        Me.mute1_bajos.TabIndex = 952
        Me.mute1_bajos.UseVisualStyleBackColor = True
        '
        'fase10_bajos
        '
        Me.fase10_bajos.Image = My.Resources.Resources.desactivada
        Me.fase10_bajos.Location = New System.Drawing.Point(87, 324)
        Me.fase10_bajos.Name = "fase10_bajos"
        Me.fase10_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase10_bajos.TabIndex = 940
        Me.fase10_bajos.UseVisualStyleBackColor = True
        '
        'fase9_bajos
        '
        Me.fase9_bajos.Image = My.Resources.Resources.desactivada
        Me.fase9_bajos.Location = New System.Drawing.Point(87, 296)
        Me.fase9_bajos.Name = "fase9_bajos"
        Me.fase9_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase9_bajos.TabIndex = 939
        Me.fase9_bajos.UseVisualStyleBackColor = True
        '
        'set8
        '
        Me.set8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set8.Location = New System.Drawing.Point(4, 268)
        Me.set8.Name = "set8"
        Me.set8.Size = New System.Drawing.Size(34, 22)
        Me.set8.TabIndex = 885
        Me.set8.Text = "8"
        Me.set8.UseVisualStyleBackColor = True
        '
        'fase8_bajos
        '
        Me.fase8_bajos.Image = My.Resources.Resources.desactivada
        Me.fase8_bajos.Location = New System.Drawing.Point(87, 268)
        Me.fase8_bajos.Name = "fase8_bajos"
        Me.fase8_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase8_bajos.TabIndex = 938
        Me.fase8_bajos.UseVisualStyleBackColor = True
        '
        'fase7_bajos
        '
        Me.fase7_bajos.Image = My.Resources.Resources.desactivada
        Me.fase7_bajos.Location = New System.Drawing.Point(87, 241)
        Me.fase7_bajos.Name = "fase7_bajos"
        Me.fase7_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase7_bajos.TabIndex = 937
        Me.fase7_bajos.UseVisualStyleBackColor = True
        '
        'fase6_bajos
        '
        Me.fase6_bajos.Image = My.Resources.Resources.desactivada
        Me.fase6_bajos.Location = New System.Drawing.Point(87, 216)
        Me.fase6_bajos.Name = "fase6_bajos"
        Me.fase6_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase6_bajos.TabIndex = 936
        Me.fase6_bajos.UseVisualStyleBackColor = True
        '
        'set3
        '
        Me.set3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set3.Location = New System.Drawing.Point(4, 137)
        Me.set3.Name = "set3"
        Me.set3.Size = New System.Drawing.Size(34, 22)
        Me.set3.TabIndex = 884
        Me.set3.Text = "3"
        Me.set3.UseVisualStyleBackColor = True
        '
        'fase5_bajos
        '
        Me.fase5_bajos.Image = My.Resources.Resources.desactivada
        Me.fase5_bajos.Location = New System.Drawing.Point(87, 190)
        Me.fase5_bajos.Name = "fase5_bajos"
        Me.fase5_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase5_bajos.TabIndex = 935
        Me.fase5_bajos.UseVisualStyleBackColor = True
        '
        'fase4_bajos
        '
        Me.fase4_bajos.Image = My.Resources.Resources.desactivada
        Me.fase4_bajos.Location = New System.Drawing.Point(87, 164)
        Me.fase4_bajos.Name = "fase4_bajos"
        Me.fase4_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase4_bajos.TabIndex = 934
        Me.fase4_bajos.UseVisualStyleBackColor = True
        '
        'fase3_bajos
        '
        Me.fase3_bajos.Image = My.Resources.Resources.desactivada
        Me.fase3_bajos.Location = New System.Drawing.Point(87, 137)
        Me.fase3_bajos.Name = "fase3_bajos"
        Me.fase3_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase3_bajos.TabIndex = 933
        Me.fase3_bajos.UseVisualStyleBackColor = True
        '
        'set1
        '
        Me.set1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set1.Location = New System.Drawing.Point(4, 86)
        Me.set1.Name = "set1"
        Me.set1.Size = New System.Drawing.Size(34, 22)
        Me.set1.TabIndex = 876
        Me.set1.Text = "1"
        Me.set1.UseVisualStyleBackColor = True
        '
        'fase2_bajos
        '
        Me.fase2_bajos.Image = My.Resources.Resources.desactivada
        Me.fase2_bajos.Location = New System.Drawing.Point(87, 112)
        Me.fase2_bajos.Name = "fase2_bajos"
        Me.fase2_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase2_bajos.TabIndex = 932
        Me.fase2_bajos.UseVisualStyleBackColor = True
        '
        'fase1_bajos
        '
        Me.fase1_bajos.Image = My.Resources.Resources.desactivada
        Me.fase1_bajos.Location = New System.Drawing.Point(87, 86)
        Me.fase1_bajos.Name = "fase1_bajos"
        Me.fase1_bajos.Size = New System.Drawing.Size(17, 20)
        Me.fase1_bajos.TabIndex = 931
        Me.fase1_bajos.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(6, 71)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(19, 13)
        Me.Label41.TabIndex = 925
        Me.Label41.Text = "Nº"
        '
        'set10
        '
        Me.set10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set10.Location = New System.Drawing.Point(4, 324)
        Me.set10.Name = "set10"
        Me.set10.Size = New System.Drawing.Size(34, 22)
        Me.set10.TabIndex = 918
        Me.set10.Text = "10"
        Me.set10.UseVisualStyleBackColor = True
        '
        'set13
        '
        Me.set13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set13.Location = New System.Drawing.Point(4, 404)
        Me.set13.Name = "set13"
        Me.set13.Size = New System.Drawing.Size(34, 22)
        Me.set13.TabIndex = 997
        Me.set13.Text = "13"
        Me.set13.UseVisualStyleBackColor = True
        '
        'set15
        '
        Me.set15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set15.Location = New System.Drawing.Point(4, 458)
        Me.set15.Name = "set15"
        Me.set15.Size = New System.Drawing.Size(34, 22)
        Me.set15.TabIndex = 1013
        Me.set15.Text = "15"
        Me.set15.UseVisualStyleBackColor = True
        '
        'set12
        '
        Me.set12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set12.Location = New System.Drawing.Point(4, 377)
        Me.set12.Name = "set12"
        Me.set12.Size = New System.Drawing.Size(34, 22)
        Me.set12.TabIndex = 998
        Me.set12.Text = "12"
        Me.set12.UseVisualStyleBackColor = True
        '
        'set14
        '
        Me.set14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set14.Location = New System.Drawing.Point(4, 431)
        Me.set14.Name = "set14"
        Me.set14.Size = New System.Drawing.Size(34, 22)
        Me.set14.TabIndex = 996
        Me.set14.Text = "14"
        Me.set14.UseVisualStyleBackColor = True
        '
        'set9
        '
        Me.set9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set9.Location = New System.Drawing.Point(4, 295)
        Me.set9.Name = "set9"
        Me.set9.Size = New System.Drawing.Size(34, 22)
        Me.set9.TabIndex = 916
        Me.set9.Text = "9"
        Me.set9.UseVisualStyleBackColor = True
        '
        'set11
        '
        Me.set11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set11.Location = New System.Drawing.Point(4, 351)
        Me.set11.Name = "set11"
        Me.set11.Size = New System.Drawing.Size(34, 22)
        Me.set11.TabIndex = 999
        Me.set11.Text = "11"
        Me.set11.UseVisualStyleBackColor = True
        '
        'set16
        '
        Me.set16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.set16.Location = New System.Drawing.Point(4, 487)
        Me.set16.Name = "set16"
        Me.set16.Size = New System.Drawing.Size(34, 22)
        Me.set16.TabIndex = 1015
        Me.set16.Text = "16"
        Me.set16.UseVisualStyleBackColor = True
        '
        'Panelcreararray
        '
        Me.Panelcreararray.Controls.Add(Me.ComboBox18)
        Me.Panelcreararray.Controls.Add(Me.modelo_inicial)
        Me.Panelcreararray.Controls.Add(Me.aceptar_creararray)
        Me.Panelcreararray.Controls.Add(Me.Label112)
        Me.Panelcreararray.Controls.Add(Me.Label80)
        Me.Panelcreararray.Controls.Add(Me.Label79)
        Me.Panelcreararray.Controls.Add(Me.angulacion)
        Me.Panelcreararray.Controls.Add(Me.Label74)
        Me.Panelcreararray.Controls.Add(Me.numerodeclusters_creararray)
        Me.Panelcreararray.Controls.Add(Me.Label76)
        Me.Panelcreararray.Controls.Add(Me.y)
        Me.Panelcreararray.Controls.Add(Me.x)
        Me.Panelcreararray.Controls.Add(Me.Label78)
        Me.Panelcreararray.Location = New System.Drawing.Point(545, 8)
        Me.Panelcreararray.Name = "Panelcreararray"
        Me.Panelcreararray.Size = New System.Drawing.Size(250, 44)
        Me.Panelcreararray.TabIndex = 577
        Me.Panelcreararray.Visible = False
        '
        'ComboBox18
        '
        Me.ComboBox18.BackColor = System.Drawing.Color.White
        Me.ComboBox18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox18.ForeColor = System.Drawing.Color.Black
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"0 MB-118", "1 MB-118", "2 MB-118"})
        Me.ComboBox18.Location = New System.Drawing.Point(116, 153)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(130, 26)
        Me.ComboBox18.TabIndex = 904
        Me.ComboBox18.Text = "0 MB-118"
        Me.ComboBox18.Visible = False
        '
        'modelo_inicial
        '
        Me.modelo_inicial.BackColor = System.Drawing.Color.White
        Me.modelo_inicial.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modelo_inicial.ForeColor = System.Drawing.Color.Black
        Me.modelo_inicial.FormattingEnabled = True
        Me.modelo_inicial.Items.AddRange(New Object() {"Zalvaria LA-212n", "Zalvaria LA-212a", "Zalvaria LA-112a", "Zalvaria LA-108a + SB-118", "Zalvaria LA-Twin", "Zalvaria ST-212A", "Zalvaria LA-205 + MB-118", "Zalvaria ST-112A", "Zalvaria LA-115P"})
        Me.modelo_inicial.Location = New System.Drawing.Point(57, 6)
        Me.modelo_inicial.Name = "modelo_inicial"
        Me.modelo_inicial.Size = New System.Drawing.Size(187, 26)
        Me.modelo_inicial.TabIndex = 796
        Me.modelo_inicial.Text = "Zalvaria LA-212a"
        '
        'aceptar_creararray
        '
        Me.aceptar_creararray.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aceptar_creararray.Location = New System.Drawing.Point(6, 189)
        Me.aceptar_creararray.Name = "aceptar_creararray"
        Me.aceptar_creararray.Size = New System.Drawing.Size(238, 37)
        Me.aceptar_creararray.TabIndex = 20
        Me.aceptar_creararray.Text = "Ok"
        Me.aceptar_creararray.UseVisualStyleBackColor = True
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label112.Location = New System.Drawing.Point(3, 10)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(54, 16)
        Me.Label112.TabIndex = 797
        Me.Label112.Text = "Modelo:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(124, 77)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 15)
        Me.Label80.TabIndex = 19
        Me.Label80.Text = "Y:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(3, 77)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(17, 15)
        Me.Label79.TabIndex = 18
        Me.Label79.Text = "X:"
        '
        'angulacion
        '
        Me.angulacion.Location = New System.Drawing.Point(292, 237)
        Me.angulacion.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.angulacion.Name = "angulacion"
        Me.angulacion.Size = New System.Drawing.Size(70, 20)
        Me.angulacion.TabIndex = 17
        Me.angulacion.Visible = False
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(139, 244)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(132, 13)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "Angulación total del array :"
        Me.Label74.Visible = False
        '
        'numerodeclusters_creararray
        '
        Me.numerodeclusters_creararray.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodeclusters_creararray.Location = New System.Drawing.Point(116, 117)
        Me.numerodeclusters_creararray.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.numerodeclusters_creararray.Name = "numerodeclusters_creararray"
        Me.numerodeclusters_creararray.Size = New System.Drawing.Size(128, 26)
        Me.numerodeclusters_creararray.TabIndex = 15
        Me.numerodeclusters_creararray.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(2, 123)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(108, 15)
        Me.Label76.TabIndex = 14
        Me.Label76.Text = "Número de cajas :"
        '
        'y
        '
        Me.y.DecimalPlaces = 2
        Me.y.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.y.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.y.Location = New System.Drawing.Point(147, 72)
        Me.y.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.y.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.y.Name = "y"
        Me.y.Size = New System.Drawing.Size(97, 26)
        Me.y.TabIndex = 13
        Me.y.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'x
        '
        Me.x.DecimalPlaces = 2
        Me.x.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.x.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.x.Location = New System.Drawing.Point(26, 72)
        Me.x.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.x.Minimum = New Decimal(New Integer() {5000, 0, 0, -2147483648})
        Me.x.Name = "x"
        Me.x.Size = New System.Drawing.Size(90, 26)
        Me.x.TabIndex = 12
        Me.x.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(3, 49)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(139, 15)
        Me.Label78.TabIndex = 11
        Me.Label78.Text = "Coordenadas del array :"
        '
        'panelinstalacion
        '
        Me.panelinstalacion.Controls.Add(Me.pesodelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.longituddelsistema_instalacion)
        Me.panelinstalacion.Controls.Add(Me.numerodecajas_instalacion)
        Me.panelinstalacion.Controls.Add(Me.Label85)
        Me.panelinstalacion.Controls.Add(Me.Label84)
        Me.panelinstalacion.Controls.Add(Me.Label83)
        Me.panelinstalacion.Controls.Add(Me.nombre_array_en_instalacion)
        Me.panelinstalacion.Controls.Add(Me.Label81)
        Me.panelinstalacion.Controls.Add(Me.barrax_instalacion)
        Me.panelinstalacion.Controls.Add(Me.barray_instalacion)
        Me.panelinstalacion.Controls.Add(Me.recipiente)
        Me.panelinstalacion.Location = New System.Drawing.Point(582, 228)
        Me.panelinstalacion.Name = "panelinstalacion"
        Me.panelinstalacion.Size = New System.Drawing.Size(249, 14)
        Me.panelinstalacion.TabIndex = 576
        Me.panelinstalacion.Visible = False
        '
        'pesodelsistema_instalacion
        '
        Me.pesodelsistema_instalacion.AutoSize = True
        Me.pesodelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pesodelsistema_instalacion.Location = New System.Drawing.Point(324, 608)
        Me.pesodelsistema_instalacion.Name = "pesodelsistema_instalacion"
        Me.pesodelsistema_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.pesodelsistema_instalacion.TabIndex = 585
        Me.pesodelsistema_instalacion.Text = "-"
        '
        'longituddelsistema_instalacion
        '
        Me.longituddelsistema_instalacion.AutoSize = True
        Me.longituddelsistema_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.longituddelsistema_instalacion.Location = New System.Drawing.Point(324, 623)
        Me.longituddelsistema_instalacion.Name = "longituddelsistema_instalacion"
        Me.longituddelsistema_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.longituddelsistema_instalacion.TabIndex = 584
        Me.longituddelsistema_instalacion.Text = "-"
        '
        'numerodecajas_instalacion
        '
        Me.numerodecajas_instalacion.AutoSize = True
        Me.numerodecajas_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numerodecajas_instalacion.Location = New System.Drawing.Point(134, 623)
        Me.numerodecajas_instalacion.Name = "numerodecajas_instalacion"
        Me.numerodecajas_instalacion.Size = New System.Drawing.Size(11, 15)
        Me.numerodecajas_instalacion.TabIndex = 583
        Me.numerodecajas_instalacion.Text = "-"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(185, 623)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(120, 15)
        Me.Label85.TabIndex = 582
        Me.Label85.Text = "Longitud del arreglo:"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(185, 608)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(133, 15)
        Me.Label84.TabIndex = 581
        Me.Label84.Text = "Peso total del sistema:"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(23, 623)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(105, 15)
        Me.Label83.TabIndex = 580
        Me.Label83.Text = "Número de cajas:"
        '
        'nombre_array_en_instalacion
        '
        Me.nombre_array_en_instalacion.AutoSize = True
        Me.nombre_array_en_instalacion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nombre_array_en_instalacion.Location = New System.Drawing.Point(23, 608)
        Me.nombre_array_en_instalacion.Name = "nombre_array_en_instalacion"
        Me.nombre_array_en_instalacion.Size = New System.Drawing.Size(178, 15)
        Me.nombre_array_en_instalacion.TabIndex = 579
        Me.nombre_array_en_instalacion.Text = "ulm Line array Zalvaria LA-212n"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.Location = New System.Drawing.Point(23, 592)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(88, 15)
        Me.Label81.TabIndex = 578
        Me.Label81.Text = "ESTO NO ES..."
        '
        'barrax_instalacion
        '
        Me.barrax_instalacion.Image = My.Resources.Resources.barray_instalacion_clara
        Me.barrax_instalacion.Location = New System.Drawing.Point(57, 558)
        Me.barrax_instalacion.Name = "barrax_instalacion"
        Me.barrax_instalacion.Size = New System.Drawing.Size(336, 31)
        Me.barrax_instalacion.TabIndex = 15
        Me.barrax_instalacion.TabStop = False
        Me.barrax_instalacion.Visible = False
        '
        'barray_instalacion
        '
        Me.barray_instalacion.Image = My.Resources.Resources.barrax_instalacion_clara
        Me.barray_instalacion.Location = New System.Drawing.Point(3, 0)
        Me.barray_instalacion.Name = "barray_instalacion"
        Me.barray_instalacion.Size = New System.Drawing.Size(57, 560)
        Me.barray_instalacion.TabIndex = 14
        Me.barray_instalacion.TabStop = False
        Me.barray_instalacion.Visible = False
        '
        'recipiente
        '
        Me.recipiente.BackColor = System.Drawing.Color.White
        Me.recipiente.Image = My.Resources.Resources.logo_zalvaria2
        Me.recipiente.Location = New System.Drawing.Point(57, 0)
        Me.recipiente.Name = "recipiente"
        Me.recipiente.Size = New System.Drawing.Size(335, 560)
        Me.recipiente.TabIndex = 13
        Me.recipiente.TabStop = False
        '
        'panelcrossover
        '
        Me.panelcrossover.Controls.Add(Me.Panel9)
        Me.panelcrossover.Controls.Add(Me.Label86)
        Me.panelcrossover.Controls.Add(Me.frecorte)
        Me.panelcrossover.Controls.Add(Me.Label87)
        Me.panelcrossover.Controls.Add(Me.Label88)
        Me.panelcrossover.Controls.Add(Me.Label89)
        Me.panelcrossover.Controls.Add(Me.Panel3)
        Me.panelcrossover.Controls.Add(Me.Panel4)
        Me.panelcrossover.Location = New System.Drawing.Point(568, 283)
        Me.panelcrossover.Name = "panelcrossover"
        Me.panelcrossover.Size = New System.Drawing.Size(280, 45)
        Me.panelcrossover.TabIndex = 579
        Me.panelcrossover.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label66)
        Me.Panel9.Controls.Add(Me.ComboBox19)
        Me.Panel9.Controls.Add(Me.Label65)
        Me.Panel9.Controls.Add(Me.NumericUpDown2)
        Me.Panel9.Controls.Add(Me.Label64)
        Me.Panel9.Location = New System.Drawing.Point(177, 7)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(95, 38)
        Me.Panel9.TabIndex = 18
        Me.Panel9.Visible = False
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(112, 31)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(36, 16)
        Me.Label66.TabIndex = 799
        Me.Label66.Text = "Tipo:"
        '
        'ComboBox19
        '
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.Location = New System.Drawing.Point(153, 28)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(174, 21)
        Me.ComboBox19.TabIndex = 798
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(11, 31)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 16)
        Me.Label65.TabIndex = 797
        Me.Label65.Text = "F:"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(37, 29)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(63, 20)
        Me.NumericUpDown2.TabIndex = 797
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(3, 5)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(95, 16)
        Me.Label64.TabIndex = 796
        Me.Label64.Text = "Line array HPF"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(18, 56)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(157, 18)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "Frecuencia de Corte:"
        '
        'frecorte
        '
        Me.frecorte.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecorte.Location = New System.Drawing.Point(22, 79)
        Me.frecorte.Name = "frecorte"
        Me.frecorte.Size = New System.Drawing.Size(120, 29)
        Me.frecorte.TabIndex = 16
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.Location = New System.Drawing.Point(17, 14)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(89, 19)
        Me.Label87.TabIndex = 15
        Me.Label87.Text = "Crossover"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(23, 259)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(61, 18)
        Me.Label88.TabIndex = 14
        Me.Label88.Text = "Orden :"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.Location = New System.Drawing.Point(20, 121)
        Me.Label89.Name = "Label89"
    End Sub

End Class
