' The machine as the tests see it: both device stand-ins on the addresses in My.Settings, and the
' program's main form.

Module Machine
    Public ReadOnly Controller As ModbusDevice = StartDevice("127.0.0.1")
    Public ReadOnly Coupler As ModbusDevice = StartDevice("127.0.0.2")

    Public Function StartDevice(Address As String) As ModbusDevice
        Dim Device As New ModbusDevice(Address)
        Device.Start()
        Return Device
    End Function

    ''' <summary>
    ''' Shows MainForm's default instance, as the application framework does at the start.
    ''' </summary>
    Public Function ShowMainForm() As MainForm
        My.Forms.MainForm.Show()
        Return My.Forms.MainForm
    End Function
End Module
