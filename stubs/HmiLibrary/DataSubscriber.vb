' Replacement for the outside control library: a component that follows one address and raises
' DataChanged with each new value.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common

Namespace AdvancedHMIControls
    Public Class DataSubscriber
        Inherits Component
        Implements ISupportInitialize

        Public Event DataChanged As EventHandler(Of PlcComEventArgs)

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property ComComponent As IComComponent
        Public Property PLCAddressValue As PLCAddressItem
        ''' <summary>
        ''' The last value read, as text.
        ''' </summary>
        Public Property Value As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If ComComponent IsNot Nothing AndAlso PLCAddressValue IsNot Nothing Then
                ComComponent.Subscribe(PLCAddressValue.PLCAddress, AddressOf ComComponent_DataReceived)
            End If
        End Sub

        Private Sub ComComponent_DataReceived(sender As Object, e As PlcComEventArgs)
            Value = e.Value
            RaiseEvent DataChanged(Me, e)
        End Sub
    End Class
End Namespace
