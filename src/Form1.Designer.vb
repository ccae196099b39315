<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown10 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.COMPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM11ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM13ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COM14ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BR9600ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BR57600ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OperaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RámecOKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PollTestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NastaveníIntervaluToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestStartToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestEndToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LSBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RTTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StepToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KHzToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CB3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.BackColor = System.Drawing.Color.Blue
        Me.NumericUpDown9.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown9.Hexadecimal = True
        Me.NumericUpDown9.Location = New System.Drawing.Point(58, 125)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown9.TabIndex = 8
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown9.Value = New Decimal(New Integer() {88, 0, 0, 0})
        '
        'NumericUpDown10
        '
        Me.NumericUpDown10.BackColor = System.Drawing.Color.Red
        Me.NumericUpDown10.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown10.Hexadecimal = True
        Me.NumericUpDown10.Location = New System.Drawing.Point(114, 125)
        Me.NumericUpDown10.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown10.Name = "NumericUpDown10"
        Me.NumericUpDown10.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown10.TabIndex = 9
        Me.NumericUpDown10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown10.Value = New Decimal(New Integer() {224, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown13.Hexadecimal = True
        Me.NumericUpDown13.Location = New System.Drawing.Point(337, 125)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown13.TabIndex = 12
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown14.Hexadecimal = True
        Me.NumericUpDown14.Location = New System.Drawing.Point(392, 125)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown14.TabIndex = 13
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown15.Hexadecimal = True
        Me.NumericUpDown15.Location = New System.Drawing.Point(447, 125)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown15.TabIndex = 14
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown16.Hexadecimal = True
        Me.NumericUpDown16.Location = New System.Drawing.Point(502, 125)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown16.TabIndex = 15
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown17.Hexadecimal = True
        Me.NumericUpDown17.Location = New System.Drawing.Point(557, 125)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown17.TabIndex = 16
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Cyan
        Me.Button1.Location = New System.Drawing.Point(447, 153)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(159, 33)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "F read"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(447, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(159, 61)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "F set"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 57600
        Me.SerialPort1.PortName = "COM14"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMPortToolStripMenuItem, Me.OperaceToolStripMenuItem, Me.PollTestToolStripMenuItem, Me.ModeToolStripMenuItem, Me.StepToolStripMenuItem, Me.BandToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(619, 28)
        Me.MenuStrip1.TabIndex = 23
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'COMPortToolStripMenuItem
        '
        Me.COMPortToolStripMenuItem.BackColor = System.Drawing.Color.Cyan
        Me.COMPortToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COM3ToolStripMenuItem, Me.COM4ToolStripMenuItem, Me.COM5ToolStripMenuItem, Me.COM6ToolStripMenuItem, Me.COM7ToolStripMenuItem, Me.COM11ToolStripMenuItem, Me.COM12ToolStripMenuItem, Me.COM13ToolStripMenuItem, Me.COM14ToolStripMenuItem, Me.BR9600ToolStripMenuItem, Me.BR57600ToolStripMenuItem, Me.PortToolStripMenuItem})
        Me.COMPortToolStripMenuItem.Name = "COMPortToolStripMenuItem"
        Me.COMPortToolStripMenuItem.Size = New System.Drawing.Size(86, 24)
        Me.COMPortToolStripMenuItem.Text = "COM port"
        '
        'COM3ToolStripMenuItem
        '
        Me.COM3ToolStripMenuItem.Name = "COM3ToolStripMenuItem"
        Me.COM3ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM3ToolStripMenuItem.Text = "COM3, 9600"
        '
        'COM4ToolStripMenuItem
        '
        Me.COM4ToolStripMenuItem.Name = "COM4ToolStripMenuItem"
        Me.COM4ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM4ToolStripMenuItem.Text = "COM4, 9600"
        '
        'COM5ToolStripMenuItem
        '
        Me.COM5ToolStripMenuItem.Name = "COM5ToolStripMenuItem"
        Me.COM5ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM5ToolStripMenuItem.Text = "COM5, 9600"
        '
        'COM6ToolStripMenuItem
        '
        Me.COM6ToolStripMenuItem.BackColor = System.Drawing.Color.LightBlue
        Me.COM6ToolStripMenuItem.Name = "COM6ToolStripMenuItem"
        Me.COM6ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM6ToolStripMenuItem.Text = "COM6, 9600"
        '
        'COM7ToolStripMenuItem
        '
        Me.COM7ToolStripMenuItem.Name = "COM7ToolStripMenuItem"
        Me.COM7ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM7ToolStripMenuItem.Text = "COM7, 9600"
        '
        'COM11ToolStripMenuItem
        '
        Me.COM11ToolStripMenuItem.Name = "COM11ToolStripMenuItem"
        Me.COM11ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM11ToolStripMenuItem.Text = "COM11, 57k"
        '
        'COM12ToolStripMenuItem
        '
        Me.COM12ToolStripMenuItem.Name = "COM12ToolStripMenuItem"
        Me.COM12ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM12ToolStripMenuItem.Text = "COM12, 57k"
        '
        'COM13ToolStripMenuItem
        '
        Me.COM13ToolStripMenuItem.Name = "COM13ToolStripMenuItem"
        Me.COM13ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM13ToolStripMenuItem.Text = "COM13, 57k"
        '
        'COM14ToolStripMenuItem
        '
        Me.COM14ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.COM14ToolStripMenuItem.Name = "COM14ToolStripMenuItem"
        Me.COM14ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.COM14ToolStripMenuItem.Text = "COM14, 57k"
        '
        'BR9600ToolStripMenuItem
        '
        Me.BR9600ToolStripMenuItem.Name = "BR9600ToolStripMenuItem"
        Me.BR9600ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.BR9600ToolStripMenuItem.Text = "BR 9600"
        '
        'BR57600ToolStripMenuItem
        '
        Me.BR57600ToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BR57600ToolStripMenuItem.Name = "BR57600ToolStripMenuItem"
        Me.BR57600ToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.BR57600ToolStripMenuItem.Text = "BR 57600"
        '
        'PortToolStripMenuItem
        '
        Me.PortToolStripMenuItem.BackColor = System.Drawing.Color.Red
        Me.PortToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.PortToolStripMenuItem.Name = "PortToolStripMenuItem"
        Me.PortToolStripMenuItem.Size = New System.Drawing.Size(158, 24)
        Me.PortToolStripMenuItem.Text = "Port ???"
        '
        'OperaceToolStripMenuItem
        '
        Me.OperaceToolStripMenuItem.BackColor = System.Drawing.Color.Orange
        Me.OperaceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FToolStripMenuItem, Me.FSetToolStripMenuItem, Me.RámecOKToolStripMenuItem})
        Me.OperaceToolStripMenuItem.Name = "OperaceToolStripMenuItem"
        Me.OperaceToolStripMenuItem.Size = New System.Drawing.Size(77, 24)
        Me.OperaceToolStripMenuItem.Text = "Operace"
        '
        'FToolStripMenuItem
        '
        Me.FToolStripMenuItem.BackColor = System.Drawing.Color.Aqua
        Me.FToolStripMenuItem.Name = "FToolStripMenuItem"
        Me.FToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.FToolStripMenuItem.Text = "F read"
        '
        'FSetToolStripMenuItem
        '
        Me.FSetToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FSetToolStripMenuItem.Name = "FSetToolStripMenuItem"
        Me.FSetToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.FSetToolStripMenuItem.Text = "F set"
        '
        'RámecOKToolStripMenuItem
        '
        Me.RámecOKToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.RámecOKToolStripMenuItem.Name = "RámecOKToolStripMenuItem"
        Me.RámecOKToolStripMenuItem.Size = New System.Drawing.Size(152, 24)
        Me.RámecOKToolStripMenuItem.Text = "rámec OK"
        '
        'PollTestToolStripMenuItem
        '
        Me.PollTestToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.PollTestToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NastaveníIntervaluToolStripMenuItem, Me.TestStartToolStripMenuItem, Me.TestEndToolStripMenuItem})
        Me.PollTestToolStripMenuItem.Name = "PollTestToolStripMenuItem"
        Me.PollTestToolStripMenuItem.Size = New System.Drawing.Size(77, 24)
        Me.PollTestToolStripMenuItem.Text = "Poll_Test"
        '
        'NastaveníIntervaluToolStripMenuItem
        '
        Me.NastaveníIntervaluToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.NastaveníIntervaluToolStripMenuItem.Name = "NastaveníIntervaluToolStripMenuItem"
        Me.NastaveníIntervaluToolStripMenuItem.Size = New System.Drawing.Size(282, 24)
        Me.NastaveníIntervaluToolStripMenuItem.Text = "Nastavení intervalu pro polling"
        '
        'TestStartToolStripMenuItem
        '
        Me.TestStartToolStripMenuItem.BackColor = System.Drawing.Color.GreenYellow
        Me.TestStartToolStripMenuItem.Name = "TestStartToolStripMenuItem"
        Me.TestStartToolStripMenuItem.Size = New System.Drawing.Size(282, 24)
        Me.TestStartToolStripMenuItem.Text = "Test Start"
        '
        'TestEndToolStripMenuItem
        '
        Me.TestEndToolStripMenuItem.BackColor = System.Drawing.Color.Tomato
        Me.TestEndToolStripMenuItem.Name = "TestEndToolStripMenuItem"
        Me.TestEndToolStripMenuItem.Size = New System.Drawing.Size(282, 24)
        Me.TestEndToolStripMenuItem.Text = "Test End"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LSBToolStripMenuItem, Me.USBToolStripMenuItem, Me.CWToolStripMenuItem, Me.AMToolStripMenuItem, Me.FMToolStripMenuItem, Me.WFMToolStripMenuItem, Me.RTTYToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Size = New System.Drawing.Size(60, 24)
        Me.ModeToolStripMenuItem.Text = "Mode"
        '
        'LSBToolStripMenuItem
        '
        Me.LSBToolStripMenuItem.Name = "LSBToolStripMenuItem"
        Me.LSBToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.LSBToolStripMenuItem.Text = "LSB"
        '
        'USBToolStripMenuItem
        '
        Me.USBToolStripMenuItem.Name = "USBToolStripMenuItem"
        Me.USBToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.USBToolStripMenuItem.Text = "USB"
        '
        'CWToolStripMenuItem
        '
        Me.CWToolStripMenuItem.Name = "CWToolStripMenuItem"
        Me.CWToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.CWToolStripMenuItem.Text = "CW"
        '
        'AMToolStripMenuItem
        '
        Me.AMToolStripMenuItem.Name = "AMToolStripMenuItem"
        Me.AMToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.AMToolStripMenuItem.Text = "AM"
        '
        'FMToolStripMenuItem
        '
        Me.FMToolStripMenuItem.Name = "FMToolStripMenuItem"
        Me.FMToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.FMToolStripMenuItem.Text = "FM"
        '
        'WFMToolStripMenuItem
        '
        Me.WFMToolStripMenuItem.Name = "WFMToolStripMenuItem"
        Me.WFMToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.WFMToolStripMenuItem.Text = "WFM"
        '
        'RTTYToolStripMenuItem
        '
        Me.RTTYToolStripMenuItem.Name = "RTTYToolStripMenuItem"
        Me.RTTYToolStripMenuItem.Size = New System.Drawing.Size(112, 24)
        Me.RTTYToolStripMenuItem.Text = "RTTY"
        '
        'StepToolStripMenuItem
        '
        Me.StepToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HzToolStripMenuItem, Me.HzToolStripMenuItem1, Me.KHzToolStripMenuItem, Me.KHzToolStripMenuItem1, Me.KHzToolStripMenuItem2, Me.KHzToolStripMenuItem3, Me.KHzToolStripMenuItem4, Me.KHzToolStripMenuItem5, Me.KHzToolStripMenuItem6, Me.KHzToolStripMenuItem7})
        Me.StepToolStripMenuItem.Name = "StepToolStripMenuItem"
        Me.StepToolStripMenuItem.Size = New System.Drawing.Size(51, 24)
        Me.StepToolStripMenuItem.Text = "Step"
        '
        'HzToolStripMenuItem
        '
        Me.HzToolStripMenuItem.Name = "HzToolStripMenuItem"
        Me.HzToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.HzToolStripMenuItem.Text = "10 Hz"
        '
        'HzToolStripMenuItem1
        '
        Me.HzToolStripMenuItem1.Name = "HzToolStripMenuItem1"
        Me.HzToolStripMenuItem1.Size = New System.Drawing.Size(134, 24)
        Me.HzToolStripMenuItem1.Text = "100 Hz"
        '
        'KHzToolStripMenuItem
        '
        Me.KHzToolStripMenuItem.Name = "KHzToolStripMenuItem"
        Me.KHzToolStripMenuItem.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem.Text = "1 kHz"
        '
        'KHzToolStripMenuItem1
        '
        Me.KHzToolStripMenuItem1.Name = "KHzToolStripMenuItem1"
        Me.KHzToolStripMenuItem1.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem1.Text = "5 kHz"
        '
        'KHzToolStripMenuItem2
        '
        Me.KHzToolStripMenuItem2.Name = "KHzToolStripMenuItem2"
        Me.KHzToolStripMenuItem2.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem2.Text = "9 kHz"
        '
        'KHzToolStripMenuItem3
        '
        Me.KHzToolStripMenuItem3.Name = "KHzToolStripMenuItem3"
        Me.KHzToolStripMenuItem3.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem3.Text = "10 kHz"
        '
        'KHzToolStripMenuItem4
        '
        Me.KHzToolStripMenuItem4.Name = "KHzToolStripMenuItem4"
        Me.KHzToolStripMenuItem4.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem4.Text = "12.5 kHz"
        '
        'KHzToolStripMenuItem5
        '
        Me.KHzToolStripMenuItem5.Name = "KHzToolStripMenuItem5"
        Me.KHzToolStripMenuItem5.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem5.Text = "20 kHz"
        '
        'KHzToolStripMenuItem6
        '
        Me.KHzToolStripMenuItem6.Name = "KHzToolStripMenuItem6"
        Me.KHzToolStripMenuItem6.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem6.Text = "25 kHz"
        '
        'KHzToolStripMenuItem7
        '
        Me.KHzToolStripMenuItem7.Name = "KHzToolStripMenuItem7"
        Me.KHzToolStripMenuItem7.Size = New System.Drawing.Size(134, 24)
        Me.KHzToolStripMenuItem7.Text = "100 kHz"
        '
        'BandToolStripMenuItem
        '
        Me.BandToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MWToolStripMenuItem, Me.MToolStripMenuItem, Me.MToolStripMenuItem1, Me.MToolStripMenuItem2, Me.MToolStripMenuItem3, Me.MToolStripMenuItem4, Me.MToolStripMenuItem5, Me.MToolStripMenuItem6, Me.MToolStripMenuItem7, Me.CB3ToolStripMenuItem, Me.MToolStripMenuItem8, Me.MToolStripMenuItem9, Me.MToolStripMenuItem10, Me.MToolStripMenuItem11, Me.CmToolStripMenuItem})
        Me.BandToolStripMenuItem.Name = "BandToolStripMenuItem"
        Me.BandToolStripMenuItem.Size = New System.Drawing.Size(55, 24)
        Me.BandToolStripMenuItem.Text = "Band"
        '
        'MWToolStripMenuItem
        '
        Me.MWToolStripMenuItem.BackColor = System.Drawing.Color.LightBlue
        Me.MWToolStripMenuItem.Name = "MWToolStripMenuItem"
        Me.MWToolStripMenuItem.Size = New System.Drawing.Size(119, 24)
        Me.MWToolStripMenuItem.Text = "MW"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem.Text = "160 m"
        '
        'MToolStripMenuItem1
        '
        Me.MToolStripMenuItem1.Name = "MToolStripMenuItem1"
        Me.MToolStripMenuItem1.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem1.Text = "80 m"
        '
        'MToolStripMenuItem2
        '
        Me.MToolStripMenuItem2.Name = "MToolStripMenuItem2"
        Me.MToolStripMenuItem2.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem2.Text = "40 m"
        '
        'MToolStripMenuItem3
        '
        Me.MToolStripMenuItem3.Name = "MToolStripMenuItem3"
        Me.MToolStripMenuItem3.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem3.Text = "30 m"
        '
        'MToolStripMenuItem4
        '
        Me.MToolStripMenuItem4.Name = "MToolStripMenuItem4"
        Me.MToolStripMenuItem4.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem4.Text = "20 m"
        '
        'MToolStripMenuItem5
        '
        Me.MToolStripMenuItem5.Name = "MToolStripMenuItem5"
        Me.MToolStripMenuItem5.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem5.Text = "17 m"
        '
        'MToolStripMenuItem6
        '
        Me.MToolStripMenuItem6.Name = "MToolStripMenuItem6"
        Me.MToolStripMenuItem6.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem6.Text = "15 m"
        '
        'MToolStripMenuItem7
        '
        Me.MToolStripMenuItem7.Name = "MToolStripMenuItem7"
        Me.MToolStripMenuItem7.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem7.Text = "12 m"
        '
        'CB3ToolStripMenuItem
        '
        Me.CB3ToolStripMenuItem.BackColor = System.Drawing.Color.LightBlue
        Me.CB3ToolStripMenuItem.Name = "CB3ToolStripMenuItem"
        Me.CB3ToolStripMenuItem.Size = New System.Drawing.Size(119, 24)
        Me.CB3ToolStripMenuItem.Text = "CB3"
        '
        'MToolStripMenuItem8
        '
        Me.MToolStripMenuItem8.Name = "MToolStripMenuItem8"
        Me.MToolStripMenuItem8.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem8.Text = "10 m"
        '
        'MToolStripMenuItem9
        '
        Me.MToolStripMenuItem9.Name = "MToolStripMenuItem9"
        Me.MToolStripMenuItem9.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem9.Text = "6 m"
        '
        'MToolStripMenuItem10
        '
        Me.MToolStripMenuItem10.Name = "MToolStripMenuItem10"
        Me.MToolStripMenuItem10.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem10.Text = "4 m"
        '
        'MToolStripMenuItem11
        '
        Me.MToolStripMenuItem11.Name = "MToolStripMenuItem11"
        Me.MToolStripMenuItem11.Size = New System.Drawing.Size(119, 24)
        Me.MToolStripMenuItem11.Text = "2 m"
        '
        'CmToolStripMenuItem
        '
        Me.CmToolStripMenuItem.Name = "CmToolStripMenuItem"
        Me.CmToolStripMenuItem.Size = New System.Drawing.Size(119, 24)
        Me.CmToolStripMenuItem.Text = "70 cm"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(102, 24)
        Me.AboutToolStripMenuItem.Text = "O programu"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.GreenYellow
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(7, 153)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(214, 30)
        Me.TextBox1.TabIndex = 24
        Me.TextBox1.Text = "frekvence"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Gray
        Me.TextBox2.Location = New System.Drawing.Point(226, 153)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(214, 30)
        Me.TextBox2.TabIndex = 25
        Me.TextBox2.Text = "bajty"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 127)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 17)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Adresy"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(287, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 29
        Me.Label4.Text = "data:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 300
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 28.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(7, 46)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(434, 61)
        Me.NumericUpDown1.TabIndex = 30
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.ThousandsSeparator = True
        Me.NumericUpDown1.Value = New Decimal(New Integer() {145550000, 0, 0, 0})
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.Green
        Me.NumericUpDown2.ForeColor = System.Drawing.Color.White
        Me.NumericUpDown2.Location = New System.Drawing.Point(232, 125)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(49, 22)
        Me.NumericUpDown2.TabIndex = 32
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(181, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 17)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Offset:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(619, 195)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.NumericUpDown17)
        Me.Controls.Add(Me.NumericUpDown16)
        Me.Controls.Add(Me.NumericUpDown15)
        Me.Controls.Add(Me.NumericUpDown14)
        Me.Controls.Add(Me.NumericUpDown13)
        Me.Controls.Add(Me.NumericUpDown10)
        Me.Controls.Add(Me.NumericUpDown9)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "PELVELIN: Nastavování/čtení kmitočtů na CI-V"
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents COMPortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM11ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM13ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents COM14ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BR9600ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BR57600ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OperaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RámecOKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LSBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RTTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StepToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HzToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KHzToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PollTestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NastaveníIntervaluToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestStartToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TestEndToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BandToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
