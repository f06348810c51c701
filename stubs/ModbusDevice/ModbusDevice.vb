' Device stand-in: a Modbus TCP server that holds coils, discrete inputs, input registers and
' holding registers, all zero at start, for the motion controller or the remote I/O coupler.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class ModbusDevice
    ' Indexed by the first digit of a five-digit address: 0 coils, 1 discrete inputs, 3 input
    ' registers, 4 holding registers. Bits hold 0 or 1, registers 0 to 65535.
    Private ReadOnly Tables(4)() As Integer
    Private ReadOnly Listener As TcpListener

    Public Sub New(Address As String)
        For Each Table In {0, 1, 3, 4}
            Tables(Table) = New Integer(65535) {}
        Next
        Listener = New TcpListener(IPAddress.Parse(Address), 502)
    End Sub

    Public Sub Start()
        Listener.Start()
        StartThread(Sub()
                        Do
                            Dim Client = Listener.AcceptTcpClient()
                            StartThread(Sub() Serve(Client))
                        Loop
                    End Sub)
    End Sub

    Private Shared Sub StartThread(Body As ThreadStart)
        Dim Worker As New Thread(Body) With {.IsBackground = True}
        Worker.Start()
    End Sub

    ''' <summary>
    ''' Sets any table by five-digit address, as the drive's own status would.
    ''' </summary>
    Public Sub SetValue(PLCAddress As String, Value As Integer)
        Dim Table = Tables(Val(PLCAddress(0)))
        SyncLock Tables
            Table(CInt(PLCAddress.Substring(1)) - 1) = If(PLCAddress(0) < "3"c, If(Value <> 0, 1, 0), Value And &HFFFF)
        End SyncLock
    End Sub

    Public Function GetValue(PLCAddress As String) As Integer
        SyncLock Tables
            Return Tables(Val(PLCAddress(0)))(CInt(PLCAddress.Substring(1)) - 1)
        End SyncLock
    End Function

    ''' <summary>
    ''' Answers one client's requests until it disconnects.
    ''' </summary>
    Private Sub Serve(Client As TcpClient)
        Using Client
            Dim Stream = Client.GetStream()
            Try
                Do
                    Dim Header = ReadBytes(Stream, 7)
                    Dim Request = ReadBytes(Stream, (CInt(Header(4)) << 8 Or Header(5)) - 1)
                    Dim Reply = Answer(Request)
                    Header(4) = CByte(Reply.Length + 1 >> 8)
                    Header(5) = CByte(Reply.Length + 1 And &HFF)
                    Stream.Write(Header, 0, 7)
                    Stream.Write(Reply, 0, Reply.Length)
                Loop
            Catch ex As IOException
                ' The client closed the connection.
            End Try
        End Using
    End Sub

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

    ''' <summary>
    ''' Returns the reply PDU to a request PDU: function code, then two 16-bit fields.
    ''' </summary>
    Private Function Answer(Request As Byte()) As Byte()
        Dim FunctionCode = Request(0)
        Dim Start = CInt(Request(1)) << 8 Or Request(2)
        ' The number of bits or registers to read, or the value to write.
        Dim Field2 = CInt(Request(3)) << 8 Or Request(4)
        ' Function codes 1 to 4 read coils, discrete inputs, holding and input registers; 5 and 6
        ' write a coil and a holding register.
        Dim Table = {-1, 0, 1, 4, 3, 0, 4, -1}(Math.Min(FunctionCode, 7))
        If Table < 0 Then Return {CByte(FunctionCode Or &H80), 1}
        Dim Count = If(FunctionCode > 4, 1, Field2)
        If Count = 0 OrElse Start + Count > 65536 Then Return {CByte(FunctionCode Or &H80), 2}
        SyncLock Tables
            Select Case FunctionCode
                Case 1, 2
                    Dim Bits(2 + (Count + 7) \ 8 - 1) As Byte
                    Bits(0) = FunctionCode
                    Bits(1) = CByte(Bits.Length - 2)
                    For Index = 0 To Count - 1
                        Bits(2 + Index \ 8) = Bits(2 + Index \ 8) Or CByte(Tables(Table)(Start + Index) << (Index Mod 8))
                    Next
                    Return Bits
                Case 3, 4
                    Dim Words(2 + 2 * Count - 1) As Byte
                    Words(0) = FunctionCode
                    Words(1) = CByte(2 * Count)
                    For Index = 0 To Count - 1
                        Words(2 + 2 * Index) = CByte(Tables(Table)(Start + Index) >> 8)
                        Words(3 + 2 * Index) = CByte(Tables(Table)(Start + Index) And &HFF)
                    Next
                    Return Words
                Case Else
                    Dim Value = If(FunctionCode = 5, If(Field2 = &HFF00, 1, 0), Field2)
                    Tables(Table)(Start) = Value
                    Console.WriteLine(Table & (Start + 1).ToString("0000") & "=" & Value)
                    Return Request
            End Select
        End SyncLock
    End Function
End Class
