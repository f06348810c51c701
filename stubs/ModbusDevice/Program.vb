' Device stand-in's console: ModbusDevice.exe [address] listens on that address (default
' 127.0.0.1), port 502, prints each write it receives and takes lines such as 30001=30 to set a value.

Module Program
    Sub Main(args As String())
        Dim Address = If(args.Length > 0, args(0), "127.0.0.1")
        Dim Device As New ModbusDevice(Address)
        Device.Start()
        Console.WriteLine("Listening on " & Address & ":502")
        Dim Line = Console.ReadLine()
        Do While Line IsNot Nothing
            Dim Parts = Line.Split("="c)
            Try
                Device.SetValue(Parts(0).Trim(), CInt(Parts(1)))
            Catch ex As Exception
                Console.WriteLine("Expected a line such as 30001=30")
            End Try
            Line = Console.ReadLine()
        Loop
        ' The input has ended; keep serving.
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
