Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.mute13.Size = New System.Drawing.Size(20, 20)
        Me.mute13.TabIndex = 863
        Me.mute13.Tag = "13"
        Me.mute13.UseVisualStyleBackColor = True
        '
        'gain15
        '
        Me.gain15.BackColor = System.Drawing.Color.Silver
        Me.gain15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain15.ForeColor = System.Drawing.Color.Black
        Me.gain15.Location = New System.Drawing.Point(179, 432)
        Me.gain15.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain15.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain15.Name = "gain15"
        Me.gain15.Size = New System.Drawing.Size(65, 26)
        Me.gain15.TabIndex = 862
        Me.gain15.Tag = "15"
        '
        'gain14
        '
        Me.gain14.BackColor = System.Drawing.Color.Silver
        Me.gain14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain14.ForeColor = System.Drawing.Color.Black
        Me.gain14.Location = New System.Drawing.Point(179, 405)
        Me.gain14.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain14.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain14.Name = "gain14"
        Me.gain14.Size = New System.Drawing.Size(65, 26)
        Me.gain14.TabIndex = 861
        Me.gain14.Tag = "14"
        '
        'gain13
        '
        Me.gain13.BackColor = System.Drawing.Color.Silver
        Me.gain13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain13.ForeColor = System.Drawing.Color.Black
        Me.gain13.Location = New System.Drawing.Point(179, 376)
        Me.gain13.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain13.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain13.Name = "gain13"
        Me.gain13.Size = New System.Drawing.Size(65, 26)
        Me.gain13.TabIndex = 860
        Me.gain13.Tag = "13"
        '
        'fase15
        '
        Me.fase15.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase15.Location = New System.Drawing.Point(396, 894)
        Me.fase15.Name = "fase15"
        Me.fase15.Size = New System.Drawing.Size(17, 20)
        Me.fase15.TabIndex = 859
        Me.fase15.UseVisualStyleBackColor = True
        Me.fase15.Visible = False
        '
        'fase14
        '
        Me.fase14.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase14.Location = New System.Drawing.Point(396, 869)
        Me.fase14.Name = "fase14"
        Me.fase14.Size = New System.Drawing.Size(17, 20)
        Me.fase14.TabIndex = 858
        Me.fase14.UseVisualStyleBackColor = True
        Me.fase14.Visible = False
        '
        'fase13
        '
        Me.fase13.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase13.Location = New System.Drawing.Point(396, 841)
        Me.fase13.Name = "fase13"
        Me.fase13.Size = New System.Drawing.Size(17, 20)
        Me.fase13.TabIndex = 857
        Me.fase13.UseVisualStyleBackColor = True
        Me.fase13.Visible = False
        '
        'cajax13
        '
        Me.cajax13.BackColor = System.Drawing.Color.Silver
        Me.cajax13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax13.Location = New System.Drawing.Point(47, 379)
        Me.cajax13.Name = "cajax13"
        Me.cajax13.Size = New System.Drawing.Size(60, 26)
        Me.cajax13.TabIndex = 839
        Me.cajax13.Tag = "13"
        '
        'cajay13
        '
        Me.cajay13.BackColor = System.Drawing.Color.Silver
        Me.cajay13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay13.Location = New System.Drawing.Point(113, 377)
        Me.cajay13.Name = "cajay13"
        Me.cajay13.Size = New System.Drawing.Size(60, 26)
        Me.cajay13.TabIndex = 840
        Me.cajay13.Tag = "13"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 386)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 841
        Me.Label28.Text = "13"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 414)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 842
        Me.Label3.Text = "14"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 440)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 843
        Me.Label4.Text = "15"
        '
        'cajax14
        '
        Me.cajax14.BackColor = System.Drawing.Color.Silver
        Me.cajax14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax14.Location = New System.Drawing.Point(47, 408)
        Me.cajax14.Name = "cajax14"
        Me.cajax14.Size = New System.Drawing.Size(60, 26)
        Me.cajax14.TabIndex = 844
        Me.cajax14.Tag = "14"
        '
        'cajay15
        '
        Me.cajay15.BackColor = System.Drawing.Color.Silver
        Me.cajay15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay15.Location = New System.Drawing.Point(113, 433)
        Me.cajay15.Name = "cajay15"
        Me.cajay15.Size = New System.Drawing.Size(60, 26)
        Me.cajay15.TabIndex = 845
        Me.cajay15.Tag = "15"
        '
        'cajax15
        '
        Me.cajax15.BackColor = System.Drawing.Color.Silver
        Me.cajax15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax15.Location = New System.Drawing.Point(47, 435)
        Me.cajax15.Name = "cajax15"
        Me.cajax15.Size = New System.Drawing.Size(60, 26)
        Me.cajax15.TabIndex = 846
        Me.cajax15.Tag = "15"
        '
        'cajay14
        '
        Me.cajay14.BackColor = System.Drawing.Color.Silver
        Me.cajay14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay14.Location = New System.Drawing.Point(113, 406)
        Me.cajay14.Name = "cajay14"
        Me.cajay14.Size = New System.Drawing.Size(60, 26)
        Me.cajay14.TabIndex = 847
        Me.cajay14.Tag = "14"
        '
        'mute12
        '
        Me.mute12.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute12.Location = New System.Drawing.Point(21, 353)
        Me.mute12.Name = "mute12"
        Me.mute12.Size = New System.Drawing.Size(20, 20)
        Me.mute12.TabIndex = 838
        Me.mute12.Tag = "12"
        Me.mute12.UseVisualStyleBackColor = True
        '
        'gain12
        '
        Me.gain12.BackColor = System.Drawing.Color.Silver
        Me.gain12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain12.ForeColor = System.Drawing.Color.Black
        Me.gain12.Location = New System.Drawing.Point(179, 351)
        Me.gain12.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain12.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain12.Name = "gain12"
        Me.gain12.Size = New System.Drawing.Size(65, 26)
        Me.gain12.TabIndex = 837
        Me.gain12.Tag = "12"
        '
        'fase12
        '
        Me.fase12.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase12.Location = New System.Drawing.Point(396, 813)
        Me.fase12.Name = "fase12"
        Me.fase12.Size = New System.Drawing.Size(17, 20)
        Me.fase12.TabIndex = 836
        Me.fase12.UseVisualStyleBackColor = True
        Me.fase12.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(3, 361)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(19, 13)
        Me.Label15.TabIndex = 830
        Me.Label15.Text = "12"
        '
        'cajay12
        '
        Me.cajay12.BackColor = System.Drawing.Color.Silver
        Me.cajay12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay12.Location = New System.Drawing.Point(113, 352)
        Me.cajay12.Name = "cajay12"
        Me.cajay12.Size = New System.Drawing.Size(60, 26)
        Me.cajay12.TabIndex = 831
        Me.cajay12.Tag = "12"
        '
        'cajax12
        '
        Me.cajax12.BackColor = System.Drawing.Color.Silver
        Me.cajax12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax12.Location = New System.Drawing.Point(47, 354)
        Me.cajax12.Name = "cajax12"
        Me.cajax12.Size = New System.Drawing.Size(60, 26)
        Me.cajax12.TabIndex = 832
        Me.cajax12.Tag = "12"
        '
        'mute11
        '
        Me.mute11.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute11.Location = New System.Drawing.Point(21, 325)
        Me.mute11.Name = "mute11"
        Me.mute11.Size = New System.Drawing.Size(20, 20)
        Me.mute11.TabIndex = 829
        Me.mute11.Tag = "11"
        Me.mute11.UseVisualStyleBackColor = True
        '
        'mute10
        '
        Me.mute10.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute10.Location = New System.Drawing.Point(21, 300)
        Me.mute10.Name = "mute10"
        Me.mute10.Size = New System.Drawing.Size(20, 20)
        Me.mute10.TabIndex = 828
        Me.mute10.Tag = "10"
        Me.mute10.UseVisualStyleBackColor = True
        '
        'mute9
        '
        Me.mute9.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute9.Location = New System.Drawing.Point(21, 273)
        Me.mute9.Name = "mute9"
        Me.mute9.Size = New System.Drawing.Size(20, 20)
        Me.mute9.TabIndex = 827
        Me.mute9.Tag = "9"
        Me.mute9.UseVisualStyleBackColor = True
        '
        'mute8
        '
        Me.mute8.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute8.Location = New System.Drawing.Point(21, 244)
        Me.mute8.Name = "mute8"
        Me.mute8.Size = New System.Drawing.Size(20, 20)
        Me.mute8.TabIndex = 826
        Me.mute8.Tag = "8"
        Me.mute8.UseVisualStyleBackColor = True
        '
        'mute7
        '
        Me.mute7.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute7.Location = New System.Drawing.Point(21, 217)
        Me.mute7.Name = "mute7"
        Me.mute7.Size = New System.Drawing.Size(20, 20)
        Me.mute7.TabIndex = 825
        Me.mute7.Tag = "7"
        Me.mute7.UseVisualStyleBackColor = True
        '
        'mute6
        '
        Me.mute6.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute6.Location = New System.Drawing.Point(21, 192)
        Me.mute6.Name = "mute6"
        Me.mute6.Size = New System.Drawing.Size(20, 20)
        Me.mute6.TabIndex = 824
        Me.mute6.Tag = "6"
        Me.mute6.UseVisualStyleBackColor = True
        '
        'mute5
        '
        Me.mute5.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute5.Location = New System.Drawing.Point(21, 166)
        Me.mute5.Name = "mute5"
        Me.mute5.Size = New System.Drawing.Size(20, 20)
        Me.mute5.TabIndex = 823
        Me.mute5.Tag = "5"
        Me.mute5.UseVisualStyleBackColor = True
        '
        'mute4
        '
        Me.mute4.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute4.Location = New System.Drawing.Point(21, 140)
        Me.mute4.Name = "mute4"
        Me.mute4.Size = New System.Drawing.Size(20, 20)
        Me.mute4.TabIndex = 822
        Me.mute4.Tag = "4"
        Me.mute4.UseVisualStyleBackColor = True
        '
        'mute3
        '
        Me.mute3.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute3.Location = New System.Drawing.Point(21, 113)
        Me.mute3.Name = "mute3"
        Me.mute3.Size = New System.Drawing.Size(20, 20)
        Me.mute3.TabIndex = 821
        Me.mute3.Tag = "3"
        Me.mute3.UseVisualStyleBackColor = True
        '
        'mute2
        '
        Me.mute2.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute2.Location = New System.Drawing.Point(21, 88)
        Me.mute2.Name = "mute2"
        Me.mute2.Size = New System.Drawing.Size(20, 20)
        Me.mute2.TabIndex = 820
        Me.mute2.Tag = "2"
        Me.mute2.UseVisualStyleBackColor = True
        '
        'mute1
        '
        Me.mute1.Image = Global.WindowsApplication1.My.Resources.Resources.mute2
        Me.mute1.Location = New System.Drawing.Point(21, 62)
        Me.mute1.Name = "mute1"
        Me.mute1.Size = New System.Drawing.Size(20, 20)
        Me.mute1.TabIndex = 819
        Me.mute1.Tag = "1"
        Me.mute1.UseVisualStyleBackColor = True
        '
        'gain11
        '
        Me.gain11.BackColor = System.Drawing.Color.Silver
        Me.gain11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain11.ForeColor = System.Drawing.Color.Black
        Me.gain11.Location = New System.Drawing.Point(179, 323)
        Me.gain11.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain11.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain11.Name = "gain11"
        Me.gain11.Size = New System.Drawing.Size(65, 26)
        Me.gain11.TabIndex = 818
        Me.gain11.Tag = "11"
        '
        'gain10
        '
        Me.gain10.BackColor = System.Drawing.Color.Silver
        Me.gain10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain10.ForeColor = System.Drawing.Color.Black
        Me.gain10.Location = New System.Drawing.Point(179, 296)
        Me.gain10.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain10.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain10.Name = "gain10"
        Me.gain10.Size = New System.Drawing.Size(65, 26)
        Me.gain10.TabIndex = 817
        Me.gain10.Tag = "10"
        '
        'gain9
        '
        Me.gain9.BackColor = System.Drawing.Color.Silver
        Me.gain9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain9.ForeColor = System.Drawing.Color.Black
        Me.gain9.Location = New System.Drawing.Point(179, 267)
        Me.gain9.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain9.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain9.Name = "gain9"
        Me.gain9.Size = New System.Drawing.Size(65, 26)
        Me.gain9.TabIndex = 816
        Me.gain9.Tag = "9"
        '
        'gain8
        '
        Me.gain8.BackColor = System.Drawing.Color.Silver
        Me.gain8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain8.ForeColor = System.Drawing.Color.Black
        Me.gain8.Location = New System.Drawing.Point(179, 239)
        Me.gain8.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain8.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain8.Name = "gain8"
        Me.gain8.Size = New System.Drawing.Size(65, 26)
        Me.gain8.TabIndex = 815
        Me.gain8.Tag = "8"
        '
        'gain7
        '
        Me.gain7.BackColor = System.Drawing.Color.Silver
        Me.gain7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain7.ForeColor = System.Drawing.Color.Black
        Me.gain7.Location = New System.Drawing.Point(179, 213)
        Me.gain7.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain7.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain7.Name = "gain7"
        Me.gain7.Size = New System.Drawing.Size(65, 26)
        Me.gain7.TabIndex = 814
        Me.gain7.Tag = "7"
        '
        'gain6
        '
        Me.gain6.BackColor = System.Drawing.Color.Silver
        Me.gain6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain6.ForeColor = System.Drawing.Color.Black
        Me.gain6.Location = New System.Drawing.Point(179, 188)
        Me.gain6.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain6.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain6.Name = "gain6"
        Me.gain6.Size = New System.Drawing.Size(65, 26)
        Me.gain6.TabIndex = 813
        Me.gain6.Tag = "6"
        '
        'gain5
        '
        Me.gain5.BackColor = System.Drawing.Color.Silver
        Me.gain5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain5.ForeColor = System.Drawing.Color.Black
        Me.gain5.Location = New System.Drawing.Point(179, 162)
        Me.gain5.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain5.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain5.Name = "gain5"
        Me.gain5.Size = New System.Drawing.Size(65, 26)
        Me.gain5.TabIndex = 812
        Me.gain5.Tag = "5"
        '
        'gain4
        '
        Me.gain4.BackColor = System.Drawing.Color.Silver
        Me.gain4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain4.ForeColor = System.Drawing.Color.Black
        Me.gain4.Location = New System.Drawing.Point(179, 136)
        Me.gain4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain4.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain4.Name = "gain4"
        Me.gain4.Size = New System.Drawing.Size(65, 26)
        Me.gain4.TabIndex = 811
        Me.gain4.Tag = "4"
        '
        'gain3
        '
        Me.gain3.BackColor = System.Drawing.Color.Silver
        Me.gain3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain3.ForeColor = System.Drawing.Color.Black
        Me.gain3.Location = New System.Drawing.Point(179, 110)
        Me.gain3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain3.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain3.Name = "gain3"
        Me.gain3.Size = New System.Drawing.Size(65, 26)
        Me.gain3.TabIndex = 810
        Me.gain3.Tag = "3"
        '
        'gain2
        '
        Me.gain2.BackColor = System.Drawing.Color.Silver
        Me.gain2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain2.ForeColor = System.Drawing.Color.Black
        Me.gain2.Location = New System.Drawing.Point(179, 85)
        Me.gain2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain2.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain2.Name = "gain2"
        Me.gain2.Size = New System.Drawing.Size(65, 26)
        Me.gain2.TabIndex = 809
        Me.gain2.Tag = "2"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.ForeColor = System.Drawing.Color.Green
        Me.Label62.Location = New System.Drawing.Point(178, 44)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(51, 13)
        Me.Label62.TabIndex = 808
        Me.Label62.Text = "Gain (dB)"
        '
        'gain1
        '
        Me.gain1.BackColor = System.Drawing.Color.Silver
        Me.gain1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gain1.ForeColor = System.Drawing.Color.Black
        Me.gain1.Location = New System.Drawing.Point(179, 60)
        Me.gain1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.gain1.Minimum = New Decimal(New Integer() {30, 0, 0, -2147483648})
        Me.gain1.Name = "gain1"
        Me.gain1.Size = New System.Drawing.Size(65, 26)
        Me.gain1.TabIndex = 807
        Me.gain1.Tag = "1"
        '
        'fase11
        '
        Me.fase11.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase11.Location = New System.Drawing.Point(396, 785)
        Me.fase11.Name = "fase11"
        Me.fase11.Size = New System.Drawing.Size(17, 20)
        Me.fase11.TabIndex = 806
        Me.fase11.UseVisualStyleBackColor = True
        Me.fase11.Visible = False
        '
        'fase10
        '
        Me.fase10.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase10.Location = New System.Drawing.Point(396, 760)
        Me.fase10.Name = "fase10"
        Me.fase10.Size = New System.Drawing.Size(17, 20)
        Me.fase10.TabIndex = 805
        Me.fase10.UseVisualStyleBackColor = True
        Me.fase10.Visible = False
        '
        'fase9
        '
        Me.fase9.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase9.Location = New System.Drawing.Point(396, 732)
        Me.fase9.Name = "fase9"
        Me.fase9.Size = New System.Drawing.Size(17, 20)
        Me.fase9.TabIndex = 804
        Me.fase9.UseVisualStyleBackColor = True
        Me.fase9.Visible = False
        '
        'fase8
        '
        Me.fase8.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase8.Location = New System.Drawing.Point(396, 704)
        Me.fase8.Name = "fase8"
        Me.fase8.Size = New System.Drawing.Size(17, 20)
        Me.fase8.TabIndex = 803
        Me.fase8.UseVisualStyleBackColor = True
        Me.fase8.Visible = False
        '
        'fase7
        '
        Me.fase7.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase7.Location = New System.Drawing.Point(218, 674)
        Me.fase7.Name = "fase7"
        Me.fase7.Size = New System.Drawing.Size(17, 20)
        Me.fase7.TabIndex = 802
        Me.fase7.UseVisualStyleBackColor = True
        Me.fase7.Visible = False
        '
        'fase6
        '
        Me.fase6.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase6.Location = New System.Drawing.Point(218, 649)
        Me.fase6.Name = "fase6"
        Me.fase6.Size = New System.Drawing.Size(17, 20)
        Me.fase6.TabIndex = 801
        Me.fase6.UseVisualStyleBackColor = True
        Me.fase6.Visible = False
        '
        'fase5
        '
        Me.fase5.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase5.Location = New System.Drawing.Point(218, 623)
        Me.fase5.Name = "fase5"
        Me.fase5.Size = New System.Drawing.Size(17, 20)
        Me.fase5.TabIndex = 800
        Me.fase5.UseVisualStyleBackColor = True
        Me.fase5.Visible = False
        '
        'fase4
        '
        Me.fase4.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase4.Location = New System.Drawing.Point(218, 597)
        Me.fase4.Name = "fase4"
        Me.fase4.Size = New System.Drawing.Size(17, 20)
        Me.fase4.TabIndex = 799
        Me.fase4.UseVisualStyleBackColor = True
        Me.fase4.Visible = False
        '
        'fase3
        '
        Me.fase3.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase3.Location = New System.Drawing.Point(218, 570)
        Me.fase3.Name = "fase3"
        Me.fase3.Size = New System.Drawing.Size(17, 20)
        Me.fase3.TabIndex = 798
        Me.fase3.UseVisualStyleBackColor = True
        Me.fase3.Visible = False
        '
        'fase2
        '
        Me.fase2.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase2.Location = New System.Drawing.Point(218, 545)
        Me.fase2.Name = "fase2"
        Me.fase2.Size = New System.Drawing.Size(17, 20)
        Me.fase2.TabIndex = 797
        Me.fase2.UseVisualStyleBackColor = True
        Me.fase2.Visible = False
        '
        'fase1
        '
        Me.fase1.Image = Global.WindowsApplication1.My.Resources.Resources.desactivada
        Me.fase1.Location = New System.Drawing.Point(218, 519)
        Me.fase1.Name = "fase1"
        Me.fase1.Size = New System.Drawing.Size(17, 20)
        Me.fase1.TabIndex = 796
        Me.fase1.UseVisualStyleBackColor = True
        Me.fase1.Visible = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(3, 11)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(54, 16)
        Me.Label61.TabIndex = 795
        Me.Label61.Text = "Modelo:"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label60.Location = New System.Drawing.Point(139, 42)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 794
        Me.Label60.Text = "Y"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.ForeColor = System.Drawing.Color.Green
        Me.Label58.Location = New System.Drawing.Point(327, 42)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(40, 13)
        Me.Label58.TabIndex = 792
        Me.Label58.Text = "Angulo"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label47.Location = New System.Drawing.Point(72, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(14, 13)
        Me.Label47.TabIndex = 791
        Me.Label47.Text = "X"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.ForeColor = System.Drawing.Color.Red
        Me.Label46.Location = New System.Drawing.Point(3, 46)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 13)
        Me.Label46.TabIndex = 790
        Me.Label46.Text = "No."
        '
        'cajax9
        '
        Me.cajax9.BackColor = System.Drawing.Color.Silver
        Me.cajax9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax9.Location = New System.Drawing.Point(47, 270)
        Me.cajax9.Name = "cajax9"
        Me.cajax9.Size = New System.Drawing.Size(60, 26)
        Me.cajax9.TabIndex = 772
        Me.cajax9.Tag = "9"
        '
        'cajay9
        '
        Me.cajay9.BackColor = System.Drawing.Color.Silver
        Me.cajay9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay9.Location = New System.Drawing.Point(113, 268)
        Me.cajay9.Name = "cajay9"
        Me.cajay9.Size = New System.Drawing.Size(60, 26)
        Me.cajay9.TabIndex = 773
        Me.cajay9.Tag = "9"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(5, 277)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(13, 13)
        Me.Label48.TabIndex = 774
        Me.Label48.Text = "9"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(3, 305)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(19, 13)
        Me.Label49.TabIndex = 775
        Me.Label49.Text = "10"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(3, 333)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(19, 13)
        Me.Label50.TabIndex = 776
        Me.Label50.Text = "11"
        '
        'cajax10
        '
        Me.cajax10.BackColor = System.Drawing.Color.Silver
        Me.cajax10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax10.Location = New System.Drawing.Point(47, 299)
        Me.cajax10.Name = "cajax10"
        Me.cajax10.Size = New System.Drawing.Size(60, 26)
        Me.cajax10.TabIndex = 777
        Me.cajax10.Tag = "10"
        '
        'cajay11
        '
        Me.cajay11.BackColor = System.Drawing.Color.Silver
        Me.cajay11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay11.Location = New System.Drawing.Point(113, 324)
        Me.cajay11.Name = "cajay11"
        Me.cajay11.Size = New System.Drawing.Size(60, 26)
        Me.cajay11.TabIndex = 778
        Me.cajay11.Tag = "11"
        '
        'cajax11
        '
        Me.cajax11.BackColor = System.Drawing.Color.Silver
        Me.cajax11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax11.Location = New System.Drawing.Point(47, 326)
        Me.cajax11.Name = "cajax11"
        Me.cajax11.Size = New System.Drawing.Size(60, 26)
        Me.cajax11.TabIndex = 779
        Me.cajax11.Tag = "11"
        '
        'cajay10
        '
        Me.cajay10.BackColor = System.Drawing.Color.Silver
        Me.cajay10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay10.Location = New System.Drawing.Point(113, 297)
        Me.cajay10.Name = "cajay10"
        Me.cajay10.Size = New System.Drawing.Size(60, 26)
        Me.cajay10.TabIndex = 780
        Me.cajay10.Tag = "10"
        '
        'cajax1
        '
        Me.cajax1.AccessibleDescription = """hola"""
        Me.cajax1.AccessibleRole = System.Windows.Forms.AccessibleRole.Dialog
        Me.cajax1.BackColor = System.Drawing.Color.Silver
        Me.cajax1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax1.Location = New System.Drawing.Point(47, 61)
        Me.cajax1.Name = "cajax1"
        Me.cajax1.Size = New System.Drawing.Size(60, 26)
        Me.cajax1.TabIndex = 724
        Me.cajax1.Tag = "1"
        '
        'cajay1
        '
        Me.cajay1.BackColor = System.Drawing.Color.Silver
        Me.cajay1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay1.Location = New System.Drawing.Point(113, 61)
        Me.cajay1.Name = "cajay1"
        Me.cajay1.Size = New System.Drawing.Size(60, 26)
        Me.cajay1.TabIndex = 725
        Me.cajay1.Tag = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 726
        Me.Label7.Text = "1"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 727
        Me.Label8.Text = "2"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 728
        Me.Label9.Text = "3"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(5, 147)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 729
        Me.Label10.Text = "4"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(5, 251)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(13, 13)
        Me.Label11.TabIndex = 730
        Me.Label11.Text = "8"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 225)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 731
        Me.Label12.Text = "7"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(5, 174)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 732
        Me.Label18.Text = "5"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 199)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 733
        Me.Label19.Text = "6"
        '
        'cajay5
        '
        Me.cajay5.BackColor = System.Drawing.Color.Silver
        Me.cajay5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay5.Location = New System.Drawing.Point(113, 163)
        Me.cajay5.Name = "cajay5"
        Me.cajay5.Size = New System.Drawing.Size(60, 26)
        Me.cajay5.TabIndex = 734
        Me.cajay5.Tag = "5"
        '
        'cajax7
        '
        Me.cajax7.BackColor = System.Drawing.Color.Silver
        Me.cajax7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax7.Location = New System.Drawing.Point(47, 217)
        Me.cajax7.Name = "cajax7"
        Me.cajax7.Size = New System.Drawing.Size(60, 26)
        Me.cajax7.TabIndex = 735
        Me.cajax7.Tag = "7"
        '
        'cajax8
        '
        Me.cajax8.BackColor = System.Drawing.Color.Silver
        Me.cajax8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax8.Location = New System.Drawing.Point(47, 243)
        Me.cajax8.Name = "cajax8"
        Me.cajax8.Size = New System.Drawing.Size(60, 26)
        Me.cajax8.TabIndex = 736
        Me.cajax8.Tag = "8"
        '
        'cajax6
        '
        Me.cajax6.BackColor = System.Drawing.Color.Silver
        Me.cajax6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax6.Location = New System.Drawing.Point(47, 191)
        Me.cajax6.Name = "cajax6"
        Me.cajax6.Size = New System.Drawing.Size(60, 26)
        Me.cajax6.TabIndex = 737
        Me.cajax6.Tag = "6"
        '
        'cajax4
        '
        Me.cajax4.BackColor = System.Drawing.Color.Silver
        Me.cajax4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax4.Location = New System.Drawing.Point(47, 139)
        Me.cajax4.Name = "cajax4"
        Me.cajax4.Size = New System.Drawing.Size(60, 26)
        Me.cajax4.TabIndex = 738
        Me.cajax4.Tag = "4"
        '
        'cajay6
        '
        Me.cajay6.BackColor = System.Drawing.Color.Silver
        Me.cajay6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay6.Location = New System.Drawing.Point(113, 189)
        Me.cajay6.Name = "cajay6"
        Me.cajay6.Size = New System.Drawing.Size(60, 26)
        Me.cajay6.TabIndex = 739
        Me.cajay6.Tag = "6"
        '
        'cajay7
        '
        Me.cajay7.BackColor = System.Drawing.Color.Silver
        Me.cajay7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay7.Location = New System.Drawing.Point(113, 215)
        Me.cajay7.Name = "cajay7"
        Me.cajay7.Size = New System.Drawing.Size(60, 26)
        Me.cajay7.TabIndex = 740
        Me.cajay7.Tag = "7"
        '
        'cajay8
        '
        Me.cajay8.BackColor = System.Drawing.Color.Silver
        Me.cajay8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay8.Location = New System.Drawing.Point(113, 241)
        Me.cajay8.Name = "cajay8"
        Me.cajay8.Size = New System.Drawing.Size(60, 26)
        Me.cajay8.TabIndex = 741
        Me.cajay8.Tag = "8"
        '
        'cajax2
        '
        Me.cajax2.BackColor = System.Drawing.Color.Silver
        Me.cajax2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax2.Location = New System.Drawing.Point(47, 87)
        Me.cajax2.Name = "cajax2"
        Me.cajax2.Size = New System.Drawing.Size(60, 26)
        Me.cajax2.TabIndex = 742
        Me.cajax2.Tag = "2"
        '
        'cajax5
        '
        Me.cajax5.BackColor = System.Drawing.Color.Silver
        Me.cajax5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax5.Location = New System.Drawing.Point(47, 165)
        Me.cajax5.Name = "cajax5"
        Me.cajax5.Size = New System.Drawing.Size(60, 26)
        Me.cajax5.TabIndex = 743
        Me.cajax5.Tag = "5"
        '
        'cajay3
        '
        Me.cajay3.BackColor = System.Drawing.Color.Silver
        Me.cajay3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay3.Location = New System.Drawing.Point(113, 111)
        Me.cajay3.Name = "cajay3"
        Me.cajay3.Size = New System.Drawing.Size(60, 26)
        Me.cajay3.TabIndex = 744
        Me.cajay3.Tag = "3"
        '
        'cajay4
        '
        Me.cajay4.BackColor = System.Drawing.Color.Silver
        Me.cajay4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay4.Location = New System.Drawing.Point(113, 137)
        Me.cajay4.Name = "cajay4"
        Me.cajay4.Size = New System.Drawing.Size(60, 26)
        Me.cajay4.TabIndex = 745
        Me.cajay4.Tag = "4"
        '
        'cajax3
        '
        Me.cajax3.BackColor = System.Drawing.Color.Silver
        Me.cajax3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajax3.Location = New System.Drawing.Point(47, 113)
        Me.cajax3.Name = "cajax3"
        Me.cajax3.Size = New System.Drawing.Size(60, 26)
        Me.cajax3.TabIndex = 746
        Me.cajax3.Tag = "3"
        '
        'cajay2
        '
        Me.cajay2.BackColor = System.Drawing.Color.Silver
        Me.cajay2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajay2.Location = New System.Drawing.Point(113, 85)
        Me.cajay2.Name = "cajay2"
        Me.cajay2.Size = New System.Drawing.Size(60, 26)
        Me.cajay2.TabIndex = 747
        Me.cajay2.Tag = "2"
        '
        'Panelsubbajos
        '
        Me.Panelsubbajos.Controls.Add(Me.CheckBox18)
        Me.Panelsubbajos.Controls.Add(Me.Label109)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox17)
        Me.Panelsubbajos.Controls.Add(Me.subs_destruction)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox16)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox15)
        Me.Panelsubbajos.Controls.Add(Me.gain_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox14)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox13)
        Me.Panelsubbajos.Controls.Add(Me.Label107)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox12)
        Me.Panelsubbajos.Controls.Add(Me.delay_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox11)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox10)
        Me.Panelsubbajos.Controls.Add(Me.Label108)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox9)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox8)
        Me.Panelsubbajos.Controls.Add(Me.mute_master_bajos)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox7)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox6)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox5)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox4)
        Me.Panelsubbajos.Controls.Add(Me.CheckBox3)
        Me.Panelsubbajos.Controls.Add(Me.TabControl1)
        Me.Panelsubbajos.Controls.Add(Me.Label72)
        Me.Panelsubbajos.Controls.Add(Me.mute16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase16_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase15_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase14_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set2)
        Me.Panelsubbajos.Controls.Add(Me.fase13_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase12_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase11_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set4)
        Me.Panelsubbajos.Controls.Add(Me.mute10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set5)
        Me.Panelsubbajos.Controls.Add(Me.mute7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set6)
        Me.Panelsubbajos.Controls.Add(Me.mute4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.mute2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set7)
        Me.Panelsubbajos.Controls.Add(Me.mute1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase10_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase9_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set8)
        Me.Panelsubbajos.Controls.Add(Me.fase8_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase7_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase6_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set3)
        Me.Panelsubbajos.Controls.Add(Me.fase5_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase4_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase3_bajos)
        Me.Panelsubbajos.Controls.Add(Me.set1)
        Me.Panelsubbajos.Controls.Add(Me.fase2_bajos)
        Me.Panelsubbajos.Controls.Add(Me.fase1_bajos)
        Me.Panelsubbajos.Controls.Add(Me.Label41)
        Me.Panelsubbajos.Controls.Add(Me.set10)
        Me.Panelsubbajos.Controls.Add(Me.set13)
        Me.Panelsubbajos.Controls.Add(Me.set15)
        Me.Panelsubbajos.Controls.Add(Me.set12)
        Me.Panelsubbajos.Controls.Add(Me.set14)
        Me.Panelsubbajos.Controls.Add(Me.set9)
        Me.Panelsubbajos.Controls.Add(Me.set11)
        Me.Panelsubbajos.Controls.Add(Me.set16)
        Me.Panelsubbajos.Location = New System.Drawing.Point(6, 148)
        Me.Panelsubbajos.Name = "Panelsubbajos"
        Me.Panelsubbajos.Size = New System.Drawing.Size(421, 99)
        Me.Panelsubbajos.TabIndex = 575
        Me.Panelsubbajos.Visible = False
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = True
        Me.CheckBox18.Location = New System.Drawing.Point(41, 486)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox18.TabIndex = 1074
        Me.CheckBox18.Tag = "16"
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(20, 601)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(162, 16)
        Me.Label109.TabIndex = 1065
        Me.Label109.Text = "Sección Master Speakers:"
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = True
        Me.CheckBox17.Location = New System.Drawing.Point(43, 461)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox17.TabIndex = 1073
        Me.CheckBox17.Tag = "15"
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'subs_destruction
        '
        Me.subs_destruction.ForeColor = System.Drawing.Color.Black
        Me.subs_destruction.Location = New System.Drawing.Point(390, 598)
        Me.subs_destruction.Name = "subs_destruction"
    End Sub

End Class
