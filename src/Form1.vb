''' <summary>
''' Builds command frames in the byte array a and exchanges them over SerialPort1 with a device,
''' then turns the reply in b into on-screen text and numbers. Every frame starts with the four
''' bytes from Adresy and a command byte in a(5), then carries its data and ends with 253. The frame
''' goes out starting at index 1 through Serial_6, Serial_7 or Serial_11, which differ only in how
''' many bytes they send and whether they close the port afterwards. Menu items set the port name
''' and baud rate, and they send the mode, step and band presets; a timer can repeat the frequency
''' read. The arrays a and b, the string a_string and the field offset are shared by all methods, so
''' a must be fully filled before a Serial_ method is called.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Index in b of the lowest reply byte that gets decoded. Prijate_bajty reloads it from
    ''' NumericUpDown2 before Parse_1 and Numeric_set use it, so offset + 4 must stay within 36.
    ''' </summary>
    Dim offset As Integer = 12
    ''' <summary>
    ''' Outgoing frame with indices 0 to 36; a(0) is never sent because every write starts at index
    ''' 1. Bytes beyond the current frame length keep values from earlier frames but are not sent.
    ''' </summary>
    Dim a(36) As Byte
    Dim a1, a2, a3, a4, a5, a6, a7, a8, a9 As Byte
    ''' <summary>
    ''' Holds the zero-padded digit string from Koder, which Set_serial_F checks for length, and is
    ''' later overwritten by Parse_1 with the display text.
    ''' </summary>
    Dim a_string As String
    ''' <summary>
    ''' Reply buffer that is filled from index 1 upward. Slots the current reply does not reach keep
    ''' the bytes of the previous reply.
    ''' </summary>
    Dim b(36) As Byte
    Dim b1, b2, b3, b4, b5, b6, b7, b8, b9 As Byte
    Dim b_string As String


    ''' <summary>
    ''' Fills the four leading bytes of every frame. The values of NumericUpDown9 and
    ''' NumericUpDown10 are narrowed to Byte, so a value above 255 raises an OverflowException.
    ''' </summary>
    Sub Adresy()
        a(1) = 254
        a(2) = 254
        a(3) = NumericUpDown9.Value
        a(4) = NumericUpDown10.Value
    End Sub

    ''' <summary>
    ''' Turns NumericUpDown1 into five data bytes in a(6) to a(10), low digits first, two decimal
    ''' digits per byte. For example, 7123450 is padded to "007123450", which gives a(10)=0, a(9)=7,
    ''' a(8)=18 (16*1+2), a(7)=52 (16*3+4) and a(6)=80 (16*5+0).
    ''' </summary>
    Sub Koder()
        a_string = NumericUpDown1.Value.ToString
        ' Left-pads the number to nine digits; a nine-digit value passes through unchanged. The
        ' checks run from longest to shortest so that each value is padded only once.
        If a_string.Length = 8 Then a_string = "0" + a_string
        If a_string.Length = 7 Then a_string = "00" + a_string
        If a_string.Length = 6 Then a_string = "000" + a_string
        If a_string.Length = 5 Then a_string = "0000" + a_string
        If a_string.Length = 4 Then a_string = "00000" + a_string
        If a_string.Length = 3 Then a_string = "000000" + a_string
        ' Values of 99 or less are refused with a message in the title bar, and a(6) to a(10) are
        ' left as they were. The caller detects this case by reading a_string.Length again.
        If a_string.Length < 3 Then Me.Text = "zadej frekvenci od 100 kHz do 999 MHz" : Exit Sub
        ' The top digit is stored alone, as a plain value 0 to 9 rather than a packed pair.
        a(10) = a_string.Substring(0, 1)
        ' The first digit of each pair goes in the high four bits (times 16) and the second is
        ' added in the low four bits.
        a(9) = 16 * CByte(a_string.Substring(1, 1))
        a(9) = a(9) + CByte(a_string.Substring(2, 1))
        a(8) = 16 * CByte(a_string.Substring(3, 1))
        a(8) = a(8) + CByte(a_string.Substring(4, 1))
        a(7) = 16 * CByte(a_string.Substring(5, 1))
        a(7) = a(7) + CByte(a_string.Substring(6, 1))
        a(6) = 16 * CByte(a_string.Substring(7, 1))
        a(6) = a(6) + CByte(a_string.Substring(8, 1))
    End Sub

    ''' <summary>
    ''' Copies the five raw reply bytes, lowest first, into NumericUpDown13 to 17 without decoding
    ''' them. It relies on offset having been set by Prijate_bajty.
    ''' </summary>
    Sub Numeric_set()
        NumericUpDown13.Value = b(offset)
        NumericUpDown14.Value = b(offset + 1)
        NumericUpDown15.Value = b(offset + 2)
        NumericUpDown16.Value = b(offset + 3)
        NumericUpDown17.Value = b(offset + 4)


    End Sub
    ''' <summary>
    ''' Sends the six-byte read frame and then processes the reply. The port is closed and reopened
    ''' first, so a new port name or baud rate takes effect, and it is left open afterwards.
    ''' </summary>
    Sub Serial_6()
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(a, 1, 6)
        Threading.Thread.Sleep(100)
        ' After the 100 ms wait, reads at most 24 bytes, only as many as have already arrived. A
        ' late or short reply leaves the rest of b unchanged, and the loop does not wait between
        ' bytes.
        For i = 1 To 24
            If SerialPort1.BytesToRead > 0 Then
                b(i) = SerialPort1.ReadByte()
            End If
        Next
        Threading.Thread.Sleep(100)
        ' Order matters: Prijate_bajty loads offset from NumericUpDown2, and Parse_1 and
        ' Numeric_set then read b at that offset.
        Prijate_bajty()
        Parse_1()
        Numeric_set()

    End Sub

    ''' <summary>
    ''' Sends seven bytes: head, command, one sub-command byte and the end marker, or as many as the
    ''' caller's frame has. The reply is read into b but not shown or decoded.
    ''' </summary>
    Sub Serial_7(Optional count As Integer = 7)
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(a, 1, count)
        Threading.Thread.Sleep(100)
        For i = 1 To 24
            If SerialPort1.BytesToRead > 0 Then
                b(i) = SerialPort1.ReadByte()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Sends the eleven-byte frame made of the header, command, five data bytes and end byte. It
    ''' reads up to 24 reply bytes into b without displaying them, then closes the port.
    ''' </summary>
    Sub Serial_11()
        SerialPort1.Close()
        SerialPort1.Open()
        SerialPort1.Write(a, 1, 11)
        Threading.Thread.Sleep(100)
        For i = 1 To 24
            If SerialPort1.BytesToRead > 0 Then
                b(i) = SerialPort1.ReadByte()
            End If
        Next
        SerialPort1.Close()
    End Sub
    ''' <summary>
    ''' Read frame: the header, command 3 and the end byte, six bytes in total. The reply is shown
    ''' through Serial_6.
    ''' </summary>
    Sub Cti_serial_F()

        Adresy()
        a(5) = 3
        a(6) = 253
        Serial_6()
    End Sub

    ''' <summary>
    ''' Sends NumericUpDown1 as a set-frequency frame with command 5. a(11) is set only after Koder
    ''' because Koder fills a(6) to a(10).
    ''' </summary>
    Sub Set_serial_F()
        Adresy()
        a(5) = 5
        Koder()
        ' Koder leaves a_string shorter than three characters only when it has refused the value,
        ' so no frame is sent in that case.
        If a_string.Length < 3 Then Exit Sub
        a(11) = 253
        Serial_11()

    End Sub
    ''' <summary>
    ''' Sends the eleven-byte frame the caller has already built, then changes a(5) and a(6) into a
    ''' read frame and sends that too, so the display shows the result. a(5) and a(6) must not be
    ''' changed before Serial_11 has written the frame.
    ''' </summary>
    Sub Set_B()
        Serial_11()
        a(5) = 3
        a(6) = 253
        Serial_6()
    End Sub

    ''' <summary>
    ''' Six-byte frame with command 251 and no data; Serial_7 is given a count of 6 instead of its
    ''' default of 7.
    ''' </summary>
    Sub Send_OK()
        Adresy()
        a(5) = 251
        a(6) = 253
        Serial_7(6)
    End Sub
    ''' <summary>
    ''' Shows the five reply bytes from b(offset + 4) down to b(offset) as space-separated decimals.
    ''' With the bytes from the Koder example this gives "0 7 18 52 80".
    ''' </summary>
    Sub Prijate_bajty()
        ' Decimal is narrowed to Integer here; offset + 4 above 36 would raise an
        ' IndexOutOfRangeException in the next line.
        offset = NumericUpDown2.Value
        Me.b_string = b(offset + 4).ToString + " " + b(offset + 3).ToString + " " + b(offset + 2).ToString + " " + b(offset + 1).ToString + " " + b(offset).ToString
        TextBox2.Text = b_string
    End Sub

    ''' <summary>
    ''' Reverses the digit packing done by Koder. Each byte's high four bits (integer division by
    ''' 16) and low four bits (Mod 16) become one digit each, read from b(offset + 3) down to
    ''' b(offset). The byte b(offset + 4) is printed whole as the leading digit.
    ''' </summary>
    Sub Parse_1()
        a1 = b(offset + 4)
        a2 = Int(b(offset + 3) / 16)
        a3 = b(offset + 3) Mod 16
        a4 = Int(b(offset + 2) / 16)
        a5 = b(offset + 2) Mod 16
        a6 = Int(b(offset + 1) / 16)
        a7 = b(offset + 1) Mod 16
        a8 = Int(b(offset) / 16)
        a9 = b(offset) Mod 16
        ' Example: bytes 80, 52, 18, 7, 0 at offset to offset + 4 give "007.123 450 MHz", with the
        ' digits grouped three by three.
        Me.a_string = a1.ToString + a2.ToString + a3.ToString + "." + a4.ToString + a5.ToString + a6.ToString + " " + a7.ToString + a8.ToString + a9.ToString + " MHz"
        TextBox1.Text = a_string


    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Cti_serial_F()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Set_serial_F()

    End Sub

    ''' <summary>
    ''' SerialPort does not allow its PortName to be changed while the port is open, so it is closed
    ''' first. The next Serial_ call opens it again with the new settings.
    ''' </summary>
    Private Sub COM3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM3ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM3"
        SerialPort1.BaudRate = 9600
    End Sub

    Private Sub COM4ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM4ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM4"
        SerialPort1.BaudRate = 9600
    End Sub

    Private Sub COM5ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM5ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM5"
        SerialPort1.BaudRate = 9600
    End Sub

    Private Sub COM6ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM6ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM6"
        SerialPort1.BaudRate = 9600
    End Sub

    Private Sub COM7ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM7ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM7"
        SerialPort1.BaudRate = 9600
    End Sub

    ''' <summary>
    ''' The COM3 to COM7 items set 9600 baud, and the COM11 to COM14 items set 57600.
    ''' </summary>
    Private Sub COM11ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM11ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM11"
        SerialPort1.BaudRate = 57600
    End Sub

    Private Sub COM12ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM12ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM12"
        SerialPort1.BaudRate = 57600
    End Sub

    Private Sub COM13ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM13ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM13"
        SerialPort1.BaudRate = 57600
    End Sub

    Private Sub COM14ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COM14ToolStripMenuItem.Click
        SerialPort1.Close()
        SerialPort1.PortName = "COM14"
        SerialPort1.BaudRate = 57600
    End Sub

    ''' <summary>
    ''' Only the rate changes; it applies once a Serial_ method closes and reopens the port.
    ''' </summary>
    Private Sub BR9600ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BR9600ToolStripMenuItem.Click
        SerialPort1.BaudRate = 9600

    End Sub

    Private Sub BR57600ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BR57600ToolStripMenuItem.Click
        SerialPort1.BaudRate = 57600
    End Sub

    Private Sub PortToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PortToolStripMenuItem.Click
        Me.Text = "Port: " + SerialPort1.PortName + ", Baud: " + SerialPort1.BaudRate.ToString

    End Sub

    Private Sub FToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FToolStripMenuItem.Click
        Cti_serial_F()
    End Sub

    Private Sub FSetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FSetToolStripMenuItem.Click
        Set_serial_F()
    End Sub

    Private Sub RámecOKToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RámecOKToolStripMenuItem.Click
        Send_OK()

    End Sub
    ''' <summary>
    ''' Each mode sub sends command 6 with a single sub-command byte (0 to 6 across LSB to WFM) in a
    ''' seven-byte frame.
    ''' </summary>
    Sub LSB()

        Adresy()
        a(5) = 6
        a(6) = 0
        a(7) = 253
        Serial_7()
    End Sub
    Sub USB()

        Adresy()
        a(5) = 6
        a(6) = 1
        a(7) = 253
        Serial_7()

    End Sub
    Sub AM()

        Adresy()
        a(5) = 6
        a(6) = 2
        a(7) = 253
        Serial_7()
    End Sub
    Sub CW()

        Adresy()
        a(5) = 6
        a(6) = 3
        a(7) = 253
        Serial_7()
    End Sub
    Sub RTTY()

        Adresy()
        a(5) = 6
        a(6) = 4
        a(7) = 253
        Serial_7()
    End Sub
    Sub FM()

        Adresy()
        a(5) = 6
        a(6) = 5
        a(7) = 253
        Serial_7()
    End Sub
    Sub WFM()

        Adresy()
        a(5) = 6
        a(6) = 6
        a(7) = 253
        Serial_7()
    End Sub
    ''' <summary>
    ''' Each step sub sets the local step size of NumericUpDown1 and sends command 16 with a
    ''' sub-command byte from 0 to 9 in a seven-byte frame.
    ''' </summary>
    Sub S10()

        NumericUpDown1.Increment = 10
        Adresy()
        a(5) = 16
        a(6) = 0
        a(7) = 253
        Serial_7()
    End Sub
    Sub S100()

        NumericUpDown1.Increment = 100
        Adresy()
        a(5) = 16
        a(6) = 1
        a(7) = 253
        Serial_7()
    End Sub
    Sub S1k()

        NumericUpDown1.Increment = 1000
        Adresy()
        a(5) = 16
        a(6) = 2
        a(7) = 253
        Serial_7()
    End Sub
    Sub S5k()

        NumericUpDown1.Increment = 5000
        Adresy()
        a(5) = 16
        a(6) = 3
        a(7) = 253
        Serial_7()
    End Sub
    Sub S9k()

        NumericUpDown1.Increment = 9000
        Adresy()
        a(5) = 16
        a(6) = 4
        a(7) = 253
        Serial_7()
    End Sub
    Sub S10k()

        NumericUpDown1.Increment = 10000
        Adresy()
        a(5) = 16
        a(6) = 5
        a(7) = 253
        Serial_7()
    End Sub
    Sub S12k5()

        NumericUpDown1.Increment = 12500
        Adresy()
        a(5) = 16
        a(6) = 6
        a(7) = 253
        Serial_7()
    End Sub
    Sub S20k()

        NumericUpDown1.Increment = 20000
        Adresy()
        a(5) = 16
        a(6) = 7
        a(7) = 253
        Serial_7()
    End Sub
    Sub S25k()

        NumericUpDown1.Increment = 25000
        Adresy()
        a(5) = 16
        a(6) = 8
        a(7) = 253
        Serial_7()
    End Sub
    Sub S100k()

        NumericUpDown1.Increment = 100000
        Adresy()
        a(5) = 16
        a(6) = 9
        a(7) = 253
        Serial_7()
    End Sub
    ''' <summary>
    ''' Each band sub fills the same layout as Set_serial_F, with fixed data bytes in a(6) to a(10),
    ''' and then sends it through Set_B so that the reply is read back and shown.
    ''' </summary>
    Sub B_MW()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 64
        a(8) = 149
        a(9) = 0
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub
    Sub B_160m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 0
        a(8) = 145
        a(9) = 1
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub
    Sub B_80m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 48
        a(8) = 87
        a(9) = 3
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_40m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 64
        a(8) = 7
        a(9) = 7
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_30m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 96
        a(8) = 19
        a(9) = 16
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_20m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 64
        a(8) = 7
        a(9) = 20
        a(10) = 0
        a(11) = 253
        Set_B()
    End Sub

    Sub B_17m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 0
        a(8) = 16
        a(9) = 24
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_15m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 64
        a(8) = 7
        a(9) = 33
        a(10) = 0
        a(11) = 253
        Set_B()
    End Sub
    Sub B_12m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 80
        a(8) = 145
        a(9) = 36
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_CB3()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 80
        a(8) = 152
        a(9) = 38
        a(10) = 0
        a(11) = 253
        Set_B()
    End Sub

    Sub B_10m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 64
        a(8) = 7
        a(9) = 40
        a(10) = 0
        a(11) = 253
        Set_B()
    End Sub

    Sub B_6m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 48
        a(8) = 49
        a(9) = 80
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub

    Sub B_4m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 0
        a(8) = 16
        a(9) = 112
        a(10) = 0
        a(11) = 253
        Set_B()

    End Sub
    Sub B_2m()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 0
        a(8) = 144
        a(9) = 69
        a(10) = 1
        a(11) = 253
        Set_B()

    End Sub
    Sub B_70cm()
        Adresy()
        a(5) = 5
        a(6) = 0
        a(7) = 0
        a(8) = 128
        a(9) = 53
        a(10) = 4
        a(11) = 253
        Set_B()

    End Sub


    Private Sub LSBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LSBToolStripMenuItem.Click
        LSB()

    End Sub

    Private Sub USBToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles USBToolStripMenuItem.Click
        USB()

    End Sub

    Private Sub CWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CWToolStripMenuItem.Click
        CW()

    End Sub

    Private Sub AMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AMToolStripMenuItem.Click
        AM()

    End Sub

    Private Sub FMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FMToolStripMenuItem.Click
        FM()

    End Sub

    Private Sub WFMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WFMToolStripMenuItem.Click
        WFM()

    End Sub

    Private Sub RTTYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RTTYToolStripMenuItem.Click
        RTTY()

    End Sub

    Private Sub HzToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem.Click
        S10()

    End Sub

    Private Sub HzToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HzToolStripMenuItem1.Click
        S100()

    End Sub

    Private Sub KHzToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem.Click
        S1k()

    End Sub

    Private Sub KHzToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem1.Click
        S5k()

    End Sub

    Private Sub KHzToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem2.Click
        S9k()

    End Sub

    Private Sub KHzToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem3.Click
        S10k()

    End Sub

    Private Sub KHzToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem4.Click
        S12k5()

    End Sub

    Private Sub KHzToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem5.Click
        S20k()

    End Sub

    Private Sub KHzToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem6.Click
        S25k()

    End Sub

    Private Sub KHzToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles KHzToolStripMenuItem7.Click
        S100k()

    End Sub

    Private Sub NastaveníIntervaluToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NastaveníIntervaluToolStripMenuItem.Click
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Each tick sends a read frame and waits on the UI thread for two 100 ms sleeps, so the form
    ''' does not respond during a poll.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Cti_serial_F()
    End Sub

    ''' <summary>
    ''' Polling runs only while Timer1 is enabled; the end item stops it.
    ''' </summary>
    Private Sub TestStartToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestStartToolStripMenuItem.Click
        Timer1.Enabled = True
    End Sub

    Private Sub TestEndToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TestEndToolStripMenuItem.Click
        Timer1.Enabled = False
    End Sub
    Private Sub MWToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MWToolStripMenuItem.Click
        B_MW()
    End Sub

    Private Sub MToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem.Click
        B_160m()
    End Sub

    Private Sub MToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem1.Click
        B_80m()
    End Sub

    Private Sub MToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem2.Click
        B_40m()
    End Sub

    Private Sub MToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem3.Click
        B_30m()
    End Sub

    Private Sub MToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem4.Click
        B_20m()
    End Sub

    Private Sub MToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem5.Click
        B_17m()
    End Sub

    Private Sub MToolStripMenuItem6_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem6.Click
        B_15m()
    End Sub

    Private Sub MToolStripMenuItem7_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem7.Click
        B_12m()
    End Sub

    Private Sub CB3ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CB3ToolStripMenuItem.Click
        B_CB3()
    End Sub

    Private Sub MToolStripMenuItem8_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem8.Click
        B_10m()
    End Sub

    Private Sub MToolStripMenuItem9_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem9.Click
        B_6m()
    End Sub

    Private Sub MToolStripMenuItem10_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem10.Click
        B_4m()
    End Sub

    Private Sub MToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles MToolStripMenuItem11.Click
        B_2m()
    End Sub

    Private Sub CmToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CmToolStripMenuItem.Click
        B_70cm()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Form3.Show()
    End Sub
End Class
