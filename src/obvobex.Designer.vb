Partial Class obvobex
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.botongenerar = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.cajafrecuencia = New System.Windows.Forms.NumericUpDown
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label14 = New System.Windows.Forms.Label
        Me.anchobanda = New System.Windows.Forms.ComboBox
        Me.elijesmoothing = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.npsfinmediato = New System.Windows.Forms.Label
        Me.frecinmediata = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.npsfinmediato2 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.npsfinmediato3 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.guardadatos = New System.Windows.Forms.SaveFileDialog
        Me.Label63 = New System.Windows.Forms.Label
        Me.npsfinmediato5 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.npsfinmediato4 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.npsfinmediato9 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.npsfinmediato10 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.npsfinmediato8 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.npsfinmediato7 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.npsfinmediato6 = New System.Windows.Forms.Label
        Me.setarray = New System.Windows.Forms.Button
        Me.xinmediato = New System.Windows.Forms.TextBox
        Me.yinmediato = New System.Windows.Forms.TextBox
        Me.ymemoria = New System.Windows.Forms.TextBox
        Me.xmemoria = New System.Windows.Forms.TextBox
        Me.subs = New System.Windows.Forms.Button
        Me.boton_instalacion = New System.Windows.Forms.Button
        Me.crosover = New System.Windows.Forms.Button
        Me.botonopciones = New System.Windows.Forms.Button
        Me.boton_microfonos = New System.Windows.Forms.Button
        Me.lineas = New System.Windows.Forms.Button
        Me.acercade = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.panelmicrofonos = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.my10 = New System.Windows.Forms.NumericUpDown
        Me.mx10 = New System.Windows.Forms.NumericUpDown
        Me.my9 = New System.Windows.Forms.NumericUpDown
        Me.mx9 = New System.Windows.Forms.NumericUpDown
        Me.my8 = New System.Windows.Forms.NumericUpDown
        Me.mx8 = New System.Windows.Forms.NumericUpDown
        Me.my7 = New System.Windows.Forms.NumericUpDown
        Me.mx7 = New System.Windows.Forms.NumericUpDown
        Me.my6 = New System.Windows.Forms.NumericUpDown
        Me.mx6 = New System.Windows.Forms.NumericUpDown
        Me.my5 = New System.Windows.Forms.NumericUpDown
        Me.mx5 = New System.Windows.Forms.NumericUpDown
        Me.my4 = New System.Windows.Forms.NumericUpDown
        Me.mx4 = New System.Windows.Forms.NumericUpDown
        Me.my3 = New System.Windows.Forms.NumericUpDown
        Me.mx3 = New System.Windows.Forms.NumericUpDown
        Me.my2 = New System.Windows.Forms.NumericUpDown
        Me.mx2 = New System.Windows.Forms.NumericUpDown
        Me.my1 = New System.Windows.Forms.NumericUpDown
        Me.mx1 = New System.Windows.Forms.NumericUpDown
        Me.borramic10 = New System.Windows.Forms.Button
        Me.borramic9 = New System.Windows.Forms.Button
        Me.borramic8 = New System.Windows.Forms.Button
        Me.borramic5 = New System.Windows.Forms.Button
        Me.borramic6 = New System.Windows.Forms.Button
        Me.borramic7 = New System.Windows.Forms.Button
        Me.borramic4 = New System.Windows.Forms.Button
        Me.borramic1 = New System.Windows.Forms.Button
        Me.borramic2 = New System.Windows.Forms.Button
        Me.borramic3 = New System.Windows.Forms.Button
        Me.check_mic10 = New System.Windows.Forms.CheckBox
        Me.mico10 = New System.Windows.Forms.Button
        Me.check_mic9 = New System.Windows.Forms.CheckBox
        Me.mico9 = New System.Windows.Forms.Button
        Me.check_mic8 = New System.Windows.Forms.CheckBox
        Me.check_mic7 = New System.Windows.Forms.CheckBox
        Me.check_mic6 = New System.Windows.Forms.CheckBox
        Me.check_mic5 = New System.Windows.Forms.CheckBox
        Me.check_mic4 = New System.Windows.Forms.CheckBox
        Me.mico7 = New System.Windows.Forms.Button
        Me.mico8 = New System.Windows.Forms.Button
        Me.mico4 = New System.Windows.Forms.Button
        Me.mico5 = New System.Windows.Forms.Button
        Me.mico6 = New System.Windows.Forms.Button
        Me.mico1 = New System.Windows.Forms.Button
        Me.mico2 = New System.Windows.Forms.Button
        Me.mico3 = New System.Windows.Forms.Button
        Me.check_mic1 = New System.Windows.Forms.CheckBox
        Me.check_mic2 = New System.Windows.Forms.CheckBox
        Me.check_mic3 = New System.Windows.Forms.CheckBox
        Me.actualiza_resp_frecuencia = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panelarray = New System.Windows.Forms.Panel
        Me.ComboSubPropio = New System.Windows.Forms.ComboBox
        Me.ComboBox16 = New System.Windows.Forms.ComboBox
        Me.delay7 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox15 = New System.Windows.Forms.ComboBox
        Me.delay8 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox14 = New System.Windows.Forms.ComboBox
        Me.delay6 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox13 = New System.Windows.Forms.ComboBox
        Me.delay5 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.delay4 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.delay3 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox10 = New System.Windows.Forms.ComboBox
        Me.delay2 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.delay1 = New System.Windows.Forms.NumericUpDown
        Me.delay11 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.delay10 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.delay9 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.delay16 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.delay12 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.delay15 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.delay14 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.delay13 = New System.Windows.Forms.NumericUpDown
        Me.autoangulamiento = New System.Windows.Forms.Button
        Me.gain_master = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.delay_master = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.mute_master = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.xsuperior = New System.Windows.Forms.NumericUpDown
        Me.ysuperior = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.numerodeclusters = New System.Windows.Forms.NumericUpDown
        Me.rotaciontotal = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.elije_modelo_de_array = New System.Windows.Forms.ComboBox
        Me.mute16 = New System.Windows.Forms.Button
        Me.gain16 = New System.Windows.Forms.NumericUpDown
        Me.fase16 = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.cajay16 = New System.Windows.Forms.TextBox
        Me.cajax16 = New System.Windows.Forms.TextBox
        Me.mute15 = New System.Windows.Forms.Button
        Me.mute14 = New System.Windows.Forms.Button
        Me.mute13 = New System.Windows.Forms.Button
        Me.gain15 = New System.Windows.Forms.NumericUpDown
        Me.gain14 = New System.Windows.Forms.NumericUpDown
        Me.gain13 = New System.Windows.Forms.NumericUpDown
        Me.fase15 = New System.Windows.Forms.Button
        Me.fase14 = New System.Windows.Forms.Button
        Me.fase13 = New System.Windows.Forms.Button
        Me.cajax13 = New System.Windows.Forms.TextBox
        Me.cajay13 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.cajax14 = New System.Windows.Forms.TextBox
        Me.cajay15 = New System.Windows.Forms.TextBox
        Me.cajax15 = New System.Windows.Forms.TextBox
        Me.cajay14 = New System.Windows.Forms.TextBox
        Me.mute12 = New System.Windows.Forms.Button
        Me.gain12 = New System.Windows.Forms.NumericUpDown
        Me.fase12 = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.cajay12 = New System.Windows.Forms.TextBox
        Me.cajax12 = New System.Windows.Forms.TextBox
        Me.mute11 = New System.Windows.Forms.Button
        Me.mute10 = New System.Windows.Forms.Button
        Me.mute9 = New System.Windows.Forms.Button
        Me.mute8 = New System.Windows.Forms.Button
        Me.mute7 = New System.Windows.Forms.Button
        Me.mute6 = New System.Windows.Forms.Button
        Me.mute5 = New System.Windows.Forms.Button
        Me.mute4 = New System.Windows.Forms.Button
        Me.mute3 = New System.Windows.Forms.Button
        Me.mute2 = New System.Windows.Forms.Button
        Me.mute1 = New System.Windows.Forms.Button
        Me.gain11 = New System.Windows.Forms.NumericUpDown
        Me.gain10 = New System.Windows.Forms.NumericUpDown
        Me.gain9 = New System.Windows.Forms.NumericUpDown
        Me.gain8 = New System.Windows.Forms.NumericUpDown
        Me.gain7 = New System.Windows.Forms.NumericUpDown
        Me.gain6 = New System.Windows.Forms.NumericUpDown
        Me.gain5 = New System.Windows.Forms.NumericUpDown
        Me.gain4 = New System.Windows.Forms.NumericUpDown
        Me.gain3 = New System.Windows.Forms.NumericUpDown
        Me.gain2 = New System.Windows.Forms.NumericUpDown
        Me.Label62 = New System.Windows.Forms.Label
        Me.gain1 = New System.Windows.Forms.NumericUpDown
        Me.fase11 = New System.Windows.Forms.Button
        Me.fase10 = New System.Windows.Forms.Button
        Me.fase9 = New System.Windows.Forms.Button
        Me.fase8 = New System.Windows.Forms.Button
        Me.fase7 = New System.Windows.Forms.Button
        Me.fase6 = New System.Windows.Forms.Button
        Me.fase5 = New System.Windows.Forms.Button
        Me.fase4 = New System.Windows.Forms.Button
        Me.fase3 = New System.Windows.Forms.Button
        Me.fase2 = New System.Windows.Forms.Button
        Me.fase1 = New System.Windows.Forms.Button
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.cajax9 = New System.Windows.Forms.TextBox
        Me.cajay9 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.cajax10 = New System.Windows.Forms.TextBox
        Me.cajay11 = New System.Windows.Forms.TextBox
        Me.cajax11 = New System.Windows.Forms.TextBox
        Me.cajay10 = New System.Windows.Forms.TextBox
        Me.cajax1 = New System.Windows.Forms.TextBox
        Me.cajay1 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cajay5 = New System.Windows.Forms.TextBox
        Me.cajax7 = New System.Windows.Forms.TextBox
        Me.cajax8 = New System.Windows.Forms.TextBox
        Me.cajax6 = New System.Windows.Forms.TextBox
        Me.cajax4 = New System.Windows.Forms.TextBox
        Me.cajay6 = New System.Windows.Forms.TextBox
        Me.cajay7 = New System.Windows.Forms.TextBox
        Me.cajay8 = New System.Windows.Forms.TextBox
        Me.cajax2 = New System.Windows.Forms.TextBox
        Me.cajax5 = New System.Windows.Forms.TextBox
        Me.cajay3 = New System.Windows.Forms.TextBox
        Me.cajay4 = New System.Windows.Forms.TextBox
        Me.cajax3 = New System.Windows.Forms.TextBox
        Me.cajay2 = New System.Windows.Forms.TextBox
        Me.Panelsubbajos = New System.Windows.Forms.Panel
        Me.CheckBox18 = New System.Windows.Forms.CheckBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.CheckBox17 = New System.Windows.Forms.CheckBox
        Me.subs_destruction = New System.Windows.Forms.Button
        Me.CheckBox16 = New System.Windows.Forms.CheckBox
        Me.CheckBox15 = New System.Windows.Forms.CheckBox
        Me.gain_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.delay_master_bajos = New System.Windows.Forms.NumericUpDown
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.mute_master_bajos = New System.Windows.Forms.Button
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label40 = New System.Windows.Forms.Label
        Me.rotacion8_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion7_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion6_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion5_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion4_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion3_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion2_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion1_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion10_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion9_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.cajax7_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay15_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay16_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay11_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay12_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay14_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay13_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax15_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax16_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax11_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax12_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax14_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion14_bajos = New System.Windows.Forms.NumericUpDown
        Me.cajax13_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion13_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion12_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion11_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion16_bajos = New System.Windows.Forms.NumericUpDown
        Me.rotacion15_bajos = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.elije_modelo_sub_16 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.elije_modelo_sub_15 = New System.Windows.Forms.ComboBox
        Me.delay7_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_14 = New System.Windows.Forms.ComboBox
        Me.delay8_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_13 = New System.Windows.Forms.ComboBox
        Me.delay6_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_12 = New System.Windows.Forms.ComboBox
        Me.delay5_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_11 = New System.Windows.Forms.ComboBox
        Me.delay4_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_10 = New System.Windows.Forms.ComboBox
        Me.delay3_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_9 = New System.Windows.Forms.ComboBox
        Me.delay2_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_8 = New System.Windows.Forms.ComboBox
        Me.delay1_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_7 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_6 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_5 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_4 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_3 = New System.Windows.Forms.ComboBox
        Me.elije_modelo_sub_2 = New System.Windows.Forms.ComboBox
        Me.delay10_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay9_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain16_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain15_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain14_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label36 = New System.Windows.Forms.Label
        Me.gain13_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label34 = New System.Windows.Forms.Label
        Me.gain12_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain1_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain11_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain2_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain3_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain4_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain5_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain6_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain7_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain8_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain9_bajos = New System.Windows.Forms.NumericUpDown
        Me.gain10_bajos = New System.Windows.Forms.NumericUpDown
        Me.elije_modelo_sub_1 = New System.Windows.Forms.ComboBox
        Me.delay13_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay14_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay12_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay15_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay11_bajos = New System.Windows.Forms.NumericUpDown
        Me.delay16_bajos = New System.Windows.Forms.NumericUpDown
        Me.Label72 = New System.Windows.Forms.Label
        Me.mute16_bajos = New System.Windows.Forms.Button
        Me.mute15_bajos = New System.Windows.Forms.Button
        Me.mute14_bajos = New System.Windows.Forms.Button
        Me.mute13_bajos = New System.Windows.Forms.Button
        Me.mute12_bajos = New System.Windows.Forms.Button
        Me.mute11_bajos = New System.Windows.Forms.Button
        Me.fase16_bajos = New System.Windows.Forms.Button
        Me.fase15_bajos = New System.Windows.Forms.Button
        Me.fase14_bajos = New System.Windows.Forms.Button
        Me.set2 = New System.Windows.Forms.Button
        Me.fase13_bajos = New System.Windows.Forms.Button
        Me.fase12_bajos = New System.Windows.Forms.Button
        Me.fase11_bajos = New System.Windows.Forms.Button
        Me.set4 = New System.Windows.Forms.Button
        Me.mute10_bajos = New System.Windows.Forms.Button
        Me.mute9_bajos = New System.Windows.Forms.Button
        Me.mute8_bajos = New System.Windows.Forms.Button
        Me.set5 = New System.Windows.Forms.Button
        Me.mute7_bajos = New System.Windows.Forms.Button
        Me.mute6_bajos = New System.Windows.Forms.Button
        Me.mute5_bajos = New System.Windows.Forms.Button
        Me.set6 = New System.Windows.Forms.Button
        Me.mute4_bajos = New System.Windows.Forms.Button
        Me.mute3_bajos = New System.Windows.Forms.Button
        Me.mute2_bajos = New System.Windows.Forms.Button
        Me.set7 = New System.Windows.Forms.Button
        Me.mute1_bajos = New System.Windows.Forms.Button
        Me.fase10_bajos = New System.Windows.Forms.Button
        Me.fase9_bajos = New System.Windows.Forms.Button
        Me.set8 = New System.Windows.Forms.Button
        Me.fase8_bajos = New System.Windows.Forms.Button
        Me.fase7_bajos = New System.Windows.Forms.Button
        Me.fase6_bajos = New System.Windows.Forms.Button
        Me.set3 = New System.Windows.Forms.Button
        Me.fase5_bajos = New System.Windows.Forms.Button
        Me.fase4_bajos = New System.Windows.Forms.Button
        Me.fase3_bajos = New System.Windows.Forms.Button
        Me.set1 = New System.Windows.Forms.Button
        Me.fase2_bajos = New System.Windows.Forms.Button
        Me.fase1_bajos = New System.Windows.Forms.Button
        Me.Label41 = New System.Windows.Forms.Label
        Me.set10 = New System.Windows.Forms.Button
        Me.set13 = New System.Windows.Forms.Button
        Me.set15 = New System.Windows.Forms.Button
        Me.set12 = New System.Windows.Forms.Button
        Me.set14 = New System.Windows.Forms.Button
        Me.set9 = New System.Windows.Forms.Button
        Me.set11 = New System.Windows.Forms.Button
        Me.set16 = New System.Windows.Forms.Button
        Me.Panelcreararray = New System.Windows.Forms.Panel
        Me.ComboBox18 = New System.Windows.Forms.ComboBox
        Me.modelo_inicial = New System.Windows.Forms.ComboBox
        Me.aceptar_creararray = New System.Windows.Forms.Button
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.angulacion = New System.Windows.Forms.NumericUpDown
        Me.Label74 = New System.Windows.Forms.Label
        Me.numerodeclusters_creararray = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.y = New System.Windows.Forms.NumericUpDown
        Me.x = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.panelinstalacion = New System.Windows.Forms.Panel
        Me.pesodelsistema_instalacion = New System.Windows.Forms.Label
        Me.longituddelsistema_instalacion = New System.Windows.Forms.Label
        Me.numerodecajas_instalacion = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.nombre_array_en_instalacion = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.barrax_instalacion = New System.Windows.Forms.PictureBox
        Me.barray_instalacion = New System.Windows.Forms.PictureBox
        Me.recipiente = New System.Windows.Forms.PictureBox
        Me.panelcrossover = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label66 = New System.Windows.Forms.Label
        Me.ComboBox19 = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.frecorte = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.orden4 = New System.Windows.Forms.RadioButton
        Me.orden1 = New System.Windows.Forms.RadioButton
        Me.orden3 = New System.Windows.Forms.RadioButton
        Me.orden2 = New System.Windows.Forms.RadioButton
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.linkwitz = New System.Windows.Forms.RadioButton
        Me.bessel = New System.Windows.Forms.RadioButton
        Me.butterworth = New System.Windows.Forms.RadioButton
        Me.paneldibuja = New System.Windows.Forms.Panel
        Me.medirdistancia = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.blocdenotas = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.dibujasuperficie = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.x1_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.y1_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.y2_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label93 = New System.Windows.Forms.Label
        Me.x2_superficie = New System.Windows.Forms.NumericUpDown
        Me.Label94 = New System.Windows.Forms.Label
        Me.dibujahumano = New System.Windows.Forms.Button
        Me.borrar_todo = New System.Windows.Forms.Button
        Me.borrar = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.ingresalinea = New System.Windows.Forms.Button
        Me.x1 = New System.Windows.Forms.NumericUpDown
        Me.Label95 = New System.Windows.Forms.Label
        Me.y1 = New System.Windows.Forms.NumericUpDown
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.y2 = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.x2 = New System.Windows.Forms.NumericUpDown
        Me.Label99 = New System.Windows.Forms.Label
        Me.borrar_ultima = New System.Windows.Forms.Button
        Me.dibujoactivado = New System.Windows.Forms.Button
        Me.panelopciones = New System.Windows.Forms.Panel
        Me.CheckBox19 = New System.Windows.Forms.CheckBox
        Me.Button25 = New System.Windows.Forms.Button
        Me.Label57 = New System.Windows.Forms.Label
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label111 = New System.Windows.Forms.Label
        Me.tipodeautoangulamiento = New System.Windows.Forms.ComboBox
        Me.inviertecolores = New System.Windows.Forms.CheckBox
        Me.rayos = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.check_automaticamente = New System.Windows.Forms.CheckBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.presicionvelocidad = New System.Windows.Forms.TrackBar
        Me.panel_vista_aerea = New System.Windows.Forms.Panel
        Me.barrax_aereo = New System.Windows.Forms.PictureBox
        Me.barray_aereo = New System.Windows.Forms.PictureBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.altura = New System.Windows.Forms.NumericUpDown
        Me.z3d = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.y3d = New System.Windows.Forms.TextBox
        Me.vista_aerea = New System.Windows.Forms.PictureBox
        Me.x3d = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.distancia = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.panelproyecto = New System.Windows.Forms.Panel
        Me.ayuda = New System.Windows.Forms.Button
        Me.guardarcomo = New System.Windows.Forms.Button
        Me.Label82 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Button22 = New System.Windows.Forms.Button
        Me.dubujasuperficie_boton = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.medirdistancia_boton = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.borra_todos_humanos_boton = New System.Windows.Forms.Button
        Me.dibujoactivado_boton = New System.Windows.Forms.Button
        Me.borrar_todas_lineas_boton = New System.Windows.Forms.Button
        Me.borrar_boton = New System.Windows.Forms.Button
        Me.dibujahumano_boton = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.y_actual_instalacion = New System.Windows.Forms.TextBox
        Me.x_actual_instalacion = New System.Windows.Forms.TextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label56 = New System.Windows.Forms.Label
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.rejilla_db = New System.Windows.Forms.PictureBox
        Me.rejilla_frecuencias = New System.Windows.Forms.PictureBox
        Me.colores = New System.Windows.Forms.PictureBox
        Me.barrax = New System.Windows.Forms.PictureBox
        Me.respfrecuencia = New System.Windows.Forms.PictureBox
        Me.barray = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel39 = New System.Windows.Forms.Panel
        Me.jTempFaren = New System.Windows.Forms.NumericUpDown
        Me.Label353 = New System.Windows.Forms.Label
        Me.jHumedad = New System.Windows.Forms.NumericUpDown
        Me.Label354 = New System.Windows.Forms.Label
        Me.jTempCelcius = New System.Windows.Forms.NumericUpDown
        Me.Label355 = New System.Windows.Forms.Label
        Me.jAirAttenuation = New System.Windows.Forms.CheckBox
        CType(Me.cajafrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelmicrofonos.SuspendLayout()
        CType(Me.my10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.my1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mx1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelarray.SuspendLayout()
        CType(Me.delay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xsuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ysuperior, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotaciontotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelsubbajos.SuspendLayout()
        CType(Me.gain_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay_master_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.rotacion8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cajax13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rotacion15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.delay7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain1_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain2_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain3_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain4_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain5_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain6_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain7_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain8_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain9_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gain10_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay13_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay14_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay12_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay15_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay11_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.delay16_bajos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panelcreararray.SuspendLayout()
        CType(Me.angulacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numerodeclusters_creararray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelinstalacion.SuspendLayout()
        CType(Me.barrax_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_instalacion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.recipiente, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelcrossover.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.frecorte, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.paneldibuja.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.x1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2_superficie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.x1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.y2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.x2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelopciones.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.presicionvelocidad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panel_vista_aerea.SuspendLayout()
        CType(Me.barrax_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray_aereo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.altura, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vista_aerea, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelproyecto.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_db, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rejilla_frecuencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.colores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barrax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.respfrecuencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.barray, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel39.SuspendLayout()
        CType(Me.jTempFaren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jHumedad, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jTempCelcius, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'botongenerar
        '
        Me.botongenerar.BackColor = System.Drawing.SystemColors.Control
        Me.botongenerar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.botongenerar.ForeColor = System.Drawing.Color.Black
        Me.botongenerar.Location = New System.Drawing.Point(525, 130)
        Me.botongenerar.Name = "botongenerar"
        Me.botongenerar.Size = New System.Drawing.Size(152, 26)
        Me.botongenerar.TabIndex = 1
        Me.botongenerar.Text = "Generar "
        Me.botongenerar.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(695, 110)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 85
        Me.Label25.Text = "Frecuencia (Hz)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.BackColor = System.Drawing.Color.White
        Me.ProgressBar1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Red
        Me.ProgressBar1.Location = New System.Drawing.Point(653, 395)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(0)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(235, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 104
        Me.ProgressBar1.UseWaitCursor = True
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(530, 418)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 16)
        Me.Label29.TabIndex = 105
        Me.Label29.Text = "---- Instantaneo ----"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(900, 418)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(114, 16)
        Me.Label30.TabIndex = 106
        Me.Label30.Text = "------ Memoria ------"
        '
        'cajafrecuencia
        '
        Me.cajafrecuencia.BackColor = System.Drawing.Color.White
        Me.cajafrecuencia.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cajafrecuencia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cajafrecuencia.Location = New System.Drawing.Point(698, 130)
        Me.cajafrecuencia.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.cajafrecuencia.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.cajafrecuencia.Name = "cajafrecuencia"
        Me.cajafrecuencia.Size = New System.Drawing.Size(103, 26)
        Me.cajafrecuencia.TabIndex = 111
        Me.cajafrecuencia.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "Abrir Archivo G.P.A. Elipsis"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(810, 110)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(108, 16)
        Me.Label14.TabIndex = 205
        Me.Label14.Text = "Ancho de Banda:"
        '
        'anchobanda
        '
        Me.anchobanda.BackColor = System.Drawing.Color.White
        Me.anchobanda.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.anchobanda.ForeColor = System.Drawing.Color.Blue
        Me.anchobanda.FormattingEnabled = True
        Me.anchobanda.Items.AddRange(New Object() {"0", "1/6 Oct.", "1/3 Oct.", "1/2 Oct.", "1 Oct.", "2 Oct.", "Banda Ancha/Wideband"})
        Me.anchobanda.Location = New System.Drawing.Point(811, 130)
        Me.anchobanda.Name = "anchobanda"
        Me.anchobanda.Size = New System.Drawing.Size(215, 26)
        Me.anchobanda.TabIndex = 206
        Me.anchobanda.Text = "0"
        '
        'elijesmoothing
        '
        Me.elijesmoothing.BackColor = System.Drawing.Color.Silver
        Me.elijesmoothing.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.elijesmoothing.ForeColor = System.Drawing.Color.Blue
        Me.elijesmoothing.FormattingEnabled = True
        Me.elijesmoothing.Items.AddRange(New Object() {"0", "1/12 Oct.", "1/6 Oct.", "1/3 Oct."})
        Me.elijesmoothing.Location = New System.Drawing.Point(932, 623)
        Me.elijesmoothing.Name = "elijesmoothing"
        Me.elijesmoothing.Size = New System.Drawing.Size(94, 23)
        Me.elijesmoothing.TabIndex = 207
        Me.elijesmoothing.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(929, 607)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 208
        Me.Label13.Text = "Alisamiento:"
        '
        'npsfinmediato
        '
        Me.npsfinmediato.AutoSize = True
        Me.npsfinmediato.BackColor = System.Drawing.Color.Red
        Me.npsfinmediato.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato.Location = New System.Drawing.Point(573, 649)
        Me.npsfinmediato.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato.Name = "npsfinmediato"
        Me.npsfinmediato.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato.TabIndex = 217
        Me.npsfinmediato.Text = "-"
        '
        'frecinmediata
        '
        Me.frecinmediata.AutoSize = True
        Me.frecinmediata.BackColor = System.Drawing.Color.LightGray
        Me.frecinmediata.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frecinmediata.Location = New System.Drawing.Point(455, 667)
        Me.frecinmediata.MinimumSize = New System.Drawing.Size(65, 0)
        Me.frecinmediata.Name = "frecinmediata"
        Me.frecinmediata.Size = New System.Drawing.Size(65, 15)
        Me.frecinmediata.TabIndex = 218
        Me.frecinmediata.Text = "-"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(455, 649)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 219
        Me.Label16.Text = "Frecuencia:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(532, 649)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 15)
        Me.Label17.TabIndex = 220
        Me.Label17.Text = "Mic 1:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(629, 649)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 354
        Me.Label21.Text = "Mic 2:"
        '
        'npsfinmediato2
        '
        Me.npsfinmediato2.AutoSize = True
        Me.npsfinmediato2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.npsfinmediato2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.npsfinmediato2.Location = New System.Drawing.Point(670, 649)
        Me.npsfinmediato2.MinimumSize = New System.Drawing.Size(50, 0)
        Me.npsfinmediato2.Name = "npsfinmediato2"
        Me.npsfinmediato2.Size = New System.Drawing.Size(50, 15)
        Me.npsfinmediato2.TabIndex = 351
        Me.npsfinmediato2.Text = "-"
        '
        'Label31
        '
        Me.Label31.AutoSize = True

        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()

    End Sub
End Class
