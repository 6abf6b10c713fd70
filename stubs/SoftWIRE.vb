' Stand-in for the SoftWIRE library: the blocks' common settings, the error catcher, the wires that
' carry a value from one block to another, and the diagram that joins them on a form. Only what
' src/ uses or a wire names is here.
Imports System.Reflection

Namespace SoftWIRE

    Public Enum DisplayFormat
        MessageBox
    End Enum

    ''' <summary>
    ''' The settings that every SoftWIRE block carries in designer code.
    ''' </summary>
    Public Class Block
        Inherits Control

        Public Property AllowThrowExceptions As Boolean
        Public Property CancelBlock As Boolean
        Public Property ControlIn As Boolean
        Public Property ControlName As String
        Public Property FormName As String
        Public Property [Namespace] As String
        Public Property SoftWIRE_Tag As Object
    End Class

    ''' <summary>
    ''' Inert: it sits off the form and catches nothing.
    ''' </summary>
    Public Class ErrorCatcher
        Inherits Block

        Public Property DisplayFormat As DisplayFormat
        Public Property FileName As String
        Public Property LogToFile As Boolean
    End Class

    ''' <summary>
    ''' Carries SourceProperty of the Source block to the Sink block each time the source raises
    ''' TriggerEvent. Source and Sink are "FormName.ControlName".
    ''' </summary>
    Public Class Wire
        Public Property AllowThrowExceptions As Boolean
        Public Property Beep As Boolean
        Public Property CancelBlock As Boolean
        Public Property ControlName As String
        Public Property Enable As Boolean
        Public Property FormName As String
        Public Property [Namespace] As String
        Public Property OneShotEnable As Boolean
        Public Property Sink As String
        Public Property SinkProperty As String
        Public Property Source As String
        Public Property SourceGroup As Integer
        Public Property SourceProperty As String
        Public Property TriggerEvent As String
        ''' <summary>The value the wire carried last.</summary>
        Public Property Value As Object

        ''' <summary>
        ''' Joins the wire where the form holds both ends and the source has the trigger event;
        ''' otherwise the wire stays unjoined.
        ''' </summary>
        Friend Sub Join(ByVal form As Form)
            Dim kaynak As Control = Find(form, Source)
            Dim hedef As Control = Find(form, Sink)
            If kaynak Is Nothing Or hedef Is Nothing Then Exit Sub
            Dim olay As EventInfo = kaynak.GetType().GetEvent(TriggerEvent)
            If olay Is Nothing Then Exit Sub
            olay.AddEventHandler(kaynak, New EventHandler(Sub(s, e) Carry(kaynak, hedef)))
        End Sub

        Private Shared Function Find(ByVal form As Form, ByVal yol As String) As Control
            Dim bulunan As Control() = form.Controls.Find(yol.Substring(yol.LastIndexOf(".") + 1), True)
            If bulunan.Length = 0 Then Return Nothing
            Return bulunan(0)
        End Function

        ''' <summary>
        ''' A wire into ControlIn runs the sink with the value, which it takes as its InputValue.
        ''' </summary>
        Private Sub Carry(ByVal kaynak As Control, ByVal hedef As Control)
            Value = kaynak.GetType().GetProperty(SourceProperty).GetValue(kaynak, Nothing)
            Dim ozellik As PropertyInfo = hedef.GetType().GetProperty(If(SinkProperty = "ControlIn", "InputValue", SinkProperty))
            ozellik.SetValue(hedef, Convert.ChangeType(Value, ozellik.PropertyType), Nothing)
        End Sub
    End Class

    Public Class Diagram
        ''' <summary>
        ''' Joins every wire that the form holds in its fields.
        ''' </summary>
        Public Shared Sub Initialize(ByVal form As Form)
            For Each alan As FieldInfo In form.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
                Dim tel As Wire = TryCast(alan.GetValue(form), Wire)
                If tel IsNot Nothing Then tel.Join(form)
            Next
        End Sub
    End Class

End Namespace

Namespace SoftWIRE.UI

    ''' <summary>
    ''' Form1 only declares one; nothing creates it.
    ''' </summary>
    Public Class Button
        Inherits SoftWIRE.Block
    End Class

End Namespace
