' Stand-in for the SoftWIRE virtual instruments: a switch, an LED and two meters that paint
' themselves plainly (text and colour, no dial or bar), with the settings that src/ uses.
Namespace SoftWIRE.VI

    Public Enum Border
        Etched
        Raised
    End Enum

    Public Enum CaptionPlacement
        Top
    End Enum

    Public Enum TextDisplayStyle
        Auto
        Control
        Flat
    End Enum

    Public Enum ControlSurface
        Status
    End Enum

    Public Enum Position
        Position90
        Position180
    End Enum

    ''' <summary>
    ''' A text a block shows, in its font and colour, where Visible is set.
    ''' </summary>
    Public Class TextDisplay
        Public ReadOnly Property Visible As Boolean
        Public ReadOnly Property Text As String
        Public ReadOnly Property Font As Font
        Public ReadOnly Property Color As Color

        Public Sub New(ByVal visible As Boolean, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal style As TextDisplayStyle)
            Me.Visible = visible
            Me.Text = text
            Me.Font = font
            Me.Color = color
        End Sub

        ''' <summary>
        ''' Draws the given text, or the display's own when it is Nothing, centred in the area.
        ''' </summary>
        Friend Sub Draw(ByVal g As Graphics, ByVal area As Rectangle, Optional ByVal yazi As String = Nothing)
            If Not Visible Then Exit Sub
            Dim bicim As New StringFormat
            bicim.Alignment = StringAlignment.Center
            bicim.LineAlignment = StringAlignment.Center
            Using firca As New SolidBrush(Color)
                g.DrawString(If(yazi, Text), Font, firca, area, bicim)
            End Using
        End Sub
    End Class

    Public Class Caption
        Inherits TextDisplay

        Public Sub New(ByVal visible As Boolean, ByVal placement As CaptionPlacement, ByVal text As String, ByVal font As Font, ByVal color As Color, ByVal style As TextDisplayStyle)
            MyBase.New(visible, text, font, color, style)
        End Sub
    End Class

    Public Class ReadOnlyDisplay
        Inherits TextDisplay

        Public Sub New(ByVal visible As Boolean, ByVal font As Font, ByVal color As Color, ByVal style As TextDisplayStyle, ByVal precision As Integer)
            MyBase.New(visible, "", font, color, style)
        End Sub
    End Class

    ''' <summary>
    ''' What every instrument carries: its border, caption and surface.
    ''' </summary>
    Public Class Instrument
        Inherits SoftWIRE.Block

        Public Property Border As Border
        Public Property Caption As Caption
        Public Property ControlSurface As ControlSurface

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ''' <summary>The area below the caption's line.</summary>
        Protected Function Body() As Rectangle
            Dim alan As Rectangle = ClientRectangle
            If Caption IsNot Nothing AndAlso Caption.Visible Then
                alan.Y = alan.Y + Caption.Font.Height
                alan.Height = alan.Height - Caption.Font.Height
            End If
            Return alan
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder3D(e.Graphics, ClientRectangle, If(Border = Border.Raised, Border3DStyle.Raised, Border3DStyle.Etched))
            If Caption IsNot Nothing AndAlso Caption.Visible Then
                Caption.Draw(e.Graphics, New Rectangle(0, 0, Width, Caption.Font.Height))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' An on/off instrument: InputValue is its state, shown with OnText or OffText.
    ''' </summary>
    Public Class OnOffInstrument
        Inherits Instrument

        Private durum As Boolean

        Public Property OnText As TextDisplay
        Public Property OffText As TextDisplay

        ''' <summary>Raised when the state changes.</summary>
        Public Event DataReady As EventHandler

        Public Property InputValue As Boolean
            Get
                Return durum
            End Get
            Set(ByVal value As Boolean)
                If value = durum Then Exit Property
                durum = value
                Invalidate()
                RaiseEvent DataReady(Me, EventArgs.Empty)
            End Set
        End Property

        Protected Sub DrawState(ByVal g As Graphics, ByVal area As Rectangle)
            Dim yazi As TextDisplay = If(durum, OnText, OffText)
            If yazi IsNot Nothing Then yazi.Draw(g, area)
        End Sub
    End Class

    Public Class Led
        Inherits OnOffInstrument

        Public Property OnColor As Color
        Public Property OffColor As Color

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim alan As Rectangle = Body()
            alan.Inflate(-4, -4)
            Using firca As New SolidBrush(If(InputValue, OnColor, OffColor))
                e.Graphics.FillEllipse(firca, alan)
            End Using
            DrawState(e.Graphics, alan)
        End Sub
    End Class

    ''' <summary>
    ''' A click flips the switch and runs its block: OutputValue follows, DataReady is raised,
    ''' then PostRunBlock. Setting InputValue from code runs no PostRunBlock.
    ''' </summary>
    Public Class ToggleSwitch
        Inherits OnOffInstrument

        Public Property SwitchColor As Color

        Public Event PostRunBlock As EventHandler

        Public ReadOnly Property OutputValue As Boolean
            Get
                Return InputValue
            End Get
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            InputValue = Not InputValue
            RaiseEvent PostRunBlock(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim alan As Rectangle = Body()
            alan.Inflate(-3, -3)
            Using kalem As New Pen(SwitchColor)
                e.Graphics.DrawRectangle(kalem, alan)
            End Using
            DrawState(e.Graphics, alan)
        End Sub
    End Class

    ''' <summary>
    ''' A meter shows its Value as plain text where DisplayValue is set visible.
    ''' </summary>
    Public Class Meter
        Inherits Instrument

        Private deger As Decimal

        Public Property DisplayValue As ReadOnlyDisplay
        Public Property MinValue As Decimal
        Public Property MaxValue As Decimal
        Public Property HighAlarmColor As Color
        Public Property HighAlarmEnable As Boolean
        Public Property HighAlarmValue As Decimal
        Public Property LowAlarmColor As Color
        Public Property LowAlarmEnable As Boolean
        Public Property LowAlarmValue As Decimal
        Public Property MajorTickColor As Color
        Public Property MajorTickCount As Integer
        Public Property MinorTickColor As Color
        Public Property MinorTickCount As Integer
        Public Property LabelFont As Font
        Public Property LabelPrecision As Integer

        Public Property Value As Decimal
            Get
                Return deger
            End Get
            Set(ByVal value As Decimal)
                deger = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If DisplayValue IsNot Nothing Then DisplayValue.Draw(e.Graphics, Body(), deger.ToString())
        End Sub
    End Class

    Public Class AnalogMeter
        Inherits Meter

        Public Property DisplayValueAlignment As ContentAlignment
        Public Property HorizontalOffset As Integer
        Public Property VerticalOffset As Integer
        Public Property PointerColor As Color
        Public Property ScaleStretch As Integer
        Public Property StartPosition As Position
        Public Property StopPosition As Position
    End Class

    Public Class BarMeter
        Inherits Meter

        Public Property BarColor As Color
        Public Property TickLabelColor As Color
    End Class

End Namespace
