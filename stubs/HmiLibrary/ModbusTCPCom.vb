' Replacement for the outside driver library: a small Modbus TCP client (function codes 1 to 6)
' that reads and writes by five-digit address and polls the subscribed addresses.
Imports System.IO
Imports System.Net.Sockets
Imports System.Threading
Imports MfgControl.AdvancedHMI.Drivers
Imports MfgControl.AdvancedHMI.Drivers.Common

Namespace AdvancedHMIDrivers
    Public Class ModbusTCPCom
        Inherits Component
        Implements ISupportInitialize, IComComponent

        Private Class Subscription
            Public Address As String
            Public Callback As EventHandler(Of PlcComEventArgs)
            Public LastValue As String
        End Class

        Private ReadOnly Subscriptions As New List(Of Subscription)
        ' A Windows Forms timer ticks only while the form's message loop runs, so nothing is polled
        ' before the form is shown and its VisibleChanged has put the addresses from settings in place.
        Private ReadOnly PollTimer As New System.Windows.Forms.Timer With {.Interval = 500}
        Private ReadOnly UiContext As SynchronizationContext
        Private ReadOnly ConnectionLock As New Object
        Private Client As TcpClient
        Private TransactionId As UShort
        Private Polling As Boolean
        Private m_IPAddress As String

        Public Sub New(container As IContainer)
            container.Add(Me)
            UiContext = New WindowsFormsSynchronizationContext()
            AddHandler PollTimer.Tick, AddressOf PollTimer_Tick
        End Sub

        Public Property DisableSubscriptions As Boolean Implements IComComponent.DisableSubscriptions
        Public Property IniFileName As String
        Public Property IniFileSection As String
        Public Property MaxReadGroupSize As Short
        ''' <summary>
        ''' True reads and writes a register high byte first, as Modbus sends it.
        ''' </summary>
        Public Property SwapBytes As Boolean = True
        Public Property SwapWords As Boolean
        Public Property TcpipPort As UShort = 502
        Public Property TimeOut As Integer = 3000
        Public Property UnitId As Byte = 1

        Public Property PollRateOverride As Integer
            Get
                Return PollTimer.Interval
            End Get
            Set(value As Integer)
                PollTimer.Interval = value
            End Set
        End Property

        ''' <summary>
        ''' A new address drops the open connection, so the next request goes to the new address.
        ''' </summary>
        Public Property IPAddress As String
            Get
                Return m_IPAddress
            End Get
            Set(value As String)
                If value = m_IPAddress Then Return
                SyncLock ConnectionLock
                    m_IPAddress = value
                    CloseConnection()
                End SyncLock
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            PollTimer.Start()
        End Sub

        Public Sub Subscribe(PLCAddress As String, Callback As EventHandler(Of PlcComEventArgs)) Implements IComComponent.Subscribe
            Subscriptions.Add(New Subscription With {.Address = PLCAddress, .Callback = Callback})
        End Sub

        Public Function Read(PLCAddress As String) As String Implements IComComponent.Read
            Dim Offset = CInt(PLCAddress.Substring(1)) - 1
            Select Case PLCAddress(0)
                Case "0"c, "1"c
                    ' Function code 1 reads a coil, 2 a discrete input; the reply is code, count, bits.
                    Dim Reply = Transact(If(PLCAddress(0) = "0"c, 1, 2), Offset, 1)
                    Return CStr((Reply(2) And 1) = 1)
                Case "3"c, "4"c
                    ' Function code 4 reads an input register, 3 a holding register.
                    Dim Reply = Transact(If(PLCAddress(0) = "3"c, 4, 3), Offset, 1)
                    Dim Value = If(SwapBytes, CInt(Reply(2)) << 8 Or Reply(3), CInt(Reply(3)) << 8 Or Reply(2))
                    Return CStr(If(Value > Short.MaxValue, Value - 65536, Value))
                Case Else
                    Throw New ArgumentException("Not a Modbus address: " & PLCAddress)
            End Select
        End Function

        Public Sub Write(PLCAddress As String, Value As String) Implements IComComponent.Write
            Dim Offset = CInt(PLCAddress.Substring(1)) - 1
            Select Case PLCAddress(0)
                Case "0"c
                    ' Function code 5 writes a coil: FF00 sets it, 0000 clears it.
                    Transact(5, Offset, If(CBool(Value), &HFF00, 0))
                Case "4"c
                    ' Function code 6 writes a holding register; negative numbers go as two's complement.
                    Dim Word = CInt(Value) And &HFFFF
                    Transact(6, Offset, If(SwapBytes, Word, (Word And &HFF) << 8 Or Word >> 8))
                Case Else
                    Throw New ArgumentException("Not a writable Modbus address: " & PLCAddress)
            End Select
        End Sub

        ''' <summary>
        ''' Sends one request of a function code with two 16-bit fields and returns the reply's PDU.
        ''' Any failure drops the connection, so the next request connects again.
        ''' </summary>
        Private Function Transact(FunctionCode As Byte, Field1 As Integer, Field2 As Integer) As Byte()
            SyncLock ConnectionLock
                Try
                    If Client Is Nothing Then
                        Client = New TcpClient With {.ReceiveTimeout = TimeOut, .SendTimeout = TimeOut}
                        If Not Client.ConnectAsync(m_IPAddress, TcpipPort).Wait(TimeOut) Then
                            Throw New TimeoutException("No answer from " & m_IPAddress)
                        End If
                    End If
                    TransactionId = CUShort((TransactionId + 1) And &HFFFF)
                    Dim Request As Byte() = {CByte(TransactionId >> 8), CByte(TransactionId And &HFF), 0, 0, 0, 6, UnitId,
                        FunctionCode, CByte(Field1 >> 8), CByte(Field1 And &HFF), CByte(Field2 >> 8), CByte(Field2 And &HFF)}
                    Dim Stream = Client.GetStream()
                    Stream.Write(Request, 0, Request.Length)
                    Dim Header = ReadBytes(Stream, 7)
                    Dim Reply = ReadBytes(Stream, (CInt(Header(4)) << 8 Or Header(5)) - 1)
                    If Header(0) <> Request(0) OrElse Header(1) <> Request(1) Then
                        Throw New IOException("Reply to another request")
                    End If
                    If (Reply(0) And &H80) <> 0 Then
                        Throw New IOException("Modbus exception " & Reply(1) & " at " & m_IPAddress)
                    End If
                    Return Reply
                Catch
                    CloseConnection()
                    Throw
                End Try
            End SyncLock
        End Function

        Private Shared Function ReadBytes(Source As Stream, Count As Integer) As Byte()
            Dim Buffer(Count - 1) As Byte
            Dim Done = 0
            Do While Done < Count
                Dim Received = Source.Read(Buffer, Done, Count - Done)
                If Received = 0 Then Throw New IOException("Connection closed")
                Done += Received
            Loop
            Return Buffer
        End Function

        Private Sub CloseConnection()
            If Client IsNot Nothing Then Client.Close()
            Client = Nothing
        End Sub

        ''' <summary>
        ''' Starts a poll of every subscribed address off the UI thread, unless one is still running.
        ''' </summary>
        Private Sub PollTimer_Tick(sender As Object, e As EventArgs)
            If DisableSubscriptions OrElse Polling OrElse Subscriptions.Count = 0 Then Return
            Polling = True
            Dim Addresses = Subscriptions.Select(Function(s) s.Address).Distinct().ToList()
            ThreadPool.QueueUserWorkItem(Sub() Poll(Addresses))
        End Sub

        Private Sub Poll(Addresses As List(Of String))
            Dim Values As New Dictionary(Of String, String)
            Try
                For Each Address In Addresses
                    Values(Address) = Read(Address)
                Next
            Catch ex As Exception
                ' No device or a dropped connection: what was read is handed on, the rest is tried
                ' again at the next poll.
            End Try
            UiContext.Post(Sub(state) Deliver(Values), Nothing)
        End Sub

        ''' <summary>
        ''' Runs on the UI thread and hands each subscriber a value that differs from its last one.
        ''' </summary>
        Private Sub Deliver(Values As Dictionary(Of String, String))
            Polling = False
            For Each Subscription In Subscriptions
                Dim Value As String = Nothing
                If Values.TryGetValue(Subscription.Address, Value) AndAlso Value <> Subscription.LastValue Then
                    Subscription.LastValue = Value
                    Subscription.Callback(Me, New PlcComEventArgs(Value))
                End If
            Next
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                PollTimer.Dispose()
                SyncLock ConnectionLock
                    CloseConnection()
                End SyncLock
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
