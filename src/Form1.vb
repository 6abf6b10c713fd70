' Declares a Windows Forms window as a partial class: the controls it holds (text boxes, check
' boxes, combo boxes, picture boxes, SoftWIRE meters, LEDs, toggle switches and wires, and an
' AxMSComm control), two other forms created along with it, and per-instance string and integer
' state. Construction first calls the base constructor. It then runs InitializeComponent to build
' the controls, and only after that passes the form to SoftWIRE.Diagram.Initialize. Dispose
' releases the components container before the base form cleans up its own window and children.
Imports System.Windows.Forms
Imports SoftWIRE
Imports SoftWIRE.ISoftWIRE
Imports SoftWIRE.Description
Partial Public Class Form1

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' VB runs instance field initializers right after MyBase.New() and before the rest of the
    ''' constructor body, so each Form1 creates one Form2 and one Form3 before InitializeComponent
    ''' runs. Their constructors run at that moment even if neither form is ever shown.
    ''' </summary>
    Dim form2 As New Form2
    Dim form3 As New Form3
    ''' <summary>
    ''' A WithEvents field lets methods of this class with a Handles clause receive events from
    ''' whatever object the field holds. Assigning a new object detaches those handlers from the old
    ''' one and attaches them to the new one. Until it is assigned, the field is Nothing.
    ''' </summary>
    Friend WithEvents ErrorCatcher1 As ErrorCatcher
    ''' <summary>
    ''' AxMSComm1 wraps an ActiveX control through the AxMSCommLib interop assembly. Windows Forms
    ''' can only host it on a single-threaded apartment UI thread.
    ''' </summary>
    Friend WithEvents AxMSComm1 As AxMSCommLib.AxMSComm
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents chkhavaalma As System.Windows.Forms.CheckBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents chkmasterk As System.Windows.Forms.CheckBox
    Friend WithEvents chkmasterr As System.Windows.Forms.CheckBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents chkmastercatlaky As System.Windows.Forms.CheckBox
    Friend WithEvents BarMeter4 As SoftWIRE.VI.BarMeter
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkmastercatlakv As System.Windows.Forms.CheckBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    ''' <summary>
    ''' At class level Dim is the same as Private, so ay, baslik and baslik2 are visible only inside
    ''' Form1.
    ''' </summary>
    Dim ay As String
    ''' <summary>
    ''' tarih is Friend rather than private. Any code in the same assembly that holds a Form1
    ''' reference can read or overwrite it.
    ''' </summary>
    Friend tarih As String
    Dim baslik As String
    Dim baslik2 As String
    ''' <summary>
    ''' hab_hata is an Integer, so it starts at 0 for every new Form1 until code assigns it.
    ''' </summary>
    Dim hab_hata As Integer
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' The order matters. InitializeComponent creates and assigns the control fields, and
    ''' SoftWIRE.Diagram.Initialize then receives the form with those controls already in place.
    ''' Reversing the two calls would hand SoftWIRE a form whose control fields are still Nothing.
    ''' </summary>
    Public Sub New()
        ' The base Form constructor must run first. Only after it returns do the field
        ' initializers for form2 and form3 execute.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'SoftWIRE.Diagram diagram initialization
        SoftWIRE.Diagram.Initialize(Me)

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True when Dispose is called explicitly and False when called from the
        ' finalizer. Managed objects such as the components container are released only in the
        ' True case.
        If disposing Then
            ' This check avoids calling Dispose on a container reference that was never assigned,
            ' which would raise a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs on both paths. It destroys the window handle and disposes the
        ' child controls in the form's Controls collection.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These control fields sit after the components declaration. Their position inside the region
    ''' has no effect on behaviour, since all fields exist before the constructor body runs.
    ''' </summary>
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The Wire fields hold SoftWIRE.Wire objects. They are declared WithEvents like the visual
    ''' controls, so SoftWIRE events on them can be handled by methods of this form.
    ''' </summary>
    Friend WithEvents Wire14 As SoftWIRE.Wire
    Friend WithEvents Wire13 As SoftWIRE.Wire
    Friend WithEvents Wire12 As SoftWIRE.Wire
    Friend WithEvents Wire11 As SoftWIRE.Wire
    Friend WithEvents Wire10 As SoftWIRE.Wire
    Friend WithEvents Wire9 As SoftWIRE.Wire
    Friend WithEvents Wire3 As SoftWIRE.Wire
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents Wire2 As SoftWIRE.Wire
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToggleSwitch2 As SoftWIRE.VI.ToggleSwitch
    Friend WithEvents Led2 As SoftWIRE.VI.Led
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox

    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Button10 is a SoftWIRE.UI.Button, not the System.Windows.Forms.Button used by Button1,
    ''' Button2, Button6 and Button17. Its members and events follow the SoftWIRE type.
    ''' </summary>
    Friend WithEvents Button10 As SoftWIRE.UI.Button
    ''' <summary>
    ''' The three AnalogMeter fields and the four BarMeter fields are SoftWIRE.VI instruments. Like
    ''' the other controls, they are Nothing until InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents AnalogMeter1 As SoftWIRE.VI.AnalogMeter
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents AnalogMeter2 As SoftWIRE.VI.AnalogMeter
    Friend WithEvents AnalogMeter3 As SoftWIRE.VI.AnalogMeter
    Friend WithEvents Wire4 As SoftWIRE.Wire
    Friend WithEvents Wire5 As SoftWIRE.Wire
    Friend WithEvents Wire6 As SoftWIRE.Wire
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Wire7 As SoftWIRE.Wire
    Friend WithEvents Wire8 As SoftWIRE.Wire
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents chkmasterkayit As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents chkslavekayit As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents BarMeter1 As SoftWIRE.VI.BarMeter
    Friend WithEvents BarMeter2 As SoftWIRE.VI.BarMeter
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents BarMeter3 As SoftWIRE.VI.BarMeter
    ''' <summary>
    ''' haberlesme and the *_kaydetti integers are private per-instance fields, each starting at 0.
    ''' Two Form1 instances therefore never share these values.
    ''' </summary>
    Private haberlesme As Integer
    Private master_kaydetti As Integer
    Private slave_kaydetti As Integer
    Private senkron_kaydetti As Integer

    ''' <summary>
    ''' Identifiers containing the dotless ı are legal because VB accepts Unicode letters in names.
    ''' Any code referring to these fields must spell them with that exact character.
    ''' </summary>
    Private master_test_startı As Integer
    Private slave_test_startı As Integer
    Private senkron_test_startı As Integer
    ''' <summary>
    ''' animasyon and animas are two separate Integer fields, both 0 at construction, and writing
    ''' one does not change the other.
    ''' </summary>
    Private animasyon As Integer
    Private animas As Integer
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' slavehavaalma breaks the chk prefix used by the neighbouring check boxes. It must be
    ''' referenced by exactly this name.
    ''' </summary>
    Friend WithEvents slavehavaalma As System.Windows.Forms.CheckBox
    Friend WithEvents chkslavecatlakv As System.Windows.Forms.CheckBox
    Friend WithEvents chkslavecatlaky As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents chk15k As System.Windows.Forms.CheckBox
    Friend WithEvents chk15r As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chk86k As System.Windows.Forms.CheckBox
    Friend WithEvents chk86r As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Led1 As SoftWIRE.VI.Led
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToggleSwitch1 As SoftWIRE.VI.ToggleSwitch
    ''' <summary>
    ''' Wire1 is the last WithEvents field. Like every other control field here, it holds Nothing
    ''' until InitializeComponent runs inside the constructor.
    ''' </summary>
    Friend WithEvents Wire1 As SoftWIRE.Wire
#End Region


End Class
