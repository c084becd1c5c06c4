' Prepares the form once when it first loads: the numbered designer controls are copied into
' 1-based arrays so other code can reach control i by index rather than by name, then object
' pools, a 401-entry colour table and the subbajo and altavozarray model objects are created.
' Every modelo_sub list is filled with the sub model names, la212a is applied through
' asigna_array, lab218a is given to all sixteen sub slots, and a starting layout is computed. Only
' after that are the ready flags set and a baseline project snapshot stored. Last, if the program
' was started with exactly one command-line argument, that file is read and handed to
' abre_archivo_proyecto.
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once through the form's Load event, before the form is first shown, so every designer
    ''' control referenced below already exists but the user has not touched anything yet.
    ''' </summary>
    Private Sub obvobex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Modelos.inicializar runs first because Modelos.subModel(1) is read near the end of this
        ' handler when line_array.modelSub is set, so this call must stay ahead of that read.
        Modelos.inicializar()
        ' borramic, like every control array filled here, is used from index 1 and slot 0 is not
        ' assigned in this handler; index i matches the number in the control's name, so
        ' borramic(3) is borramic3.
        borramic(1) = borramic1
        borramic(2) = borramic2
        borramic(3) = borramic3
        borramic(4) = borramic4
        borramic(5) = borramic5
        borramic(6) = borramic6
        borramic(7) = borramic7
        borramic(8) = borramic8
        borramic(9) = borramic9
        borramic(10) = borramic10

        ' vision gets a fresh parametros_de_visualizacion_2d object before any of the grid refresh
        ' calls further down run.
        vision = New parametros_de_visualizacion_2d
        ' Minimum and Maximum are set before Value on purpose: if frecorte is a NumericUpDown,
        ' Value must lie inside the range already in force, and with the default Maximum of 100,
        ' assigning 110 first would throw ArgumentOutOfRangeException. With these settings the
        ' control steps through 70, 80, ... 220, sixteen values in all.
        frecorte.Minimum = 70
        frecorte.Maximum = 220
        frecorte.Increment = 10
        frecorte.Value = 110
        ' The sixteen-slot speaker arrays (parlant, fases, mutes, delay, ganancia, rotaciones,
        ' coordenadax, coordenaday, speaker) share one index. Slot i holds the control or object
        ' with suffix i, except rotaciones, whose slot i is ComboBox(i), and speaker, whose slot
        ' i is box i of line_array.
        parlant(1) = altavocete1
        parlant(2) = altavocete2
        parlant(3) = altavocete3
        parlant(4) = altavocete4
        parlant(5) = altavocete5
        parlant(6) = altavocete6
        parlant(7) = altavocete7
        parlant(8) = altavocete8
        parlant(9) = altavocete9
        parlant(10) = altavocete10
        parlant(11) = altavocete11
        parlant(12) = altavocete12
        parlant(13) = altavocete13
        parlant(14) = altavocete14
        parlant(15) = altavocete15
        parlant(16) = altavocete16
        ' The _bajos arrays below form a second set of sixteen-slot arrays sharing one index:
        ' sets_bajos(i), delay_bajos(i), gains_bajos(i), fases_bajos(i), mutes_bajos(i),
        ' coordenadax_bajos(i) and coordenaday_bajos(i) each hold the control numbered i, so one
        ' loop index reaches every control of the same slot.
        sets_bajos(1) = set1
        sets_bajos(2) = set2
        sets_bajos(3) = set3
        sets_bajos(4) = set4
        sets_bajos(5) = set5
        sets_bajos(6) = set6
        sets_bajos(7) = set7
        sets_bajos(8) = set8
        sets_bajos(9) = set9
        sets_bajos(10) = set10
        sets_bajos(11) = set11
        sets_bajos(12) = set12
        sets_bajos(13) = set13
        sets_bajos(14) = set14
        sets_bajos(15) = set15
        sets_bajos(16) = set16
        delay_bajos(1) = delay1_bajos
        delay_bajos(2) = delay2_bajos
        delay_bajos(3) = delay3_bajos
        delay_bajos(4) = delay4_bajos
        delay_bajos(5) = delay5_bajos
        delay_bajos(6) = delay6_bajos
        delay_bajos(7) = delay7_bajos
        delay_bajos(8) = delay8_bajos
        delay_bajos(9) = delay9_bajos
        delay_bajos(10) = delay10_bajos
        delay_bajos(11) = delay11_bajos
        delay_bajos(12) = delay12_bajos
        delay_bajos(13) = delay13_bajos
        delay_bajos(14) = delay14_bajos
        delay_bajos(15) = delay15_bajos
        delay_bajos(16) = delay16_bajos
        gains_bajos(1) = gain1_bajos
        gains_bajos(2) = gain2_bajos
        gains_bajos(3) = gain3_bajos
        gains_bajos(4) = gain4_bajos
        gains_bajos(5) = gain5_bajos
        gains_bajos(6) = gain6_bajos
        gains_bajos(7) = gain7_bajos
        gains_bajos(8) = gain8_bajos
        gains_bajos(9) = gain9_bajos
        gains_bajos(10) = gain10_bajos
        gains_bajos(11) = gain11_bajos
        gains_bajos(12) = gain12_bajos
        gains_bajos(13) = gain13_bajos
        gains_bajos(14) = gain14_bajos
        gains_bajos(15) = gain15_bajos
        gains_bajos(16) = gain16_bajos
        fases_bajos(1) = fase1_bajos
        fases_bajos(2) = fase2_bajos
        fases_bajos(3) = fase3_bajos
        fases_bajos(4) = fase4_bajos
        fases_bajos(5) = fase5_bajos
        fases_bajos(6) = fase6_bajos
        fases_bajos(7) = fase7_bajos
        fases_bajos(8) = fase8_bajos
        fases_bajos(9) = fase9_bajos
        fases_bajos(10) = fase10_bajos
        fases_bajos(11) = fase11_bajos
        fases_bajos(12) = fase12_bajos
        fases_bajos(13) = fase13_bajos
        fases_bajos(14) = fase14_bajos
        fases_bajos(15) = fase15_bajos
        fases_bajos(16) = fase16_bajos
        mutes_bajos(1) = mute1_bajos
        mutes_bajos(2) = mute2_bajos
        mutes_bajos(3) = mute3_bajos
        mutes_bajos(4) = mute4_bajos
        mutes_bajos(5) = mute5_bajos
        mutes_bajos(6) = mute6_bajos
        mutes_bajos(7) = mute7_bajos
        mutes_bajos(8) = mute8_bajos
        mutes_bajos(9) = mute9_bajos
        mutes_bajos(10) = mute10_bajos
        mutes_bajos(11) = mute11_bajos
        mutes_bajos(12) = mute12_bajos
        mutes_bajos(13) = mute13_bajos
        mutes_bajos(14) = mute14_bajos
        mutes_bajos(15) = mute15_bajos
        mutes_bajos(16) = mute16_bajos
        ' estados_bajos is the one _bajos array whose slot number differs from its control's
        ' number: slot i holds CheckBox(i + 2), so slot 1 is CheckBox3 and slot 16 is CheckBox18.
        ' Adding or renaming these check boxes in the designer has to keep that offset of two.
        estados_bajos(1) = CheckBox3
        estados_bajos(2) = CheckBox4
        estados_bajos(3) = CheckBox5
        estados_bajos(4) = CheckBox6
        estados_bajos(5) = CheckBox7
        estados_bajos(6) = CheckBox8
        estados_bajos(7) = CheckBox9
        estados_bajos(8) = CheckBox10
        estados_bajos(9) = CheckBox11
        estados_bajos(10) = CheckBox12
        estados_bajos(11) = CheckBox13
        estados_bajos(12) = CheckBox14
        estados_bajos(13) = CheckBox15
        estados_bajos(14) = CheckBox16
        estados_bajos(15) = CheckBox17
        estados_bajos(16) = CheckBox18
        ' rotaciones_bajos uses the rotacionN_bajos controls, unlike rotaciones further down,
        ' whose slots take the generically named ComboBoxN.
        rotaciones_bajos(1) = rotacion1_bajos
        rotaciones_bajos(2) = rotacion2_bajos
        rotaciones_bajos(3) = rotacion3_bajos
        rotaciones_bajos(4) = rotacion4_bajos
        rotaciones_bajos(5) = rotacion5_bajos
        rotaciones_bajos(6) = rotacion6_bajos
        rotaciones_bajos(7) = rotacion7_bajos
        rotaciones_bajos(8) = rotacion8_bajos
        rotaciones_bajos(9) = rotacion9_bajos
        rotaciones_bajos(10) = rotacion10_bajos
        rotaciones_bajos(11) = rotacion11_bajos
        rotaciones_bajos(12) = rotacion12_bajos
        rotaciones_bajos(13) = rotacion13_bajos
        rotaciones_bajos(14) = rotacion14_bajos
        rotaciones_bajos(15) = rotacion15_bajos
        rotaciones_bajos(16) = rotacion16_bajos
        coordenadax_bajos(1) = cajax1_bajos
        coordenadax_bajos(2) = cajax2_bajos
        coordenadax_bajos(3) = cajax3_bajos
        coordenadax_bajos(4) = cajax4_bajos
        coordenadax_bajos(5) = cajax5_bajos
        coordenadax_bajos(6) = cajax6_bajos
        coordenadax_bajos(7) = cajax7_bajos
        coordenadax_bajos(8) = cajax8_bajos
        coordenadax_bajos(9) = cajax9_bajos
        coordenadax_bajos(10) = cajax10_bajos
        coordenadax_bajos(11) = cajax11_bajos
        coordenadax_bajos(12) = cajax12_bajos
        coordenadax_bajos(13) = cajax13_bajos
        coordenadax_bajos(14) = cajax14_bajos
        coordenadax_bajos(15) = cajax15_bajos
        coordenadax_bajos(16) = cajax16_bajos
        coordenaday_bajos(1) = cajay1_bajos
        coordenaday_bajos(2) = cajay2_bajos
        coordenaday_bajos(3) = cajay3_bajos
        coordenaday_bajos(4) = cajay4_bajos
        coordenaday_bajos(5) = cajay5_bajos
        coordenaday_bajos(6) = cajay6_bajos
        coordenaday_bajos(7) = cajay7_bajos
        coordenaday_bajos(8) = cajay8_bajos
        coordenaday_bajos(9) = cajay9_bajos
        coordenaday_bajos(10) = cajay10_bajos
        coordenaday_bajos(11) = cajay11_bajos
        coordenaday_bajos(12) = cajay12_bajos
        coordenaday_bajos(13) = cajay13_bajos
        coordenaday_bajos(14) = cajay14_bajos
        coordenaday_bajos(15) = cajay15_bajos
        coordenaday_bajos(16) = cajay16_bajos
        ' modelo_sub slots 1 to 16 are filled here; the loop near the end clears and refills
        ' modelo_sub(1) to modelo_sub(numeromaximodesubbajos), so that loop only finds assigned
        ' controls while numeromaximodesubbajos is 16 or less.
        modelo_sub(1) = elije_modelo_sub_1
        modelo_sub(2) = elije_modelo_sub_2
        modelo_sub(3) = elije_modelo_sub_3
        modelo_sub(4) = elije_modelo_sub_4
        modelo_sub(5) = elije_modelo_sub_5
        modelo_sub(6) = elije_modelo_sub_6
        modelo_sub(7) = elije_modelo_sub_7
        modelo_sub(8) = elije_modelo_sub_8
        modelo_sub(9) = elije_modelo_sub_9
        modelo_sub(10) = elije_modelo_sub_10
        modelo_sub(11) = elije_modelo_sub_11
        modelo_sub(12) = elije_modelo_sub_12
        modelo_sub(13) = elije_modelo_sub_13
        modelo_sub(14) = elije_modelo_sub_14
        modelo_sub(15) = elije_modelo_sub_15
        modelo_sub(16) = elije_modelo_sub_16
        fases(1) = fase1
        fases(2) = fase2
        fases(3) = fase3
        fases(4) = fase4
        fases(5) = fase5
        fases(6) = fase6
        fases(7) = fase7
        fases(8) = fase8
        fases(9) = fase9
        fases(10) = fase10
        fases(11) = fase11
        fases(12) = fase12
        fases(13) = fase13
        fases(14) = fase14
        fases(15) = fase15
        fases(16) = fase16
        mutes(1) = mute1
        mutes(2) = mute2
        mutes(3) = mute3
        mutes(4) = mute4
        mutes(5) = mute5
        mutes(6) = mute6
        mutes(7) = mute7
        mutes(8) = mute8
        mutes(9) = mute9
        mutes(10) = mute10
        mutes(11) = mute11
        mutes(12) = mute12
        mutes(13) = mute13
        mutes(14) = mute14
        mutes(15) = mute15
        mutes(16) = mute16
        delay(1) = delay1
        delay(2) = delay2
        delay(3) = delay3
        delay(4) = delay4
        delay(5) = delay5
        delay(6) = delay6
        delay(7) = delay7
        delay(8) = delay8
        delay(9) = delay9
        delay(10) = delay10
        delay(11) = delay11
        delay(12) = delay12
        delay(13) = delay13
        delay(14) = delay14
        delay(15) = delay15
        delay(16) = delay16
        ganancia(1) = gain1
        ganancia(2) = gain2
        ganancia(3) = gain3
        ganancia(4) = gain4
        ganancia(5) = gain5
        ganancia(6) = gain6
        ganancia(7) = gain7
        ganancia(8) = gain8
        ganancia(9) = gain9
        ganancia(10) = gain10
        ganancia(11) = gain11
        ganancia(12) = gain12
        ganancia(13) = gain13
        ganancia(14) = gain14
        ganancia(15) = gain15
        ganancia(16) = gain16
        rotaciones(1) = ComboBox1
        rotaciones(2) = ComboBox2
        rotaciones(3) = ComboBox3
        rotaciones(4) = ComboBox4
        rotaciones(5) = ComboBox5
        rotaciones(6) = ComboBox6
        rotaciones(7) = ComboBox7
        rotaciones(8) = ComboBox8
        rotaciones(9) = ComboBox9
        rotaciones(10) = ComboBox10
        rotaciones(11) = ComboBox11
        rotaciones(12) = ComboBox12
        rotaciones(13) = ComboBox13
        rotaciones(14) = ComboBox14
        rotaciones(15) = ComboBox15
        rotaciones(16) = ComboBox16
        coordenadax(1) = cajax1
        coordenadax(2) = cajax2
        coordenadax(3) = cajax3
        coordenadax(4) = cajax4
        coordenadax(5) = cajax5
        coordenadax(6) = cajax6
        coordenadax(7) = cajax7
        coordenadax(8) = cajax8
        coordenadax(9) = cajax9
        coordenadax(10) = cajax10
        coordenadax(11) = cajax11
        coordenadax(12) = cajax12
        coordenadax(13) = cajax13
        coordenadax(14) = cajax14
        coordenadax(15) = cajax15
        coordenadax(16) = cajax16
        coordenaday(1) = cajay1
        coordenaday(2) = cajay2
        coordenaday(3) = cajay3
        coordenaday(4) = cajay4
        coordenaday(5) = cajay5
        coordenaday(6) = cajay6
        coordenaday(7) = cajay7
        coordenaday(8) = cajay8
        coordenaday(9) = cajay9
        coordenaday(10) = cajay10
        coordenaday(11) = cajay11
        coordenaday(12) = cajay12
        coordenaday(13) = cajay13
        coordenaday(14) = cajay14
        coordenaday(15) = cajay15
        coordenaday(16) = cajay16

        ' numerito_cajas_array does not follow the control numbers: slot 1 is Label7, slot 5 is
        ' Label18, slot 14 is Label3. The order of these lines is the only thing tying each label
        ' to its slot, so rearranging them changes which label belongs to which slot.
        numerito_cajas_array(1) = Label7
        numerito_cajas_array(2) = Label8
        numerito_cajas_array(3) = Label9
        numerito_cajas_array(4) = Label10
        numerito_cajas_array(5) = Label18
        numerito_cajas_array(6) = Label19
        numerito_cajas_array(7) = Label12
        numerito_cajas_array(8) = Label11
        numerito_cajas_array(9) = Label48
        numerito_cajas_array(10) = Label49
        numerito_cajas_array(11) = Label50
        numerito_cajas_array(12) = Label15
        numerito_cajas_array(13) = Label28
        numerito_cajas_array(14) = Label3
        numerito_cajas_array(15) = Label4
        numerito_cajas_array(16) = Label26

        ' raiz_n_de_2 is the factor that doubles a value when applied Width / 10 times: 2 raised
        ' to 1 / (Width / 10). For a respfrecuencia 600 pixels wide that is 2 ^ (1 / 60), about
        ' 1.01162, and 1.01162 ^ 60 is about 2. The slash is floating-point division, so a width
        ' of 605 uses 60.5 instead of truncating. It is computed once from the width at load, and
        ' a width of 0 would give 1 / 0 = Infinity and so an infinite factor.
        raiz_n_de_2 = Math.Pow(2, (1 / (respfrecuencia.Width / 10)))
        ' The three grid refresh calls come after frecorte and raiz_n_de_2 have their starting
        ' values and before piso and the other pools below are created.
        actualiza_rejilla_db()
        actualiza_rejilla_frecuencia()
        actualiza_rejillas_aereo()
        ' Every piso slot from 1 to numero_maximo_de_superficies gets its own new superficie, so
        ' none of them is Nothing afterwards; slot 0 is left untouched here.
        For i = 1 To numero_maximo_de_superficies
            piso(i) = New superficie
        Next
        For i = 1 To 10
            check_mic(i) = New System.Windows.Forms.CheckBox
        Next
        ' Slot i of check_mic ends up as the designer check box check_micN, replacing the object
        ' the loop above put there.
        check_mic(1) = check_mic1
        check_mic(2) = check_mic2
        check_mic(3) = check_mic3
        check_mic(4) = check_mic4
        check_mic(5) = check_mic5
        check_mic(6) = check_mic6
        check_mic(7) = check_mic7
        check_mic(8) = check_mic8
        check_mic(9) = check_mic9
        check_mic(10) = check_mic10

        ' nps_inmediato breaks the suffix pattern only at slot 1, which holds npsfinmediato with
        ' no number; slots 2 to 10 hold npsfinmediato2 to npsfinmediato10.
        nps_inmediato(1) = npsfinmediato
        nps_inmediato(2) = npsfinmediato2
        nps_inmediato(3) = npsfinmediato3
        nps_inmediato(4) = npsfinmediato4
        nps_inmediato(5) = npsfinmediato5
        nps_inmediato(6) = npsfinmediato6
        nps_inmediato(7) = npsfinmediato7
        nps_inmediato(8) = npsfinmediato8
        nps_inmediato(9) = npsfinmediato9
        nps_inmediato(10) = npsfinmediato10
        ' linea is a pool of 1001 objects, indexes 0 to 1000, all created up front; numerodelineas
        ' is set to 0 separately, so the count of lines in use starts at zero while every slot is
        ' already allocated.
        Me.linea(0) = New linea
        For i = 1 To 1000
            linea(i) = New linea
        Next
        numerodelineas = 0
        ' humano follows the same pattern with 51 objects, indexes 0 to 50, and numero_de_humanos
        ' starts at 0.
        Me.humano(0) = New humano
        For i = 1 To 50
            humano(i) = New humano
        Next
        numero_de_humanos = 0
        ' mxx, myy and micro hold controls mxN, myN and micoN, ten slots each, indexed like mic
        ' and check_mic so one index reaches the N-numbered member of every ten-slot array.
        mxx(1) = mx1
        mxx(2) = mx2
        mxx(3) = mx3
        mxx(4) = mx4
        mxx(5) = mx5
        mxx(6) = mx6
        mxx(7) = mx7
        mxx(8) = mx8
        mxx(9) = mx9
        mxx(10) = mx10
        myy(1) = my1
        myy(2) = my2
        myy(3) = my3
        myy(4) = my4
        myy(5) = my5
        myy(6) = my6
        myy(7) = my7
        myy(8) = my8
        myy(9) = my9
        myy(10) = my10
        micro(1) = mico1
        micro(2) = mico2
        micro(3) = mico3
        micro(4) = mico4
        micro(5) = mico5
        micro(6) = mico6
        micro(7) = mico7
        micro(8) = mico8
        micro(9) = mico9
        micro(10) = mico10

        ' mic(i) is the designer object micN; unlike the plain controls above, these objects carry
        ' lugarnumerox, lugarnumeroy and color members, which are set right after.
        mic(1) = mic1
        mic(2) = mic2
        mic(3) = mic3
        mic(4) = mic4
        mic(5) = mic5
        mic(6) = mic6
        mic(7) = mic7
        mic(8) = mic8
        mic(9) = mic9
        mic(10) = mic10
        ' Only mic(10) gets lugarnumeroy = 1 and lugarnumerox = 0 in this handler; slots 1 to 9
        ' keep whatever those members already hold.
        mic(10).lugarnumeroy = 1
        mic(10).lugarnumerox = 0

        ' Each of the ten mic slots gets a distinct fixed colour, slot 1 red through slot 10 lime.
        mic(1).color = System.Drawing.Color.Red
        mic(2).color = System.Drawing.Color.Green
        mic(3).color = System.Drawing.Color.Yellow
        mic(4).color = System.Drawing.Color.OrangeRed
        mic(5).color = System.Drawing.Color.Cyan
        mic(6).color = System.Drawing.Color.Pink
        mic(7).color = System.Drawing.Color.Fuchsia
        mic(8).color = System.Drawing.Color.CadetBlue
        mic(9).color = System.Drawing.Color.White
        mic(10).color = System.Drawing.Color.Lime

        ' base takes a reference to the image PictureBox1 holds at this point; assigning a
        ' different image to PictureBox1.Image later does not change what base refers to.
        base = PictureBox1.Image

        ' subbajo slots 1 to 16 get the controls subbajo1 to subbajo16, matching the sixteen slots
        ' of the _bajos arrays and of the asigna_sub_bajo loop near the end.
        subbajo(1) = subbajo1
        subbajo(2) = subbajo2
        subbajo(3) = subbajo3
        subbajo(4) = subbajo4
        subbajo(5) = subbajo5
        subbajo(6) = subbajo6
        subbajo(7) = subbajo7
        subbajo(8) = subbajo8
        subbajo(9) = subbajo9
        subbajo(10) = subbajo10
        subbajo(11) = subbajo11
        subbajo(12) = subbajo12
        subbajo(13) = subbajo13
        subbajo(14) = subbajo14
        subbajo(15) = subbajo15
        subbajo(16) = subbajo16


        ' actualizarejillas is called only after every control array above is assigned, and before
        ' either colour table exists.
        actualizarejillas()
        ' colorescambiados holds nine colours in slots 1 to 9, running from DarkBlue through blue,
        ' cyan, lime, yellow and orange to DarkRed, the same dark-blue-to-dark-red direction as
        ' colornps below.
        colorescambiados(1) = Drawing.Color.DarkBlue
        colorescambiados(2) = Drawing.Color.Blue
        colorescambiados(3) = Drawing.Color.RoyalBlue
        colorescambiados(4) = Drawing.Color.Cyan
        colorescambiados(5) = Drawing.Color.Lime
        colorescambiados(6) = Drawing.Color.Yellow
        colorescambiados(7) = Drawing.Color.Orange
        colorescambiados(8) = Drawing.Color.Red
        colorescambiados(9) = Drawing.Color.DarkRed
        ' colornps is a 401-entry gradient, indexes 0 to 400, written here from the top down; the
        ' order of writing does not matter because each line sets its own slot. Low indexes are
        ' dark blue, index 0 being (0, 0, 70), and high indexes are dark red, index 400 being
        ' (130, 0, 0). From 400 down to 370 the red channel rises by 3 per index, from 130 to 220.
        colornps(400) = Drawing.Color.FromArgb(255, 130, 0, 0)
        colornps(399) = Drawing.Color.FromArgb(255, 133, 0, 0)
        colornps(398) = Drawing.Color.FromArgb(255, 136, 0, 0)
        colornps(397) = Drawing.Color.FromArgb(255, 139, 0, 0)
        colornps(396) = Drawing.Color.FromArgb(255, 142, 0, 0)
        colornps(395) = Drawing.Color.FromArgb(255, 145, 0, 0)
        colornps(394) = Drawing.Color.FromArgb(255, 148, 0, 0)
        colornps(393) = Drawing.Color.FromArgb(255, 151, 0, 0)
        colornps(392) = Drawing.Color.FromArgb(255, 154, 0, 0)
        colornps(391) = Drawing.Color.FromArgb(255, 157, 0, 0)
        colornps(390) = Drawing.Color.FromArgb(255, 160, 0, 0)
        colornps(389) = Drawing.Color.FromArgb(255, 163, 0, 0)
        colornps(388) = Drawing.Color.FromArgb(255, 166, 0, 0)
        colornps(387) = Drawing.Color.FromArgb(255, 169, 0, 0)
        colornps(386) = Drawing.Color.FromArgb(255, 172, 0, 0)
        colornps(385) = Drawing.Color.FromArgb(255, 175, 0, 0)
        colornps(384) = Drawing.Color.FromArgb(255, 178, 0, 0)
        colornps(383) = Drawing.Color.FromArgb(255, 181, 0, 0)
        colornps(382) = Drawing.Color.FromArgb(255, 184, 0, 0)
        colornps(381) = Drawing.Color.FromArgb(255, 187, 0, 0)
        colornps(380) = Drawing.Color.FromArgb(255, 190, 0, 0)
        colornps(379) = Drawing.Color.FromArgb(255, 193, 0, 0)
        colornps(378) = Drawing.Color.FromArgb(255, 196, 0, 0)
        colornps(377) = Drawing.Color.FromArgb(255, 199, 0, 0)
        colornps(376) = Drawing.Color.FromArgb(255, 202, 0, 0)
        colornps(375) = Drawing.Color.FromArgb(255, 205, 0, 0)
        colornps(374) = Drawing.Color.FromArgb(255, 208, 0, 0)
        colornps(373) = Drawing.Color.FromArgb(255, 211, 0, 0)
        colornps(372) = Drawing.Color.FromArgb(255, 214, 0, 0)
        colornps(371) = Drawing.Color.FromArgb(255, 217, 0, 0)
        ' Between 370 and 350 the red steps shrink to 1 or 2, so red reaches 255 exactly at index
        ' 350, pure red (255, 0, 0).
        colornps(370) = Drawing.Color.FromArgb(255, 220, 0, 0)
        colornps(369) = Drawing.Color.FromArgb(255, 221, 0, 0)
        colornps(368) = Drawing.Color.FromArgb(255, 222, 0, 0)
        colornps(367) = Drawing.Color.FromArgb(255, 223, 0, 0)
        colornps(366) = Drawing.Color.FromArgb(255, 225, 0, 0)
        colornps(365) = Drawing.Color.FromArgb(255, 226, 0, 0)
        colornps(364) = Drawing.Color.FromArgb(255, 228, 0, 0)
        colornps(363) = Drawing.Color.FromArgb(255, 230, 0, 0)
        colornps(362) = Drawing.Color.FromArgb(255, 232, 0, 0)
        colornps(361) = Drawing.Color.FromArgb(255, 234, 0, 0)
        colornps(360) = Drawing.Color.FromArgb(255, 235, 0, 0)
        colornps(359) = Drawing.Color.FromArgb(255, 237, 0, 0)
        colornps(358) = Drawing.Color.FromArgb(255, 239, 0, 0)
        colornps(357) = Drawing.Color.FromArgb(255, 241, 0, 0)
        colornps(356) = Drawing.Color.FromArgb(255, 243, 0, 0)
        colornps(355) = Drawing.Color.FromArgb(255, 245, 0, 0)
        colornps(354) = Drawing.Color.FromArgb(255, 247, 0, 0)
        colornps(353) = Drawing.Color.FromArgb(255, 249, 0, 0)
        colornps(352) = Drawing.Color.FromArgb(255, 251, 0, 0)
        colornps(351) = Drawing.Color.FromArgb(255, 253, 0, 0)
        colornps(350) = Drawing.Color.FromArgb(255, 255, 0, 0)
        ' Below 350 red stays at 255 and green grows as the index falls: 3 per index down to 320
        ' (green 90), 4 per index down to 290 (green 200), then 3 per index down to 280 (green
        ' 230).
        colornps(349) = Drawing.Color.FromArgb(255, 255, 3, 0)
        colornps(348) = Drawing.Color.FromArgb(255, 255, 6, 0)
        colornps(347) = Drawing.Color.FromArgb(255, 255, 9, 0)
        colornps(346) = Drawing.Color.FromArgb(255, 255, 12, 0)
        colornps(345) = Drawing.Color.FromArgb(255, 255, 15, 0)
        colornps(344) = Drawing.Color.FromArgb(255, 255, 18, 0)
        colornps(343) = Drawing.Color.FromArgb(255, 255, 21, 0)
        colornps(342) = Drawing.Color.FromArgb(255, 255, 24, 0)
        colornps(341) = Drawing.Color.FromArgb(255, 255, 27, 0)
        colornps(340) = Drawing.Color.FromArgb(255, 255, 30, 0)
        colornps(339) = Drawing.Color.FromArgb(255, 255, 33, 0)
        colornps(338) = Drawing.Color.FromArgb(255, 255, 36, 0)
        colornps(337) = Drawing.Color.FromArgb(255, 255, 39, 0)
        colornps(336) = Drawing.Color.FromArgb(255, 255, 42, 0)
        colornps(335) = Drawing.Color.FromArgb(255, 255, 45, 0)
        colornps(334) = Drawing.Color.FromArgb(255, 255, 48, 0)
        colornps(333) = Drawing.Color.FromArgb(255, 255, 51, 0)
        colornps(332) = Drawing.Color.FromArgb(255, 255, 54, 0)
        colornps(331) = Drawing.Color.FromArgb(255, 255, 57, 0)
        colornps(330) = Drawing.Color.FromArgb(255, 255, 60, 0)
        colornps(329) = Drawing.Color.FromArgb(255, 255, 63, 0)
        colornps(328) = Drawing.Color.FromArgb(255, 255, 66, 0)
        colornps(327) = Drawing.Color.FromArgb(255, 255, 69, 0)
        colornps(326) = Drawing.Color.FromArgb(255, 255, 72, 0)
        colornps(325) = Drawing.Color.FromArgb(255, 255, 75, 0)
        colornps(324) = Drawing.Color.FromArgb(255, 255, 78, 0)
        colornps(323) = Drawing.Color.FromArgb(255, 255, 81, 0)
        colornps(322) = Drawing.Color.FromArgb(255, 255, 84, 0)
        colornps(321) = Drawing.Color.FromArgb(255, 255, 87, 0)
        colornps(320) = Drawing.Color.FromArgb(255, 255, 90, 0)
        colornps(319) = Drawing.Color.FromArgb(255, 255, 94, 0)
        colornps(318) = Drawing.Color.FromArgb(255, 255, 98, 0)
        colornps(317) = Drawing.Color.FromArgb(255, 255, 102, 0)
        colornps(316) = Drawing.Color.FromArgb(255, 255, 106, 0)
        colornps(315) = Drawing.Color.FromArgb(255, 255, 110, 0)
        colornps(314) = Drawing.Color.FromArgb(255, 255, 114, 0)
        colornps(313) = Drawing.Color.FromArgb(255, 255, 118, 0)
        colornps(312) = Drawing.Color.FromArgb(255, 255, 122, 0)
        colornps(311) = Drawing.Color.FromArgb(255, 255, 126, 0)
        colornps(310) = Drawing.Color.FromArgb(255, 255, 130, 0)
        colornps(309) = Drawing.Color.FromArgb(255, 255, 133, 0)
        colornps(308) = Drawing.Color.FromArgb(255, 255, 136, 0)
        colornps(307) = Drawing.Color.FromArgb(255, 255, 139, 0)
        colornps(306) = Drawing.Color.FromArgb(255, 255, 142, 0)
        colornps(305) = Drawing.Color.FromArgb(255, 255, 145, 0)
        colornps(304) = Drawing.Color.FromArgb(255, 255, 148, 0)
        colornps(303) = Drawing.Color.FromArgb(255, 255, 151, 0)
        colornps(302) = Drawing.Color.FromArgb(255, 255, 154, 0)
        colornps(301) = Drawing.Color.FromArgb(255, 255, 157, 0)
        colornps(300) = Drawing.Color.FromArgb(255, 255, 160, 0)
        colornps(299) = Drawing.Color.FromArgb(255, 255, 164, 0)
        colornps(298) = Drawing.Color.FromArgb(255, 255, 168, 0)
        colornps(297) = Drawing.Color.FromArgb(255, 255, 172, 0)
        colornps(296) = Drawing.Color.FromArgb(255, 255, 176, 0)
        colornps(295) = Drawing.Color.FromArgb(255, 255, 180, 0)
        colornps(294) = Drawing.Color.FromArgb(255, 255, 184, 0)
        colornps(293) = Drawing.Color.FromArgb(255, 255, 188, 0)
        colornps(292) = Drawing.Color.FromArgb(255, 255, 192, 0)
        colornps(291) = Drawing.Color.FromArgb(255, 255, 196, 0)
        colornps(290) = Drawing.Color.FromArgb(255, 255, 200, 0)
        colornps(289) = Drawing.Color.FromArgb(255, 255, 203, 0)
        colornps(288) = Drawing.Color.FromArgb(255, 255, 206, 0)
        colornps(287) = Drawing.Color.FromArgb(255, 255, 209, 0)
        colornps(286) = Drawing.Color.FromArgb(255, 255, 212, 0)
        colornps(285) = Drawing.Color.FromArgb(255, 255, 215, 0)
        colornps(284) = Drawing.Color.FromArgb(255, 255, 218, 0)
        colornps(283) = Drawing.Color.FromArgb(255, 255, 221, 0)
        colornps(282) = Drawing.Color.FromArgb(255, 255, 224, 0)
        colornps(281) = Drawing.Color.FromArgb(255, 255, 227, 0)
        colornps(280) = Drawing.Color.FromArgb(255, 255, 230, 0)
        ' From 280 to 270 green rises in alternating steps of 2 and 3, reaching 255 at index 270,
        ' where the colour is pure yellow (255, 255, 0).
        colornps(279) = Drawing.Color.FromArgb(255, 255, 232, 0)
        colornps(278) = Drawing.Color.FromArgb(255, 255, 235, 0)
        colornps(277) = Drawing.Color.FromArgb(255, 255, 237, 0)
        colornps(276) = Drawing.Color.FromArgb(255, 255, 240, 0)
        colornps(275) = Drawing.Color.FromArgb(255, 255, 242, 0)
        colornps(274) = Drawing.Color.FromArgb(255, 255, 245, 0)
        colornps(273) = Drawing.Color.FromArgb(255, 255, 247, 0)
        colornps(272) = Drawing.Color.FromArgb(255, 255, 250, 0)
        colornps(271) = Drawing.Color.FromArgb(255, 255, 252, 0)
        colornps(270) = Drawing.Color.FromArgb(255, 255, 255, 0)
        ' Below 270 green holds at 255 while red falls and blue rises: red drops 2 or 3 per index
        ' to 230 at 260, then 4 per index to 190 at 250, then 3 per index; blue gains 3 per index
        ' throughout, so index 220 is (100, 255, 150).
        colornps(269) = Drawing.Color.FromArgb(255, 252, 255, 3)
        colornps(268) = Drawing.Color.FromArgb(255, 250, 255, 6)
        colornps(267) = Drawing.Color.FromArgb(255, 247, 255, 9)
        colornps(266) = Drawing.Color.FromArgb(255, 245, 255, 12)
        colornps(265) = Drawing.Color.FromArgb(255, 242, 255, 15)
        colornps(264) = Drawing.Color.FromArgb(255, 240, 255, 18)
        colornps(263) = Drawing.Color.FromArgb(255, 237, 255, 21)
        colornps(262) = Drawing.Color.FromArgb(255, 235, 255, 24)
        colornps(261) = Drawing.Color.FromArgb(255, 232, 255, 27)
        colornps(260) = Drawing.Color.FromArgb(255, 230, 255, 30)
        colornps(259) = Drawing.Color.FromArgb(255, 226, 255, 33)
        colornps(258) = Drawing.Color.FromArgb(255, 222, 255, 36)
        colornps(257) = Drawing.Color.FromArgb(255, 218, 255, 39)
        colornps(256) = Drawing.Color.FromArgb(255, 214, 255, 42)
        colornps(255) = Drawing.Color.FromArgb(255, 210, 255, 45)
        colornps(254) = Drawing.Color.FromArgb(255, 206, 255, 48)
        colornps(253) = Drawing.Color.FromArgb(255, 202, 255, 51)
        colornps(252) = Drawing.Color.FromArgb(255, 198, 255, 54)
        colornps(251) = Drawing.Color.FromArgb(255, 194, 255, 57)
        colornps(250) = Drawing.Color.FromArgb(255, 190, 255, 60)
        colornps(249) = Drawing.Color.FromArgb(255, 187, 255, 63)
        colornps(248) = Drawing.Color.FromArgb(255, 184, 255, 66)
        colornps(247) = Drawing.Color.FromArgb(255, 181, 255, 69)
        colornps(246) = Drawing.Color.FromArgb(255, 178, 255, 72)
        colornps(245) = Drawing.Color.FromArgb(255, 175, 255, 75)
        colornps(244) = Drawing.Color.FromArgb(255, 172, 255, 78)
        colornps(243) = Drawing.Color.FromArgb(255, 169, 255, 81)
        colornps(242) = Drawing.Color.FromArgb(255, 166, 255, 84)
        colornps(241) = Drawing.Color.FromArgb(255, 163, 255, 87)
        colornps(240) = Drawing.Color.FromArgb(255, 160, 255, 90)
        colornps(239) = Drawing.Color.FromArgb(255, 157, 255, 93)
        colornps(238) = Drawing.Color.FromArgb(255, 154, 255, 96)
        colornps(237) = Drawing.Color.FromArgb(255, 151, 255, 99)
        colornps(236) = Drawing.Color.FromArgb(255, 148, 255, 102)
        colornps(235) = Drawing.Color.FromArgb(255, 145, 255, 105)
        colornps(234) = Drawing.Color.FromArgb(255, 142, 255, 108)
        colornps(233) = Drawing.Color.FromArgb(255, 139, 255, 111)
        colornps(232) = Drawing.Color.FromArgb(255, 136, 255, 114)
        colornps(231) = Drawing.Color.FromArgb(255, 133, 255, 117)
        colornps(230) = Drawing.Color.FromArgb(255, 130, 255, 120)
        colornps(229) = Drawing.Color.FromArgb(255, 127, 255, 123)
        colornps(228) = Drawing.Color.FromArgb(255, 124, 255, 126)
        colornps(227) = Drawing.Color.FromArgb(255, 121, 255, 129)
        colornps(226) = Drawing.Color.FromArgb(255, 118, 255, 132)
        colornps(225) = Drawing.Color.FromArgb(255, 115, 255, 135)
        colornps(224) = Drawing.Color.FromArgb(255, 112, 255, 138)
        colornps(223) = Drawing.Color.FromArgb(255, 109, 255, 141)
        colornps(222) = Drawing.Color.FromArgb(255, 106, 255, 144)
        colornps(221) = Drawing.Color.FromArgb(255, 103, 255, 147)
        colornps(220) = Drawing.Color.FromArgb(255, 100, 255, 150)
        ' From 219 down to 210 green also starts falling, by 2 or 3 per index, while red keeps
        ' dropping 3 per index, reaching (70, 230, 180) at 210.
        colornps(219) = Drawing.Color.FromArgb(255, 97, 252, 153)
        colornps(218) = Drawing.Color.FromArgb(255, 94, 250, 156)
        colornps(217) = Drawing.Color.FromArgb(255, 91, 247, 159)
        colornps(216) = Drawing.Color.FromArgb(255, 88, 245, 162)
        colornps(215) = Drawing.Color.FromArgb(255, 85, 242, 165)
        colornps(214) = Drawing.Color.FromArgb(255, 82, 240, 168)
        colornps(213) = Drawing.Color.FromArgb(255, 79, 237, 171)
        colornps(212) = Drawing.Color.FromArgb(255, 76, 235, 174)
        colornps(211) = Drawing.Color.FromArgb(255, 73, 232, 177)
        colornps(210) = Drawing.Color.FromArgb(255, 70, 230, 180)
        ' From 209 to 190 red and green stay at 70 and 230 and only blue rises, 3 per index, from
        ' 183 to 240.
        colornps(209) = Drawing.Color.FromArgb(255, 70, 230, 183)
        colornps(208) = Drawing.Color.FromArgb(255, 70, 230, 186)
        colornps(207) = Drawing.Color.FromArgb(255, 70, 230, 189)
        colornps(206) = Drawing.Color.FromArgb(255, 70, 230, 192)
        colornps(205) = Drawing.Color.FromArgb(255, 70, 230, 195)
        colornps(204) = Drawing.Color.FromArgb(255, 70, 230, 198)
        colornps(203) = Drawing.Color.FromArgb(255, 70, 230, 201)
        colornps(202) = Drawing.Color.FromArgb(255, 70, 230, 204)
        colornps(201) = Drawing.Color.FromArgb(255, 70, 230, 207)
        colornps(200) = Drawing.Color.FromArgb(255, 70, 230, 210)
        colornps(199) = Drawing.Color.FromArgb(255, 70, 230, 213)
        colornps(198) = Drawing.Color.FromArgb(255, 70, 230, 216)
        colornps(197) = Drawing.Color.FromArgb(255, 70, 230, 219)
        colornps(196) = Drawing.Color.FromArgb(255, 70, 230, 222)
        colornps(195) = Drawing.Color.FromArgb(255, 70, 230, 225)
        colornps(194) = Drawing.Color.FromArgb(255, 70, 230, 228)
        colornps(193) = Drawing.Color.FromArgb(255, 70, 230, 231)
        colornps(192) = Drawing.Color.FromArgb(255, 70, 230, 234)
        colornps(191) = Drawing.Color.FromArgb(255, 70, 230, 237)
        colornps(190) = Drawing.Color.FromArgb(255, 70, 230, 240)
        ' From 189 to 180 green falls 3 per index and blue climbs to 255, reaching (70, 200, 255)
        ' at 180.
        colornps(189) = Drawing.Color.FromArgb(255, 70, 227, 241)
        colornps(188) = Drawing.Color.FromArgb(255, 70, 224, 242)
        colornps(187) = Drawing.Color.FromArgb(255, 70, 221, 244)
        colornps(186) = Drawing.Color.FromArgb(255, 70, 218, 246)
        colornps(185) = Drawing.Color.FromArgb(255, 70, 215, 248)
        colornps(184) = Drawing.Color.FromArgb(255, 70, 212, 250)
        colornps(183) = Drawing.Color.FromArgb(255, 70, 209, 251)
        colornps(182) = Drawing.Color.FromArgb(255, 70, 206, 252)
        colornps(181) = Drawing.Color.FromArgb(255, 70, 203, 253)
        colornps(180) = Drawing.Color.FromArgb(255, 70, 200, 255)
        colornps(179) = Drawing.Color.FromArgb(255, 66, 200, 255)
        colornps(178) = Drawing.Color.FromArgb(255, 62, 200, 255)
        colornps(177) = Drawing.Color.FromArgb(255, 58, 200, 255)
        colornps(176) = Drawing.Color.FromArgb(255, 54, 200, 255)
        colornps(175) = Drawing.Color.FromArgb(255, 50, 200, 255)
        colornps(174) = Drawing.Color.FromArgb(255, 46, 200, 255)
        colornps(173) = Drawing.Color.FromArgb(255, 42, 200, 255)
        colornps(172) = Drawing.Color.FromArgb(255, 38, 200, 255)
        colornps(171) = Drawing.Color.FromArgb(255, 34, 200, 255)
        colornps(170) = Drawing.Color.FromArgb(255, 34, 200, 255)
        ' From 169 down to 160 red runs out to 0 and green eases from 198 to 180, so index 160 is
        ' (0, 180, 255).
        colornps(169) = Drawing.Color.FromArgb(255, 30, 198, 255)
        colornps(168) = Drawing.Color.FromArgb(255, 27, 196, 255)
        colornps(167) = Drawing.Color.FromArgb(255, 24, 194, 255)
        colornps(166) = Drawing.Color.FromArgb(255, 21, 192, 255)
        colornps(165) = Drawing.Color.FromArgb(255, 18, 190, 255)
        colornps(164) = Drawing.Color.FromArgb(255, 15, 188, 255)
        colornps(163) = Drawing.Color.FromArgb(255, 12, 186, 255)
        colornps(162) = Drawing.Color.FromArgb(255, 9, 184, 255)
        colornps(161) = Drawing.Color.FromArgb(255, 3, 182, 255)
        colornps(160) = Drawing.Color.FromArgb(255, 0, 180, 255)
        ' From 159 down to 70 the colour has no red and full blue, and green is exactly 2 × (index
        ' − 70): index 100 gives (0, 60, 255) and index 70 is pure blue (0, 0, 255).
        colornps(159) = Drawing.Color.FromArgb(255, 0, 178, 255)
        colornps(158) = Drawing.Color.FromArgb(255, 0, 176, 255)
        colornps(157) = Drawing.Color.FromArgb(255, 0, 174, 255)
        colornps(156) = Drawing.Color.FromArgb(255, 0, 172, 255)
        colornps(155) = Drawing.Color.FromArgb(255, 0, 170, 255)
        colornps(154) = Drawing.Color.FromArgb(255, 0, 168, 255)
        colornps(153) = Drawing.Color.FromArgb(255, 0, 166, 255)
        colornps(152) = Drawing.Color.FromArgb(255, 0, 164, 255)
        colornps(151) = Drawing.Color.FromArgb(255, 0, 162, 255)
        colornps(150) = Drawing.Color.FromArgb(255, 0, 160, 255)
        colornps(149) = Drawing.Color.FromArgb(255, 0, 158, 255)
        colornps(148) = Drawing.Color.FromArgb(255, 0, 156, 255)
        colornps(147) = Drawing.Color.FromArgb(255, 0, 154, 255)
        colornps(146) = Drawing.Color.FromArgb(255, 0, 152, 255)
        colornps(145) = Drawing.Color.FromArgb(255, 0, 150, 255)
        colornps(144) = Drawing.Color.FromArgb(255, 0, 148, 255)
        colornps(143) = Drawing.Color.FromArgb(255, 0, 146, 255)
        colornps(142) = Drawing.Color.FromArgb(255, 0, 144, 255)
        colornps(141) = Drawing.Color.FromArgb(255, 0, 142, 255)
        colornps(140) = Drawing.Color.FromArgb(255, 0, 140, 255)
        colornps(139) = Drawing.Color.FromArgb(255, 0, 138, 255)
        colornps(138) = Drawing.Color.FromArgb(255, 0, 136, 255)
        colornps(137) = Drawing.Color.FromArgb(255, 0, 134, 255)
        colornps(136) = Drawing.Color.FromArgb(255, 0, 132, 255)
        colornps(135) = Drawing.Color.FromArgb(255, 0, 130, 255)
        colornps(134) = Drawing.Color.FromArgb(255, 0, 128, 255)
        colornps(133) = Drawing.Color.FromArgb(255, 0, 126, 255)
        colornps(132) = Drawing.Color.FromArgb(255, 0, 124, 255)
        colornps(131) = Drawing.Color.FromArgb(255, 0, 122, 255)
        colornps(130) = Drawing.Color.FromArgb(255, 0, 120, 255)
        colornps(129) = Drawing.Color.FromArgb(255, 0, 118, 255)
        colornps(128) = Drawing.Color.FromArgb(255, 0, 116, 255)
        colornps(127) = Drawing.Color.FromArgb(255, 0, 114, 255)
        colornps(126) = Drawing.Color.FromArgb(255, 0, 112, 255)
        colornps(125) = Drawing.Color.FromArgb(255, 0, 110, 255)
        colornps(124) = Drawing.Color.FromArgb(255, 0, 108, 255)
        colornps(123) = Drawing.Color.FromArgb(255, 0, 106, 255)
        colornps(122) = Drawing.Color.FromArgb(255, 0, 104, 255)
        colornps(121) = Drawing.Color.FromArgb(255, 0, 102, 255)
        colornps(120) = Drawing.Color.FromArgb(255, 0, 100, 255)
        colornps(119) = Drawing.Color.FromArgb(255, 0, 98, 255)
        colornps(118) = Drawing.Color.FromArgb(255, 0, 96, 255)
        colornps(117) = Drawing.Color.FromArgb(255, 0, 94, 255)
        colornps(116) = Drawing.Color.FromArgb(255, 0, 92, 255)
        colornps(115) = Drawing.Color.FromArgb(255, 0, 90, 255)
        colornps(114) = Drawing.Color.FromArgb(255, 0, 88, 255)
        colornps(113) = Drawing.Color.FromArgb(255, 0, 86, 255)
        colornps(112) = Drawing.Color.FromArgb(255, 0, 84, 255)
        colornps(111) = Drawing.Color.FromArgb(255, 0, 82, 255)
        colornps(110) = Drawing.Color.FromArgb(255, 0, 80, 255)
        colornps(109) = Drawing.Color.FromArgb(255, 0, 78, 255)
        colornps(108) = Drawing.Color.FromArgb(255, 0, 76, 255)
        colornps(107) = Drawing.Color.FromArgb(255, 0, 74, 255)
        colornps(106) = Drawing.Color.FromArgb(255, 0, 72, 255)
        colornps(105) = Drawing.Color.FromArgb(255, 0, 70, 255)
        colornps(104) = Drawing.Color.FromArgb(255, 0, 68, 255)
        colornps(103) = Drawing.Color.FromArgb(255, 0, 66, 255)
        colornps(102) = Drawing.Color.FromArgb(255, 0, 64, 255)
        colornps(101) = Drawing.Color.FromArgb(255, 0, 62, 255)
        colornps(100) = Drawing.Color.FromArgb(255, 0, 60, 255)
        colornps(99) = Drawing.Color.FromArgb(255, 0, 58, 255)
        colornps(98) = Drawing.Color.FromArgb(255, 0, 56, 255)
        colornps(97) = Drawing.Color.FromArgb(255, 0, 54, 255)
        colornps(96) = Drawing.Color.FromArgb(255, 0, 52, 255)
        colornps(95) = Drawing.Color.FromArgb(255, 0, 50, 255)
        colornps(94) = Drawing.Color.FromArgb(255, 0, 48, 255)
        colornps(93) = Drawing.Color.FromArgb(255, 0, 46, 255)
        colornps(92) = Drawing.Color.FromArgb(255, 0, 44, 255)
        colornps(91) = Drawing.Color.FromArgb(255, 0, 42, 255)
        colornps(90) = Drawing.Color.FromArgb(255, 0, 40, 255)
        colornps(89) = Drawing.Color.FromArgb(255, 0, 38, 255)
        colornps(88) = Drawing.Color.FromArgb(255, 0, 36, 255)
        colornps(87) = Drawing.Color.FromArgb(255, 0, 34, 255)
        colornps(86) = Drawing.Color.FromArgb(255, 0, 32, 255)
        colornps(85) = Drawing.Color.FromArgb(255, 0, 30, 255)
        colornps(84) = Drawing.Color.FromArgb(255, 0, 28, 255)
        colornps(83) = Drawing.Color.FromArgb(255, 0, 26, 255)
        colornps(82) = Drawing.Color.FromArgb(255, 0, 24, 255)
        colornps(81) = Drawing.Color.FromArgb(255, 0, 22, 255)
        colornps(80) = Drawing.Color.FromArgb(255, 0, 20, 255)
        colornps(79) = Drawing.Color.FromArgb(255, 0, 18, 255)
        colornps(78) = Drawing.Color.FromArgb(255, 0, 16, 255)
        colornps(77) = Drawing.Color.FromArgb(255, 0, 14, 255)
        colornps(76) = Drawing.Color.FromArgb(255, 0, 12, 255)
        colornps(75) = Drawing.Color.FromArgb(255, 0, 10, 255)
        colornps(74) = Drawing.Color.FromArgb(255, 0, 8, 255)
        colornps(73) = Drawing.Color.FromArgb(255, 0, 6, 255)
        colornps(72) = Drawing.Color.FromArgb(255, 0, 4, 255)
        colornps(71) = Drawing.Color.FromArgb(255, 0, 2, 255)
        colornps(70) = Drawing.Color.FromArgb(255, 0, 0, 255)
        ' Below 70 only blue remains and it dims, by 3 to 5 per index down to 130 at index 30,
        ' then by exactly 2 per index, so for index k from 0 to 30 blue is 70 + 2 × k; index 20
        ' gives (0, 0, 110).
        colornps(69) = Drawing.Color.FromArgb(255, 0, 0, 251)
        colornps(68) = Drawing.Color.FromArgb(255, 0, 0, 248)
        colornps(67) = Drawing.Color.FromArgb(255, 0, 0, 243)
        colornps(66) = Drawing.Color.FromArgb(255, 0, 0, 240)
        colornps(65) = Drawing.Color.FromArgb(255, 0, 0, 236)
        colornps(64) = Drawing.Color.FromArgb(255, 0, 0, 233)
        colornps(63) = Drawing.Color.FromArgb(255, 0, 0, 230)
        colornps(62) = Drawing.Color.FromArgb(255, 0, 0, 226)
        colornps(61) = Drawing.Color.FromArgb(255, 0, 0, 223)
        colornps(60) = Drawing.Color.FromArgb(255, 0, 0, 220)
        colornps(59) = Drawing.Color.FromArgb(255, 0, 0, 217)
        colornps(58) = Drawing.Color.FromArgb(255, 0, 0, 214)
        colornps(57) = Drawing.Color.FromArgb(255, 0, 0, 211)
        colornps(56) = Drawing.Color.FromArgb(255, 0, 0, 208)
        colornps(55) = Drawing.Color.FromArgb(255, 0, 0, 205)
        colornps(54) = Drawing.Color.FromArgb(255, 0, 0, 202)
        colornps(53) = Drawing.Color.FromArgb(255, 0, 0, 199)
        colornps(52) = Drawing.Color.FromArgb(255, 0, 0, 196)
        colornps(51) = Drawing.Color.FromArgb(255, 0, 0, 193)
        colornps(50) = Drawing.Color.FromArgb(255, 0, 0, 190)
        colornps(49) = Drawing.Color.FromArgb(255, 0, 0, 187)
        colornps(48) = Drawing.Color.FromArgb(255, 0, 0, 184)
        colornps(47) = Drawing.Color.FromArgb(255, 0, 0, 181)
        colornps(46) = Drawing.Color.FromArgb(255, 0, 0, 178)
        colornps(45) = Drawing.Color.FromArgb(255, 0, 0, 175)
        colornps(44) = Drawing.Color.FromArgb(255, 0, 0, 172)
        colornps(43) = Drawing.Color.FromArgb(255, 0, 0, 169)
        colornps(42) = Drawing.Color.FromArgb(255, 0, 0, 166)
        colornps(41) = Drawing.Color.FromArgb(255, 0, 0, 163)
        colornps(40) = Drawing.Color.FromArgb(255, 0, 0, 160)
        colornps(39) = Drawing.Color.FromArgb(255, 0, 0, 157)
        colornps(38) = Drawing.Color.FromArgb(255, 0, 0, 154)
        colornps(37) = Drawing.Color.FromArgb(255, 0, 0, 151)
        colornps(36) = Drawing.Color.FromArgb(255, 0, 0, 148)
        colornps(35) = Drawing.Color.FromArgb(255, 0, 0, 145)
        colornps(34) = Drawing.Color.FromArgb(255, 0, 0, 142)
        colornps(33) = Drawing.Color.FromArgb(255, 0, 0, 139)
        colornps(32) = Drawing.Color.FromArgb(255, 0, 0, 136)
        colornps(31) = Drawing.Color.FromArgb(255, 0, 0, 133)
        colornps(30) = Drawing.Color.FromArgb(255, 0, 0, 130)
        colornps(29) = Drawing.Color.FromArgb(255, 0, 0, 128)
        colornps(28) = Drawing.Color.FromArgb(255, 0, 0, 126)
        colornps(27) = Drawing.Color.FromArgb(255, 0, 0, 124)
        colornps(26) = Drawing.Color.FromArgb(255, 0, 0, 122)
        colornps(25) = Drawing.Color.FromArgb(255, 0, 0, 120)
        colornps(24) = Drawing.Color.FromArgb(255, 0, 0, 118)
        colornps(23) = Drawing.Color.FromArgb(255, 0, 0, 116)
        colornps(22) = Drawing.Color.FromArgb(255, 0, 0, 114)
        colornps(21) = Drawing.Color.FromArgb(255, 0, 0, 112)
        colornps(20) = Drawing.Color.FromArgb(255, 0, 0, 110)
        colornps(19) = Drawing.Color.FromArgb(255, 0, 0, 108)
        colornps(18) = Drawing.Color.FromArgb(255, 0, 0, 106)
        colornps(17) = Drawing.Color.FromArgb(255, 0, 0, 104)
        colornps(16) = Drawing.Color.FromArgb(255, 0, 0, 102)
        colornps(15) = Drawing.Color.FromArgb(255, 0, 0, 100)
        colornps(14) = Drawing.Color.FromArgb(255, 0, 0, 98)
        colornps(13) = Drawing.Color.FromArgb(255, 0, 0, 96)
        colornps(12) = Drawing.Color.FromArgb(255, 0, 0, 94)
        colornps(11) = Drawing.Color.FromArgb(255, 0, 0, 92)
        colornps(10) = Drawing.Color.FromArgb(255, 0, 0, 90)
        colornps(9) = Drawing.Color.FromArgb(255, 0, 0, 88)
        colornps(8) = Drawing.Color.FromArgb(255, 0, 0, 86)
        colornps(7) = Drawing.Color.FromArgb(255, 0, 0, 84)
        colornps(6) = Drawing.Color.FromArgb(255, 0, 0, 82)
        colornps(5) = Drawing.Color.FromArgb(255, 0, 0, 80)
        colornps(4) = Drawing.Color.FromArgb(255, 0, 0, 78)
        colornps(3) = Drawing.Color.FromArgb(255, 0, 0, 76)
        colornps(2) = Drawing.Color.FromArgb(255, 0, 0, 74)
        colornps(1) = Drawing.Color.FromArgb(255, 0, 0, 72)
        colornps(0) = Drawing.Color.FromArgb(255, 0, 0, 70)
        ' ordenamiento_inicial_controles_esteticamente runs once both colour tables are complete
        ' and before any model object exists.
        ordenamiento_inicial_controles_esteticamente()
        ' Eleven subbajo model objects are made here, each with New directly before the
        ' zzz_configuracion_ routine named after it, so each routine runs with its field already
        ' holding a fresh object rather than Nothing.
        lab218 = New subbajo
        zzz_configuracion_lab218()
        lab218a = New subbajo
        zzz_configuracion_lab218a()
        lab118a = New subbajo
        zzz_configuracion_lab118a()
        sb118a = New subbajo
        zzz_configuracion_sb118a()
        mb118 = New subbajo
        zzz_configuracion_mb118()
        sw3400 = New subbajo
        zzz_configuracion_sw3400()
        diva = New subbajo
        zzz_configuracion_diva()
        stb118 = New subbajo
        zzz_configuracion_stb118()
        stb218 = New subbajo
        zzz_configuracion_stb218()
        w118d = New subbajo
        zzz_configuracion_w118d()
        bpw121 = New subbajo
        zzz_configuracion_bpw121()
        ' The next ten fields are altavozarray models built the same way, New first and then the
        ' matching zzz_configuracion_ routine.
        la212n = New altavozarray
        zzz_configuracion_la212n()
        la212a = New altavozarray
        zzz_configuracion_la212a()
        la112a = New altavozarray
        zzz_configuracion_la112a()
        la108a = New altavozarray
        zzz_configuracion_la108a()
        la_twin = New altavozarray
        zzz_configuracion_la_twin()
        evo212 = New altavozarray
        zzz_configuracion_evo212()
        la205 = New altavozarray
        zzz_configuracion_la205()
        st112 = New altavozarray
        zzz_configuracion_st112()
        la115p = New altavozarray
        zzz_configuracion_la115p()
        la208ad = New altavozarray
        ' Visual Basic names are case-insensitive, so zzz_configuracion_la208Ad is the routine
        ' paired with la208ad even though the capitals differ.
        zzz_configuracion_la208Ad()
        ' line_array is created only after all ten altavozarray models exist, and speaker is read
        ' from it straight after construction, so speaker holds what line_array.speaker is
        ' immediately after New linearray.
        line_array = New linearray
        speaker = line_array.speaker
        ' Modelos.subModel(1) can be read here because Modelos.inicializar ran at the top of the
        ' handler.
        line_array.modelSub = Modelos.subModel(1)
        ' asigna_array is called with la212a here and again after the modelo_sub lists are filled,
        ' both times with the same model.
        asigna_array(la212a)
        ' Each modelo_sub list is emptied and then given the eleven sub model names in a fixed
        ' order, so item position maps to model: position 0 is lab218.nombre, position 1
        ' lab218a.nombre, up to position 10 for bpw121.nombre. Clearing first keeps each list at
        ' exactly eleven entries whatever the designer put in it, and reordering these Add calls
        ' changes which model each position means.
        For i = 1 To numeromaximodesubbajos

            modelo_sub(i).Items.Clear()
            modelo_sub(i).Items.Add(lab218.nombre)
            modelo_sub(i).Items.Add(lab218a.nombre)
            modelo_sub(i).Items.Add(lab118a.nombre)
            modelo_sub(i).Items.Add(sb118a.nombre)
            modelo_sub(i).Items.Add(mb118.nombre)
            modelo_sub(i).Items.Add(sw3400.nombre)
            modelo_sub(i).Items.Add(diva.nombre)
            modelo_sub(i).Items.Add(stb118.nombre)
            modelo_sub(i).Items.Add(stb218.nombre)
            modelo_sub(i).Items.Add(w118d.nombre)
            modelo_sub(i).Items.Add(bpw121.nombre)
        Next
        asigna_array(la212a)
        ' All sixteen sub slots receive lab218a; the bound here is the literal 16, matching the
        ' sixteen-slot arrays, rather than numeromaximodesubbajos used by the loop above.
        For i = 1 To 16
            asigna_sub_bajo(lab218a, i)
        Next
        ' Both colour-table calls run only now that colornps is fully filled.
        pinta_colores_tabla_nps()
        maneja_valores_versus_colores_tabla_nps()
        ' OBVOBEX_ESTA_ENCENDIDO becomes True and controles_deshabilitados False only after every
        ' array, pool, table and model above is in place, so code that checks these flags sees the
        ' setup finished.
        OBVOBEX_ESTA_ENCENDIDO = True
        controles_deshabilitados = False
        ' calculararrayinicial_creararray builds the starting layout from three fixed numeric
        ' arguments and a label string; it runs after the ready flags are set and after the
        ' default models have been applied.
        calculararrayinicial_creararray(3, 4, 6, "Zalvaria LA-205 + MB-118")
        seleccionar_colores_dibujo(1)
        variacion_respuesta_frecuencia()
        ' guarda_variable_proyecto must run before the copy, so proyecto_vacio_para_comparacion
        ' receives the value guarda_variable_proyecto leaves in proyecto; swapping these lines
        ' would store whatever proyecto held before the call. proyecto is cleared afterwards, so
        ' that baseline then lives only in proyecto_vacio_para_comparacion.
        guarda_variable_proyecto()
        proyecto_vacio_para_comparacion = proyecto
        proyecto = ""
        ' The window title is set to version after the baseline is saved.
        Me.Text = version
        ' revision_de_settings runs after the title is set and before any file given on the
        ' command line is opened.
        revision_de_settings()
        ' GetCommandLineArgs puts the program's own path in element 0, so a length of exactly 2
        ' means one argument was passed, such as a project file path given when starting the
        ' program. With no argument, or with two or more, nothing is opened.
        Dim argumentos As String() = System.Environment.GetCommandLineArgs
        If argumentos.Length = 2 Then
            ' The whole file is read as text and passed to abre_archivo_proyecto together with its
            ' path. A path that does not exist makes the StreamReader constructor throw, and
            ' nothing in this handler catches that exception, so it propagates out of Load.
            Dim sr As New System.IO.StreamReader(argumentos(1))
            Dim resultado As String = sr.ReadToEnd
            abre_archivo_proyecto(resultado, argumentos(1))
            sr.Close()
            sr.Dispose()
        End If

    End Sub

End Class
