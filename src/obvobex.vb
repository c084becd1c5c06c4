' Declares the main Windows Forms window and the state its code shares: whether and where the
' project was saved, a set of model instances typed subbajo, altavozarray and linearray, mouse and
' drawing-mode flags, coordinates for the plan and aerial views, frequency-response cursor values,
' and the controls the designer places on the form. Nothing here runs by itself, so every field
' starts at its type default (False, zero or Nothing) until other code of the class assigns it.
' Option Explicit On makes every variable need a declaration, so a misspelt field name is a
' compile error rather than a new implicit variable.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class obvobex
    Inherits System.Windows.Forms.Form

    'A partir de la versión 1.4, el obvobex funciona con idiomas.És decir es palma el nombre de archivo.obvobex y exporta el idioma establecido en la variable idioma
    'y buscas los labels y los "traduces".

#Region "Declaracion de variables"
    'Muy importante , la variable proyecto cumplirá dos funciones : 1. 
    'de identificar si el proyecto ha sido guardado alguna vez. 2. De guardar el proyecto señalando la ruta.
    Public proyecto As String
    ''' <summary>
    ''' Starts False, with the path below starting as Nothing; both are Public fields, so any code
    ''' holding the form can change the saved state directly.
    ''' </summary>
    Public proyecto_guardado As Boolean
    Public ruta_proyecto_guardado As String
    Public mensaje_acusete As String
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned, and reading a member of it before
    ''' then throws a NullReferenceException.
    ''' </summary>
    Public vision As parametros_de_visualizacion_2d
    Public proyecto_vacio_para_comparacion As String
    ''' <summary>
    ''' This field and the ten after it share the type subbajo; each is a separate reference that
    ''' stays Nothing until assigned, and two fields would share one instance only if assigned the
    ''' same object.
    ''' </summary>
    Public lab218 As subbajo
    Public lab218a As subbajo
    Public lab118a As subbajo
    Public mb118 As subbajo
    Public sw3400 As subbajo
    Public sb118a As subbajo
    Public w118d As subbajo
    Public bpw121 As subbajo
    Public diva As subbajo
    Public stb118 As subbajo
    Public stb218 As subbajo
    ''' <summary>
    ''' The ten fields from here down to la208ad are typed altavozarray and follow the same rule:
    ''' each stays Nothing until some code assigns it.
    ''' </summary>
    Public la212n As altavozarray
    Public la212a As altavozarray
    Public la112a As altavozarray
    Public la108a As altavozarray
    Public la_twin As altavozarray
    Public evo212 As altavozarray
    Public la205 As altavozarray
    Public st112 As altavozarray
    Public la115p As altavozarray
    Public la208ad As altavozarray
    ''' <summary>
    ''' The only field typed linearray, also Nothing until assigned.
    ''' </summary>
    Public line_array As linearray
#Region "Declaraciones para instalaciones"
    ''' <summary>
    ''' A class-level Dim is Private in Visual Basic, so this flag and the next are visible only
    ''' inside this class; both start False.
    ''' </summary>
    Dim mouse_instalacion As Boolean
    Dim mouse_aereo As Boolean

    ''' <summary>
    ''' Public Single starting at 0 rather than 1; like every field here, it has no value until
    ''' other code assigns one.
    ''' </summary>
    Public factorzoom_instalacion As Single
    ''' <summary>
    ''' Integer pairs, unlike the Double and Single coordinates kept elsewhere in the class, so any
    ''' value copied in from them loses its fractional part.
    ''' </summary>
    Dim guarda_x As Integer
    Dim guarda_y As Integer
    ''' <summary>
    ''' The trailing underscore is part of the field name, so it must be written this way wherever
    ''' it is used.
    ''' </summary>
    Dim superx_instalacion_ As Integer
    Dim supery_instalacion_ As Integer

    ''' <summary>
    ''' Private counter that starts at 0.
    ''' </summary>
    Dim numerodealtavocetes As Integer

    'Fin de variables de instalación.
    'Variables para la animación y el angulamiento.
    Public mute_master_ As Button
    ''' <summary>
    ''' Same control types as the per-channel gain, delay and mute controls for channels 11 to 16
    ''' declared below, but without WithEvents, so a Handles clause cannot bind to these fields and
    ''' any handler must be attached with AddHandler.
    ''' </summary>
    Public gain_master_ As NumericUpDown
    Public delay_master_ As NumericUpDown

   
    ''' <summary>
    ''' Public Integer that starts at 0.
    ''' </summary>
    Public numerodesuperficies As Integer
    ''' <summary>
    ''' Stored in memoria/comparacion pairs for each axis, all Double, so comparing the two values
    ''' of a pair is an exact floating-point comparison.
    ''' </summary>
    Public memoria_frecuencia_x As Double
    Public comparacion_frecuencia_x As Double
    Public memoria_frecuencia_y As Double
    Public comparacion_frecuencia_y As Double
    ''' <summary>
    ''' Starts False and changes only when some code sets it.
    ''' </summary>
    Public colores_cambiados As Boolean

#End Region
#Region "Declaraciones para Respuestas de frecuencia"
    ''' <summary>
    ''' Double; cajafrecuencia.Value is Decimal, so storing a value from that control here needs a
    ''' conversion.
    ''' </summary>
    Public frecuencia_ahora As Double
    ''' <summary>
    ''' Double that reads 0 until assigned.
    ''' </summary>
    Public raiz_n_de_2 As Double
    Public nivel_ahora_db As Double
    ''' <summary>
    ''' Two independent flags, both False at start.
    ''' </summary>
    Public mouse_campo As Boolean
    Public mouse_frecuencia As Boolean
#End Region
#Region "Declaraciones para la poblacion"
    ''' <summary>
    ''' Paired with the xapreta/yapreta and xsuelta/ysuelta coordinates below, which are Doubles and
    ''' keep their last values until overwritten.
    ''' </summary>
    Public boton_izquierdo_apretado As Boolean
    Public xapreta As Double
    Public yapreta As Double
    Public xsuelta As Double
    Public ysuelta As Double
    ''' <summary>
    ''' Integer counter that starts at 0.
    ''' </summary>
    Public numero_de_humanos As Integer
#End Region
#Region "Declaraciones para la clase linea"
    Public indicedmenor As Double
    ''' <summary>
    ''' These drawing-mode Booleans are independent fields; nothing in their declarations stops more
    ''' than one from being True at once, so any exclusivity has to be kept by the code that sets
    ''' them.
    ''' </summary>
    Public dibujando As Boolean
    Public borrando As Boolean
    ''' <summary>
    ''' Integer that starts at 0.
    ''' </summary>
    Public indicador_borrar As Integer
    Public dibujando_humanos As Boolean
    Public midiendo As Boolean
    Public dibujando_superficie As Boolean
#End Region

    'nuevas declaraciones para la versión 1.3 de obvobex

    'nuevo a partir de la 1.1 beta
    Public xahora As Double
    ''' <summary>
    ''' Pairs with xahora above for the plane view, while the aerial set below keeps three
    ''' coordinates: x, y and z.
    ''' </summary>
    Public yahora As Double
    Public xahora_aereo As Double
    Public yahora_aereo As Double
    Public zahora_aereo As Double

    ''' <summary>
    ''' Typed arreglo and Nothing until assigned.
    ''' </summary>
    Public arrayzalvaria As arreglo

    ''' <summary>
    ''' System.Drawing.Bitmap implements IDisposable, so the instance held here owns GDI+ memory
    ''' until it is disposed.
    ''' </summary>
    Private base As System.Drawing.Bitmap

    'Para visión aérea

    'Para instalaciones
    Private xinicio As Single
    ''' <summary>
    ''' Start and end points are Singles; the plane-view set uses x and y, while the aerial set
    ''' below uses x and z.
    ''' </summary>
    Private yinicio As Single
    Private xfinal As Single
    Private yfinal As Single
    Private xinicio_aereo As Single
    Private zinicio_aereo As Single
    Private xfinal_aereo As Single
    Private zfinal_aereo As Single
    ''' <summary>
    ''' Double-precision corner values; the double underscore is part of each name, and the aerial
    ''' pair below again swaps y for z.
    ''' </summary>
    Private xizquierdo__ As Double
    Private yabajo__ As Double
    Private xizquierdo__aereo As Double
    Private zabajo__aereo As Double

    'para la exportacion a excel de las respuestas de frecuencia
    Private datos As String

    'para las modificaciones del list box
    Private grilladibujada As Boolean
    ''' <summary>
    ''' Starts False, like grilladibujada above.
    ''' </summary>
    Private aparecetexto As Boolean

    'Para el ajuste de la grilla

    'Para el ajuste de la grilla en db

    Private PosicionMouseElemento As Point
    ''' <summary>
    ''' Typed Object, so it can hold any control, but using its members needs a cast or late
    ''' binding.
    ''' </summary>
    Private labelseleccionado As Object
    ''' <summary>
    ''' Kept as Strings, so any arithmetic on them needs parsing first.
    ''' </summary>
    Private momentox As String
    Private momentoy As String


#End Region

#Region " Código generado por el Diseñador de Windows Forms "

    ''' <summary>
    ''' Designer-created container for the form's non-visual components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Friend WithEvents lets handlers bind with Handles clauses; assigning a new control to one of
    ''' these fields moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents botongenerar As System.Windows.Forms.Button
    Friend WithEvents barray As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal clamped between Minimum and Maximum, so out-of-range
    ''' assignments are rejected by the control.
    ''' </summary>
    Friend WithEvents cajafrecuencia As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' One of four file-dialog fields, with OpenFileDialog2, SaveFileDialog1 and guardadatos; a
    ''' chosen FileName is meaningful only when ShowDialog returns DialogResult.OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents respfrecuencia As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 when nothing is selected, so reading the selection must
    ''' allow for that case.
    ''' </summary>
    Friend WithEvents anchobanda As System.Windows.Forms.ComboBox
    Friend WithEvents elijesmoothing As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' The first of the npsfinmediato readout labels, which run from this unnumbered one through
    ''' npsfinmediato10; Label.Text is always a String.
    ''' </summary>
    Friend WithEvents npsfinmediato As System.Windows.Forms.Label
    Friend WithEvents frecinmediata As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato2 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato3 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog2 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents guardadatos As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato5 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato4 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato9 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato10 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato8 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato7 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents npsfinmediato6 As System.Windows.Forms.Label
    Friend WithEvents setarray As System.Windows.Forms.Button
    Friend WithEvents barrax As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Both coordinate readouts here and the memoria pair below are TextBoxes, so their values
    ''' arrive as text and must be parsed.
    ''' </summary>
    Friend WithEvents xinmediato As System.Windows.Forms.TextBox
    Friend WithEvents yinmediato As System.Windows.Forms.TextBox
    Friend WithEvents ymemoria As System.Windows.Forms.TextBox
    Friend WithEvents xmemoria As System.Windows.Forms.TextBox
    Friend WithEvents subs As System.Windows.Forms.Button
    Friend WithEvents colores As System.Windows.Forms.PictureBox
    Friend WithEvents boton_instalacion As System.Windows.Forms.Button
    Friend WithEvents crosover As System.Windows.Forms.Button
    Friend WithEvents botonopciones As System.Windows.Forms.Button
    Friend WithEvents boton_microfonos As System.Windows.Forms.Button
    Friend WithEvents lineas As System.Windows.Forms.Button
    Friend WithEvents acercade As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    ''' <summary>
    ''' Holds the microphone controls: borramic1 to borramic10, check_mic7 to check_mic10, and mico9
    ''' and mico10.
    ''' </summary>
    Friend WithEvents panelmicrofonos As System.Windows.Forms.Panel
    Friend WithEvents borramic10 As System.Windows.Forms.Button
    Friend WithEvents borramic9 As System.Windows.Forms.Button
    Friend WithEvents borramic8 As System.Windows.Forms.Button
    Friend WithEvents borramic5 As System.Windows.Forms.Button
    Friend WithEvents borramic6 As System.Windows.Forms.Button
    Friend WithEvents borramic7 As System.Windows.Forms.Button
    Friend WithEvents borramic4 As System.Windows.Forms.Button
    Friend WithEvents borramic1 As System.Windows.Forms.Button
    Friend WithEvents borramic2 As System.Windows.Forms.Button
    Friend WithEvents borramic3 As System.Windows.Forms.Button
    Friend WithEvents check_mic10 As System.Windows.Forms.CheckBox
    Friend WithEvents mico10 As System.Windows.Forms.Button
    Friend WithEvents check_mic9 As System.Windows.Forms.CheckBox
    Friend WithEvents mico9 As System.Windows.Forms.Button
    Friend WithEvents check_mic8 As System.Windows.Forms.CheckBox
    Friend WithEvents check_mic7 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cajax has fields for channels 11 to 16, while cajay is declared only for channel 13.
    ''' </summary>
    Friend WithEvents cajay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents cajax13_bajos As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Channels 11 to 16 each have a mute, gain, fase, rotacion, delay and set control; keeping
    ''' each family in step means touching all six indexes.
    ''' </summary>
    Friend WithEvents mute16_bajos As System.Windows.Forms.Button
    Friend WithEvents mute15_bajos As System.Windows.Forms.Button
    Friend WithEvents mute14_bajos As System.Windows.Forms.Button
    Friend WithEvents mute13_bajos As System.Windows.Forms.Button
    Friend WithEvents mute12_bajos As System.Windows.Forms.Button
    Friend WithEvents mute11_bajos As System.Windows.Forms.Button
    Friend WithEvents gain16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents gain11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents fase16_bajos As System.Windows.Forms.Button
    Friend WithEvents fase15_bajos As System.Windows.Forms.Button
    Friend WithEvents fase14_bajos As System.Windows.Forms.Button
    Friend WithEvents fase13_bajos As System.Windows.Forms.Button
    Friend WithEvents fase12_bajos As System.Windows.Forms.Button
    Friend WithEvents fase11_bajos As System.Windows.Forms.Button
    Friend WithEvents set15 As System.Windows.Forms.Button
    Friend WithEvents set16 As System.Windows.Forms.Button
    Friend WithEvents rotacion15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay15_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay16_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents set14 As System.Windows.Forms.Button
    Friend WithEvents set13 As System.Windows.Forms.Button
    Friend WithEvents set12 As System.Windows.Forms.Button
    Friend WithEvents set11 As System.Windows.Forms.Button
    Friend WithEvents rotacion11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents rotacion14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay11_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay12_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay14_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents delay13_bajos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label72 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panel grouping angulacion, numerodeclusters_creararray and aceptar_creararray, together with
    ''' the x and y boxes declared with them.
    ''' </summary>
    Friend WithEvents Panelcreararray As System.Windows.Forms.Panel
    Friend WithEvents angulacion As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents numerodeclusters_creararray As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents y As System.Windows.Forms.NumericUpDown
    Friend WithEvents x As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents aceptar_creararray As System.Windows.Forms.Button
    Friend WithEvents recipiente As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Paired with barrax_instalacion, the installation counterparts of barray and barrax above.
    ''' </summary>
    Friend WithEvents barray_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents barrax_instalacion As System.Windows.Forms.PictureBox
    Friend WithEvents panelinstalacion As System.Windows.Forms.Panel
    ''' <summary>
    ''' The labels from here to Label83 share panelinstalacion's section of the form.
    ''' </summary>
    Friend WithEvents nombre_array_en_instalacion As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents pesodelsistema_instalacion As System.Windows.Forms.Label
    Friend WithEvents longituddelsistema_instalacion As System.Windows.Forms.Label
    Friend WithEvents numerodecajas_instalacion As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents dibujahumano_boton As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label55 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextBoxes again, so any installation coordinate shown or entered here is text.
    ''' </summary>
    Friend WithEvents y_actual_instalacion As System.Windows.Forms.TextBox
    Friend WithEvents x_actual_instalacion As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox16 down to ComboBox2 are fifteen separate fields; ComboBox1, ComboBox18 and
    ''' ComboBox19 are declared apart from them.
    ''' </summary>
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox19 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboSubPropio As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    ''' <summary>
    ''' jTempFaren and jTempCelcius are two separate controls; nothing here links their values, so
    ''' keeping them consistent is up to their handlers.
    ''' </summary>
    Friend WithEvents jTempFaren As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label353 As System.Windows.Forms.Label
    Friend WithEvents jHumedad As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents jTempCelcius As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label355 As System.Windows.Forms.Label
    ''' <summary>
    ''' Checked starts False unless set in the designer or by code.
    ''' </summary>
    Friend WithEvents jAirAttenuation As System.Windows.Forms.CheckBox

#End Region


End Class
