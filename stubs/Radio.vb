''' <summary>
''' A stand-in for the Icom radio on the CI-V line (a device stand-in, not a model of a real set).
''' It makes a pseudo-terminal, links it under a port name in the working folder, echoes every byte
''' the program sends, as the one-wire bus does, and answers the frames addressed to it from its own
''' frequency, mode and tuning step, printing one line for each frame it takes.
''' </summary>
Public Class Radio
    Implements IDisposable

    Public Const Address As Byte = &H58
    Public Frequency As Long
    Public Mode As Byte
    Public TuningStep As Byte
    ''' <summary>Every frame addressed to the radio, FE FE to FD.</summary>
    Public ReadOnly Frames As New List(Of Byte())

    Const O_RDWR As Integer = 2, O_NOCTTY As Integer = &H100, POLLIN As Short = 1
    ReadOnly master, slave As Integer
    ReadOnly link As String
    ReadOnly listener As Thread
    Dim stopping As Boolean

    Structure PollFd
        Dim fd As Integer
        Dim events, revents As Short
    End Structure

    <DllImport("libc", SetLastError:=True)> Shared Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc")> Shared Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function close(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function poll(ByRef fd As PollFd, count As UInteger, milliseconds As Integer) As Integer
    End Function
    <DllImport("libc")> Shared Function read(fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Shared Function write(fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")> Shared Function tcgetattr(fd As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Shared Function tcsetattr(fd As Integer, action As Integer, termios As Byte()) As Integer
    End Function
    <DllImport("libc")> Shared Sub cfmakeraw(termios As Byte())
    End Sub
    <DllImport("libc")> Shared Function symlink(target As String, path As String) As Integer
    End Function
    <DllImport("libc")> Shared Function unlink(path As String) As Integer
    End Function

    Public Sub New(portName As String, frequency As Long)
        Me.Frequency = frequency
        master = posix_openpt(O_RDWR Or O_NOCTTY)
        If master < 0 Then Throw New IO.IOException("posix_openpt: " & Marshal.GetLastWin32Error())
        grantpt(master)
        unlockpt(master)
        Dim terminal = Marshal.PtrToStringAnsi(ptsname(master))
        ' The radio keeps the slave side open, raw, so that reading the master does not fail each
        ' time the program closes its port.
        slave = open(terminal, O_RDWR Or O_NOCTTY)
        Dim termios(127) As Byte
        tcgetattr(slave, termios)
        cfmakeraw(termios)
        tcsetattr(slave, 0, termios)
        link = IO.Path.GetFullPath(portName)
        unlink(link)
        symlink(terminal, link)
        listener = New Thread(AddressOf Listen) With {.IsBackground = True}
        listener.Start()
    End Sub

    ''' <summary>
    ''' Reads the line until Dispose. It closes the terminal itself, so that no read of its can reach
    ''' a later radio's terminal under a reused descriptor.
    ''' </summary>
    Sub Listen()
        Dim buffer(255) As Byte
        Dim frame As New List(Of Byte)
        Dim waiting As New PollFd With {.fd = master, .events = POLLIN}
        Do Until stopping
            If poll(waiting, 1, 50) <= 0 Then Continue Do
            Dim count = read(master, buffer, New IntPtr(buffer.Length)).ToInt32()
            If count <= 0 Then Continue Do
            write(master, buffer, New IntPtr(count))
            For i = 0 To count - 1
                ' A frame starts with FE FE; bytes outside a frame are ignored.
                If frame.Count < 2 Then
                    If buffer(i) = &HFE Then frame.Add(buffer(i)) Else frame.Clear()
                Else
                    frame.Add(buffer(i))
                    If buffer(i) = &HFD Then
                        Take(frame.ToArray())
                        frame.Clear()
                    End If
                End If
            Next
        Loop
        close(slave)
        close(master)
    End Sub

    ''' <summary>Answers a frame FE FE to from command data FD, if it is addressed to the radio.</summary>
    Sub Take(frame As Byte())
        If frame.Length < 6 OrElse frame(2) <> Address Then Return
        Dim data = frame.Skip(5).Take(frame.Length - 6).ToArray()
        Dim reply As Byte() = {&HFA}
        SyncLock Frames
            Frames.Add(frame)
            Select Case frame(4)
                Case &H3
                    If data.Length = 0 Then reply = New Byte() {&H3}.Concat(ToBcd(Frequency)).ToArray()
                Case &H5
                    If data.Length = 5 Then Frequency = FromBcd(data) : reply = {&HFB}
                Case &H6
                    If data.Length = 1 Then Mode = data(0) : reply = {&HFB}
                Case &H10
                    If data.Length = 1 Then TuningStep = data(0) : reply = {&HFB}
            End Select
        End SyncLock
        Dim answer = New Byte() {&HFE, &HFE, frame(3), Address}.Concat(reply).Concat({CByte(&HFD)}).ToArray()
        write(master, answer, New IntPtr(answer.Length))
        Console.WriteLine("{0} -> {1} | {2} Hz, mód {3}, krok {4}", Hex(frame), If(reply(0) = &HFA, "NG", Hex(answer)), Frequency, Mode, TuningStep)
    End Sub

    ''' <summary>Five BCD bytes, the 10 Hz and 1 Hz digits first.</summary>
    Shared Function ToBcd(hertz As Long) As Byte()
        Dim bytes(4) As Byte
        For i = 0 To 4
            Dim pair = CInt(hertz Mod 100)
            bytes(i) = CByte((pair \ 10) * 16 + pair Mod 10)
            hertz \= 100
        Next
        Return bytes
    End Function

    Shared Function FromBcd(bytes As Byte()) As Long
        Dim hertz As Long = 0
        For i = 4 To 0 Step -1
            hertz = hertz * 100 + (bytes(i) \ 16) * 10 + bytes(i) Mod 16
        Next
        Return hertz
    End Function

    Shared Function Hex(bytes As Byte()) As String
        Return String.Join(" ", bytes.Select(Function(x) x.ToString("X2")))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        unlink(link)
        stopping = True
        listener.Join()
    End Sub
End Class
