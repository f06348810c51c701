' Replacement for the outside driver library: a value that a driver read for a subscriber.

Namespace MfgControl.AdvancedHMI.Drivers.Common
    Public Class PlcComEventArgs
        Inherits EventArgs

        Public Sub New(Value As String)
            Me.Value = Value
        End Sub

        ''' <summary>
        ''' "True" or "False" for a coil or discrete input, the signed number for a register.
        ''' </summary>
        Public ReadOnly Property Value As String
    End Class
End Namespace
