' Stand-in for the outside library's EtherNet/IP driver. Page2 holds one that nothing reads or
' writes, so it only keeps the values its designer sets and opens no connection.
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common

Namespace AdvancedHMIDrivers
    Public Class EthernetIPforCLXCom
        Inherits Component
        Implements ISupportInitialize, IComComponent

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property CIPConnectionSize As Integer
        Public Property DisableMultiServiceRequest As Boolean
        Public Property DisableSubscriptions As Boolean Implements IComComponent.DisableSubscriptions
        Public Property IniFileName As String
        Public Property IniFileSection As String
        Public Property IPAddress As String
        Public Property PollRateOverride As Integer
        Public Property Port As Integer
        Public Property ProcessorSlot As Byte
        Public Property Timeout As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Subscribe, Read and Write all throw NotSupportedException in this stub, unlike the
        ''' library's EtherNet/IP driver, which connects to the processor at IPAddress and reads,
        ''' writes and polls its tags.
        ''' </summary>
        Public Sub Subscribe(PLCAddress As String, Callback As EventHandler(Of PlcComEventArgs)) Implements IComComponent.Subscribe
            Throw New NotSupportedException("This stand-in opens no connection.")
        End Sub

        Public Function Read(PLCAddress As String) As String Implements IComComponent.Read
            Throw New NotSupportedException("This stand-in opens no connection.")
        End Function

        Public Sub Write(PLCAddress As String, Value As String) Implements IComComponent.Write
            Throw New NotSupportedException("This stand-in opens no connection.")
        End Sub
    End Class
End Namespace
