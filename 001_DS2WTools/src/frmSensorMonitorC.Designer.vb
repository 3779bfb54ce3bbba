<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSensorMonitorC
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents labHumid As System.Windows.Forms.Label
    Public WithEvents GroupBox_RGB As System.Windows.Forms.GroupBox
	Public WithEvents Timer_Monitor As System.Windows.Forms.Timer
	Public WithEvents Button_Start As System.Windows.Forms.Button
	Public WithEvents Button_Stop As System.Windows.Forms.Button
    Public WithEvents labHeadTmperature As System.Windows.Forms.Label
    Public WithEvents labMediaTmperature As System.Windows.Forms.Label
    Public WithEvents labHeadVoltage As System.Windows.Forms.Label
	Public WithEvents Label32 As System.Windows.Forms.Label
	Public WithEvents Label31 As System.Windows.Forms.Label
	Public WithEvents Label30 As System.Windows.Forms.Label
	Public WithEvents Frame4 As System.Windows.Forms.GroupBox
	Public WithEvents Label23 As System.Windows.Forms.Label
	Public WithEvents Label22 As System.Windows.Forms.Label
	Public WithEvents labRibbonR As System.Windows.Forms.Label
	Public WithEvents labRibbonC As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents labPaperMark As System.Windows.Forms.Label
	Public WithEvents labPaperEnd As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents imgLED_RED As System.Windows.Forms.PictureBox
    Public WithEvents imgLED_OFF As System.Windows.Forms.PictureBox
	Public WithEvents imgLED_GRN As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSensorMonitorC))
        Me.GroupBox_RGB = New System.Windows.Forms.GroupBox
        Me.labColorBuleLevel = New System.Windows.Forms.Label
        Me.labColorGreenLevel = New System.Windows.Forms.Label
        Me.labColorRedLevel = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.labHumid = New System.Windows.Forms.Label
        Me.Timer_Monitor = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Start = New System.Windows.Forms.Button
        Me.Button_Stop = New System.Windows.Forms.Button
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.labHeadTmperature = New System.Windows.Forms.Label
        Me.labMediaTmperature = New System.Windows.Forms.Label
        Me.labHeadVoltage = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.labRibbonR = New System.Windows.Forms.Label
        Me.labRibbonC = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.labPaperMark = New System.Windows.Forms.Label
        Me.labPaperEnd = New System.Windows.Forms.Label
        Me.imgLED_RED = New System.Windows.Forms.PictureBox
        Me.imgLED_OFF = New System.Windows.Forms.PictureBox
        Me.imgLED_GRN = New System.Windows.Forms.PictureBox
        Me.Label_LED = New System.Windows.Forms.Label
        Me.Timer_RGB = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_RGB.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.imgLED_RED, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLED_OFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgLED_GRN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox_RGB
        '
        Me.GroupBox_RGB.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox_RGB.Controls.Add(Me.labColorBuleLevel)
        Me.GroupBox_RGB.Controls.Add(Me.labColorGreenLevel)
        Me.GroupBox_RGB.Controls.Add(Me.labColorRedLevel)
        Me.GroupBox_RGB.Controls.Add(Me.Label16)
        Me.GroupBox_RGB.Controls.Add(Me.Label13)
        Me.GroupBox_RGB.Controls.Add(Me.Label10)
        Me.GroupBox_RGB.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox_RGB.Location = New System.Drawing.Point(34, 380)
        Me.GroupBox_RGB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox_RGB.Name = "GroupBox_RGB"
        Me.GroupBox_RGB.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox_RGB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox_RGB.Size = New System.Drawing.Size(96, 112)
        Me.GroupBox_RGB.TabIndex = 35
        Me.GroupBox_RGB.TabStop = False
        Me.GroupBox_RGB.Text = "RGB"
        '
        'labColorBuleLevel
        '
        Me.labColorBuleLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorBuleLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorBuleLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorBuleLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorBuleLevel.Location = New System.Drawing.Point(30, 80)
        Me.labColorBuleLevel.Name = "labColorBuleLevel"
        Me.labColorBuleLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorBuleLevel.Size = New System.Drawing.Size(52, 21)
        Me.labColorBuleLevel.TabIndex = 48
        Me.labColorBuleLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labColorGreenLevel
        '
        Me.labColorGreenLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorGreenLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorGreenLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorGreenLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorGreenLevel.Location = New System.Drawing.Point(30, 52)
        Me.labColorGreenLevel.Name = "labColorGreenLevel"
        Me.labColorGreenLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorGreenLevel.Size = New System.Drawing.Size(52, 21)
        Me.labColorGreenLevel.TabIndex = 47
        Me.labColorGreenLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labColorRedLevel
        '
        Me.labColorRedLevel.BackColor = System.Drawing.SystemColors.Window
        Me.labColorRedLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labColorRedLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.labColorRedLevel.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labColorRedLevel.Location = New System.Drawing.Point(30, 25)
        Me.labColorRedLevel.Name = "labColorRedLevel"
        Me.labColorRedLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labColorRedLevel.Size = New System.Drawing.Size(52, 21)
        Me.labColorRedLevel.TabIndex = 46
        Me.labColorRedLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(6, 82)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(18, 15)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "B:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(19, 15)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "G:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(19, 15)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "R:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labHumid
        '
        Me.labHumid.BackColor = System.Drawing.SystemColors.Window
        Me.labHumid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHumid.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHumid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHumid.Location = New System.Drawing.Point(106, 119)
        Me.labHumid.Name = "labHumid"
        Me.labHumid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHumid.Size = New System.Drawing.Size(60, 21)
        Me.labHumid.TabIndex = 36
        Me.labHumid.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer_Monitor
        '
        Me.Timer_Monitor.Interval = 300
        '
        'Button_Start
        '
        Me.Button_Start.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Start.Location = New System.Drawing.Point(203, 211)
        Me.Button_Start.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Start.Size = New System.Drawing.Size(129, 34)
        Me.Button_Start.TabIndex = 24
        Me.Button_Start.Text = "Start"
        Me.Button_Start.UseVisualStyleBackColor = False
        '
        'Button_Stop
        '
        Me.Button_Stop.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Stop.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button_Stop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Stop.Location = New System.Drawing.Point(203, 254)
        Me.Button_Stop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Stop.Name = "Button_Stop"
        Me.Button_Stop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Stop.Size = New System.Drawing.Size(129, 34)
        Me.Button_Stop.TabIndex = 23
        Me.Button_Stop.Text = "Stop"
        Me.Button_Stop.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.labHumid)
        Me.Frame4.Controls.Add(Me.labHeadTmperature)
        Me.Frame4.Controls.Add(Me.labMediaTmperature)
        Me.Frame4.Controls.Add(Me.labHeadVoltage)
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Frame4.Controls.Add(Me.Label32)
        Me.Frame4.Controls.Add(Me.Label31)
        Me.Frame4.Controls.Add(Me.Label30)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame4.Location = New System.Drawing.Point(180, 16)
        Me.Frame4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(180, 160)
        Me.Frame4.TabIndex = 2
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Head && Media"
        '
        'labHeadTmperature
        '
        Me.labHeadTmperature.BackColor = System.Drawing.SystemColors.Window
        Me.labHeadTmperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeadTmperature.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeadTmperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeadTmperature.Location = New System.Drawing.Point(106, 25)
        Me.labHeadTmperature.Name = "labHeadTmperature"
        Me.labHeadTmperature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeadTmperature.Size = New System.Drawing.Size(60, 21)
        Me.labHeadTmperature.TabIndex = 34
        Me.labHeadTmperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labMediaTmperature
        '
        Me.labMediaTmperature.BackColor = System.Drawing.SystemColors.Window
        Me.labMediaTmperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labMediaTmperature.Cursor = System.Windows.Forms.Cursors.Default
        Me.labMediaTmperature.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labMediaTmperature.Location = New System.Drawing.Point(106, 56)
        Me.labMediaTmperature.Name = "labMediaTmperature"
        Me.labMediaTmperature.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labMediaTmperature.Size = New System.Drawing.Size(60, 21)
        Me.labMediaTmperature.TabIndex = 33
        Me.labMediaTmperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labHeadVoltage
        '
        Me.labHeadVoltage.BackColor = System.Drawing.SystemColors.Window
        Me.labHeadVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeadVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeadVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeadVoltage.Location = New System.Drawing.Point(106, 88)
        Me.labHeadVoltage.Name = "labHeadVoltage"
        Me.labHeadVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeadVoltage.Size = New System.Drawing.Size(60, 21)
        Me.labHeadVoltage.TabIndex = 32
        Me.labHeadVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(98, 25)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Humidity:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 90)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(98, 25)
        Me.Label32.TabIndex = 21
        Me.Label32.Text = "Head Voltage:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 59)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(98, 25)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Media Temp:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 28)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(98, 25)
        Me.Label30.TabIndex = 19
        Me.Label30.Text = "Head Temp:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.Label23)
        Me.Frame3.Controls.Add(Me.Label22)
        Me.Frame3.Controls.Add(Me.labRibbonR)
        Me.Frame3.Controls.Add(Me.labRibbonC)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame3.Location = New System.Drawing.Point(12, 185)
        Me.Frame3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(160, 112)
        Me.Frame3.TabIndex = 1
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Ribbon"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 71)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(71, 25)
        Me.Label23.TabIndex = 18
        Me.Label23.Text = "Right:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(6, 38)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(71, 25)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Center:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labRibbonR
        '
        Me.labRibbonR.BackColor = System.Drawing.SystemColors.Window
        Me.labRibbonR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibbonR.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibbonR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibbonR.Location = New System.Drawing.Point(82, 69)
        Me.labRibbonR.Name = "labRibbonR"
        Me.labRibbonR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibbonR.Size = New System.Drawing.Size(60, 21)
        Me.labRibbonR.TabIndex = 16
        Me.labRibbonR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labRibbonC
        '
        Me.labRibbonC.BackColor = System.Drawing.SystemColors.Window
        Me.labRibbonC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labRibbonC.Cursor = System.Windows.Forms.Cursors.Default
        Me.labRibbonC.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labRibbonC.Location = New System.Drawing.Point(82, 35)
        Me.labRibbonC.Name = "labRibbonC"
        Me.labRibbonC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labRibbonC.Size = New System.Drawing.Size(60, 21)
        Me.labRibbonC.TabIndex = 15
        Me.labRibbonC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label11)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.labPaperMark)
        Me.Frame1.Controls.Add(Me.labPaperEnd)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Frame1.Location = New System.Drawing.Point(12, 16)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(160, 160)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Paper"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(72, 25)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "PC Mark:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(72, 25)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "End:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labPaperMark
        '
        Me.labPaperMark.BackColor = System.Drawing.SystemColors.Window
        Me.labPaperMark.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPaperMark.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPaperMark.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPaperMark.Location = New System.Drawing.Point(82, 56)
        Me.labPaperMark.Name = "labPaperMark"
        Me.labPaperMark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPaperMark.Size = New System.Drawing.Size(60, 21)
        Me.labPaperMark.TabIndex = 6
        Me.labPaperMark.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'labPaperEnd
        '
        Me.labPaperEnd.BackColor = System.Drawing.SystemColors.Window
        Me.labPaperEnd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labPaperEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.labPaperEnd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labPaperEnd.Location = New System.Drawing.Point(82, 25)
        Me.labPaperEnd.Name = "labPaperEnd"
        Me.labPaperEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labPaperEnd.Size = New System.Drawing.Size(60, 21)
        Me.labPaperEnd.TabIndex = 3
        Me.labPaperEnd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'imgLED_RED
        '
        Me.imgLED_RED.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLED_RED.Image = CType(resources.GetObject("imgLED_RED.Image"), System.Drawing.Image)
        Me.imgLED_RED.Location = New System.Drawing.Point(12, 155)
        Me.imgLED_RED.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.imgLED_RED.Name = "imgLED_RED"
        Me.imgLED_RED.Size = New System.Drawing.Size(19, 8)
        Me.imgLED_RED.TabIndex = 37
        Me.imgLED_RED.TabStop = False
        '
        'imgLED_OFF
        '
        Me.imgLED_OFF.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLED_OFF.Image = CType(resources.GetObject("imgLED_OFF.Image"), System.Drawing.Image)
        Me.imgLED_OFF.Location = New System.Drawing.Point(16, 161)
        Me.imgLED_OFF.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.imgLED_OFF.Name = "imgLED_OFF"
        Me.imgLED_OFF.Size = New System.Drawing.Size(19, 8)
        Me.imgLED_OFF.TabIndex = 38
        Me.imgLED_OFF.TabStop = False
        '
        'imgLED_GRN
        '
        Me.imgLED_GRN.Cursor = System.Windows.Forms.Cursors.Default
        Me.imgLED_GRN.Image = CType(resources.GetObject("imgLED_GRN.Image"), System.Drawing.Image)
        Me.imgLED_GRN.Location = New System.Drawing.Point(12, 150)
        Me.imgLED_GRN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.imgLED_GRN.Name = "imgLED_GRN"
        Me.imgLED_GRN.Size = New System.Drawing.Size(19, 8)
        Me.imgLED_GRN.TabIndex = 39
        Me.imgLED_GRN.TabStop = False
        '
        'Label_LED
        '
        Me.Label_LED.BackColor = System.Drawing.Color.DarkGray
        Me.Label_LED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_LED.Location = New System.Drawing.Point(211, 196)
        Me.Label_LED.Name = "Label_LED"
        Me.Label_LED.Size = New System.Drawing.Size(112, 6)
        Me.Label_LED.TabIndex = 40
        '
        'frmSensorMonitorC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(371, 306)
        Me.Controls.Add(Me.Label_LED)
        Me.Controls.Add(Me.GroupBox_RGB)
        Me.Controls.Add(Me.Button_Start)
        Me.Controls.Add(Me.Button_Stop)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.imgLED_RED)
        Me.Controls.Add(Me.imgLED_OFF)
        Me.Controls.Add(Me.imgLED_GRN)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(377, 334)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(377, 334)
        Me.Name = "frmSensorMonitorC"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = Title
        Me.GroupBox_RGB.ResumeLayout(False)
        Me.GroupBox_RGB.PerformLayout()
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.imgLED_RED, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLED_OFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgLED_GRN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_LED As System.Windows.Forms.Label
    Public WithEvents labColorBuleLevel As System.Windows.Forms.Label
    Public WithEvents labColorGreenLevel As System.Windows.Forms.Label
    Public WithEvents labColorRedLevel As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Timer_RGB As System.Windows.Forms.Timer
#End Region
End Class
