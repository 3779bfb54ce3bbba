Partial Class frmPrinterLog_DS820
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
        Me.tcCWDVersion = New System.Windows.Forms.TabControl
        Me.TabRX = New System.Windows.Forms.TabPage
        Me.TmplCWD_RX = New DS2WTools.tmplCWD
        Me.TabHDM = New System.Windows.Forms.TabPage
        Me.TmplCWD_HDM = New DS2WTools.tmplCWD
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label_Factry_GainG = New System.Windows.Forms.Label
        Me.Label_Factry_GainB = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label_Factry_GainR = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label_GateTime = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label_USBiSerialNumber = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label_PrintPosOffset = New System.Windows.Forms.Label
        Me.Label_CutPosOffset = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label_HeatRank = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_HeadReg = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label_CWDInternalNo = New System.Windows.Forms.Label
        Me.Label_CWDChecksum = New System.Windows.Forms.Label
        Me.Label_ErrorOccurredCWD = New System.Windows.Forms.Label
        Me.Label_ErrorOccurredVer = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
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
        Me.Label_FullCutterSetup2 = New System.Windows.Forms.Label
        Me.Label_FullCutterSetup1 = New System.Windows.Forms.Label
        Me.Label_CutterMode = New System.Windows.Forms.Label
        Me.Label_PaperPos = New System.Windows.Forms.Label
        Me.Label_MotorDutyRibbonForward = New System.Windows.Forms.Label
        Me.Label_CtrlStatusMainMotor = New System.Windows.Forms.Label
        Me.Label_HeadCountTotal = New System.Windows.Forms.Label
        Me.Label_RibonPos = New System.Windows.Forms.Label
        Me.Label_LifeCount = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label_MulticutCode = New System.Windows.Forms.Label
        Me.Label_MatteCount = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label_MotorDutyPaperWinding = New System.Windows.Forms.Label
        Me.Label_MotorDutyRibbonRewind = New System.Windows.Forms.Label
        Me.Label_PrintResolution = New System.Windows.Forms.Label
        Me.Label_OvercoatSetting = New System.Windows.Forms.Label
        Me.Label_RibbonDutyCorrection = New System.Windows.Forms.Label
        Me.Label_MainMotorCurrent = New System.Windows.Forms.Label
        Me.Label_PanoramaOverlapSetting = New System.Windows.Forms.Label
        Me.Label_LatestPrintDate = New System.Windows.Forms.Label
        Me.Label_NumOfLine = New System.Windows.Forms.Label
        Me.Label_CtrlStatusCutterMotor = New System.Windows.Forms.Label
        Me.Label_CtrlStatusHeadMotor = New System.Windows.Forms.Label
        Me.Label_CtrlStatusPaperWindingMotor = New System.Windows.Forms.Label
        Me.Label_CtrlStatusRibbonRewindMotor = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label_CtrlStatusRibbonForwardMotor = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label_HeadCountMatte = New System.Windows.Forms.Label
        Me.Label_RibonTension = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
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
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label_DustBoxSens = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label_CutterHomePosR = New System.Windows.Forms.Label
        Me.Label_MotorVoltage = New System.Windows.Forms.Label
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
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_PaperDiameterLevel = New System.Windows.Forms.Label
        Me.Label_RibonDiameterRew = New System.Windows.Forms.Label
        Me.Label_RibonDiameterFwd = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_MediaType = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label_RibonLotNo = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label_RibonDiameter = New System.Windows.Forms.Label
        Me.Label_MediaTypeStr = New System.Windows.Forms.Label
        Me.Label_MediaCodeStr = New System.Windows.Forms.Label
        Me.Label_MediaCode = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label_PageCount = New System.Windows.Forms.Label
        Me.Label_TagSerialNo = New System.Windows.Forms.Label
        Me.Label_PageCapacity = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label_SystemClock = New System.Windows.Forms.Label
        Me.Label_LogVer = New System.Windows.Forms.Label
        Me.Label_RecNo = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label_ErrLocation = New System.Windows.Forms.Label
        Me.Label_ErrCode = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label_ExtPrinterStsStr = New System.Windows.Forms.Label
        Me.Label_PrinterSts = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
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
        Me.tcCWDVersion.SuspendLayout()
        Me.TabRX.SuspendLayout()
        Me.TabHDM.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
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
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Model"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Model
        '
        Me.Label_Model.BackColor = System.Drawing.Color.DimGray
        Me.Label_Model.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Model.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Model.ForeColor = System.Drawing.Color.White
        Me.Label_Model.Location = New System.Drawing.Point(72, 18)
        Me.Label_Model.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Model.Name = "Label_Model"
        Me.Label_Model.Size = New System.Drawing.Size(180, 17)
        Me.Label_Model.TabIndex = 0
        Me.Label_Model.Text = "12345678"
        Me.Label_Model.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(258, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "S/N"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SerialNo
        '
        Me.Label_SerialNo.BackColor = System.Drawing.Color.DimGray
        Me.Label_SerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SerialNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SerialNo.ForeColor = System.Drawing.Color.White
        Me.Label_SerialNo.Location = New System.Drawing.Point(344, 18)
        Me.Label_SerialNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_SerialNo.Name = "Label_SerialNo"
        Me.Label_SerialNo.Size = New System.Drawing.Size(300, 17)
        Me.Label_SerialNo.TabIndex = 0
        Me.Label_SerialNo.Text = "12345678901234567890123456789012"
        Me.Label_SerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(6, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Version"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.DimGray
        Me.Label_Version.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.White
        Me.Label_Version.Location = New System.Drawing.Point(72, 38)
        Me.Label_Version.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(180, 17)
        Me.Label_Version.TabIndex = 0
        Me.Label_Version.Text = "1234567890123456"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.tcCWDVersion)
        Me.GroupBox1.Controls.Add(Me.Label_Version)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.Label_USBiSerialNumber)
        Me.GroupBox1.Controls.Add(Me.Label_SerialNo)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.Label_Model)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(774, 194)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Model infomation"
        '
        'tcCWDVersion
        '
        Me.tcCWDVersion.Controls.Add(Me.TabRX)
        Me.tcCWDVersion.Controls.Add(Me.TabHDM)
        Me.tcCWDVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcCWDVersion.ItemSize = New System.Drawing.Size(42, 15)
        Me.tcCWDVersion.Location = New System.Drawing.Point(6, 61)
        Me.tcCWDVersion.Name = "tcCWDVersion"
        Me.tcCWDVersion.SelectedIndex = 0
        Me.tcCWDVersion.Size = New System.Drawing.Size(401, 127)
        Me.tcCWDVersion.TabIndex = 2
        '
        'TabRX
        '
        Me.TabRX.Controls.Add(Me.TmplCWD_RX)
        Me.TabRX.Location = New System.Drawing.Point(4, 19)
        Me.TabRX.Name = "TabRX"
        Me.TabRX.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRX.Size = New System.Drawing.Size(393, 104)
        Me.TabRX.TabIndex = 1
        Me.TabRX.Text = "Digital"
        Me.TabRX.UseVisualStyleBackColor = True
        '
        'TmplCWD_RX
        '
        Me.TmplCWD_RX.BackColor = System.Drawing.Color.Transparent
        Me.TmplCWD_RX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_RX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TmplCWD_RX.Location = New System.Drawing.Point(0, 0)
        Me.TmplCWD_RX.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_RX.MaximumSize = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.MinimumSize = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.Name = "TmplCWD_RX"
        Me.TmplCWD_RX.Size = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.TabIndex = 0
        '
        'TabHDM
        '
        Me.TabHDM.AutoScroll = True
        Me.TabHDM.Controls.Add(Me.TmplCWD_HDM)
        Me.TabHDM.Location = New System.Drawing.Point(4, 19)
        Me.TabHDM.Name = "TabHDM"
        Me.TabHDM.Padding = New System.Windows.Forms.Padding(3)
        Me.TabHDM.Size = New System.Drawing.Size(393, 104)
        Me.TabHDM.TabIndex = 0
        Me.TabHDM.Text = "Pure Premium"
        Me.TabHDM.UseVisualStyleBackColor = True
        '
        'TmplCWD_HDM
        '
        Me.TmplCWD_HDM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_HDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TmplCWD_HDM.Location = New System.Drawing.Point(0, 0)
        Me.TmplCWD_HDM.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_HDM.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.Name = "TmplCWD_HDM"
        Me.TmplCWD_HDM.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.TabIndex = 0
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
        Me.GroupBox11.Location = New System.Drawing.Point(625, 87)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(143, 101)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Color Sens at factory"
        '
        'Label_Factry_GainG
        '
        Me.Label_Factry_GainG.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainG.Location = New System.Drawing.Point(73, 58)
        Me.Label_Factry_GainG.Name = "Label_Factry_GainG"
        Me.Label_Factry_GainG.Size = New System.Drawing.Size(58, 17)
        Me.Label_Factry_GainG.TabIndex = 0
        Me.Label_Factry_GainG.Text = "0xXXXX"
        Me.Label_Factry_GainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Factry_GainB
        '
        Me.Label_Factry_GainB.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainB.Location = New System.Drawing.Point(73, 78)
        Me.Label_Factry_GainB.Name = "Label_Factry_GainB"
        Me.Label_Factry_GainB.Size = New System.Drawing.Size(58, 17)
        Me.Label_Factry_GainB.TabIndex = 0
        Me.Label_Factry_GainB.Text = "0xXXXX"
        Me.Label_Factry_GainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(6, 79)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(61, 15)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "B"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 59)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(61, 15)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "G"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Factry_GainR
        '
        Me.Label_Factry_GainR.BackColor = System.Drawing.Color.White
        Me.Label_Factry_GainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Factry_GainR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Factry_GainR.Location = New System.Drawing.Point(73, 38)
        Me.Label_Factry_GainR.Name = "Label_Factry_GainR"
        Me.Label_Factry_GainR.Size = New System.Drawing.Size(58, 17)
        Me.Label_Factry_GainR.TabIndex = 0
        Me.Label_Factry_GainR.Text = "0xXXXX"
        Me.Label_Factry_GainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(6, 39)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(61, 15)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Gain R"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GateTime
        '
        Me.Label_GateTime.BackColor = System.Drawing.Color.White
        Me.Label_GateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GateTime.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GateTime.Location = New System.Drawing.Point(73, 18)
        Me.Label_GateTime.Name = "Label_GateTime"
        Me.Label_GateTime.Size = New System.Drawing.Size(58, 17)
        Me.Label_GateTime.TabIndex = 0
        Me.Label_GateTime.Text = "9999"
        Me.Label_GateTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(6, 19)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(61, 15)
        Me.Label42.TabIndex = 0
        Me.Label42.Text = "GateTime"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_USBiSerialNumber
        '
        Me.Label_USBiSerialNumber.BackColor = System.Drawing.Color.DimGray
        Me.Label_USBiSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_USBiSerialNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_USBiSerialNumber.ForeColor = System.Drawing.Color.White
        Me.Label_USBiSerialNumber.Location = New System.Drawing.Point(344, 38)
        Me.Label_USBiSerialNumber.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_USBiSerialNumber.Name = "Label_USBiSerialNumber"
        Me.Label_USBiSerialNumber.Size = New System.Drawing.Size(300, 17)
        Me.Label_USBiSerialNumber.TabIndex = 0
        Me.Label_USBiSerialNumber.Text = "12345678901234567890123456789012"
        Me.Label_USBiSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.Location = New System.Drawing.Point(258, 39)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(80, 15)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "USB iS/N"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label48)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.Label_PrintPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label_CutPosOffset)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label_HeatRank)
        Me.GroupBox4.Controls.Add(Me.Label31)
        Me.GroupBox4.Controls.Add(Me.Label_HeadReg)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox4.Location = New System.Drawing.Point(413, 87)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(206, 101)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Parameters"
        '
        'Label48
        '
        Me.Label48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label48.Location = New System.Drawing.Point(168, 79)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(30, 15)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "mm"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(168, 59)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(30, 15)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "mm"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PrintPosOffset
        '
        Me.Label_PrintPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_PrintPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintPosOffset.Location = New System.Drawing.Point(112, 58)
        Me.Label_PrintPosOffset.Name = "Label_PrintPosOffset"
        Me.Label_PrintPosOffset.Size = New System.Drawing.Size(50, 17)
        Me.Label_PrintPosOffset.TabIndex = 0
        Me.Label_PrintPosOffset.Text = "-999.9"
        Me.Label_PrintPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CutPosOffset
        '
        Me.Label_CutPosOffset.BackColor = System.Drawing.Color.White
        Me.Label_CutPosOffset.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutPosOffset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutPosOffset.Location = New System.Drawing.Point(112, 78)
        Me.Label_CutPosOffset.Name = "Label_CutPosOffset"
        Me.Label_CutPosOffset.Size = New System.Drawing.Size(50, 17)
        Me.Label_CutPosOffset.TabIndex = 0
        Me.Label_CutPosOffset.Text = "-999"
        Me.Label_CutPosOffset.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Cut Pos Offset"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(6, 59)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 15)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Print Pos Offset"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeatRank
        '
        Me.Label_HeatRank.BackColor = System.Drawing.Color.White
        Me.Label_HeatRank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeatRank.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeatRank.Location = New System.Drawing.Point(112, 38)
        Me.Label_HeatRank.Name = "Label_HeatRank"
        Me.Label_HeatRank.Size = New System.Drawing.Size(50, 17)
        Me.Label_HeatRank.TabIndex = 0
        Me.Label_HeatRank.Text = "-10"
        Me.Label_HeatRank.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(6, 39)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(100, 15)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Heat Rank"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadReg
        '
        Me.Label_HeadReg.BackColor = System.Drawing.Color.White
        Me.Label_HeadReg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadReg.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadReg.Location = New System.Drawing.Point(112, 18)
        Me.Label_HeadReg.Name = "Label_HeadReg"
        Me.Label_HeadReg.Size = New System.Drawing.Size(50, 17)
        Me.Label_HeadReg.TabIndex = 0
        Me.Label_HeadReg.Text = "9999"
        Me.Label_HeadReg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label35
        '
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(6, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(100, 15)
        Me.Label35.TabIndex = 0
        Me.Label35.Text = "Head Register"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox10)
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.Label_SystemClock)
        Me.GroupBox5.Controls.Add(Me.Label_LogVer)
        Me.GroupBox5.Controls.Add(Me.Label_RecNo)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.Label74)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Controls.Add(Me.Label71)
        Me.GroupBox5.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox5.Location = New System.Drawing.Point(12, 212)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1080, 508)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Printer Infomation"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.Label_CWDInternalNo)
        Me.GroupBox2.Controls.Add(Me.Label_CWDChecksum)
        Me.GroupBox2.Controls.Add(Me.Label_ErrorOccurredCWD)
        Me.GroupBox2.Controls.Add(Me.Label_ErrorOccurredVer)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(6, 267)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1067, 41)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Error Occurred Version Information"
        '
        'Label57
        '
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(6, 19)
        Me.Label57.Margin = New System.Windows.Forms.Padding(3)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(86, 15)
        Me.Label57.TabIndex = 0
        Me.Label57.Text = "FW version"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDInternalNo
        '
        Me.Label_CWDInternalNo.BackColor = System.Drawing.Color.White
        Me.Label_CWDInternalNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDInternalNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDInternalNo.Location = New System.Drawing.Point(997, 18)
        Me.Label_CWDInternalNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDInternalNo.Name = "Label_CWDInternalNo"
        Me.Label_CWDInternalNo.Size = New System.Drawing.Size(50, 17)
        Me.Label_CWDInternalNo.TabIndex = 0
        Me.Label_CWDInternalNo.Text = "12345"
        Me.Label_CWDInternalNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CWDChecksum
        '
        Me.Label_CWDChecksum.BackColor = System.Drawing.Color.White
        Me.Label_CWDChecksum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CWDChecksum.Location = New System.Drawing.Point(784, 18)
        Me.Label_CWDChecksum.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDChecksum.Name = "Label_CWDChecksum"
        Me.Label_CWDChecksum.Size = New System.Drawing.Size(60, 17)
        Me.Label_CWDChecksum.TabIndex = 0
        Me.Label_CWDChecksum.Text = "XX XX"
        Me.Label_CWDChecksum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ErrorOccurredCWD
        '
        Me.Label_ErrorOccurredCWD.BackColor = System.Drawing.Color.White
        Me.Label_ErrorOccurredCWD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorOccurredCWD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorOccurredCWD.Location = New System.Drawing.Point(405, 18)
        Me.Label_ErrorOccurredCWD.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorOccurredCWD.Name = "Label_ErrorOccurredCWD"
        Me.Label_ErrorOccurredCWD.Size = New System.Drawing.Size(247, 17)
        Me.Label_ErrorOccurredCWD.TabIndex = 0
        Me.Label_ErrorOccurredCWD.Text = "DS820_HDM_300_0010.CWD"
        Me.Label_ErrorOccurredCWD.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_ErrorOccurredVer
        '
        Me.Label_ErrorOccurredVer.BackColor = System.Drawing.Color.White
        Me.Label_ErrorOccurredVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorOccurredVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorOccurredVer.Location = New System.Drawing.Point(98, 18)
        Me.Label_ErrorOccurredVer.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorOccurredVer.Name = "Label_ErrorOccurredVer"
        Me.Label_ErrorOccurredVer.Size = New System.Drawing.Size(200, 17)
        Me.Label_ErrorOccurredVer.TabIndex = 0
        Me.Label_ErrorOccurredVer.Text = "DS820 xx.xx"
        Me.Label_ErrorOccurredVer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(658, 19)
        Me.Label79.Margin = New System.Windows.Forms.Padding(3)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(120, 15)
        Me.Label79.TabIndex = 0
        Me.Label79.Text = "CWD Checksum"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label65
        '
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(304, 19)
        Me.Label65.Margin = New System.Windows.Forms.Padding(3)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(95, 15)
        Me.Label65.TabIndex = 0
        Me.Label65.Text = "CWD Version"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(871, 19)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "CWD Internal No."
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        Me.GroupBox10.Location = New System.Drawing.Point(6, 441)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(1068, 61)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Maintenance Life Infomation"
        '
        'Label_CutMotorLife
        '
        Me.Label_CutMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_CutMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutMotorLife.Location = New System.Drawing.Point(324, 18)
        Me.Label_CutMotorLife.Name = "Label_CutMotorLife"
        Me.Label_CutMotorLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_CutMotorLife.TabIndex = 0
        Me.Label_CutMotorLife.Text = "Label1"
        Me.Label_CutMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoolFunLife
        '
        Me.Label_CoolFunLife.BackColor = System.Drawing.Color.White
        Me.Label_CoolFunLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoolFunLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoolFunLife.Location = New System.Drawing.Point(536, 18)
        Me.Label_CoolFunLife.Name = "Label_CoolFunLife"
        Me.Label_CoolFunLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_CoolFunLife.TabIndex = 0
        Me.Label_CoolFunLife.Text = "Label1"
        Me.Label_CoolFunLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonRewMotorLife
        '
        Me.Label_RibonRewMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonRewMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonRewMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonRewMotorLife.Location = New System.Drawing.Point(748, 38)
        Me.Label_RibonRewMotorLife.Name = "Label_RibonRewMotorLife"
        Me.Label_RibonRewMotorLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonRewMotorLife.TabIndex = 0
        Me.Label_RibonRewMotorLife.Text = "Label1"
        Me.Label_RibonRewMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonFwdMotorLife
        '
        Me.Label_RibonFwdMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonFwdMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonFwdMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonFwdMotorLife.Location = New System.Drawing.Point(748, 18)
        Me.Label_RibonFwdMotorLife.Name = "Label_RibonFwdMotorLife"
        Me.Label_RibonFwdMotorLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonFwdMotorLife.TabIndex = 0
        Me.Label_RibonFwdMotorLife.Text = "Label1"
        Me.Label_RibonFwdMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadupMotorLife
        '
        Me.Label_HeadupMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadupMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadupMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadupMotorLife.Location = New System.Drawing.Point(324, 38)
        Me.Label_HeadupMotorLife.Name = "Label_HeadupMotorLife"
        Me.Label_HeadupMotorLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadupMotorLife.TabIndex = 0
        Me.Label_HeadupMotorLife.Text = "Label1"
        Me.Label_HeadupMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label200
        '
        Me.Label200.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label200.Location = New System.Drawing.Point(400, 19)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(130, 15)
        Me.Label200.TabIndex = 0
        Me.Label200.Text = "Cooling Fun"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadDistanceLife
        '
        Me.Label_HeadDistanceLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadDistanceLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadDistanceLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadDistanceLife.Location = New System.Drawing.Point(112, 38)
        Me.Label_HeadDistanceLife.Name = "Label_HeadDistanceLife"
        Me.Label_HeadDistanceLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadDistanceLife.TabIndex = 0
        Me.Label_HeadDistanceLife.Text = "Label1"
        Me.Label_HeadDistanceLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Me.Label95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label95.Location = New System.Drawing.Point(612, 39)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(130, 15)
        Me.Label95.TabIndex = 0
        Me.Label95.Text = "Ribbon Rewind Motor"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPulseLife
        '
        Me.Label_HeadPulseLife.BackColor = System.Drawing.Color.White
        Me.Label_HeadPulseLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPulseLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPulseLife.Location = New System.Drawing.Point(112, 18)
        Me.Label_HeadPulseLife.Name = "Label_HeadPulseLife"
        Me.Label_HeadPulseLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadPulseLife.TabIndex = 0
        Me.Label_HeadPulseLife.Text = "Label1"
        Me.Label_HeadPulseLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label93.Location = New System.Drawing.Point(612, 19)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(130, 15)
        Me.Label93.TabIndex = 0
        Me.Label93.Text = "Ribbon Forward Motor"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(400, 39)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(130, 15)
        Me.Label92.TabIndex = 0
        Me.Label92.Text = "Ribbon Tension Motor"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Me.Label90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label90.Location = New System.Drawing.Point(188, 39)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(130, 15)
        Me.Label90.TabIndex = 0
        Me.Label90.Text = "Head Up/Down Motor"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label86
        '
        Me.Label86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label86.Location = New System.Drawing.Point(188, 19)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(130, 15)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Cutting Motor"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(6, 39)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(100, 15)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "Head Distance"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(6, 19)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(100, 15)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Head Pulse"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonTensionMotorLife
        '
        Me.Label_RibonTensionMotorLife.BackColor = System.Drawing.Color.White
        Me.Label_RibonTensionMotorLife.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonTensionMotorLife.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonTensionMotorLife.Location = New System.Drawing.Point(536, 38)
        Me.Label_RibonTensionMotorLife.Name = "Label_RibonTensionMotorLife"
        Me.Label_RibonTensionMotorLife.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonTensionMotorLife.TabIndex = 0
        Me.Label_RibonTensionMotorLife.Text = "Label1"
        Me.Label_RibonTensionMotorLife.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_FullCutterSetup2)
        Me.GroupBox9.Controls.Add(Me.Label_FullCutterSetup1)
        Me.GroupBox9.Controls.Add(Me.Label_CutterMode)
        Me.GroupBox9.Controls.Add(Me.Label_PaperPos)
        Me.GroupBox9.Controls.Add(Me.Label_MotorDutyRibbonForward)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusMainMotor)
        Me.GroupBox9.Controls.Add(Me.Label_HeadCountTotal)
        Me.GroupBox9.Controls.Add(Me.Label_RibonPos)
        Me.GroupBox9.Controls.Add(Me.Label_LifeCount)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.Controls.Add(Me.Label_MulticutCode)
        Me.GroupBox9.Controls.Add(Me.Label_MatteCount)
        Me.GroupBox9.Controls.Add(Me.Label89)
        Me.GroupBox9.Controls.Add(Me.Label_MotorDutyPaperWinding)
        Me.GroupBox9.Controls.Add(Me.Label_MotorDutyRibbonRewind)
        Me.GroupBox9.Controls.Add(Me.Label_PrintResolution)
        Me.GroupBox9.Controls.Add(Me.Label_OvercoatSetting)
        Me.GroupBox9.Controls.Add(Me.Label_RibbonDutyCorrection)
        Me.GroupBox9.Controls.Add(Me.Label_MainMotorCurrent)
        Me.GroupBox9.Controls.Add(Me.Label_PanoramaOverlapSetting)
        Me.GroupBox9.Controls.Add(Me.Label_LatestPrintDate)
        Me.GroupBox9.Controls.Add(Me.Label_NumOfLine)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusCutterMotor)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusHeadMotor)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusPaperWindingMotor)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusRibbonRewindMotor)
        Me.GroupBox9.Controls.Add(Me.Label96)
        Me.GroupBox9.Controls.Add(Me.Label_CtrlStatusRibbonForwardMotor)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Label_HeadCountMatte)
        Me.GroupBox9.Controls.Add(Me.Label_RibonTension)
        Me.GroupBox9.Controls.Add(Me.Label88)
        Me.GroupBox9.Controls.Add(Me.Label23)
        Me.GroupBox9.Controls.Add(Me.Label85)
        Me.GroupBox9.Controls.Add(Me.Label84)
        Me.GroupBox9.Controls.Add(Me.Label43)
        Me.GroupBox9.Controls.Add(Me.Label98)
        Me.GroupBox9.Controls.Add(Me.Label82)
        Me.GroupBox9.Controls.Add(Me.Label66)
        Me.GroupBox9.Controls.Add(Me.Label78)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Label76)
        Me.GroupBox9.Controls.Add(Me.Label64)
        Me.GroupBox9.Controls.Add(Me.Label73)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Controls.Add(Me.Label94)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.Label51)
        Me.GroupBox9.Controls.Add(Me.Label70)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Label63)
        Me.GroupBox9.Controls.Add(Me.Label91)
        Me.GroupBox9.Controls.Add(Me.Label21)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox9.Location = New System.Drawing.Point(492, 20)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(582, 241)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Print Infomation"
        '
        'Label_FullCutterSetup2
        '
        Me.Label_FullCutterSetup2.BackColor = System.Drawing.Color.White
        Me.Label_FullCutterSetup2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_FullCutterSetup2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FullCutterSetup2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_FullCutterSetup2.Location = New System.Drawing.Point(329, 198)
        Me.Label_FullCutterSetup2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_FullCutterSetup2.Name = "Label_FullCutterSetup2"
        Me.Label_FullCutterSetup2.Size = New System.Drawing.Size(247, 17)
        Me.Label_FullCutterSetup2.TabIndex = 0
        Me.Label_FullCutterSetup2.Text = "0009 0010 0011 0012 0013 0014 0015 0016"
        Me.Label_FullCutterSetup2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_FullCutterSetup1
        '
        Me.Label_FullCutterSetup1.BackColor = System.Drawing.Color.White
        Me.Label_FullCutterSetup1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_FullCutterSetup1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FullCutterSetup1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_FullCutterSetup1.Location = New System.Drawing.Point(329, 178)
        Me.Label_FullCutterSetup1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_FullCutterSetup1.Name = "Label_FullCutterSetup1"
        Me.Label_FullCutterSetup1.Size = New System.Drawing.Size(247, 17)
        Me.Label_FullCutterSetup1.TabIndex = 0
        Me.Label_FullCutterSetup1.Text = "0001 0002 0003 0004 0005 0006 0007 0008"
        Me.Label_FullCutterSetup1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CutterMode
        '
        Me.Label_CutterMode.BackColor = System.Drawing.Color.White
        Me.Label_CutterMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutterMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutterMode.Location = New System.Drawing.Point(152, 98)
        Me.Label_CutterMode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CutterMode.Name = "Label_CutterMode"
        Me.Label_CutterMode.Size = New System.Drawing.Size(70, 17)
        Me.Label_CutterMode.TabIndex = 0
        Me.Label_CutterMode.Text = "120"
        Me.Label_CutterMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PaperPos
        '
        Me.Label_PaperPos.BackColor = System.Drawing.Color.White
        Me.Label_PaperPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PaperPos.Location = New System.Drawing.Point(152, 78)
        Me.Label_PaperPos.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PaperPos.Name = "Label_PaperPos"
        Me.Label_PaperPos.Size = New System.Drawing.Size(70, 17)
        Me.Label_PaperPos.TabIndex = 0
        Me.Label_PaperPos.Text = "Label1"
        Me.Label_PaperPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorDutyRibbonForward
        '
        Me.Label_MotorDutyRibbonForward.BackColor = System.Drawing.Color.White
        Me.Label_MotorDutyRibbonForward.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorDutyRibbonForward.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorDutyRibbonForward.Location = New System.Drawing.Point(329, 98)
        Me.Label_MotorDutyRibbonForward.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MotorDutyRibbonForward.Name = "Label_MotorDutyRibbonForward"
        Me.Label_MotorDutyRibbonForward.Size = New System.Drawing.Size(70, 17)
        Me.Label_MotorDutyRibbonForward.TabIndex = 0
        Me.Label_MotorDutyRibbonForward.Text = "Label1"
        Me.Label_MotorDutyRibbonForward.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusMainMotor
        '
        Me.Label_CtrlStatusMainMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusMainMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusMainMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusMainMotor.Location = New System.Drawing.Point(506, 38)
        Me.Label_CtrlStatusMainMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusMainMotor.Name = "Label_CtrlStatusMainMotor"
        Me.Label_CtrlStatusMainMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusMainMotor.TabIndex = 0
        Me.Label_CtrlStatusMainMotor.Text = "Label1"
        Me.Label_CtrlStatusMainMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadCountTotal
        '
        Me.Label_HeadCountTotal.BackColor = System.Drawing.Color.White
        Me.Label_HeadCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadCountTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadCountTotal.Location = New System.Drawing.Point(152, 178)
        Me.Label_HeadCountTotal.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HeadCountTotal.Name = "Label_HeadCountTotal"
        Me.Label_HeadCountTotal.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadCountTotal.TabIndex = 0
        Me.Label_HeadCountTotal.Text = "12345678"
        Me.Label_HeadCountTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonPos
        '
        Me.Label_RibonPos.BackColor = System.Drawing.Color.White
        Me.Label_RibonPos.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonPos.Location = New System.Drawing.Point(329, 38)
        Me.Label_RibonPos.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonPos.Name = "Label_RibonPos"
        Me.Label_RibonPos.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonPos.TabIndex = 0
        Me.Label_RibonPos.Text = "Label1"
        Me.Label_RibonPos.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_LifeCount
        '
        Me.Label_LifeCount.BackColor = System.Drawing.Color.White
        Me.Label_LifeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LifeCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LifeCount.Location = New System.Drawing.Point(152, 38)
        Me.Label_LifeCount.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_LifeCount.Name = "Label_LifeCount"
        Me.Label_LifeCount.Size = New System.Drawing.Size(70, 17)
        Me.Label_LifeCount.TabIndex = 0
        Me.Label_LifeCount.Text = "Label1"
        Me.Label_LifeCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(6, 39)
        Me.Label83.Margin = New System.Windows.Forms.Padding(3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(140, 15)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Life Counter"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MulticutCode
        '
        Me.Label_MulticutCode.BackColor = System.Drawing.Color.White
        Me.Label_MulticutCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MulticutCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MulticutCode.Location = New System.Drawing.Point(329, 218)
        Me.Label_MulticutCode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MulticutCode.Name = "Label_MulticutCode"
        Me.Label_MulticutCode.Size = New System.Drawing.Size(70, 17)
        Me.Label_MulticutCode.TabIndex = 0
        Me.Label_MulticutCode.Text = "999"
        Me.Label_MulticutCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MatteCount
        '
        Me.Label_MatteCount.BackColor = System.Drawing.Color.White
        Me.Label_MatteCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MatteCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MatteCount.Location = New System.Drawing.Point(152, 58)
        Me.Label_MatteCount.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MatteCount.Name = "Label_MatteCount"
        Me.Label_MatteCount.Size = New System.Drawing.Size(70, 17)
        Me.Label_MatteCount.TabIndex = 0
        Me.Label_MatteCount.Text = "999999999"
        Me.Label_MatteCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label89
        '
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(6, 59)
        Me.Label89.Margin = New System.Windows.Forms.Padding(3)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(140, 15)
        Me.Label89.TabIndex = 0
        Me.Label89.Text = "Matte Counter"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorDutyPaperWinding
        '
        Me.Label_MotorDutyPaperWinding.BackColor = System.Drawing.Color.White
        Me.Label_MotorDutyPaperWinding.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorDutyPaperWinding.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorDutyPaperWinding.Location = New System.Drawing.Point(329, 138)
        Me.Label_MotorDutyPaperWinding.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MotorDutyPaperWinding.Name = "Label_MotorDutyPaperWinding"
        Me.Label_MotorDutyPaperWinding.Size = New System.Drawing.Size(70, 17)
        Me.Label_MotorDutyPaperWinding.TabIndex = 0
        Me.Label_MotorDutyPaperWinding.Text = "Label1"
        Me.Label_MotorDutyPaperWinding.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorDutyRibbonRewind
        '
        Me.Label_MotorDutyRibbonRewind.BackColor = System.Drawing.Color.White
        Me.Label_MotorDutyRibbonRewind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorDutyRibbonRewind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorDutyRibbonRewind.Location = New System.Drawing.Point(329, 118)
        Me.Label_MotorDutyRibbonRewind.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MotorDutyRibbonRewind.Name = "Label_MotorDutyRibbonRewind"
        Me.Label_MotorDutyRibbonRewind.Size = New System.Drawing.Size(70, 17)
        Me.Label_MotorDutyRibbonRewind.TabIndex = 0
        Me.Label_MotorDutyRibbonRewind.Text = "Label1"
        Me.Label_MotorDutyRibbonRewind.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PrintResolution
        '
        Me.Label_PrintResolution.BackColor = System.Drawing.Color.White
        Me.Label_PrintResolution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintResolution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintResolution.Location = New System.Drawing.Point(152, 18)
        Me.Label_PrintResolution.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PrintResolution.Name = "Label_PrintResolution"
        Me.Label_PrintResolution.Size = New System.Drawing.Size(70, 17)
        Me.Label_PrintResolution.TabIndex = 0
        Me.Label_PrintResolution.Text = "Label1"
        Me.Label_PrintResolution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_OvercoatSetting
        '
        Me.Label_OvercoatSetting.BackColor = System.Drawing.Color.White
        Me.Label_OvercoatSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OvercoatSetting.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_OvercoatSetting.Location = New System.Drawing.Point(152, 118)
        Me.Label_OvercoatSetting.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_OvercoatSetting.Name = "Label_OvercoatSetting"
        Me.Label_OvercoatSetting.Size = New System.Drawing.Size(70, 17)
        Me.Label_OvercoatSetting.TabIndex = 0
        Me.Label_OvercoatSetting.Text = "121"
        Me.Label_OvercoatSetting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibbonDutyCorrection
        '
        Me.Label_RibbonDutyCorrection.BackColor = System.Drawing.Color.White
        Me.Label_RibbonDutyCorrection.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibbonDutyCorrection.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibbonDutyCorrection.Location = New System.Drawing.Point(152, 218)
        Me.Label_RibbonDutyCorrection.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibbonDutyCorrection.Name = "Label_RibbonDutyCorrection"
        Me.Label_RibbonDutyCorrection.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibbonDutyCorrection.TabIndex = 0
        Me.Label_RibbonDutyCorrection.Text = "XXXX"
        Me.Label_RibbonDutyCorrection.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MainMotorCurrent
        '
        Me.Label_MainMotorCurrent.BackColor = System.Drawing.Color.White
        Me.Label_MainMotorCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MainMotorCurrent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MainMotorCurrent.Location = New System.Drawing.Point(152, 158)
        Me.Label_MainMotorCurrent.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MainMotorCurrent.Name = "Label_MainMotorCurrent"
        Me.Label_MainMotorCurrent.Size = New System.Drawing.Size(70, 17)
        Me.Label_MainMotorCurrent.TabIndex = 0
        Me.Label_MainMotorCurrent.Text = "Label1"
        Me.Label_MainMotorCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PanoramaOverlapSetting
        '
        Me.Label_PanoramaOverlapSetting.BackColor = System.Drawing.Color.White
        Me.Label_PanoramaOverlapSetting.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PanoramaOverlapSetting.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PanoramaOverlapSetting.Location = New System.Drawing.Point(152, 138)
        Me.Label_PanoramaOverlapSetting.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PanoramaOverlapSetting.Name = "Label_PanoramaOverlapSetting"
        Me.Label_PanoramaOverlapSetting.Size = New System.Drawing.Size(70, 17)
        Me.Label_PanoramaOverlapSetting.TabIndex = 0
        Me.Label_PanoramaOverlapSetting.Text = "10 pixel"
        Me.Label_PanoramaOverlapSetting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_LatestPrintDate
        '
        Me.Label_LatestPrintDate.BackColor = System.Drawing.Color.White
        Me.Label_LatestPrintDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LatestPrintDate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LatestPrintDate.Location = New System.Drawing.Point(329, 158)
        Me.Label_LatestPrintDate.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_LatestPrintDate.Name = "Label_LatestPrintDate"
        Me.Label_LatestPrintDate.Size = New System.Drawing.Size(247, 17)
        Me.Label_LatestPrintDate.TabIndex = 0
        Me.Label_LatestPrintDate.Text = "yy/mm/dd HH:MM:SS"
        Me.Label_LatestPrintDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_NumOfLine
        '
        Me.Label_NumOfLine.BackColor = System.Drawing.Color.White
        Me.Label_NumOfLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NumOfLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_NumOfLine.Location = New System.Drawing.Point(506, 218)
        Me.Label_NumOfLine.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_NumOfLine.Name = "Label_NumOfLine"
        Me.Label_NumOfLine.Size = New System.Drawing.Size(70, 17)
        Me.Label_NumOfLine.TabIndex = 0
        Me.Label_NumOfLine.Text = "9999"
        Me.Label_NumOfLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusCutterMotor
        '
        Me.Label_CtrlStatusCutterMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusCutterMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusCutterMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusCutterMotor.Location = New System.Drawing.Point(506, 138)
        Me.Label_CtrlStatusCutterMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusCutterMotor.Name = "Label_CtrlStatusCutterMotor"
        Me.Label_CtrlStatusCutterMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusCutterMotor.TabIndex = 0
        Me.Label_CtrlStatusCutterMotor.Text = "Label1"
        Me.Label_CtrlStatusCutterMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusHeadMotor
        '
        Me.Label_CtrlStatusHeadMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusHeadMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusHeadMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusHeadMotor.Location = New System.Drawing.Point(506, 118)
        Me.Label_CtrlStatusHeadMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusHeadMotor.Name = "Label_CtrlStatusHeadMotor"
        Me.Label_CtrlStatusHeadMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusHeadMotor.TabIndex = 0
        Me.Label_CtrlStatusHeadMotor.Text = "Label1"
        Me.Label_CtrlStatusHeadMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusPaperWindingMotor
        '
        Me.Label_CtrlStatusPaperWindingMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusPaperWindingMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusPaperWindingMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusPaperWindingMotor.Location = New System.Drawing.Point(506, 98)
        Me.Label_CtrlStatusPaperWindingMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusPaperWindingMotor.Name = "Label_CtrlStatusPaperWindingMotor"
        Me.Label_CtrlStatusPaperWindingMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusPaperWindingMotor.TabIndex = 0
        Me.Label_CtrlStatusPaperWindingMotor.Text = "Label1"
        Me.Label_CtrlStatusPaperWindingMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusRibbonRewindMotor
        '
        Me.Label_CtrlStatusRibbonRewindMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusRibbonRewindMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusRibbonRewindMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusRibbonRewindMotor.Location = New System.Drawing.Point(506, 78)
        Me.Label_CtrlStatusRibbonRewindMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusRibbonRewindMotor.Name = "Label_CtrlStatusRibbonRewindMotor"
        Me.Label_CtrlStatusRibbonRewindMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusRibbonRewindMotor.TabIndex = 0
        Me.Label_CtrlStatusRibbonRewindMotor.Text = "Label1"
        Me.Label_CtrlStatusRibbonRewindMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Me.Label96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label96.Location = New System.Drawing.Point(228, 219)
        Me.Label96.Margin = New System.Windows.Forms.Padding(3)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(95, 15)
        Me.Label96.TabIndex = 0
        Me.Label96.Text = "Multicut Code"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CtrlStatusRibbonForwardMotor
        '
        Me.Label_CtrlStatusRibbonForwardMotor.BackColor = System.Drawing.Color.White
        Me.Label_CtrlStatusRibbonForwardMotor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CtrlStatusRibbonForwardMotor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CtrlStatusRibbonForwardMotor.Location = New System.Drawing.Point(506, 58)
        Me.Label_CtrlStatusRibbonForwardMotor.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CtrlStatusRibbonForwardMotor.Name = "Label_CtrlStatusRibbonForwardMotor"
        Me.Label_CtrlStatusRibbonForwardMotor.Size = New System.Drawing.Size(70, 17)
        Me.Label_CtrlStatusRibbonForwardMotor.TabIndex = 0
        Me.Label_CtrlStatusRibbonForwardMotor.Text = "Label1"
        Me.Label_CtrlStatusRibbonForwardMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label54.Location = New System.Drawing.Point(228, 139)
        Me.Label54.Margin = New System.Windows.Forms.Padding(3)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(95, 15)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "(paper winding)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadCountMatte
        '
        Me.Label_HeadCountMatte.BackColor = System.Drawing.Color.White
        Me.Label_HeadCountMatte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadCountMatte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadCountMatte.Location = New System.Drawing.Point(152, 198)
        Me.Label_HeadCountMatte.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HeadCountMatte.Name = "Label_HeadCountMatte"
        Me.Label_HeadCountMatte.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadCountMatte.TabIndex = 0
        Me.Label_HeadCountMatte.Text = "12345678"
        Me.Label_HeadCountMatte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonTension
        '
        Me.Label_RibonTension.BackColor = System.Drawing.Color.White
        Me.Label_RibonTension.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonTension.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonTension.Location = New System.Drawing.Point(329, 58)
        Me.Label_RibonTension.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonTension.Name = "Label_RibonTension"
        Me.Label_RibonTension.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonTension.TabIndex = 0
        Me.Label_RibonTension.Text = "Label1"
        Me.Label_RibonTension.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Me.Label88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label88.Location = New System.Drawing.Point(405, 219)
        Me.Label88.Margin = New System.Windows.Forms.Padding(3)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(95, 15)
        Me.Label88.TabIndex = 0
        Me.Label88.Text = "num Of Line"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(228, 99)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(95, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "(ribbon forward)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label85.Location = New System.Drawing.Point(405, 139)
        Me.Label85.Margin = New System.Windows.Forms.Padding(3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(95, 15)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "(cutter motor)"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label84.Location = New System.Drawing.Point(6, 219)
        Me.Label84.Margin = New System.Windows.Forms.Padding(3)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(140, 15)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "Ribbon Duty Correction"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(228, 119)
        Me.Label43.Margin = New System.Windows.Forms.Padding(3)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(95, 15)
        Me.Label43.TabIndex = 0
        Me.Label43.Text = "(ribbon rewind)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label98
        '
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(6, 159)
        Me.Label98.Margin = New System.Windows.Forms.Padding(3)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(140, 15)
        Me.Label98.TabIndex = 0
        Me.Label98.Text = "Main Motor Current"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label82
        '
        Me.Label82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label82.Location = New System.Drawing.Point(405, 119)
        Me.Label82.Margin = New System.Windows.Forms.Padding(3)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(95, 15)
        Me.Label82.TabIndex = 0
        Me.Label82.Text = "(head motor)"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label66.Location = New System.Drawing.Point(6, 139)
        Me.Label66.Margin = New System.Windows.Forms.Padding(3)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(140, 15)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "panorama overlap"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(405, 99)
        Me.Label78.Margin = New System.Windows.Forms.Padding(3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(95, 15)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "(paper winding)"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label56
        '
        Me.Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label56.Location = New System.Drawing.Point(6, 119)
        Me.Label56.Margin = New System.Windows.Forms.Padding(3)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(140, 15)
        Me.Label56.TabIndex = 0
        Me.Label56.Text = "Overcoat Setting"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(405, 79)
        Me.Label76.Margin = New System.Windows.Forms.Padding(3)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(95, 15)
        Me.Label76.TabIndex = 0
        Me.Label76.Text = "(ribbon rewind)"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(228, 159)
        Me.Label64.Margin = New System.Windows.Forms.Padding(3)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(95, 15)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "latest print"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(405, 59)
        Me.Label73.Margin = New System.Windows.Forms.Padding(3)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(95, 15)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "(ribbon forward)"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(6, 19)
        Me.Label87.Margin = New System.Windows.Forms.Padding(3)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(140, 15)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Resolution"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Me.Label94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label94.Location = New System.Drawing.Point(6, 199)
        Me.Label94.Margin = New System.Windows.Forms.Padding(3)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(140, 15)
        Me.Label94.TabIndex = 0
        Me.Label94.Text = "(matte)"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label62.Location = New System.Drawing.Point(228, 59)
        Me.Label62.Margin = New System.Windows.Forms.Padding(3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(95, 15)
        Me.Label62.TabIndex = 0
        Me.Label62.Text = "(tension)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label60.Location = New System.Drawing.Point(228, 179)
        Me.Label60.Margin = New System.Windows.Forms.Padding(3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(95, 32)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "Full Cutter Setup"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(228, 79)
        Me.Label37.Margin = New System.Windows.Forms.Padding(3)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(150, 15)
        Me.Label37.TabIndex = 0
        Me.Label37.Text = "Motor Duty :"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(6, 99)
        Me.Label51.Margin = New System.Windows.Forms.Padding(3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(140, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Cutter Control"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label70.Location = New System.Drawing.Point(405, 19)
        Me.Label70.Margin = New System.Windows.Forms.Padding(3)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(95, 15)
        Me.Label70.TabIndex = 0
        Me.Label70.Text = "Control status:"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label61.Location = New System.Drawing.Point(6, 79)
        Me.Label61.Margin = New System.Windows.Forms.Padding(3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(140, 15)
        Me.Label61.TabIndex = 0
        Me.Label61.Text = "Media Position"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label63.Location = New System.Drawing.Point(405, 39)
        Me.Label63.Margin = New System.Windows.Forms.Padding(3)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(95, 15)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "(main motor)"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label91
        '
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(6, 179)
        Me.Label91.Margin = New System.Windows.Forms.Padding(3)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(140, 15)
        Me.Label91.TabIndex = 0
        Me.Label91.Text = "Head Counter:       (total)"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(228, 19)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Ribbon:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(228, 39)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "(position)"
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
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label_DustBoxSens)
        Me.GroupBox6.Controls.Add(Me.Label118)
        Me.GroupBox6.Controls.Add(Me.Label116)
        Me.GroupBox6.Controls.Add(Me.Label115)
        Me.GroupBox6.Controls.Add(Me.Label107)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.Label50)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.Label6)
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.Label68)
        Me.GroupBox6.Controls.Add(Me.Label77)
        Me.GroupBox6.Controls.Add(Me.Label106)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.Label69)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label_CutterHomePosR)
        Me.GroupBox6.Controls.Add(Me.Label_MotorVoltage)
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
        Me.GroupBox6.Location = New System.Drawing.Point(6, 314)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1068, 121)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sensor Infomation"
        '
        'Label_GainG
        '
        Me.Label_GainG.BackColor = System.Drawing.Color.White
        Me.Label_GainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainG.Location = New System.Drawing.Point(982, 58)
        Me.Label_GainG.Name = "Label_GainG"
        Me.Label_GainG.Size = New System.Drawing.Size(70, 17)
        Me.Label_GainG.TabIndex = 0
        Me.Label_GainG.Text = "0xXXXX"
        Me.Label_GainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoolFunErrSignal
        '
        Me.Label_CoolFunErrSignal.BackColor = System.Drawing.Color.White
        Me.Label_CoolFunErrSignal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoolFunErrSignal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoolFunErrSignal.Location = New System.Drawing.Point(324, 98)
        Me.Label_CoolFunErrSignal.Name = "Label_CoolFunErrSignal"
        Me.Label_CoolFunErrSignal.Size = New System.Drawing.Size(70, 17)
        Me.Label_CoolFunErrSignal.TabIndex = 0
        Me.Label_CoolFunErrSignal.Text = "0"
        Me.Label_CoolFunErrSignal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(896, 79)
        Me.Label34.Margin = New System.Windows.Forms.Padding(3)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 15)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "B"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(896, 59)
        Me.Label28.Margin = New System.Windows.Forms.Padding(3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(80, 15)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "G"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainB
        '
        Me.Label_GainB.BackColor = System.Drawing.Color.White
        Me.Label_GainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainB.Location = New System.Drawing.Point(982, 78)
        Me.Label_GainB.Name = "Label_GainB"
        Me.Label_GainB.Size = New System.Drawing.Size(70, 17)
        Me.Label_GainB.TabIndex = 0
        Me.Label_GainB.Text = "0xXXXX"
        Me.Label_GainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(198, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Cutter Home Pos L"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(198, 79)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Cutter Home Pos R"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainR
        '
        Me.Label_GainR.BackColor = System.Drawing.Color.White
        Me.Label_GainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_GainR.Location = New System.Drawing.Point(982, 38)
        Me.Label_GainR.Name = "Label_GainR"
        Me.Label_GainR.Size = New System.Drawing.Size(70, 17)
        Me.Label_GainR.TabIndex = 0
        Me.Label_GainR.Text = "0xXXXX"
        Me.Label_GainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(724, 39)
        Me.Label108.Margin = New System.Windows.Forms.Padding(3)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(80, 15)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Cover"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(896, 39)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Color Gain R"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label100
        '
        Me.Label100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label100.Location = New System.Drawing.Point(724, 19)
        Me.Label100.Margin = New System.Windows.Forms.Padding(3)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(80, 15)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Break"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DustBoxSens
        '
        Me.Label_DustBoxSens.BackColor = System.Drawing.Color.White
        Me.Label_DustBoxSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_DustBoxSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_DustBoxSens.Location = New System.Drawing.Point(810, 58)
        Me.Label_DustBoxSens.Name = "Label_DustBoxSens"
        Me.Label_DustBoxSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_DustBoxSens.TabIndex = 0
        Me.Label_DustBoxSens.Text = "0"
        Me.Label_DustBoxSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label118
        '
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(562, 99)
        Me.Label118.Margin = New System.Windows.Forms.Padding(3)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(80, 15)
        Me.Label118.TabIndex = 0
        Me.Label118.Text = "B"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label116
        '
        Me.Label116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label116.Location = New System.Drawing.Point(562, 79)
        Me.Label116.Margin = New System.Windows.Forms.Padding(3)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(80, 15)
        Me.Label116.TabIndex = 0
        Me.Label116.Text = "G"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label115
        '
        Me.Label115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label115.Location = New System.Drawing.Point(263, 39)
        Me.Label115.Margin = New System.Windows.Forms.Padding(3)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(55, 15)
        Me.Label115.TabIndex = 0
        Me.Label115.Text = "(Right)"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label107
        '
        Me.Label107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label107.Location = New System.Drawing.Point(562, 59)
        Me.Label107.Margin = New System.Windows.Forms.Padding(3)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(80, 15)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Color Sen R"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(263, 19)
        Me.Label49.Margin = New System.Windows.Forms.Padding(3)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 15)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "(Center)"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label50.Location = New System.Drawing.Point(400, 79)
        Me.Label50.Margin = New System.Windows.Forms.Padding(3)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 15)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "Mark"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(198, 100)
        Me.Label41.Margin = New System.Windows.Forms.Padding(3)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 15)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Cooling Fun Error"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(400, 39)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(400, 59)
        Me.Label40.Margin = New System.Windows.Forms.Padding(3)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(80, 15)
        Me.Label40.TabIndex = 0
        Me.Label40.Text = "Out"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label68
        '
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(562, 39)
        Me.Label68.Margin = New System.Windows.Forms.Padding(3)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 15)
        Me.Label68.TabIndex = 0
        Me.Label68.Text = "2"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label77.Location = New System.Drawing.Point(896, 19)
        Me.Label77.Margin = New System.Windows.Forms.Padding(3)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 15)
        Me.Label77.TabIndex = 0
        Me.Label77.Text = "Motor Voltage"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label106
        '
        Me.Label106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label106.Location = New System.Drawing.Point(562, 19)
        Me.Label106.Margin = New System.Windows.Forms.Padding(3)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(80, 15)
        Me.Label106.TabIndex = 0
        Me.Label106.Text = "Head pos 1"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(724, 59)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 15)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Dust Box"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label69
        '
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(6, 79)
        Me.Label69.Margin = New System.Windows.Forms.Padding(3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(110, 15)
        Me.Label69.TabIndex = 0
        Me.Label69.Text = "Head Voltage"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(198, 19)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(60, 15)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Ribbon:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 59)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(110, 15)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Humidity"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CutterHomePosR
        '
        Me.Label_CutterHomePosR.BackColor = System.Drawing.Color.White
        Me.Label_CutterHomePosR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CutterHomePosR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CutterHomePosR.Location = New System.Drawing.Point(324, 78)
        Me.Label_CutterHomePosR.Name = "Label_CutterHomePosR"
        Me.Label_CutterHomePosR.Size = New System.Drawing.Size(70, 17)
        Me.Label_CutterHomePosR.TabIndex = 0
        Me.Label_CutterHomePosR.Text = "1"
        Me.Label_CutterHomePosR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MotorVoltage
        '
        Me.Label_MotorVoltage.BackColor = System.Drawing.Color.White
        Me.Label_MotorVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MotorVoltage.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MotorVoltage.Location = New System.Drawing.Point(982, 18)
        Me.Label_MotorVoltage.Name = "Label_MotorVoltage"
        Me.Label_MotorVoltage.Size = New System.Drawing.Size(70, 17)
        Me.Label_MotorVoltage.TabIndex = 0
        Me.Label_MotorVoltage.Text = "0xFFFF"
        Me.Label_MotorVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CoverSens
        '
        Me.Label_CoverSens.BackColor = System.Drawing.Color.White
        Me.Label_CoverSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CoverSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CoverSens.Location = New System.Drawing.Point(810, 38)
        Me.Label_CoverSens.Name = "Label_CoverSens"
        Me.Label_CoverSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_CoverSens.TabIndex = 0
        Me.Label_CoverSens.Text = "0"
        Me.Label_CoverSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CUtterHomePosL
        '
        Me.Label_CUtterHomePosL.BackColor = System.Drawing.Color.White
        Me.Label_CUtterHomePosL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CUtterHomePosL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CUtterHomePosL.Location = New System.Drawing.Point(324, 58)
        Me.Label_CUtterHomePosL.Name = "Label_CUtterHomePosL"
        Me.Label_CUtterHomePosL.Size = New System.Drawing.Size(70, 17)
        Me.Label_CUtterHomePosL.TabIndex = 0
        Me.Label_CUtterHomePosL.Text = "0"
        Me.Label_CUtterHomePosL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(400, 19)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(80, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Paper End"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_BreakSens
        '
        Me.Label_BreakSens.BackColor = System.Drawing.Color.White
        Me.Label_BreakSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_BreakSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_BreakSens.Location = New System.Drawing.Point(810, 18)
        Me.Label_BreakSens.Name = "Label_BreakSens"
        Me.Label_BreakSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_BreakSens.TabIndex = 0
        Me.Label_BreakSens.Text = "0"
        Me.Label_BreakSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 19)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Head Temp"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 39)
        Me.Label38.Margin = New System.Windows.Forms.Padding(3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 15)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Media Temp"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MarkSens
        '
        Me.Label_MarkSens.BackColor = System.Drawing.Color.White
        Me.Label_MarkSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MarkSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MarkSens.Location = New System.Drawing.Point(486, 78)
        Me.Label_MarkSens.Name = "Label_MarkSens"
        Me.Label_MarkSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_MarkSens.TabIndex = 0
        Me.Label_MarkSens.Text = "0.00 V"
        Me.Label_MarkSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 99)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Ribbon Home Pos"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SizeSens
        '
        Me.Label_SizeSens.BackColor = System.Drawing.Color.White
        Me.Label_SizeSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SizeSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_SizeSens.Location = New System.Drawing.Point(486, 38)
        Me.Label_SizeSens.Name = "Label_SizeSens"
        Me.Label_SizeSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_SizeSens.TabIndex = 0
        Me.Label_SizeSens.Text = "0.00 V"
        Me.Label_SizeSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_OutSens
        '
        Me.Label_OutSens.BackColor = System.Drawing.Color.White
        Me.Label_OutSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OutSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_OutSens.Location = New System.Drawing.Point(486, 58)
        Me.Label_OutSens.Name = "Label_OutSens"
        Me.Label_OutSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_OutSens.TabIndex = 0
        Me.Label_OutSens.Text = "0.00 V"
        Me.Label_OutSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensBlue
        '
        Me.Label_RibonSensBlue.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensBlue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensBlue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensBlue.Location = New System.Drawing.Point(648, 98)
        Me.Label_RibonSensBlue.Name = "Label_RibonSensBlue"
        Me.Label_RibonSensBlue.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonSensBlue.TabIndex = 0
        Me.Label_RibonSensBlue.Text = "100.0"
        Me.Label_RibonSensBlue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensGreen
        '
        Me.Label_RibonSensGreen.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensGreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensGreen.Location = New System.Drawing.Point(648, 78)
        Me.Label_RibonSensGreen.Name = "Label_RibonSensGreen"
        Me.Label_RibonSensGreen.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonSensGreen.TabIndex = 0
        Me.Label_RibonSensGreen.Text = "100.0"
        Me.Label_RibonSensGreen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensRight
        '
        Me.Label_RibonSensRight.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensRight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensRight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensRight.Location = New System.Drawing.Point(324, 38)
        Me.Label_RibonSensRight.Name = "Label_RibonSensRight"
        Me.Label_RibonSensRight.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonSensRight.TabIndex = 0
        Me.Label_RibonSensRight.Text = "0.00 V"
        Me.Label_RibonSensRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RIbonSensRed
        '
        Me.Label_RIbonSensRed.BackColor = System.Drawing.Color.White
        Me.Label_RIbonSensRed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RIbonSensRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RIbonSensRed.Location = New System.Drawing.Point(648, 58)
        Me.Label_RIbonSensRed.Name = "Label_RIbonSensRed"
        Me.Label_RIbonSensRed.Size = New System.Drawing.Size(70, 17)
        Me.Label_RIbonSensRed.TabIndex = 0
        Me.Label_RIbonSensRed.Text = "100.0"
        Me.Label_RIbonSensRed.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPosSens2
        '
        Me.Label_HeadPosSens2.BackColor = System.Drawing.Color.White
        Me.Label_HeadPosSens2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPosSens2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPosSens2.Location = New System.Drawing.Point(648, 38)
        Me.Label_HeadPosSens2.Name = "Label_HeadPosSens2"
        Me.Label_HeadPosSens2.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadPosSens2.TabIndex = 0
        Me.Label_HeadPosSens2.Text = "0"
        Me.Label_HeadPosSens2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadPosSens1
        '
        Me.Label_HeadPosSens1.BackColor = System.Drawing.Color.White
        Me.Label_HeadPosSens1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadPosSens1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadPosSens1.Location = New System.Drawing.Point(648, 18)
        Me.Label_HeadPosSens1.Name = "Label_HeadPosSens1"
        Me.Label_HeadPosSens1.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadPosSens1.TabIndex = 0
        Me.Label_HeadPosSens1.Text = "0"
        Me.Label_HeadPosSens1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadVolt
        '
        Me.Label_HeadVolt.BackColor = System.Drawing.Color.White
        Me.Label_HeadVolt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadVolt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadVolt.Location = New System.Drawing.Point(122, 78)
        Me.Label_HeadVolt.Name = "Label_HeadVolt"
        Me.Label_HeadVolt.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadVolt.TabIndex = 0
        Me.Label_HeadVolt.Text = "99.99 V"
        Me.Label_HeadVolt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonSensCenter
        '
        Me.Label_RibonSensCenter.BackColor = System.Drawing.Color.White
        Me.Label_RibonSensCenter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonSensCenter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonSensCenter.Location = New System.Drawing.Point(324, 18)
        Me.Label_RibonSensCenter.Name = "Label_RibonSensCenter"
        Me.Label_RibonSensCenter.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonSensCenter.TabIndex = 0
        Me.Label_RibonSensCenter.Text = "0.00 V"
        Me.Label_RibonSensCenter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HumidityTemp
        '
        Me.Label_HumidityTemp.BackColor = System.Drawing.Color.White
        Me.Label_HumidityTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HumidityTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HumidityTemp.Location = New System.Drawing.Point(122, 58)
        Me.Label_HumidityTemp.Name = "Label_HumidityTemp"
        Me.Label_HumidityTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_HumidityTemp.TabIndex = 0
        Me.Label_HumidityTemp.Text = "99 %"
        Me.Label_HumidityTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_EndSens
        '
        Me.Label_EndSens.BackColor = System.Drawing.Color.White
        Me.Label_EndSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_EndSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_EndSens.Location = New System.Drawing.Point(486, 18)
        Me.Label_EndSens.Name = "Label_EndSens"
        Me.Label_EndSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_EndSens.TabIndex = 0
        Me.Label_EndSens.Text = "0.00 V"
        Me.Label_EndSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTemp
        '
        Me.Label_MediaTemp.BackColor = System.Drawing.Color.White
        Me.Label_MediaTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTemp.Location = New System.Drawing.Point(122, 38)
        Me.Label_MediaTemp.Name = "Label_MediaTemp"
        Me.Label_MediaTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_MediaTemp.TabIndex = 0
        Me.Label_MediaTemp.Text = "99.99 C"
        Me.Label_MediaTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonHomePosSens
        '
        Me.Label_RibonHomePosSens.BackColor = System.Drawing.Color.White
        Me.Label_RibonHomePosSens.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonHomePosSens.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonHomePosSens.Location = New System.Drawing.Point(122, 98)
        Me.Label_RibonHomePosSens.Name = "Label_RibonHomePosSens"
        Me.Label_RibonHomePosSens.Size = New System.Drawing.Size(70, 17)
        Me.Label_RibonHomePosSens.TabIndex = 0
        Me.Label_RibonHomePosSens.Text = "0"
        Me.Label_RibonHomePosSens.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadTemp
        '
        Me.Label_HeadTemp.BackColor = System.Drawing.Color.White
        Me.Label_HeadTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadTemp.Location = New System.Drawing.Point(122, 18)
        Me.Label_HeadTemp.Name = "Label_HeadTemp"
        Me.Label_HeadTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadTemp.TabIndex = 0
        Me.Label_HeadTemp.Text = "99.99 C"
        Me.Label_HeadTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.Label_PaperDiameterLevel)
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameterRew)
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameterFwd)
        Me.GroupBox7.Controls.Add(Me.Label18)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label_MediaType)
        Me.GroupBox7.Controls.Add(Me.Label19)
        Me.GroupBox7.Controls.Add(Me.Label5)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.Label_RibonLotNo)
        Me.GroupBox7.Controls.Add(Me.Label53)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label_RibonDiameter)
        Me.GroupBox7.Controls.Add(Me.Label_MediaTypeStr)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCodeStr)
        Me.GroupBox7.Controls.Add(Me.Label_MediaCode)
        Me.GroupBox7.Controls.Add(Me.Label55)
        Me.GroupBox7.Controls.Add(Me.Label_PageCount)
        Me.GroupBox7.Controls.Add(Me.Label_TagSerialNo)
        Me.GroupBox7.Controls.Add(Me.Label_PageCapacity)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox7.Location = New System.Drawing.Point(6, 140)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(480, 121)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Media Infomation"
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(329, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(89, 15)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = " (encoder)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PaperDiameterLevel
        '
        Me.Label_PaperDiameterLevel.BackColor = System.Drawing.Color.White
        Me.Label_PaperDiameterLevel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PaperDiameterLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PaperDiameterLevel.Location = New System.Drawing.Point(424, 78)
        Me.Label_PaperDiameterLevel.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PaperDiameterLevel.Name = "Label_PaperDiameterLevel"
        Me.Label_PaperDiameterLevel.Size = New System.Drawing.Size(50, 17)
        Me.Label_PaperDiameterLevel.TabIndex = 0
        Me.Label_PaperDiameterLevel.Text = "Label1"
        Me.Label_PaperDiameterLevel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonDiameterRew
        '
        Me.Label_RibonDiameterRew.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameterRew.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameterRew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameterRew.Location = New System.Drawing.Point(424, 58)
        Me.Label_RibonDiameterRew.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonDiameterRew.Name = "Label_RibonDiameterRew"
        Me.Label_RibonDiameterRew.Size = New System.Drawing.Size(50, 17)
        Me.Label_RibonDiameterRew.TabIndex = 0
        Me.Label_RibonDiameterRew.Text = "Label1"
        Me.Label_RibonDiameterRew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonDiameterFwd
        '
        Me.Label_RibonDiameterFwd.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameterFwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameterFwd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameterFwd.Location = New System.Drawing.Point(424, 38)
        Me.Label_RibonDiameterFwd.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonDiameterFwd.Name = "Label_RibonDiameterFwd"
        Me.Label_RibonDiameterFwd.Size = New System.Drawing.Size(50, 17)
        Me.Label_RibonDiameterFwd.TabIndex = 0
        Me.Label_RibonDiameterFwd.Text = "Label1"
        Me.Label_RibonDiameterFwd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(378, 79)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "(level)"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(269, 79)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Paper Diameter"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_MediaType
        '
        Me.Label_MediaType.BackColor = System.Drawing.Color.White
        Me.Label_MediaType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaType.Location = New System.Drawing.Point(98, 58)
        Me.Label_MediaType.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaType.Name = "Label_MediaType"
        Me.Label_MediaType.Size = New System.Drawing.Size(70, 17)
        Me.Label_MediaType.TabIndex = 0
        Me.Label_MediaType.Text = "Label1"
        Me.Label_MediaType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(329, 59)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(89, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "(rewind level)"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(328, 39)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = " (forward level)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(269, 19)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 34)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Ribbon " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Diameter"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RibonLotNo
        '
        Me.Label_RibonLotNo.BackColor = System.Drawing.Color.White
        Me.Label_RibonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonLotNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonLotNo.Location = New System.Drawing.Point(98, 78)
        Me.Label_RibonLotNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonLotNo.Name = "Label_RibonLotNo"
        Me.Label_RibonLotNo.Size = New System.Drawing.Size(164, 17)
        Me.Label_RibonLotNo.TabIndex = 0
        Me.Label_RibonLotNo.Text = "1234567890123456"
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(6, 59)
        Me.Label53.Margin = New System.Windows.Forms.Padding(3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(86, 15)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Media Type"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 79)
        Me.Label52.Margin = New System.Windows.Forms.Padding(3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(86, 15)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Ribbon Lot No"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonDiameter
        '
        Me.Label_RibonDiameter.BackColor = System.Drawing.Color.White
        Me.Label_RibonDiameter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonDiameter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonDiameter.Location = New System.Drawing.Point(424, 18)
        Me.Label_RibonDiameter.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonDiameter.Name = "Label_RibonDiameter"
        Me.Label_RibonDiameter.Size = New System.Drawing.Size(50, 17)
        Me.Label_RibonDiameter.TabIndex = 0
        Me.Label_RibonDiameter.Text = "Label1"
        Me.Label_RibonDiameter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTypeStr
        '
        Me.Label_MediaTypeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaTypeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTypeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTypeStr.Location = New System.Drawing.Point(174, 58)
        Me.Label_MediaTypeStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaTypeStr.Name = "Label_MediaTypeStr"
        Me.Label_MediaTypeStr.Size = New System.Drawing.Size(88, 17)
        Me.Label_MediaTypeStr.TabIndex = 0
        Me.Label_MediaTypeStr.Text = "ABCDEFGHIJ"
        Me.Label_MediaTypeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCodeStr
        '
        Me.Label_MediaCodeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaCodeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCodeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCodeStr.Location = New System.Drawing.Point(174, 38)
        Me.Label_MediaCodeStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaCodeStr.Name = "Label_MediaCodeStr"
        Me.Label_MediaCodeStr.Size = New System.Drawing.Size(88, 17)
        Me.Label_MediaCodeStr.TabIndex = 0
        Me.Label_MediaCodeStr.Text = "ABCDEFGH"
        Me.Label_MediaCodeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCode
        '
        Me.Label_MediaCode.BackColor = System.Drawing.Color.White
        Me.Label_MediaCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCode.Location = New System.Drawing.Point(98, 38)
        Me.Label_MediaCode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaCode.Name = "Label_MediaCode"
        Me.Label_MediaCode.Size = New System.Drawing.Size(70, 17)
        Me.Label_MediaCode.TabIndex = 0
        Me.Label_MediaCode.Text = "Label1"
        Me.Label_MediaCode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(6, 39)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(86, 15)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Media Code"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageCount
        '
        Me.Label_PageCount.BackColor = System.Drawing.Color.White
        Me.Label_PageCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCount.Location = New System.Drawing.Point(98, 98)
        Me.Label_PageCount.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PageCount.Name = "Label_PageCount"
        Me.Label_PageCount.Size = New System.Drawing.Size(50, 17)
        Me.Label_PageCount.TabIndex = 0
        Me.Label_PageCount.Text = "Label1"
        Me.Label_PageCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TagSerialNo
        '
        Me.Label_TagSerialNo.BackColor = System.Drawing.Color.White
        Me.Label_TagSerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TagSerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TagSerialNo.Location = New System.Drawing.Point(98, 18)
        Me.Label_TagSerialNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_TagSerialNo.Name = "Label_TagSerialNo"
        Me.Label_TagSerialNo.Size = New System.Drawing.Size(164, 17)
        Me.Label_TagSerialNo.TabIndex = 0
        Me.Label_TagSerialNo.Text = "Label1"
        Me.Label_TagSerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PageCapacity
        '
        Me.Label_PageCapacity.BackColor = System.Drawing.Color.White
        Me.Label_PageCapacity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCapacity.Location = New System.Drawing.Point(175, 98)
        Me.Label_PageCapacity.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PageCapacity.Name = "Label_PageCapacity"
        Me.Label_PageCapacity.Size = New System.Drawing.Size(50, 17)
        Me.Label_PageCapacity.TabIndex = 0
        Me.Label_PageCapacity.Text = "Label1"
        Me.Label_PageCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(20, 99)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Page Count"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(154, 99)
        Me.Label58.Margin = New System.Windows.Forms.Padding(3)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "/"
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 19)
        Me.Label59.Margin = New System.Windows.Forms.Padding(3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(86, 15)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Tag UID"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SystemClock
        '
        Me.Label_SystemClock.BackColor = System.Drawing.Color.White
        Me.Label_SystemClock.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SystemClock.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_SystemClock.Location = New System.Drawing.Point(380, 17)
        Me.Label_SystemClock.Name = "Label_SystemClock"
        Me.Label_SystemClock.Size = New System.Drawing.Size(100, 17)
        Me.Label_SystemClock.TabIndex = 0
        Me.Label_SystemClock.Text = "1234567890"
        Me.Label_SystemClock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_LogVer
        '
        Me.Label_LogVer.BackColor = System.Drawing.Color.White
        Me.Label_LogVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LogVer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LogVer.Location = New System.Drawing.Point(60, 17)
        Me.Label_LogVer.Name = "Label_LogVer"
        Me.Label_LogVer.Size = New System.Drawing.Size(40, 17)
        Me.Label_LogVer.TabIndex = 0
        Me.Label_LogVer.Text = "255"
        Me.Label_LogVer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecNo
        '
        Me.Label_RecNo.BackColor = System.Drawing.Color.White
        Me.Label_RecNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RecNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RecNo.Location = New System.Drawing.Point(178, 17)
        Me.Label_RecNo.Name = "Label_RecNo"
        Me.Label_RecNo.Size = New System.Drawing.Size(100, 17)
        Me.Label_RecNo.TabIndex = 0
        Me.Label_RecNo.Text = "1234567890"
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
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox8.Location = New System.Drawing.Point(6, 53)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(480, 81)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Status"
        '
        'Label_ErrLocation
        '
        Me.Label_ErrLocation.BackColor = System.Drawing.Color.White
        Me.Label_ErrLocation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrLocation.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrLocation.Location = New System.Drawing.Point(299, 18)
        Me.Label_ErrLocation.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrLocation.Name = "Label_ErrLocation"
        Me.Label_ErrLocation.Size = New System.Drawing.Size(105, 17)
        Me.Label_ErrLocation.TabIndex = 0
        Me.Label_ErrLocation.Text = "0x12345678"
        Me.Label_ErrLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ErrCode
        '
        Me.Label_ErrCode.BackColor = System.Drawing.Color.White
        Me.Label_ErrCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrCode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ErrCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrCode.Location = New System.Drawing.Point(92, 18)
        Me.Label_ErrCode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrCode.Name = "Label_ErrCode"
        Me.Label_ErrCode.Size = New System.Drawing.Size(105, 17)
        Me.Label_ErrCode.TabIndex = 0
        Me.Label_ErrCode.Text = "1234567890"
        Me.Label_ErrCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 19)
        Me.Label72.Margin = New System.Windows.Forms.Padding(3)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 15)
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
        Me.Label_ExtPrinterStsStr.Location = New System.Drawing.Point(158, 58)
        Me.Label_ExtPrinterStsStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ExtPrinterStsStr.Name = "Label_ExtPrinterStsStr"
        Me.Label_ExtPrinterStsStr.Size = New System.Drawing.Size(247, 17)
        Me.Label_ExtPrinterStsStr.TabIndex = 0
        Me.Label_ExtPrinterStsStr.Text = "Label1"
        Me.Label_ExtPrinterStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PrinterSts
        '
        Me.Label_PrinterSts.BackColor = System.Drawing.Color.White
        Me.Label_PrinterSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterSts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PrinterSts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrinterSts.Location = New System.Drawing.Point(158, 38)
        Me.Label_PrinterSts.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PrinterSts.Name = "Label_PrinterSts"
        Me.Label_PrinterSts.Size = New System.Drawing.Size(65, 17)
        Me.Label_PrinterSts.TabIndex = 0
        Me.Label_PrinterSts.Text = "01234567"
        Me.Label_PrinterSts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(92, 59)
        Me.Label20.Margin = New System.Windows.Forms.Padding(3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(60, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "(External)"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(203, 19)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Error Location"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(6, 39)
        Me.Label45.Margin = New System.Windows.Forms.Padding(3)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(80, 15)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "Printer Status"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(92, 39)
        Me.Label67.Margin = New System.Windows.Forms.Padding(3)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 15)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "(Internal)"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(284, 18)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(90, 15)
        Me.Label74.TabIndex = 0
        Me.Label74.Text = "System Clock"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(4, 18)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(50, 15)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "LogVer."
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label71.Location = New System.Drawing.Point(106, 18)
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
        Me.Label_RecSelectorUnit.Location = New System.Drawing.Point(99, 148)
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
        Me.Label_NumOfTotalRec.Location = New System.Drawing.Point(110, 124)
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
        Me.RecSelecter.Location = New System.Drawing.Point(17, 123)
        Me.RecSelecter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RecSelecter.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RecSelecter.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.RecSelecter.Name = "RecSelecter"
        Me.RecSelecter.Size = New System.Drawing.Size(69, 32)
        Me.RecSelecter.TabIndex = 1
        Me.RecSelecter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_RecSelectorPer
        '
        Me.Label_RecSelectorPer.AutoSize = True
        Me.Label_RecSelectorPer.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_RecSelectorPer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RecSelectorPer.Location = New System.Drawing.Point(89, 129)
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
        Me.Label_TimeStamp.Location = New System.Drawing.Point(22, 123)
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
        Me.TabControl_FuncSw.ItemSize = New System.Drawing.Size(55, 15)
        Me.TabControl_FuncSw.Location = New System.Drawing.Point(792, 12)
        Me.TabControl_FuncSw.Name = "TabControl_FuncSw"
        Me.TabControl_FuncSw.SelectedIndex = 0
        Me.TabControl_FuncSw.Size = New System.Drawing.Size(297, 194)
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
        Me.TabPage1.Location = New System.Drawing.Point(4, 19)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage1.Size = New System.Drawing.Size(289, 171)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ErrorLog"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button_GetLatestLog
        '
        Me.Button_GetLatestLog.Location = New System.Drawing.Point(17, 18)
        Me.Button_GetLatestLog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetLatestLog.Name = "Button_GetLatestLog"
        Me.Button_GetLatestLog.Size = New System.Drawing.Size(257, 40)
        Me.Button_GetLatestLog.TabIndex = 2
        Me.Button_GetLatestLog.Text = "Get Error Log"
        Me.Button_GetLatestLog.UseVisualStyleBackColor = True
        '
        'Button_GetCurrentLog
        '
        Me.Button_GetCurrentLog.AutoEllipsis = True
        Me.Button_GetCurrentLog.Location = New System.Drawing.Point(168, 123)
        Me.Button_GetCurrentLog.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetCurrentLog.Name = "Button_GetCurrentLog"
        Me.Button_GetCurrentLog.Size = New System.Drawing.Size(106, 40)
        Me.Button_GetCurrentLog.TabIndex = 2
        Me.Button_GetCurrentLog.Text = "Get Current State"
        Me.Button_GetCurrentLog.UseVisualStyleBackColor = True
        '
        'Button_SaveLogFile
        '
        Me.Button_SaveLogFile.Location = New System.Drawing.Point(17, 66)
        Me.Button_SaveLogFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_SaveLogFile.Name = "Button_SaveLogFile"
        Me.Button_SaveLogFile.Size = New System.Drawing.Size(257, 40)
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
        Me.TabPage2.Location = New System.Drawing.Point(4, 19)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TabPage2.Size = New System.Drawing.Size(289, 171)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Monitor Function"
        '
        'Button_MonStop
        '
        Me.Button_MonStop.Enabled = False
        Me.Button_MonStop.Location = New System.Drawing.Point(112, 8)
        Me.Button_MonStop.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonStop.Name = "Button_MonStop"
        Me.Button_MonStop.Size = New System.Drawing.Size(79, 24)
        Me.Button_MonStop.TabIndex = 6
        Me.Button_MonStop.Text = "Stop"
        Me.Button_MonStop.UseVisualStyleBackColor = True
        '
        'Button_MonStart
        '
        Me.Button_MonStart.Location = New System.Drawing.Point(6, 8)
        Me.Button_MonStart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonStart.Name = "Button_MonStart"
        Me.Button_MonStart.Size = New System.Drawing.Size(101, 24)
        Me.Button_MonStart.TabIndex = 6
        Me.Button_MonStart.Text = "Start"
        Me.Button_MonStart.UseVisualStyleBackColor = True
        '
        'Label_MonLED
        '
        Me.Label_MonLED.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MonLED.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_MonLED.Location = New System.Drawing.Point(16, 36)
        Me.Label_MonLED.Name = "Label_MonLED"
        Me.Label_MonLED.Size = New System.Drawing.Size(93, 6)
        Me.Label_MonLED.TabIndex = 5
        '
        'TextBox_OutputFilename
        '
        Me.TextBox_OutputFilename.Location = New System.Drawing.Point(10, 85)
        Me.TextBox_OutputFilename.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TextBox_OutputFilename.Multiline = True
        Me.TextBox_OutputFilename.Name = "TextBox_OutputFilename"
        Me.TextBox_OutputFilename.ReadOnly = True
        Me.TextBox_OutputFilename.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_OutputFilename.Size = New System.Drawing.Size(273, 78)
        Me.TextBox_OutputFilename.TabIndex = 4
        '
        'Label_MonTime
        '
        Me.Label_MonTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MonTime.Location = New System.Drawing.Point(126, 36)
        Me.Label_MonTime.Name = "Label_MonTime"
        Me.Label_MonTime.Size = New System.Drawing.Size(149, 23)
        Me.Label_MonTime.TabIndex = 3
        Me.Label_MonTime.Text = "Label30"
        Me.Label_MonTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MonInterval
        '
        Me.Label_MonInterval.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MonInterval.Location = New System.Drawing.Point(193, 64)
        Me.Label_MonInterval.Name = "Label_MonInterval"
        Me.Label_MonInterval.Size = New System.Drawing.Size(82, 17)
        Me.Label_MonInterval.TabIndex = 3
        Me.Label_MonInterval.Text = "Label30"
        Me.Label_MonInterval.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 67)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 15)
        Me.Label27.TabIndex = 1
        Me.Label27.Text = "Output Filename"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(15, 47)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 12)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Monitoring Count"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(137, 65)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 15)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Interval"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_MonitorConf
        '
        Me.Button_MonitorConf.Location = New System.Drawing.Point(196, 8)
        Me.Button_MonitorConf.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MonitorConf.Name = "Button_MonitorConf"
        Me.Button_MonitorConf.Size = New System.Drawing.Size(79, 24)
        Me.Button_MonitorConf.TabIndex = 0
        Me.Button_MonitorConf.Text = "Config..."
        Me.Button_MonitorConf.UseVisualStyleBackColor = True
        '
        'frmPrinterLog_DS820
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1104, 732)
        Me.Controls.Add(Me.TabControl_FuncSw)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1120, 800)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(750, 600)
        Me.Name = "frmPrinterLog_DS820"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Developer Log"
        Me.GroupBox1.ResumeLayout(False)
        Me.tcCWDVersion.ResumeLayout(False)
        Me.TabRX.ResumeLayout(False)
        Me.TabHDM.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl_FuncSw.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
