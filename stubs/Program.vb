''' <summary>
''' Runs the stand-in radio: CivRadio.exe [port name, COM14 if none] [start frequency in Hz].
''' The port is linked in the working folder, where the program must run to find it.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim portName = If(args.Length > 0, args(0), "COM14")
        Dim frequency = If(args.Length > 1, CLng(args(1)), 145500000L)
        Using radio As New Radio(portName, frequency)
            Console.WriteLine("Rádio {0:X2}h na {1}, {2} Hz", Radio.Address, IO.Path.GetFullPath(portName), frequency)
            Thread.Sleep(Timeout.Infinite)
        End Using
    End Sub
End Module
