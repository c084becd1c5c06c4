' Holds the state shared by the obvobex form: the constructor builds the designer controls and
' Dispose releases the components container before handing off to the base form. The remaining
' members are fields for display settings, subwoofer and line-array cabinets, listeners, drawn
' lines, crossover values and the sound-field view window. Each array declared as name(N) has N+1
' slots, indices 0 to N, and every slot holds Nothing until assigned. The separately declared
' objects such as altavocete1, subbajo1 and mic1 are built by their field initializers, which run
' before InitializeComponent.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no component that needs it, so the
        ' check avoids a null call; when disposing is False only the base class runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, after this form's own components, so the base form always gets to
        ' release its handle.
        MyBase.Dispose(disposing)
    End Sub

#Region "VARIABLES"
#Region "VARIABLES GENERALES"
    Private version As String = "G.P.A. ELIPSIS 1.76"
    Private versionSave As Integer = 2
    Public idioma As String = "español"
    ''' <summary>
    ''' Metres in one foot, e.g. 10 ft × 0.3048 = 3.048 m.
    ''' </summary>
    Public pies_corrector As Single = 0.3048
    ''' <summary>
    ''' Starts in metric: a factor of 1, imperial False and the unit letter m.
    ''' </summary>
    Public unidad_de_medida As Single = 1
    Public imperial As Boolean = False
    Public letra_de_unidad_de_medida As String = "m"
    Public letra_de_pies As String = "ft"
    Public letra_de_metros As String = "m"
    Public modelo_de_line_array As String = "G.P.A. Array 1"
    Public controles_deshabilitados As Boolean = True
    Public tipo_de_auto_angulamiento As Integer = 2 ' 0=mapeado, 1 = curvo, 2 = hipercurvo
    ''' <summary>
    ''' A Pen width of 0 makes GDI+ draw one device pixel wide whatever the transform scale, so
    ''' these outlines stay thin at any zoom; lapiz_superficies uses width 2, which does scale.
    ''' </summary>
    Public lapiz_array As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public lapiz_sub As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public lapiz_superficies As System.Drawing.Pen = New Pen(Color.Black, 2)
    Public lapiz_lineas As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public lapiz_humanos As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public lapiz_microfonos As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public lapiz_cuadradito_seleccion As System.Drawing.Pen = New Pen(Color.Black, 0)
    Public color_dibujos As System.Drawing.Color = Color.White
    Public color_de_fondo_campo_sonoro As System.Drawing.Color = Color.White
    Public tipo_de_color_obvobex As Integer = 1
    Dim dibujar_rejillas_respuesta_de_frecuencia As Boolean = True
    Dim dibujar_rejillas_campo_sonoro As Boolean = True
    Public dibujar_rayos_array As Boolean = False

#End Region

#Region "VARIABLES ALTAVOCETES"

    ''' <summary>
    ''' Eleven slots, indices 0 to 10.
    ''' </summary>
    Private borramic(10) As Button
    Private peso As Single = 46
    Private supery_instalacion As Integer = 5
    Public superx_instalacion As Integer = 300


    Private altavocete1 As New altavocete
    Private altavocete2 As New altavocete
    Private altavocete3 As New altavocete
    Private altavocete4 As New altavocete
    Private altavocete5 As New altavocete
    Private altavocete6 As New altavocete
    Private altavocete7 As New altavocete
    Private altavocete8 As New altavocete
    Private altavocete9 As New altavocete
    Private altavocete10 As New altavocete
    Private altavocete11 As New altavocete
    Private altavocete12 As New altavocete
    Private altavocete13 As New altavocete
    Private altavocete14 As New altavocete
    Private altavocete15 As New altavocete
    Private altavocete16 As New altavocete

    ''' <summary>
    ''' Seventeen slots, indices 0 to 16, all Nothing until filled.
    ''' </summary>
    Public parlant(16) As altavocete

    ''' <summary>
    ''' The current and original installation sizes start equal at 162 by 113.
    ''' </summary>
    Private alto_instalacion As Single = 113.0
    Private ancho_instalacion As Single = 162.0
    Private alto_original_instalacion As Single = 113.0
    Private ancho_original_instalacion As Single = 162.0

    ''' <summary>
    ''' The per-subwoofer control arrays all have upper bound 16, the same value as
    ''' numeromaximodesubbajos.
    ''' </summary>
    Public coordenadax_bajos(16) As NumericUpDown
    Public coordenaday_bajos(16) As NumericUpDown
    Public rotaciones_bajos(16) As NumericUpDown
    Public mutes_bajos(16) As Button
    Public fases_bajos(16) As Button
    Public delay_bajos(16) As NumericUpDown
    Public gains_bajos(16) As NumericUpDown
    Public sets_bajos(16) As Button
    Public borra_bajos(16) As Button
    Public estados_bajos(16) As CheckBox
    Public modelo_sub(16) As ComboBox

    ''' <summary>
    ''' A loop up to this value indexes the 16-bound arrays above, so raising it without enlarging
    ''' them would go past their last index.
    ''' </summary>
    Public numeromaximodesubbajos As Integer = 16
    ''' <summary>
    ''' Upper bound 16 of speaker() and the line array control arrays.
    ''' </summary>
    Public numeromaximodealtavoces As Integer = 16
    ''' <summary>
    ''' Current number of cabinets, as set in numerodeclusters.
    ''' </summary>
    Public ReadOnly Property numerodealtavoces As Integer
        Get
            ' CInt rounds a fractional value to the nearest integer, ties to even, so 2.5 gives 2.
            Return CInt(numerodeclusters.Value)
        End Get
    End Property

#End Region

#Region "VARIABLES LINE ARRAY"

    ''' <summary>
    ''' One control per line-array cabinet, indices 0 to 16, matching numeromaximodealtavoces.
    ''' </summary>
    Public coordenadax(16) As TextBox
    Public coordenaday(16) As TextBox
    Public ganancia(16) As NumericUpDown
    Public delay(16) As NumericUpDown
    Public mutes(16) As Button
    Public fases(16) As Button
    Public numerito_cajas_array(16) As Label
    Public rotaciones(16) As ComboBox

    ''' <summary>
    ''' 31 slots against a maximum of 30, so index 30 is usable.
    ''' </summary>
    Public piso(30) As superficie
    Public numero_maximo_de_superficies As Integer = 30
    Public automaticamente As Boolean = True
    Public OBVOBEX_ESTA_ENCENDIDO As Boolean = False
    Public check_mic(10) As CheckBox
    ''' <summary>
    ''' The frequency axis spans about ten octaves: 20198 ÷ 20 ≈ 1010, and log2 of 1010 ≈ 9.98,
    ''' which octavas rounds to 10.
    ''' </summary>
    Public frecuencia_izquierda As Double = 20
    Public frecuencia_derecha As Double = 20198
    Public factor_zoom_frecuencia As Single = 1
    Public octavas As Double = 10
    ''' <summary>
    ''' The two bounds give the range: 179.62 − 56.62 = 123, so changing one bound alone leaves
    ''' rango_dinamico_db out of step.
    ''' </summary>
    Public nivel_db_abajo As Double = 56.6217616580311
    Public nivel_db_arriba As Double = 179.621761658031
    Public factorzoom_db As Double = 0.637305699481865
    Public rango_dinamico_db As Double = 123  'nivel_db_arriba - nivel_db_abajo
    Public mouse_rejilla_db As Boolean = False
    Public nps_inmediato(10) As Label

#End Region

#Region "VARIABLES HUMANOS"

    Public numero_maximo_de_humanos As Integer = 50
    ''' <summary>
    ''' 51 slots against a maximum of 50; only ten humano objects are built here.
    ''' </summary>
    Public humano(50) As humano
    Dim humano1 As New humano
    Dim humano2 As New humano
    Dim humano3 As New humano
    Dim humano4 As New humano
    Dim humano5 As New humano
    Dim humano6 As New humano
    Dim humano7 As New humano
    Dim humano8 As New humano
    Dim humano9 As New humano
    Dim humano10 As New humano

#End Region

#Region "VARIABLES LINEAS"

    ''' <summary>
    ''' 1001 slots; numerodelineas starts at 0 with no line in use.
    ''' </summary>
    Public linea(1000) As linea
    Public linea_utilitaria As New linea
    Public numerodelineas As Integer = 0

#End Region

#Region "VARIABLES FRECUENCIA DE CORTE"
    'FRECUENCIA DE CORTE
    Public vel As Integer = 2      '0+ y -              'velocidad del antipop
    Public fdecorte As Double = 110.0                        'frecuencia de corte de los subbajos
    ''' <summary>
    ''' These bounds sit a quarter octave either side of fdecorte: 110 × 2^0.25 ≈ 130.81 and 110 ÷
    ''' 2^0.25 ≈ 92.50, so a new fdecorte needs both recomputed.
    ''' </summary>
    Public fdecorterealsuperior As Double = 130.8127827   'frecuencia de corte de los altavoces
    Public fdecorterealinferior As Double = 92.49860568  'frecuencia de corte de los altavoces
    Public pendiente As Double = 24.0D                       'pendiente de los filtros de los subbajos
    Public atenuacionpuntodecorte As Double = 6.0D                'es 3 db son 6 en pendiente normalmente    'atenuacion de los filtros de los subbajos a fdecorte

#End Region

#Region "VARIABLES ANCHO Y ALTO DE INSTALACION"

    Public zoom_actual_instalacion As Single = 1
    ''' <summary>
    ''' 32 rows each; Reduccion_polar adds a second index with 73 entries, 0 to 72.
    ''' </summary>
    Private reduccion_frecuencia_bajos(31) As Double
    Private Reduccion_polar(31, 72) As Double
    Private reduccion_polar_bajos(31) As Double
    ''' <summary>
    ''' The level scale spans 112 − 78 = 34 between these two values.
    ''' </summary>
    Private maximonps As Double = 112.0
    Private minimonps As Double = 78.0
    Dim puntodecorte As Double = 100.0
    ''' <summary>
    ''' 402 colours, indices 0 to 401.
    ''' </summary>
    Private colornps(401) As Color
    Private colorescambiados(10) As Color
    ''' <summary>
    ''' Alpha 255 makes both colours fully opaque.
    ''' </summary>
    Private colornpscero As Color = Color.FromArgb(255, 0, 0, 45)
    Private colorpotente As Color = Color.FromArgb(255, 80, 0, 0)
    Public cajaxx(10) As NumericUpDown
    Public cajayy(10) As NumericUpDown

    Public arrayelipsis As New arreglo

    Public subbajo1 As New subbajo
    Public subbajo2 As New subbajo
    Public subbajo3 As New subbajo
    Public subbajo4 As New subbajo
    Public subbajo5 As New subbajo
    Public subbajo6 As New subbajo
    Public subbajo7 As New subbajo
    Public subbajo8 As New subbajo
    Public subbajo9 As New subbajo
    Public subbajo10 As New subbajo
    Public subbajo11 As New subbajo
    Public subbajo12 As New subbajo
    Public subbajo13 As New subbajo
    Public subbajo14 As New subbajo
    Public subbajo15 As New subbajo
    Public subbajo16 As New subbajo

    Public mic1 As New microfono
    Public mic2 As New microfono
    Public mic3 As New microfono
    Public mic4 As New microfono
    Public mic5 As New microfono
    Public mic6 As New microfono
    Public mic7 As New microfono
    Public mic8 As New microfono
    Public mic9 As New microfono
    Public mic10 As New microfono
    ''' <summary>
    ''' Eleven slots next to the ten named microphones, so index 0 is spare unless assigned.
    ''' </summary>
    Public mic(10) As microfono

    Public micro1 As New Button
    Public micro2 As New Button
    Public micro3 As New Button
    Public micro4 As New Button
    Public micro5 As New Button
    Public micro6 As New Button
    Public micro7 As New Button
    Public micro8 As New Button
    Public micro9 As New Button
    Public micro10 As New Button
    ''' <summary>
    ''' Like mic, micro, mxx and myy have eleven slots beside ten named objects each.
    ''' </summary>
    Public micro(10) As Button

    Public mx_1 As New NumericUpDown
    Public mx_2 As New NumericUpDown
    Public mx_3 As New NumericUpDown
    Public mx_4 As New NumericUpDown
    Public mx_5 As New NumericUpDown
    Public mx_6 As New NumericUpDown
    Public mx_7 As New NumericUpDown
    Public mx_8 As New NumericUpDown
    Public mx_9 As New NumericUpDown
    Public mx_10 As New NumericUpDown
    Public mxx(10) As NumericUpDown

    Public my_1 As New NumericUpDown
    Public my_2 As New NumericUpDown
    Public my_3 As New NumericUpDown
    Public my_4 As New NumericUpDown
    Public my_5 As New NumericUpDown
    Public my_6 As New NumericUpDown
    Public my_7 As New NumericUpDown
    Public my_8 As New NumericUpDown
    Public my_9 As New NumericUpDown
    Public my_10 As New NumericUpDown
    Public myy(10) As NumericUpDown

    ''' <summary>
    ''' speaker holds altavozarray items while parlant holds altavocete items; both run 0 to 16.
    ''' </summary>
    Public speaker(16) As altavozarray
    Public subbajo(16) As subbajo

    Public esmiprimeravez As Boolean = True
    Public esmiprimeravezsubbajo As Boolean = True
    ''' <summary>
    ''' Limits on the visible width and height, while xmaximo to yminimo bound the position of the
    ''' view window.
    ''' </summary>
    Public anchomaximo As Double = 500.0
    Public anchominimo As Double = 5
    Public altomaximo As Double = 300.0
    Public altominimo As Double = 15
    Public xmaximo As Double = 500
    Public xminimo As Double = -50
    Public ymaximo As Double = 300
    Public yminimo As Double = -50

    Public xizquierdo As Double = 0
    ''' <summary>
    ''' The right edge is xizquierdo + ancho − 0.1 = 0 + 50 − 0.1 = 49.9; yarriba follows the same
    ''' rule, 0 + 30 − 0.1 = 29.9.
    ''' </summary>
    Public xderecho As Double = 49.9
    Public yabajo As Double = 0
    Public yarriba As Double = 29.9
    Public ancho As Double = 50
    Public alto As Double = 30
    Public factorzoom As Double = 1
    Public factorzoom_aereo As Double = 1
    Public xizquierdo_aereo As Double = 0
    ''' <summary>
    ''' The aerial view spans zabajo_aereo to zarriba_aereo, −15 to 14.9, which is alto_aereo 30
    ''' less 0.1.
    ''' </summary>
    Public zabajo_aereo As Double = -15
    Public zarriba_aereo As Double = 14.9
    Public xderecho_aereo As Double = 30
    Public ancho_aereo As Double = 30
    Public alto_aereo As Double = 30
    Public xmaximo_aereo As Double = 150.0
    Public xminimo_aereo As Double = -50
    Public zmaximo_aereo As Double = 90.0
    Public zminimo_aereo As Double = -50
    Public ancho_maximo_aereo As Double = 150.0
    Public ancho_minimo_aereo As Double = 5
    Public altomaximo_aereo As Double = 90.0
    Public altominimo_aereo As Double = 15
    Dim polarfrecuencia(20) As String
    Dim fasesreal(20) As Boolean
    Dim numerosaparecen As Boolean = True
    ''' <summary>
    ''' Both names in each Dim get the type that follows, so realx and realy are Single arrays of 21
    ''' slots.
    ''' </summary>
    Dim realx(20), realy(20) As Single
    Dim parametrox(20), parametroy(20) As Integer
    Dim realmicx(20), realmicy(20) As Single

#End Region

#End Region

End Class
