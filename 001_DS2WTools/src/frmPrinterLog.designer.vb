Partial Class frmPrinterLog
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_Model = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_SerialNo = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Version = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label_Factry_GainG = New System.Windows.Forms.Label
        Me.Label_Factry_GainB = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label_Factry_GainR = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label_GateTime = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label_PrintPosOffset = New System.Windows.Forms.Label
        Me.Label_CutPosOffset = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label_HeatRank = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_HeadReg = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_CWDChkSum300 = New System.Windows.Forms.Label
        Me.Label_CWDVerSlow = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_CWDVer600 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_CWDVer300 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label_CWDChkSumSlow = New System.Windows.Forms.Label
        Me.Label_CWDChkSum600 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label_CutMotorLife = New System.Windows.Forms.Label
        Me.Label_CoolFunLife = New System.Windows.Forms.Label
        Me.Label_RibonRewMotorLife = New System.Windows.Forms.Label
        Me.Label_RibonFwdMotorLife = New System.Windows.Forms.Label
        Me.Label_HeadupMotorLife = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label_HeadDistanceLife = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label_HeadPulseLife = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label_RibonTensionMotorLife = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label_PaperPos = New System.Windows.Forms.Label
        Me.Label_MotorDutyMain = New System.Windows.Forms.Label
        Me.Label_RibonPos = New System.Windows.Forms.Label
        Me.Label_LifeCount = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label_MotorDutyRewind = New System.Windows.Forms.Label
        Me.Label_PrintResolution = New System.Windows.Forms.Label
        Me.Label_RibonTension = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label_GainG = New System.Windows.Forms.Label
        Me.Label_CoolFunErrSignal = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label_GainB = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label_GainR = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label_DustBoxSens = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label_CutterHomePosR = New System.Windows.Forms.Label
        Me.Label_CoverSens = New System.Windows.Forms.Label
        Me.Label_CUtterHomePosL = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label_BreakSens = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label_MarkSens = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label_SizeSens = New System.Windows.Forms.Label
        Me.Label_OutSens = New System.Windows.Forms.Label
        Me.Label_RibonSensBlue = New System.Windows.Forms.Label
        Me.Label_RibonSensGreen = New System.Windows.Forms.Label
        Me.Label_RibonSensRight = New System.Windows.Forms.Label
        Me.Label_RIbonSensRed = New System.Windows.Forms.Label
        Me.Label_HeadPosSens2 = New System.Windows.Forms.Label
        Me.Label_HeadPosSens1 = New System.Windows.Forms.Label
        Me.Label_HeadVolt = New System.Windows.Forms.Label
        Me.Label_RibonSensCenter = New System.Windows.Forms.Label
        Me.Label_HumidityTemp = New System.Windows.Forms.Label
        Me.Label_EndSens = New System.Windows.Forms.Label
        Me.Label_MediaTemp = New System.Windows.Forms.Label
        Me.Label_RibonHomePosSens = New System.Windows.Forms.Label
        Me.Label_HeadTemp = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label_RibonDiameterRew = New System.Windows.Forms.Label
        Me.Label_RibonDiameterFwd = New System.Windows.Forms.Label
        Me.Label_MediaType = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label_RibonLotNo = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label_RibonDiameter = New System.Windows.Forms.Label
        Me.Label_MediaCodeStr = New System.Windows.Forms.Label
        Me.Label_MediaCode = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label_PageCount = New System.Windows.Forms.Label
        Me.Label_TagSerialNo = New System.Windows.Forms.Label
        Me.Label_PageCapacity = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label_RecNo = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label_ErrLocation = New System.Windows.Forms.Label
        Me.Label_ErrCode = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label_ExtPrinterStsStr = New System.Windows.Forms.Label
        Me.Label_PrinterSts = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label_RecSelectorUnit = New System.Windows.Forms.Label
        Me.Label_NumOfTotalRec = New System.Windows.Forms.Label
        Me.RecSelecter = New System.Windows.Forms.NumericUpDown
        Me.Label_RecSelectorPer = New System.Windows.Forms.Label
        Me.Label_TimeStamp = New System.Windows.Forms.Label
        Me.Timer_GetLog = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl_FuncSw = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button_GetLatestLog = New System.Windows.Forms.Button
        Me.Button_GetCurrentLog = New System.Windows.Forms.Button
        Me.Button_SaveLogFile = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Button_MonStop = New System.Windows.Forms.Button
        Me.Button_MonStart = New System.Windows.Forms.Button
        Me.Label_MonLED = New System.Windows.Forms.Label
        Me.TextBox_OutputFilename = New System.Windows.Forms.TextBox
        Me.Label_MonTime = New System.Windows.Forms.Label
        Me.Label_MonInterval = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Button_MonitorConf = New System.Windows.Forms.Button
        Me.Timer_MonLED = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl_FuncSw.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(17, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Model"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Model
        '
        Me.Label_Model.BackColor = System.Drawing.Color.DimGray
        Me.Label_Model.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Model.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Model.ForeColor = System.Drawing.Color.White
        Me.Label_Model.Location = New System.Drawing.Point(62, 20)
        Me.Label_Model.Name = "Label_Model"
        Me.Label_Model.Size = New System.Drawing.Size(100, 24)
        Me.Label_Model.TabIndex = 0
        Me.Label_Model.Text = "12345678"
        Me.Label_Model.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(169, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Serial No"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SerialNo
        '
        Me.Label_SerialNo.BackColor = System.Drawing.Color.DimGray
        Me.Label_SerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SerialNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_SerialNo.ForeColor = System.Drawing.Color.White
        Me.Label_SerialNo.Location = New System.Drawing.Point(234, 20)
        Me.Label_SerialNo.Name = "Label_SerialNo"
        Me.Label_SerialNo.Size = New System.Drawing.Size(275, 24)
        Me.Label_SerialNo.TabIndex = 0
        Me.Label_SerialNo.Text = "12345678901234567890123456789012"
        Me.Label_SerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(523, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Version"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.DimGray
        Me.Label_Version.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.White
        Me.Label_Version.Location = New System.Drawing.Point(581, 20)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(157, 24)
        Me.Label_Version.TabIndex = 0
        Me.Label_Version.Text = "1234567890123456"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(786, 232)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Model infomation"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label_Factry_GainG)
        Me.GroupBox11.Controls.Add(Me.Label_Factry_GainB)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label_Factry_GainR)
        Me.GroupBox11.Controls.Add(Me.Label36)
        Me.GroupBox11.Controls.Add(Me.Label_GateTime)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox11.Location = New System.Drawing.Point(623, 79)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox11.Size = New System.Drawing.Size(156, 146)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Color Sens at factory"
        '
        'Label_Factry_GainG
        '
        Me.Label_Factry_GainG.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainG.Location = New System.Drawing.Point(79, 80)
        Me.Label_Factry_GainG.Name = "Label_Factry_GainG"
        Me.Label_Factry_GainG.Size = New System.Drawing.Size(58, 24)
        Me.Label_Factry_GainG.TabIndex = 0
        Me.Label_Factry_GainG.Text = "0xXXXX"
        Me.Label_Factry_GainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Factry_GainB
        '
        Me.Label_Factry_GainB.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainB.Location = New System.Drawing.Point(79, 109)
        Me.Label_Factry_GainB.Name = "Label_Factry_GainB"
        Me.Label_Factry_GainB.Size = New System.Drawing.Size(58, 24)
        Me.Label_Factry_GainB.TabIndex = 0
        Me.Label_Factry_GainB.Text = "0xXXXX"
        Me.Label_Factry_GainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(56, 114)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "B"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(56, 85)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 15)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "G"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Factry_GainR
        '
        Me.Label_Factry_GainR.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainR.Location = New System.Drawing.Point(79, 51)
        Me.Label_Factry_GainR.Name = "Label_Factry_GainR"
        Me.Label_Factry_GainR.Size = New System.Drawing.Size(58, 24)
        Me.Label_Factry_GainR.TabIndex = 0
        Me.Label_Factry_GainR.Text = "0xXXXX"
        Me.Label_Factry_GainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(24, 56)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Gain R"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GateTime
        '
        Me.Label_GateTime.BackColor = System.Drawing.Color.White
        Me.Label_GateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GateTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GateTime.Location = New System.Drawing.Point(79, 22)
        Me.Label_GateTime.Name = "Label_GateTime"
        Me.Label_GateTime.Size = New System.Drawing.Size(58, 24)
        Me.Label_GateTime.TabIndex = 0
        Me.Label_GateTime.Text = "9999"
        Me.Label_GateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(8, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 15)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "GateTime"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_PrintPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label_CutPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label_HeatRank)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label_HeadReg)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(409, 79)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(206, 146)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Parameters"
        '
        'Label_PrintPosOffset
        '
        Me.Label_PrintPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_PrintPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintPosOffset.Location = New System.Drawing.Point(125, 80)
        Me.Label_PrintPosOffset.Name = "Label_PrintPosOffset"
        Me.Label_PrintPosOffset.Size = New System.Drawing.Size(75, 24)
        Me.Label_PrintPosOffset.TabIndex = 0
        Me.Label_PrintPosOffset.Text = "-999.9mm"
        Me.Label_PrintPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CutPosOffset
        '
        Me.Label_CutPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_CutPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutPosOffset.Location = New System.Drawing.Point(125, 109)
        Me.Label_CutPosOffset.Name = "Label_CutPosOffset"
        Me.Label_CutPosOffset.Size = New System.Drawing.Size(75, 24)
        Me.Label_CutPosOffset.TabIndex = 0
        Me.Label_CutPosOffset.Text = "Label1"
        Me.Label_CutPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(19, 114)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Cut Pos Offset"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(12, 85)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(92, 15)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Print Pos Offset"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeatRank
        '
        Me.Label_HeatRank.BackColor = System.Drawing.Color.White
        Me.Label_HeatRank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeatRank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeatRank.Location = New System.Drawing.Point(125, 51)
        Me.Label_HeatRank.Name = "Label_HeatRank"
        Me.Label_HeatRank.Size = New System.Drawing.Size(47, 24)
        Me.Label_HeatRank.TabIndex = 0
        Me.Label_HeatRank.Text = "Label1"
        Me.Label_HeatRank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(45, 56)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Heat Rank"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadReg
        '
        Me.Label_HeadReg.BackColor = System.Drawing.Color.White
        Me.Label_HeadReg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadReg.Location = New System.Drawing.Point(125, 22)
        Me.Label_HeadReg.Name = "Label_HeadReg"
        Me.Label_HeadReg.Size = New System.Drawing.Size(47, 24)
        Me.Label_HeadReg.TabIndex = 0
        Me.Label_HeadReg.Text = "9999"
        Me.Label_HeadReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(23, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(87, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Head Register"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSum300)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVerSlow)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVer600)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label_CWDVer300)
        Me.GroupBox3.Controls.Add(Me.Label21)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSumSlow)
        Me.GroupBox3.Controls.Add(Me.Label_CWDChkSum600)
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox3.Location = New System.Drawing.Point(16, 79)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(383, 146)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CWD Version"
        '
        'Label_CWDChkSum300
        '
        Me.Label_CWDChkSum300.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSum300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSum300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSum300.Location = New System.Drawing.Point(311, 35)
        Me.Label_CWDChkSum300.Name = "Label_CWDChkSum300"
        Me.Label_CWDChkSum300.Size = New System.Drawing.Size(52, 24)
        Me.Label_CWDChkSum300.TabIndex = 0
        Me.Label_CWDChkSum300.Text = "Label1"
        Me.Label_CWDChkSum300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDVerSlow
        '
        Me.Label_CWDVerSlow.BackColor = System.Drawing.Color.White
        Me.Label_CWDVerSlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVerSlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVerSlow.Location = New System.Drawing.Point(65, 92)
        Me.Label_CWDVerSlow.Name = "Label_CWDVerSlow"
        Me.Label_CWDVerSlow.Size = New System.Drawing.Size(238, 24)
        Me.Label_CWDVerSlow.TabIndex = 0
        Me.Label_CWDVerSlow.Text = "Label1"
        Me.Label_CWDVerSlow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(17, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "(Slow)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDVer600
        '
        Me.Label_CWDVer600.BackColor = System.Drawing.Color.White
        Me.Label_CWDVer600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVer600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVer600.Location = New System.Drawing.Point(65, 64)
        Me.Label_CWDVer600.Name = "Label_CWDVer600"
        Me.Label_CWDVer600.Size = New System.Drawing.Size(238, 24)
        Me.Label_CWDVer600.TabIndex = 0
        Me.Label_CWDVer600.Text = "Label1"
        Me.Label_CWDVer600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "(600dpi)"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDVer300
        '
        Me.Label_CWDVer300.BackColor = System.Drawing.Color.White
        Me.Label_CWDVer300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDVer300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDVer300.Location = New System.Drawing.Point(65, 35)
        Me.Label_CWDVer300.Name = "Label_CWDVer300"
        Me.Label_CWDVer300.Size = New System.Drawing.Size(238, 24)
        Me.Label_CWDVer300.TabIndex = 0
        Me.Label_CWDVer300.Text = "Label1"
        Me.Label_CWDVer300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(304, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 11)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Check Sum"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(6, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "(300dpi)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDChkSumSlow
        '
        Me.Label_CWDChkSumSlow.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSumSlow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSumSlow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSumSlow.Location = New System.Drawing.Point(311, 92)
        Me.Label_CWDChkSumSlow.Name = "Label_CWDChkSumSlow"
        Me.Label_CWDChkSumSlow.Size = New System.Drawing.Size(52, 24)
        Me.Label_CWDChkSumSlow.TabIndex = 0
        Me.Label_CWDChkSumSlow.Text = "Label1"
        Me.Label_CWDChkSumSlow.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChkSum600
        '
        Me.Label_CWDChkSum600.BackColor = System.Drawing.Color.White
        Me.Label_CWDChkSum600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChkSum600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChkSum600.Location = New System.Drawing.Point(311, 64)
        Me.Label_CWDChkSum600.Name = "Label_CWDChkSum600"
        Me.Label_CWDChkSum600.Size = New System.Drawing.Size(52, 24)
        Me.Label_CWDChkSum600.TabIndex = 0
        Me.Label_CWDChkSum600.Text = "Label1"
        Me.Label_CWDChkSum600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_Version)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label_SerialNo)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label_Model)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(757, 54)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox10)
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.Label_RecNo)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox5.Location = New System.Drawing.Point(14, 255)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(1095, 516)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Printer Infomation"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label_CutMotorLife)
        Me.GroupBox10.Controls.Add(Me.Label_CoolFunLife)
        Me.GroupBox10.Controls.Add(Me.Label_RibonRewMotorLife)
        Me.GroupBox10.Controls.Add(Me.Label_RibonFwdMotorLife)
        Me.GroupBox10.Controls.Add(Me.Label_HeadupMotorLife)
        Me.GroupBox10.Controls.Add(Me.Label200)
        Me.GroupBox10.Controls.Add(Me.Label_HeadDistanceLife)
        Me.GroupBox10.Controls.Add(Me.Label95)
        Me.GroupBox10.Controls.Add(Me.Label_HeadPulseLife)
        Me.GroupBox10.Controls.Add(Me.Label93)
        Me.GroupBox10.Controls.Add(Me.Label92)
        Me.GroupBox10.Controls.Add(Me.Label90)
        Me.GroupBox10.Controls.Add(Me.Label86)
        Me.GroupBox10.Controls.Add(Me.Label81)
        Me.GroupBox10.Controls.Add(Me.Label80)
        Me.GroupBox10.Controls.Add(Me.Label_RibonTensionMotorLife)
        Me.GroupBox10.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox10.Location = New System.Drawing.Point(523, 151)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox10.Size = New System.Drawing.Size(554, 159)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Maintenance Life Infomation"
        '
        'Label_CutMotorLife
        '
        Me.Label_CutMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_CutMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutMotorLife.Location = New System.Drawing.Point(122, 90)
        Me.Label_CutMotorLife.Name = "Label_CutMotorLife"
        Me.Label_CutMotorLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_CutMotorLife.TabIndex = 0
        Me.Label_CutMotorLife.Text = "Label1"
        Me.Label_CutMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoolFunLife
        '
        Me.Label_CoolFunLife.BackColor = System.Drawing.Color.White
        Me.Label_CoolFunLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoolFunLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoolFunLife.Location = New System.Drawing.Point(469, 28)
        Me.Label_CoolFunLife.Name = "Label_CoolFunLife"
        Me.Label_CoolFunLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_CoolFunLife.TabIndex = 0
        Me.Label_CoolFunLife.Text = "Label1"
        Me.Label_CoolFunLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonRewMotorLife
        '
        Me.Label_RibonRewMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonRewMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonRewMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonRewMotorLife.Location = New System.Drawing.Point(323, 90)
        Me.Label_RibonRewMotorLife.Name = "Label_RibonRewMotorLife"
        Me.Label_RibonRewMotorLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonRewMotorLife.TabIndex = 0
        Me.Label_RibonRewMotorLife.Text = "Label1"
        Me.Label_RibonRewMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonFwdMotorLife
        '
        Me.Label_RibonFwdMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonFwdMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonFwdMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonFwdMotorLife.Location = New System.Drawing.Point(323, 59)
        Me.Label_RibonFwdMotorLife.Name = "Label_RibonFwdMotorLife"
        Me.Label_RibonFwdMotorLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonFwdMotorLife.TabIndex = 0
        Me.Label_RibonFwdMotorLife.Text = "Label1"
        Me.Label_RibonFwdMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadupMotorLife
        '
        Me.Label_HeadupMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadupMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadupMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadupMotorLife.Location = New System.Drawing.Point(122, 121)
        Me.Label_HeadupMotorLife.Name = "Label_HeadupMotorLife"
        Me.Label_HeadupMotorLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadupMotorLife.TabIndex = 0
        Me.Label_HeadupMotorLife.Text = "Label1"
        Me.Label_HeadupMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label200
        '
        Me.Label200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label200.Location = New System.Drawing.Point(395, 18)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(66, 41)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "Cooling Fun"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadDistanceLife
        '
        Me.Label_HeadDistanceLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadDistanceLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadDistanceLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadDistanceLife.Location = New System.Drawing.Point(122, 59)
        Me.Label_HeadDistanceLife.Name = "Label_HeadDistanceLife"
        Me.Label_HeadDistanceLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadDistanceLife.TabIndex = 0
        Me.Label_HeadDistanceLife.Text = "Label1"
        Me.Label_HeadDistanceLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(213, 84)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(103, 27)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Ribbon Rewind Motor"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPulseLife
        '
        Me.Label_HeadPulseLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadPulseLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPulseLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPulseLife.Location = New System.Drawing.Point(122, 28)
        Me.Label_HeadPulseLife.Name = "Label_HeadPulseLife"
        Me.Label_HeadPulseLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadPulseLife.TabIndex = 0
        Me.Label_HeadPulseLife.Text = "Label1"
        Me.Label_HeadPulseLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(213, 52)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(103, 27)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Ribbon Forward Motor"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(215, 21)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(101, 27)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Ribbon Tension Motor"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(21, 115)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(96, 27)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Head Up/Down Motor"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(9, 84)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(107, 27)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Cutting Motor"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(7, 52)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(110, 27)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Head Distance"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(38, 21)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(78, 27)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Head Pulse"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonTensionMotorLife
        '
        Me.Label_RibonTensionMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonTensionMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonTensionMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonTensionMotorLife.Location = New System.Drawing.Point(323, 28)
        Me.Label_RibonTensionMotorLife.Name = "Label_RibonTensionMotorLife"
        Me.Label_RibonTensionMotorLife.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonTensionMotorLife.TabIndex = 0
        Me.Label_RibonTensionMotorLife.Text = "Label1"
        Me.Label_RibonTensionMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_PaperPos)
        Me.GroupBox9.Controls.Add(Me.Label_MotorDutyMain)
        Me.GroupBox9.Controls.Add(Me.Label_RibonPos)
        Me.GroupBox9.Controls.Add(Me.Label_LifeCount)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.Label_MotorDutyRewind)
        Me.GroupBox9.Controls.Add(Me.Label_PrintResolution)
        Me.GroupBox9.Controls.Add(Me.Label_RibonTension)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox9.Location = New System.Drawing.Point(523, 20)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox9.Size = New System.Drawing.Size(554, 124)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Print Infomation"
        '
        'Label_PaperPos
        '
        Me.Label_PaperPos.BackColor = System.Drawing.Color.White
        Me.Label_PaperPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PaperPos.Location = New System.Drawing.Point(122, 89)
        Me.Label_PaperPos.Name = "Label_PaperPos"
        Me.Label_PaperPos.Size = New System.Drawing.Size(70, 20)
        Me.Label_PaperPos.TabIndex = 0
        Me.Label_PaperPos.Text = "Label1"
        Me.Label_PaperPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorDutyMain
        '
        Me.Label_MotorDutyMain.BackColor = System.Drawing.Color.White
        Me.Label_MotorDutyMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorDutyMain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorDutyMain.Location = New System.Drawing.Point(469, 24)
        Me.Label_MotorDutyMain.Name = "Label_MotorDutyMain"
        Me.Label_MotorDutyMain.Size = New System.Drawing.Size(70, 20)
        Me.Label_MotorDutyMain.TabIndex = 0
        Me.Label_MotorDutyMain.Text = "Label1"
        Me.Label_MotorDutyMain.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonPos
        '
        Me.Label_RibonPos.BackColor = System.Drawing.Color.White
        Me.Label_RibonPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonPos.Location = New System.Drawing.Point(290, 24)
        Me.Label_RibonPos.Name = "Label_RibonPos"
        Me.Label_RibonPos.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonPos.TabIndex = 0
        Me.Label_RibonPos.Text = "Label1"
        Me.Label_RibonPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_LifeCount
        '
        Me.Label_LifeCount.BackColor = System.Drawing.Color.White
        Me.Label_LifeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LifeCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LifeCount.Location = New System.Drawing.Point(122, 56)
        Me.Label_LifeCount.Name = "Label_LifeCount"
        Me.Label_LifeCount.Size = New System.Drawing.Size(70, 20)
        Me.Label_LifeCount.TabIndex = 0
        Me.Label_LifeCount.Text = "Label1"
        Me.Label_LifeCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(35, 59)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(74, 15)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Life Counter"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorDutyRewind
        '
        Me.Label_MotorDutyRewind.BackColor = System.Drawing.Color.White
        Me.Label_MotorDutyRewind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorDutyRewind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorDutyRewind.Location = New System.Drawing.Point(469, 56)
        Me.Label_MotorDutyRewind.Name = "Label_MotorDutyRewind"
        Me.Label_MotorDutyRewind.Size = New System.Drawing.Size(70, 20)
        Me.Label_MotorDutyRewind.TabIndex = 0
        Me.Label_MotorDutyRewind.Text = "Label1"
        Me.Label_MotorDutyRewind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PrintResolution
        '
        Me.Label_PrintResolution.BackColor = System.Drawing.Color.White
        Me.Label_PrintResolution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintResolution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintResolution.Location = New System.Drawing.Point(121, 24)
        Me.Label_PrintResolution.Name = "Label_PrintResolution"
        Me.Label_PrintResolution.Size = New System.Drawing.Size(70, 20)
        Me.Label_PrintResolution.TabIndex = 0
        Me.Label_PrintResolution.Text = "Label1"
        Me.Label_PrintResolution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonTension
        '
        Me.Label_RibonTension.BackColor = System.Drawing.Color.White
        Me.Label_RibonTension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonTension.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonTension.Location = New System.Drawing.Point(290, 56)
        Me.Label_RibonTension.Name = "Label_RibonTension"
        Me.Label_RibonTension.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonTension.TabIndex = 0
        Me.Label_RibonTension.Text = "Label1"
        Me.Label_RibonTension.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(411, 59)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 15)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "(rewind)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(45, 26)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(67, 15)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Resolution"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(220, 50)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(63, 27)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "Ribbon Tension"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(384, 15)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(80, 38)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Motor Duty (main)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(36, 82)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(78, 27)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Media Position"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(220, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 27)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Ribbon Position"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label_GainG)
        Me.GroupBox6.Controls.Add(Me.Label_CoolFunErrSignal)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Controls.Add(Me.Label_GainB)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Label_GainR)
        Me.GroupBox6.Controls.Add(Me.Label108)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label_DustBoxSens)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.Label114)
        Me.GroupBox6.Controls.Add(Me.Label115)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label113)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label104)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label_CutterHomePosR)
        Me.GroupBox6.Controls.Add(Me.Label_CoverSens)
        Me.GroupBox6.Controls.Add(Me.Label_CUtterHomePosL)
        Me.GroupBox6.Controls.Add(Me.Label22)
        Me.GroupBox6.Controls.Add(Me.Label_BreakSens)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label_MarkSens)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label_SizeSens)
        Me.GroupBox6.Controls.Add(Me.Label_OutSens)
        Me.GroupBox6.Controls.Add(Me.Label_RibonSensBlue)
        Me.GroupBox6.Controls.Add(Me.Label_RibonSensGreen)
        Me.GroupBox6.Controls.Add(Me.Label_RibonSensRight)
        Me.GroupBox6.Controls.Add(Me.Label_RIbonSensRed)
        Me.GroupBox6.Controls.Add(Me.Label_HeadPosSens2)
        Me.GroupBox6.Controls.Add(Me.Label_HeadPosSens1)
        Me.GroupBox6.Controls.Add(Me.Label_HeadVolt)
        Me.GroupBox6.Controls.Add(Me.Label_RibonSensCenter)
        Me.GroupBox6.Controls.Add(Me.Label_HumidityTemp)
        Me.GroupBox6.Controls.Add(Me.Label_EndSens)
        Me.GroupBox6.Controls.Add(Me.Label_MediaTemp)
        Me.GroupBox6.Controls.Add(Me.Label_RibonHomePosSens)
        Me.GroupBox6.Controls.Add(Me.Label_HeadTemp)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox6.Location = New System.Drawing.Point(16, 318)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox6.Size = New System.Drawing.Size(1060, 189)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sensor Infomation"
        '
        'Label_GainG
        '
        Me.Label_GainG.BackColor = System.Drawing.Color.White
        Me.Label_GainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainG.Location = New System.Drawing.Point(562, 129)
        Me.Label_GainG.Name = "Label_GainG"
        Me.Label_GainG.Size = New System.Drawing.Size(70, 20)
        Me.Label_GainG.TabIndex = 0
        Me.Label_GainG.Text = "0xXXXX"
        Me.Label_GainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoolFunErrSignal
        '
        Me.Label_CoolFunErrSignal.BackColor = System.Drawing.Color.White
        Me.Label_CoolFunErrSignal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoolFunErrSignal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoolFunErrSignal.Location = New System.Drawing.Point(951, 52)
        Me.Label_CoolFunErrSignal.Name = "Label_CoolFunErrSignal"
        Me.Label_CoolFunErrSignal.Size = New System.Drawing.Size(70, 20)
        Me.Label_CoolFunErrSignal.TabIndex = 0
        Me.Label_CoolFunErrSignal.Text = "Label1"
        Me.Label_CoolFunErrSignal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(542, 160)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "B"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(542, 134)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 15)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "G"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainB
        '
        Me.Label_GainB.BackColor = System.Drawing.Color.White
        Me.Label_GainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainB.Location = New System.Drawing.Point(562, 155)
        Me.Label_GainB.Name = "Label_GainB"
        Me.Label_GainB.Size = New System.Drawing.Size(70, 20)
        Me.Label_GainB.TabIndex = 0
        Me.Label_GainB.Text = "0xXXXX"
        Me.Label_GainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(528, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Left"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(520, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Right"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_GainR
        '
        Me.Label_GainR.BackColor = System.Drawing.Color.White
        Me.Label_GainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainR.Location = New System.Drawing.Point(562, 102)
        Me.Label_GainR.Name = "Label_GainR"
        Me.Label_GainR.Size = New System.Drawing.Size(70, 20)
        Me.Label_GainR.TabIndex = 0
        Me.Label_GainR.Text = "0xXXXX"
        Me.Label_GainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(700, 160)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(39, 15)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Cover"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(475, 108)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Color Gain R"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(460, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Cutter Home Pos"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(700, 134)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(39, 15)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Break"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DustBoxSens
        '
        Me.Label_DustBoxSens.BackColor = System.Drawing.Color.White
        Me.Label_DustBoxSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DustBoxSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_DustBoxSens.Location = New System.Drawing.Point(951, 26)
        Me.Label_DustBoxSens.Name = "Label_DustBoxSens"
        Me.Label_DustBoxSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_DustBoxSens.TabIndex = 0
        Me.Label_DustBoxSens.Text = "Label1"
        Me.Label_DustBoxSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(335, 160)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(15, 15)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "B"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(335, 134)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(16, 15)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "G"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(110, 160)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(14, 15)
        Me.Label114.TabIndex = 0
        Me.Label114.Text = "2"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(313, 84)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(36, 15)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "Right"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(335, 108)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(16, 15)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "R"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(304, 56)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(44, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Center"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label113.Location = New System.Drawing.Point(110, 134)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(14, 15)
        Me.Label113.TabIndex = 0
        Me.Label113.Text = "1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(706, 108)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 15)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Mark"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(862, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(83, 27)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Cooling Fun Error"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label104.Location = New System.Drawing.Point(290, 108)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(37, 15)
        Me.Label104.TabIndex = 0
        Me.Label104.Text = "Color"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(710, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(714, 81)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(26, 15)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Out"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(2, 125)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(103, 27)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "Head position"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(862, 20)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 27)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Dust Box"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(17, 99)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(103, 27)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Head Voltage"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(257, 56)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(47, 15)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Ribbon"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(17, 72)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(103, 27)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Humidity"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CutterHomePosR
        '
        Me.Label_CutterHomePosR.BackColor = System.Drawing.Color.White
        Me.Label_CutterHomePosR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutterHomePosR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutterHomePosR.Location = New System.Drawing.Point(562, 79)
        Me.Label_CutterHomePosR.Name = "Label_CutterHomePosR"
        Me.Label_CutterHomePosR.Size = New System.Drawing.Size(70, 20)
        Me.Label_CutterHomePosR.TabIndex = 0
        Me.Label_CutterHomePosR.Text = "Label1"
        Me.Label_CutterHomePosR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoverSens
        '
        Me.Label_CoverSens.BackColor = System.Drawing.Color.White
        Me.Label_CoverSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoverSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoverSens.Location = New System.Drawing.Point(747, 158)
        Me.Label_CoverSens.Name = "Label_CoverSens"
        Me.Label_CoverSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_CoverSens.TabIndex = 0
        Me.Label_CoverSens.Text = "Label1"
        Me.Label_CoverSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CUtterHomePosL
        '
        Me.Label_CUtterHomePosL.BackColor = System.Drawing.Color.White
        Me.Label_CUtterHomePosL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CUtterHomePosL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CUtterHomePosL.Location = New System.Drawing.Point(562, 52)
        Me.Label_CUtterHomePosL.Name = "Label_CUtterHomePosL"
        Me.Label_CUtterHomePosL.Size = New System.Drawing.Size(70, 20)
        Me.Label_CUtterHomePosL.TabIndex = 0
        Me.Label_CUtterHomePosL.Text = "Label1"
        Me.Label_CUtterHomePosL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(674, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(65, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Paper End"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_BreakSens
        '
        Me.Label_BreakSens.BackColor = System.Drawing.Color.White
        Me.Label_BreakSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_BreakSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_BreakSens.Location = New System.Drawing.Point(747, 131)
        Me.Label_BreakSens.Name = "Label_BreakSens"
        Me.Label_BreakSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_BreakSens.TabIndex = 0
        Me.Label_BreakSens.Text = "Label1"
        Me.Label_BreakSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(17, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 27)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Head Temp"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(17, 46)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(103, 27)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Media Temp"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MarkSens
        '
        Me.Label_MarkSens.BackColor = System.Drawing.Color.White
        Me.Label_MarkSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MarkSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MarkSens.Location = New System.Drawing.Point(747, 105)
        Me.Label_MarkSens.Name = "Label_MarkSens"
        Me.Label_MarkSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_MarkSens.TabIndex = 0
        Me.Label_MarkSens.Text = "Label1"
        Me.Label_MarkSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(211, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 27)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Ribbon HomePosition"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SizeSens
        '
        Me.Label_SizeSens.BackColor = System.Drawing.Color.White
        Me.Label_SizeSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SizeSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_SizeSens.Location = New System.Drawing.Point(747, 52)
        Me.Label_SizeSens.Name = "Label_SizeSens"
        Me.Label_SizeSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_SizeSens.TabIndex = 0
        Me.Label_SizeSens.Text = "Label1"
        Me.Label_SizeSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_OutSens
        '
        Me.Label_OutSens.BackColor = System.Drawing.Color.White
        Me.Label_OutSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OutSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_OutSens.Location = New System.Drawing.Point(747, 79)
        Me.Label_OutSens.Name = "Label_OutSens"
        Me.Label_OutSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_OutSens.TabIndex = 0
        Me.Label_OutSens.Text = "Label1"
        Me.Label_OutSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensBlue
        '
        Me.Label_RibonSensBlue.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensBlue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensBlue.Location = New System.Drawing.Point(356, 158)
        Me.Label_RibonSensBlue.Name = "Label_RibonSensBlue"
        Me.Label_RibonSensBlue.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonSensBlue.TabIndex = 0
        Me.Label_RibonSensBlue.Text = "Head position"
        Me.Label_RibonSensBlue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensGreen
        '
        Me.Label_RibonSensGreen.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensGreen.Location = New System.Drawing.Point(356, 131)
        Me.Label_RibonSensGreen.Name = "Label_RibonSensGreen"
        Me.Label_RibonSensGreen.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonSensGreen.TabIndex = 0
        Me.Label_RibonSensGreen.Text = "Head position"
        Me.Label_RibonSensGreen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensRight
        '
        Me.Label_RibonSensRight.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensRight.Location = New System.Drawing.Point(356, 79)
        Me.Label_RibonSensRight.Name = "Label_RibonSensRight"
        Me.Label_RibonSensRight.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonSensRight.TabIndex = 0
        Me.Label_RibonSensRight.Text = "Label1"
        Me.Label_RibonSensRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RIbonSensRed
        '
        Me.Label_RIbonSensRed.BackColor = System.Drawing.Color.White
        Me.Label_RIbonSensRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RIbonSensRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RIbonSensRed.Location = New System.Drawing.Point(356, 105)
        Me.Label_RIbonSensRed.Name = "Label_RIbonSensRed"
        Me.Label_RIbonSensRed.Size = New System.Drawing.Size(70, 20)
        Me.Label_RIbonSensRed.TabIndex = 0
        Me.Label_RIbonSensRed.Text = "Head position"
        Me.Label_RIbonSensRed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPosSens2
        '
        Me.Label_HeadPosSens2.BackColor = System.Drawing.Color.White
        Me.Label_HeadPosSens2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPosSens2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPosSens2.Location = New System.Drawing.Point(134, 158)
        Me.Label_HeadPosSens2.Name = "Label_HeadPosSens2"
        Me.Label_HeadPosSens2.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadPosSens2.TabIndex = 0
        Me.Label_HeadPosSens2.Text = "Head position"
        Me.Label_HeadPosSens2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPosSens1
        '
        Me.Label_HeadPosSens1.BackColor = System.Drawing.Color.White
        Me.Label_HeadPosSens1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPosSens1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPosSens1.Location = New System.Drawing.Point(134, 131)
        Me.Label_HeadPosSens1.Name = "Label_HeadPosSens1"
        Me.Label_HeadPosSens1.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadPosSens1.TabIndex = 0
        Me.Label_HeadPosSens1.Text = "Head position"
        Me.Label_HeadPosSens1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadVolt
        '
        Me.Label_HeadVolt.BackColor = System.Drawing.Color.White
        Me.Label_HeadVolt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadVolt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadVolt.Location = New System.Drawing.Point(134, 105)
        Me.Label_HeadVolt.Name = "Label_HeadVolt"
        Me.Label_HeadVolt.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadVolt.TabIndex = 0
        Me.Label_HeadVolt.Text = "Label1"
        Me.Label_HeadVolt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensCenter
        '
        Me.Label_RibonSensCenter.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensCenter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensCenter.Location = New System.Drawing.Point(356, 52)
        Me.Label_RibonSensCenter.Name = "Label_RibonSensCenter"
        Me.Label_RibonSensCenter.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonSensCenter.TabIndex = 0
        Me.Label_RibonSensCenter.Text = "Label1"
        Me.Label_RibonSensCenter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HumidityTemp
        '
        Me.Label_HumidityTemp.BackColor = System.Drawing.Color.White
        Me.Label_HumidityTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HumidityTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HumidityTemp.Location = New System.Drawing.Point(134, 79)
        Me.Label_HumidityTemp.Name = "Label_HumidityTemp"
        Me.Label_HumidityTemp.Size = New System.Drawing.Size(70, 20)
        Me.Label_HumidityTemp.TabIndex = 0
        Me.Label_HumidityTemp.Text = "Label1"
        Me.Label_HumidityTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_EndSens
        '
        Me.Label_EndSens.BackColor = System.Drawing.Color.White
        Me.Label_EndSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_EndSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_EndSens.Location = New System.Drawing.Point(747, 26)
        Me.Label_EndSens.Name = "Label_EndSens"
        Me.Label_EndSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_EndSens.TabIndex = 0
        Me.Label_EndSens.Text = "Label1"
        Me.Label_EndSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTemp
        '
        Me.Label_MediaTemp.BackColor = System.Drawing.Color.White
        Me.Label_MediaTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTemp.Location = New System.Drawing.Point(134, 52)
        Me.Label_MediaTemp.Name = "Label_MediaTemp"
        Me.Label_MediaTemp.Size = New System.Drawing.Size(70, 20)
        Me.Label_MediaTemp.TabIndex = 0
        Me.Label_MediaTemp.Text = "Label1"
        Me.Label_MediaTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonHomePosSens
        '
        Me.Label_RibonHomePosSens.BackColor = System.Drawing.Color.White
        Me.Label_RibonHomePosSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonHomePosSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonHomePosSens.Location = New System.Drawing.Point(356, 26)
        Me.Label_RibonHomePosSens.Name = "Label_RibonHomePosSens"
        Me.Label_RibonHomePosSens.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonHomePosSens.TabIndex = 0
        Me.Label_RibonHomePosSens.Text = "Label1"
        Me.Label_RibonHomePosSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadTemp
        '
        Me.Label_HeadTemp.BackColor = System.Drawing.Color.White
        Me.Label_HeadTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadTemp.Location = New System.Drawing.Point(134, 26)
        Me.Label_HeadTemp.Name = "Label_HeadTemp"
        Me.Label_HeadTemp.Size = New System.Drawing.Size(70, 20)
        Me.Label_HeadTemp.TabIndex = 0
        Me.Label_HeadTemp.Text = "Label1"
        Me.Label_HeadTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameterRew)
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameterFwd)
        Me.GroupBox7.Controls.Add(Me.Label_MediaType)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label_RibonLotNo)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameter)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCodeStr)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCode)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label_PageCount)
        Me.GroupBox7.Controls.Add(Me.Label_TagSerialNo)
        Me.GroupBox7.Controls.Add(Me.Label_PageCapacity)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(16, 151)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox7.Size = New System.Drawing.Size(491, 159)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Media Infomation"
        '
        'Label_RibonDiameterRew
        '
        Me.Label_RibonDiameterRew.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameterRew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameterRew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameterRew.Location = New System.Drawing.Point(409, 126)
        Me.Label_RibonDiameterRew.Name = "Label_RibonDiameterRew"
        Me.Label_RibonDiameterRew.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonDiameterRew.TabIndex = 0
        Me.Label_RibonDiameterRew.Text = "Label1"
        Me.Label_RibonDiameterRew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonDiameterFwd
        '
        Me.Label_RibonDiameterFwd.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameterFwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameterFwd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameterFwd.Location = New System.Drawing.Point(409, 102)
        Me.Label_RibonDiameterFwd.Name = "Label_RibonDiameterFwd"
        Me.Label_RibonDiameterFwd.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonDiameterFwd.TabIndex = 0
        Me.Label_RibonDiameterFwd.Text = "Label1"
        Me.Label_RibonDiameterFwd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaType
        '
        Me.Label_MediaType.BackColor = System.Drawing.Color.White
        Me.Label_MediaType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaType.Location = New System.Drawing.Point(93, 76)
        Me.Label_MediaType.Name = "Label_MediaType"
        Me.Label_MediaType.Size = New System.Drawing.Size(70, 20)
        Me.Label_MediaType.TabIndex = 0
        Me.Label_MediaType.Text = "Label1"
        Me.Label_MediaType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(352, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(52, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "(rewind)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(343, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = " (forward)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(223, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 27)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Ribbon Diameter"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonLotNo
        '
        Me.Label_RibonLotNo.BackColor = System.Drawing.Color.White
        Me.Label_RibonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonLotNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonLotNo.Location = New System.Drawing.Point(93, 102)
        Me.Label_RibonLotNo.Name = "Label_RibonLotNo"
        Me.Label_RibonLotNo.Size = New System.Drawing.Size(150, 20)
        Me.Label_RibonLotNo.TabIndex = 0
        Me.Label_RibonLotNo.Text = "1234567890123456"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(2, 105)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(86, 15)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Ribbon Lot No"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(12, 79)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(68, 15)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Media Type"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonDiameter
        '
        Me.Label_RibonDiameter.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameter.Location = New System.Drawing.Point(313, 76)
        Me.Label_RibonDiameter.Name = "Label_RibonDiameter"
        Me.Label_RibonDiameter.Size = New System.Drawing.Size(70, 20)
        Me.Label_RibonDiameter.TabIndex = 0
        Me.Label_RibonDiameter.Text = "Label1"
        Me.Label_RibonDiameter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaCodeStr
        '
        Me.Label_MediaCodeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaCodeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCodeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCodeStr.Location = New System.Drawing.Point(166, 49)
        Me.Label_MediaCodeStr.Name = "Label_MediaCodeStr"
        Me.Label_MediaCodeStr.Size = New System.Drawing.Size(59, 20)
        Me.Label_MediaCodeStr.TabIndex = 0
        Me.Label_MediaCodeStr.Text = "Label1"
        Me.Label_MediaCodeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCode
        '
        Me.Label_MediaCode.BackColor = System.Drawing.Color.White
        Me.Label_MediaCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCode.Location = New System.Drawing.Point(93, 49)
        Me.Label_MediaCode.Name = "Label_MediaCode"
        Me.Label_MediaCode.Size = New System.Drawing.Size(70, 20)
        Me.Label_MediaCode.TabIndex = 0
        Me.Label_MediaCode.Text = "Label1"
        Me.Label_MediaCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(17, 51)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(73, 15)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Media Code"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageCount
        '
        Me.Label_PageCount.BackColor = System.Drawing.Color.White
        Me.Label_PageCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCount.Location = New System.Drawing.Point(314, 49)
        Me.Label_PageCount.Name = "Label_PageCount"
        Me.Label_PageCount.Size = New System.Drawing.Size(70, 20)
        Me.Label_PageCount.TabIndex = 0
        Me.Label_PageCount.Text = "Label1"
        Me.Label_PageCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TagSerialNo
        '
        Me.Label_TagSerialNo.BackColor = System.Drawing.Color.White
        Me.Label_TagSerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TagSerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TagSerialNo.Location = New System.Drawing.Point(93, 20)
        Me.Label_TagSerialNo.Name = "Label_TagSerialNo"
        Me.Label_TagSerialNo.Size = New System.Drawing.Size(164, 20)
        Me.Label_TagSerialNo.TabIndex = 0
        Me.Label_TagSerialNo.Text = "Label1"
        Me.Label_TagSerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PageCapacity
        '
        Me.Label_PageCapacity.BackColor = System.Drawing.Color.White
        Me.Label_PageCapacity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCapacity.Location = New System.Drawing.Point(409, 49)
        Me.Label_PageCapacity.Name = "Label_PageCapacity"
        Me.Label_PageCapacity.Size = New System.Drawing.Size(70, 20)
        Me.Label_PageCapacity.TabIndex = 0
        Me.Label_PageCapacity.Text = "Label1"
        Me.Label_PageCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(232, 51)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Page Count"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(390, 50)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "/"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(38, 22)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(51, 15)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Tag UID"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(236, 105)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(107, 27)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Ribon Diameter Level "
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecNo
        '
        Me.Label_RecNo.BackColor = System.Drawing.Color.White
        Me.Label_RecNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RecNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RecNo.Location = New System.Drawing.Point(449, 19)
        Me.Label_RecNo.Name = "Label_RecNo"
        Me.Label_RecNo.Size = New System.Drawing.Size(46, 22)
        Me.Label_RecNo.TabIndex = 0
        Me.Label_RecNo.Text = "Label1"
        Me.Label_RecNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label_ErrLocation)
        Me.GroupBox8.Controls.Add(Me.Label_ErrCode)
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label_ExtPrinterStsStr)
        Me.GroupBox8.Controls.Add(Me.Label_PrinterSts)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.Label8)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox8.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox8.Size = New System.Drawing.Size(492, 104)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Status"
        '
        'Label_ErrLocation
        '
        Me.Label_ErrLocation.BackColor = System.Drawing.Color.White
        Me.Label_ErrLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrLocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrLocation.Location = New System.Drawing.Point(358, 36)
        Me.Label_ErrLocation.Name = "Label_ErrLocation"
        Me.Label_ErrLocation.Size = New System.Drawing.Size(121, 20)
        Me.Label_ErrLocation.TabIndex = 0
        Me.Label_ErrLocation.Text = "0x12345678"
        Me.Label_ErrLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ErrCode
        '
        Me.Label_ErrCode.BackColor = System.Drawing.Color.White
        Me.Label_ErrCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrCode.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ErrCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrCode.Location = New System.Drawing.Point(57, 25)
        Me.Label_ErrCode.Name = "Label_ErrCode"
        Me.Label_ErrCode.Size = New System.Drawing.Size(105, 31)
        Me.Label_ErrCode.TabIndex = 0
        Me.Label_ErrCode.Text = "1234567890"
        Me.Label_ErrCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 25)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(49, 31)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Error Code"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ExtPrinterStsStr
        '
        Me.Label_ExtPrinterStsStr.BackColor = System.Drawing.Color.White
        Me.Label_ExtPrinterStsStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ExtPrinterStsStr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_ExtPrinterStsStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ExtPrinterStsStr.Location = New System.Drawing.Point(233, 68)
        Me.Label_ExtPrinterStsStr.Name = "Label_ExtPrinterStsStr"
        Me.Label_ExtPrinterStsStr.Size = New System.Drawing.Size(247, 22)
        Me.Label_ExtPrinterStsStr.TabIndex = 0
        Me.Label_ExtPrinterStsStr.Text = "Label1"
        Me.Label_ExtPrinterStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PrinterSts
        '
        Me.Label_PrinterSts.BackColor = System.Drawing.Color.White
        Me.Label_PrinterSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterSts.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_PrinterSts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrinterSts.Location = New System.Drawing.Point(236, 25)
        Me.Label_PrinterSts.Name = "Label_PrinterSts"
        Me.Label_PrinterSts.Size = New System.Drawing.Size(105, 31)
        Me.Label_PrinterSts.TabIndex = 0
        Me.Label_PrinterSts.Text = "Label1"
        Me.Label_PrinterSts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(133, 71)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 12)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "External Status"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(344, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 19)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Error Location"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(163, 18)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(68, 45)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Internal Printer Status"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(376, 21)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(66, 15)
        Me.Label71.TabIndex = 0
        Me.Label71.Text = "Record No"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecSelectorUnit
        '
        Me.Label_RecSelectorUnit.AutoSize = True
        Me.Label_RecSelectorUnit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RecSelectorUnit.Location = New System.Drawing.Point(99, 159)
        Me.Label_RecSelectorUnit.Name = "Label_RecSelectorUnit"
        Me.Label_RecSelectorUnit.Size = New System.Drawing.Size(55, 12)
        Me.Label_RecSelectorUnit.TabIndex = 0
        Me.Label_RecSelectorUnit.Text = "Record(s)"
        Me.Label_RecSelectorUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_NumOfTotalRec
        '
        Me.Label_NumOfTotalRec.BackColor = System.Drawing.Color.White
        Me.Label_NumOfTotalRec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NumOfTotalRec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_NumOfTotalRec.Location = New System.Drawing.Point(110, 135)
        Me.Label_NumOfTotalRec.Name = "Label_NumOfTotalRec"
        Me.Label_NumOfTotalRec.Size = New System.Drawing.Size(47, 20)
        Me.Label_NumOfTotalRec.TabIndex = 0
        Me.Label_NumOfTotalRec.Text = "Label1"
        Me.Label_NumOfTotalRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RecSelecter
        '
        Me.RecSelecter.Enabled = False
        Me.RecSelecter.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecSelecter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RecSelecter.Location = New System.Drawing.Point(17, 134)
        Me.RecSelecter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RecSelecter.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RecSelecter.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.RecSelecter.Name = "RecSelecter"
        Me.RecSelecter.Size = New System.Drawing.Size(69, 28)
        Me.RecSelecter.TabIndex = 1
        Me.RecSelecter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_RecSelectorPer
        '
        Me.Label_RecSelectorPer.AutoSize = True
        Me.Label_RecSelectorPer.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_RecSelectorPer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RecSelectorPer.Location = New System.Drawing.Point(89, 140)
        Me.Label_RecSelectorPer.Name = "Label_RecSelectorPer"
        Me.Label_RecSelectorPer.Size = New System.Drawing.Size(21, 21)
        Me.Label_RecSelectorPer.TabIndex = 0
        Me.Label_RecSelectorPer.Text = "/"
        '
        'Label_TimeStamp
        '
        Me.Label_TimeStamp.BackColor = System.Drawing.Color.White
        Me.Label_TimeStamp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TimeStamp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TimeStamp.Location = New System.Drawing.Point(22, 134)
        Me.Label_TimeStamp.Name = "Label_TimeStamp"
        Me.Label_TimeStamp.Size = New System.Drawing.Size(136, 40)
        Me.Label_TimeStamp.TabIndex = 0
        Me.Label_TimeStamp.Text = "Label1"
        Me.Label_TimeStamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabControl_FuncSw
        '
        Me.TabControl_FuncSw.Controls.Add(Me.TabPage1)
        Me.TabControl_FuncSw.Controls.Add(Me.TabPage2)
        Me.TabControl_FuncSw.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TabControl_FuncSw.Location = New System.Drawing.Point(812, 10)
        Me.TabControl_FuncSw.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabControl_FuncSw.Name = "TabControl_FuncSw"
        Me.TabControl_FuncSw.SelectedIndex = 0
        Me.TabControl_FuncSw.Size = New System.Drawing.Size(297, 228)
        Me.TabControl_FuncSw.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label_RecSelectorUnit)
        Me.TabPage1.Controls.Add(Me.Button_GetLatestLog)
        Me.TabPage1.Controls.Add(Me.Button_GetCurrentLog)
        Me.TabPage1.Controls.Add(Me.Button_SaveLogFile)
        Me.TabPage1.Controls.Add(Me.Label_NumOfTotalRec)
        Me.TabPage1.Controls.Add(Me.Label_RecSelectorPer)
        Me.TabPage1.Controls.Add(Me.RecSelecter)
        Me.TabPage1.Controls.Add(Me.Label_TimeStamp)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(289, 202)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ErrorLog"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button_GetLatestLog
        '
        Me.Button_GetLatestLog.Location = New System.Drawing.Point(17, 18)
        Me.Button_GetLatestLog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetLatestLog.Name = "Button_GetLatestLog"
        Me.Button_GetLatestLog.Size = New System.Drawing.Size(257, 48)
        Me.Button_GetLatestLog.TabIndex = 2
        Me.Button_GetLatestLog.Text = "Get Error Log"
        Me.Button_GetLatestLog.UseVisualStyleBackColor = True
        '
        'Button_GetCurrentLog
        '
        Me.Button_GetCurrentLog.AutoEllipsis = True
        Me.Button_GetCurrentLog.Location = New System.Drawing.Point(168, 129)
        Me.Button_GetCurrentLog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetCurrentLog.Name = "Button_GetCurrentLog"
        Me.Button_GetCurrentLog.Size = New System.Drawing.Size(106, 48)
        Me.Button_GetCurrentLog.TabIndex = 2
        Me.Button_GetCurrentLog.Text = "Get Current State"
        Me.Button_GetCurrentLog.UseVisualStyleBackColor = True
        '
        'Button_SaveLogFile
        '
        Me.Button_SaveLogFile.Location = New System.Drawing.Point(17, 74)
        Me.Button_SaveLogFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_SaveLogFile.Name = "Button_SaveLogFile"
        Me.Button_SaveLogFile.Size = New System.Drawing.Size(257, 48)
        Me.Button_SaveLogFile.TabIndex = 2
        Me.Button_SaveLogFile.Text = "Save Log..."
        Me.Button_SaveLogFile.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.Button_MonStop)
        Me.TabPage2.Controls.Add(Me.Button_MonStart)
        Me.TabPage2.Controls.Add(Me.Label_MonLED)
        Me.TabPage2.Controls.Add(Me.TextBox_OutputFilename)
        Me.TabPage2.Controls.Add(Me.Label_MonTime)
        Me.TabPage2.Controls.Add(Me.Label_MonInterval)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Button_MonitorConf)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(289, 202)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Monitor Function"
        '
        'Button_MonStop
        '
        Me.Button_MonStop.Enabled = False
        Me.Button_MonStop.Location = New System.Drawing.Point(115, 10)
        Me.Button_MonStop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonStop.Name = "Button_MonStop"
        Me.Button_MonStop.Size = New System.Drawing.Size(79, 27)
        Me.Button_MonStop.TabIndex = 6
        Me.Button_MonStop.Text = "Stop"
        Me.Button_MonStop.UseVisualStyleBackColor = True
        '
        'Button_MonStart
        '
        Me.Button_MonStart.Location = New System.Drawing.Point(9, 10)
        Me.Button_MonStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonStart.Name = "Button_MonStart"
        Me.Button_MonStart.Size = New System.Drawing.Size(101, 27)
        Me.Button_MonStart.TabIndex = 6
        Me.Button_MonStart.Text = "Start"
        Me.Button_MonStart.UseVisualStyleBackColor = True
        '
        'Label_MonLED
        '
        Me.Label_MonLED.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MonLED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_MonLED.Location = New System.Drawing.Point(14, 48)
        Me.Label_MonLED.Name = "Label_MonLED"
        Me.Label_MonLED.Size = New System.Drawing.Size(93, 6)
        Me.Label_MonLED.TabIndex = 5
        '
        'TextBox_OutputFilename
        '
        Me.TextBox_OutputFilename.Location = New System.Drawing.Point(7, 116)
        Me.TextBox_OutputFilename.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox_OutputFilename.Multiline = True
        Me.TextBox_OutputFilename.Name = "TextBox_OutputFilename"
        Me.TextBox_OutputFilename.ReadOnly = True
        Me.TextBox_OutputFilename.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_OutputFilename.Size = New System.Drawing.Size(273, 70)
        Me.TextBox_OutputFilename.TabIndex = 4
        '
        'Label_MonTime
        '
        Me.Label_MonTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MonTime.Location = New System.Drawing.Point(127, 52)
        Me.Label_MonTime.Name = "Label_MonTime"
        Me.Label_MonTime.Size = New System.Drawing.Size(149, 23)
        Me.Label_MonTime.TabIndex = 3
        Me.Label_MonTime.Text = "Label30"
        Me.Label_MonTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MonInterval
        '
        Me.Label_MonInterval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MonInterval.Location = New System.Drawing.Point(194, 80)
        Me.Label_MonInterval.Name = "Label_MonInterval"
        Me.Label_MonInterval.Size = New System.Drawing.Size(82, 23)
        Me.Label_MonInterval.TabIndex = 3
        Me.Label_MonInterval.Text = "Label30"
        Me.Label_MonInterval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(13, 98)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(89, 12)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Output Filename"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(13, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Monitoring Count"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(136, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(43, 12)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Interval"
        '
        'Button_MonitorConf
        '
        Me.Button_MonitorConf.Location = New System.Drawing.Point(199, 10)
        Me.Button_MonitorConf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonitorConf.Name = "Button_MonitorConf"
        Me.Button_MonitorConf.Size = New System.Drawing.Size(79, 27)
        Me.Button_MonitorConf.TabIndex = 0
        Me.Button_MonitorConf.Text = "Config..."
        Me.Button_MonitorConf.UseVisualStyleBackColor = True
        '
        'frmPrinterLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1130, 775)
        Me.Controls.Add(Me.TabControl_FuncSw)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1146, 813)
        Me.MinimizeBox = False
        Me.Name = "frmPrinterLog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Developer Log"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_FuncSw.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
