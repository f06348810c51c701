' Replacement for the outside driver library: the type that every driver implements and that the
' controls talk to through their ComComponent.
Imports MfgControl.AdvancedHMI.Drivers.Common

Namespace MfgControl.AdvancedHMI.Drivers
    Public Interface IComComponent
        ''' <summary>
        ''' While True, the driver polls none of its subscribed addresses.
        ''' </summary>
        Property DisableSubscriptions As Boolean

        ''' <summary>
        ''' Hands each new value read at PLCAddress to Callback on the UI thread.
        ''' </summary>
        Sub Subscribe(PLCAddress As String, Callback As EventHandler(Of PlcComEventArgs))

        Function Read(PLCAddress As String) As String

        Sub Write(PLCAddress As String, Value As String)
    End Interface
End Namespace
