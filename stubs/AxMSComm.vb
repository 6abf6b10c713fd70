' Stand-in for AxMSCommLib.AxMSComm, the MSComm serial-port ActiveX control (a device). It is a
' plain, inert control with what Form1's designer code sets; no code of the program talks to the port.
Namespace AxMSCommLib

    Public Class AxMSComm
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property ContainingControl As ContainerControl
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
