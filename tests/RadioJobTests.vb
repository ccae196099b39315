''' <summary>
''' Form1's radio jobs, clicked as a user clicks, against the stand-in radio on COM14 (Form1's
''' default port), checked at the radio and on Form1's screen.
''' </summary>
Public Class RadioJobTests
    Inherits FormTest

    ReadOnly radio As New CivRadio.Radio("COM14", 145500000)

    ''' <summary>
    ''' Windows are disposed first, so the radio's listener and link stay up while Form1 and its
    ''' port close.
    ''' </summary>
    Public Overrides Sub Dispose()
        MyBase.Dispose()
        radio.Dispose()
    End Sub

    ''' <summary>
    ''' Formats hertz as TextBox1 does: 145500000 gives 145, then (145500000 \ 1000) Mod 1000 = 500,
    ''' then 145500000 Mod 1000 = 0, so "145.500 000 MHz".
    ''' </summary>
    Shared Function Shown(hertz As Long) As String
        Return String.Format("{0:000}.{1:000} {2:000} MHz", hertz \ 1000000, hertz \ 1000 Mod 1000, hertz Mod 1000)
    End Function

    ''' <summary>
    ''' Takes the lock on Frames because Take appends to it on the radio's listener thread.
    ''' </summary>
    Function LastFrame() As String
        SyncLock radio.Frames
            Return CivRadio.Radio.Hex(radio.Frames.Last())
        End SyncLock
    End Function

    <Fact>
    Sub FReadShowsTheRadiosFrequencyAtTheOffsetWithTheAddresses()
        Dim form = StartProgram()
        form.Button1.PerformClick()
        Assert.Equal("FE FE 58 E0 03 FD", LastFrame())
        Assert.Equal("145.500 000 MHz", form.TextBox1.Text)
        ' 145500000 comes back as BCD bytes 00 00 50 45 01, lowest digits first; TextBox2 lists
        ' them in decimal from the last byte back, while spinners 13 to 17 keep the order they
        ' came in.
        Assert.Equal("1 69 80 0 0", form.TextBox2.Text)
        Assert.Equal(New Decimal() {0, 0, &H50, &H45, 1}, {form.NumericUpDown13.Value, form.NumericUpDown14.Value, form.NumericUpDown15.Value, form.NumericUpDown16.Value, form.NumericUpDown17.Value})

        radio.Frequency = 7050000
        form.FToolStripMenuItem.PerformClick()
        Assert.Equal("007.050 000 MHz", form.TextBox1.Text)

        ' From offset 7 the spinners show the answer's head, sent back to the computer's address.
        form.NumericUpDown2.Value = 7
        ' NumericUpDown10 sets the frame's sender byte, which Take copies into its answer's
        ' destination, so the head read back is FE FE E1 58 03.
        form.NumericUpDown10.Value = &HE1
        form.Button1.PerformClick()
        Assert.Equal("FE FE 58 E1 03 FD", LastFrame())
        Assert.Equal(New Decimal() {&HFE, &HFE, &HE1, &H58, 3}, {form.NumericUpDown13.Value, form.NumericUpDown14.Value, form.NumericUpDown15.Value, form.NumericUpDown16.Value, form.NumericUpDown17.Value})

        ' A radio address that is not the stand-in's gets no answer: the screen keeps the old reply.
        form.NumericUpDown2.Value = 12
        form.NumericUpDown9.Value = &H60
        radio.Frequency = 3573000
        form.Button1.PerformClick()
        ' Three frames: Take drops the frame to 60 before adding it, and with no answer TextBox1
        ' keeps 7050000 instead of 3573000.
        Assert.Equal(3, radio.Frames.Count)
        Assert.Equal("007.050 000 MHz", form.TextBox1.Text)
    End Sub

    <Fact>
    Sub FSetSendsTheSpinnersFrequencyAndRefusesOneUnder100()
        Dim form = StartProgram()
        form.NumericUpDown1.Value = 7050000
        form.Button2.PerformClick()
        ' 7050000 in BCD pairs from the lowest digits: 00, 00, 05, 07, 00.
        Assert.Equal("FE FE 58 E0 05 00 00 05 07 00 FD", LastFrame())
        Assert.Equal(7050000, radio.Frequency)
        form.NumericUpDown1.Value = 999999999
        form.FSetToolStripMenuItem.PerformClick()
        Assert.Equal(999999999, radio.Frequency)

        form.NumericUpDown1.Value = 99
        form.FSetToolStripMenuItem.PerformClick()
        Assert.Equal("zadej frekvenci od 100 kHz do 999 MHz", form.Text)
        ' Still two frames: the refused value sends nothing, and only the title changes.
        Assert.Equal(2, radio.Frames.Count)
        form.NumericUpDown1.Value = 7050000
        form.FSetToolStripMenuItem.PerformClick()
        Assert.Equal(7050000, radio.Frequency)
    End Sub

    <Fact>
    Sub BandSetsThePresetAndReadsItBack()
        Dim form = StartProgram()
        Dim presets As Long() = {954000, 1910000, 3573000, 7074000, 10136000, 14074000, 18100000, 21074000,
                                 24915000, 26985000, 28074000, 50313000, 70100000, 145900000, 435800000}
        Dim items = form.BandToolStripMenuItem.DropDownItems
        Assert.Equal(presets.Length, items.Count)
        For i = 0 To presets.Length - 1
            items(i).PerformClick()
            Assert.Equal(presets(i), radio.Frequency)
            Assert.Equal(Shown(presets(i)), form.TextBox1.Text)
        Next
    End Sub

    <Fact>
    Sub ModeSetsTheRadiosMode()
        Dim form = StartProgram()
        Dim codes As Byte() = {0, 1, 3, 2, 5, 6, 4} ' LSB USB CW AM FM WFM RTTY, as the menu lists them
        Dim items = form.ModeToolStripMenuItem.DropDownItems
        Assert.Equal(codes.Length, items.Count)
        For i = 0 To codes.Length - 1
            items(i).PerformClick()
            Assert.Equal(codes(i), radio.Mode)
        Next
    End Sub

    <Fact>
    Sub StepSetsTheRadiosStepAndTheSpinnersIncrement()
        Dim form = StartProgram()
        Dim hertz As Decimal() = {10, 100, 1000, 5000, 9000, 10000, 12500, 20000, 25000, 100000}
        Dim items = form.StepToolStripMenuItem.DropDownItems
        Assert.Equal(hertz.Length, items.Count)
        ' Going from the last item down makes the first click move TuningStep off its starting
        ' zero, so the check for item 0 cannot pass untouched.
        For i = hertz.Length - 1 To 0 Step -1
            items(i).PerformClick()
            Assert.Equal(CByte(i), radio.TuningStep)
            Assert.Equal(hertz(i), form.NumericUpDown1.Increment)
        Next
    End Sub

    <Fact>
    Sub RamecOkSendsTheOkFrame()
        StartProgram().RámecOKToolStripMenuItem.PerformClick()
        Assert.Equal("FE FE 58 E0 FB FD", LastFrame())
    End Sub

    <Fact>
    Sub ComPortMenuSetsThePortTheJobsUse()
        Dim form = StartProgram()
        form.Button1.PerformClick()
        Assert.Equal("145.500 000 MHz", form.TextBox1.Text)
        Dim ports = {"COM3", "COM4", "COM5", "COM6", "COM7", "COM11", "COM12", "COM13", "COM14"}
        For i = 0 To ports.Length - 1
            form.COMPortToolStripMenuItem.DropDownItems(i).PerformClick()
            form.PortToolStripMenuItem.PerformClick()
            ' COM3 to COM7 pick 9600 baud and the last four ports 57600, as the Port item reports
            ' in the title.
            Assert.Equal("Port: " & ports(i) & ", Baud: " & If(i < 5, "9600", "57600"), form.Text)
        Next
        form.BR9600ToolStripMenuItem.PerformClick()
        Assert.Equal(9600, form.SerialPort1.BaudRate)
        form.BR57600ToolStripMenuItem.PerformClick()
        Assert.Equal(57600, form.SerialPort1.BaudRate)

        Using other As New CivRadio.Radio("COM3", 50313000)
            form.COM3ToolStripMenuItem.PerformClick()
            form.Button1.PerformClick()
            Assert.Equal("050.313 000 MHz", form.TextBox1.Text)
            Assert.Single(other.Frames)
            ' One frame each: the main radio got only the read before switching, and the COM3
            ' radio the read after it.
            Assert.Single(radio.Frames)
        End Using
    End Sub

    <Fact>
    Sub PollingReadsTheRadioUntilTestEnd()
        Dim form = StartProgram()
        form.TestStartToolStripMenuItem.PerformClick()
        ' Form1's timer ticks only while messages are pumped, so Pump drives it until the polled
        ' reading appears or three seconds pass.
        Assert.True(Pump(Function() form.TextBox1.Text = "145.500 000 MHz", 3000))
        radio.Frequency = 7074000
        Assert.True(Pump(Function() form.TextBox1.Text = "007.074 000 MHz", 3000))

        form.TestEndToolStripMenuItem.PerformClick()
        ' Counted after Test end; a second of pumping with a new frequency must add no frame and
        ' leave the last reading shown.
        Dim frames = radio.Frames.Count
        radio.Frequency = 14074000
        Pump(Function() False, 1000)
        Assert.Equal(frames, radio.Frames.Count)
        Assert.Equal("007.074 000 MHz", form.TextBox1.Text)
    End Sub
End Class
