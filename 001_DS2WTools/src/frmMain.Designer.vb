<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
	Inherits System.Windows.Forms.Form
	
	'Form は Dispose をオーバーライドしてコンポーネント一覧をクリーンアップします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	
	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents mnuFileOpen As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFileSaveAs As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFilePrint As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar2 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuPortSetting As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar3 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuFileExit As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuPrinterStatus As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuROMVersion As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuRibbonStatus As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOptionPrintSheetsCounter As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuStatus As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOptionSetupHeatRank As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOptionSetupPSerial As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOptionMechanismAdjustment As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar30 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOptionSensorMonitor As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar31 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuOptionFlashProgram As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuOption As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindowCascade As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuWindow As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelpContents As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelpSearch As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar50 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuHelpAbout As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPortSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileExit = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCtl = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCtlWriteData = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar291 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuVersionChk = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStatus = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrinterStatus = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuROMVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRibbonStatus = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionPrintSheetsCounter = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupHeadRank = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupHeatRank = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupColorSensor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupPSerial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupUSBiSerial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupEndKeepMode = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSetupStandbyTime = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionMechanismAdjustment = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionMotorAdjustment = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar30 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuOptionErrorLogCX2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionErrorLogCX2W = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptionSensorMonitor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar31 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuOptionFlashProgram = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWindow = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWindowCascade = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevTool = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolPanelPosition = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolSetupUSBiSerial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolSetupSystemTime = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDevToolDevloperLogCX2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolDevloperLogCX2W = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolSensorMonitor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolPageCountMonitor = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuDevToolSColorSensorAdjust = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolHeadCorrectionSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDevToolSetupOfCWDDataW = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpContents = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelpSearch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuBar50 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelpAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.MainMenu1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenu1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuCtl, Me.mnuStatus, Me.mnuOption, Me.mnuWindow, Me.mnuDevTool, Me.mnuHelp})
        Me.MainMenu1.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu1.Name = "MainMenu1"
        Me.MainMenu1.Size = New System.Drawing.Size(1034, 24)
        Me.MainMenu1.TabIndex = 1
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileOpen, Me.mnuFileSaveAs, Me.mnuBar2, Me.mnuFilePrint, Me.mnuPortSetting, Me.mnuBar3, Me.mnuFileExit})
        Me.mnuFile.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(54, 20)
        Me.mnuFile.Text = "File(&F)"
        '
        'mnuFileOpen
        '
        Me.mnuFileOpen.Name = "mnuFileOpen"
        Me.mnuFileOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuFileOpen.Size = New System.Drawing.Size(204, 22)
        Me.mnuFileOpen.Text = "Open(&O)..."
        '
        'mnuFileSaveAs
        '
        Me.mnuFileSaveAs.Enabled = False
        Me.mnuFileSaveAs.Name = "mnuFileSaveAs"
        Me.mnuFileSaveAs.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuFileSaveAs.Size = New System.Drawing.Size(204, 22)
        Me.mnuFileSaveAs.Text = "SaveAs(&A)..."
        Me.mnuFileSaveAs.Visible = False
        '
        'mnuBar2
        '
        Me.mnuBar2.Name = "mnuBar2"
        Me.mnuBar2.Size = New System.Drawing.Size(201, 6)
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Enabled = False
        Me.mnuFilePrint.Name = "mnuFilePrint"
        Me.mnuFilePrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuFilePrint.Size = New System.Drawing.Size(204, 22)
        Me.mnuFilePrint.Text = "Print(&P)..."
        '
        'mnuPortSetting
        '
        Me.mnuPortSetting.Name = "mnuPortSetting"
        Me.mnuPortSetting.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuPortSetting.Size = New System.Drawing.Size(204, 22)
        Me.mnuPortSetting.Text = "Port setting(&R)..."
        '
        'mnuBar3
        '
        Me.mnuBar3.Name = "mnuBar3"
        Me.mnuBar3.Size = New System.Drawing.Size(201, 6)
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Name = "mnuFileExit"
        Me.mnuFileExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuFileExit.Size = New System.Drawing.Size(204, 22)
        Me.mnuFileExit.Text = "Exit(&X)"
        '
        'mnuCtl
        '
        Me.mnuCtl.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCtlWriteData, Me.mnuBar291, Me.mnuVersionChk})
        Me.mnuCtl.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuCtl.Name = "mnuCtl"
        Me.mnuCtl.Size = New System.Drawing.Size(105, 20)
        Me.mnuCtl.Text = "Control Data(&C)"
        '
        'mnuCtlWriteData
        '
        Me.mnuCtlWriteData.Name = "mnuCtlWriteData"
        Me.mnuCtlWriteData.Size = New System.Drawing.Size(220, 22)
        Me.mnuCtlWriteData.Text = "Write All data(&W)... (*.CWD)"
        '
        'mnuBar291
        '
        Me.mnuBar291.Name = "mnuBar291"
        Me.mnuBar291.Size = New System.Drawing.Size(217, 6)
        '
        'mnuVersionChk
        '
        Me.mnuVersionChk.Name = "mnuVersionChk"
        Me.mnuVersionChk.Size = New System.Drawing.Size(220, 22)
        Me.mnuVersionChk.Text = "Check CWD Version(&V)..."
        '
        'mnuStatus
        '
        Me.mnuStatus.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPrinterStatus, Me.mnuROMVersion, Me.mnuRibbonStatus, Me.mnuOptionPrintSheetsCounter})
        Me.mnuStatus.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuStatus.Name = "mnuStatus"
        Me.mnuStatus.Size = New System.Drawing.Size(69, 20)
        Me.mnuStatus.Text = "Status(&T)"
        '
        'mnuPrinterStatus
        '
        Me.mnuPrinterStatus.Name = "mnuPrinterStatus"
        Me.mnuPrinterStatus.Size = New System.Drawing.Size(213, 22)
        Me.mnuPrinterStatus.Text = "Printer Status(&S)..."
        '
        'mnuROMVersion
        '
        Me.mnuROMVersion.Name = "mnuROMVersion"
        Me.mnuROMVersion.Size = New System.Drawing.Size(213, 22)
        Me.mnuROMVersion.Text = "ROM Version(&V)..."
        '
        'mnuRibbonStatus
        '
        Me.mnuRibbonStatus.Name = "mnuRibbonStatus"
        Me.mnuRibbonStatus.Size = New System.Drawing.Size(213, 22)
        Me.mnuRibbonStatus.Text = "Ribbon Status(&R)..."
        '
        'mnuOptionPrintSheetsCounter
        '
        Me.mnuOptionPrintSheetsCounter.Name = "mnuOptionPrintSheetsCounter"
        Me.mnuOptionPrintSheetsCounter.Size = New System.Drawing.Size(213, 22)
        Me.mnuOptionPrintSheetsCounter.Text = "Print Sheets Counter(&P)..."
        '
        'mnuOption
        '
        Me.mnuOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptionSetupHeadRank, Me.mnuOptionSetupHeatRank, Me.mnuOptionSetupColorSensor, Me.mnuOptionSetupPSerial, Me.mnuOptionSetupUSBiSerial, Me.mnuOptionSetupEndKeepMode, Me.mnuOptionSetupStandbyTime, Me.mnuOptionMechanismAdjustment, Me.mnuOptionMotorAdjustment, Me.mnuBar30, Me.mnuOptionErrorLogCX2, Me.mnuOptionErrorLogCX2W, Me.mnuOptionSensorMonitor, Me.mnuBar31, Me.mnuOptionFlashProgram})
        Me.mnuOption.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuOption.Name = "mnuOption"
        Me.mnuOption.Size = New System.Drawing.Size(72, 20)
        Me.mnuOption.Text = "Option(&O)"
        '
        'mnuOptionSetupHeadRank
        '
        Me.mnuOptionSetupHeadRank.Name = "mnuOptionSetupHeadRank"
        Me.mnuOptionSetupHeadRank.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupHeadRank.Text = "Setup of HeadRank(&R)..."
        '
        'mnuOptionSetupHeatRank
        '
        Me.mnuOptionSetupHeatRank.Name = "mnuOptionSetupHeatRank"
        Me.mnuOptionSetupHeatRank.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupHeatRank.Text = "Setup of HeatRank(&H)..."
        '
        'mnuOptionSetupColorSensor
        '
        Me.mnuOptionSetupColorSensor.Name = "mnuOptionSetupColorSensor"
        Me.mnuOptionSetupColorSensor.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupColorSensor.Text = "Setup of Color Sensor(&C)..."
        '
        'mnuOptionSetupPSerial
        '
        Me.mnuOptionSetupPSerial.Name = "mnuOptionSetupPSerial"
        Me.mnuOptionSetupPSerial.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupPSerial.Text = "Setup of Printer Serial No(&N)..."
        '
        'mnuOptionSetupUSBiSerial
        '
        Me.mnuOptionSetupUSBiSerial.Name = "mnuOptionSetupUSBiSerial"
        Me.mnuOptionSetupUSBiSerial.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupUSBiSerial.Text = "Setup of USB iSerialNumber(&U)..."
        '
        'mnuOptionSetupEndKeepMode
        '
        Me.mnuOptionSetupEndKeepMode.Name = "mnuOptionSetupEndKeepMode"
        Me.mnuOptionSetupEndKeepMode.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupEndKeepMode.Text = "Setup of End Keep Mode(&K)..."
        '
        'mnuOptionSetupStandbyTime
        '
        Me.mnuOptionSetupStandbyTime.Name = "mnuOptionSetupStandbyTime"
        Me.mnuOptionSetupStandbyTime.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSetupStandbyTime.Text = "Setup of Standby Mode Transition Time (&T)..."
        Me.mnuOptionSetupStandbyTime.Visible = False
        '
        'mnuOptionMechanismAdjustment
        '
        Me.mnuOptionMechanismAdjustment.Name = "mnuOptionMechanismAdjustment"
        Me.mnuOptionMechanismAdjustment.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionMechanismAdjustment.Text = "Mechanism Adjustment(&A)..."
        '
        'mnuOptionMotorAdjustment
        '
        Me.mnuOptionMotorAdjustment.Name = "mnuOptionMotorAdjustment"
        Me.mnuOptionMotorAdjustment.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionMotorAdjustment.Text = "Motor Adjustment(&M)..."
        Me.mnuOptionMotorAdjustment.Visible = False
        '
        'mnuBar30
        '
        Me.mnuBar30.Name = "mnuBar30"
        Me.mnuBar30.Size = New System.Drawing.Size(312, 6)
        '
        'mnuOptionErrorLogCX2
        '
        Me.mnuOptionErrorLogCX2.Name = "mnuOptionErrorLogCX2"
        Me.mnuOptionErrorLogCX2.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionErrorLogCX2.Text = "Error Log CX2(&G)..."
        '
        'mnuOptionErrorLogCX2W
        '
        Me.mnuOptionErrorLogCX2W.Name = "mnuOptionErrorLogCX2W"
        Me.mnuOptionErrorLogCX2W.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionErrorLogCX2W.Text = "Error Log CX2W(&E)..."
        Me.mnuOptionErrorLogCX2W.Visible = False
        '
        'mnuOptionSensorMonitor
        '
        Me.mnuOptionSensorMonitor.Name = "mnuOptionSensorMonitor"
        Me.mnuOptionSensorMonitor.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionSensorMonitor.Text = "Sensor Monitor(&S)..."
        '
        'mnuBar31
        '
        Me.mnuBar31.Name = "mnuBar31"
        Me.mnuBar31.Size = New System.Drawing.Size(312, 6)
        '
        'mnuOptionFlashProgram
        '
        Me.mnuOptionFlashProgram.Name = "mnuOptionFlashProgram"
        Me.mnuOptionFlashProgram.Size = New System.Drawing.Size(315, 22)
        Me.mnuOptionFlashProgram.Text = "Flash rom writer(&F)..."
        '
        'mnuWindow
        '
        Me.mnuWindow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWindowCascade})
        Me.mnuWindow.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuWindow.Name = "mnuWindow"
        Me.mnuWindow.Size = New System.Drawing.Size(82, 20)
        Me.mnuWindow.Text = "Window(&W)"
        '
        'mnuWindowCascade
        '
        Me.mnuWindowCascade.Name = "mnuWindowCascade"
        Me.mnuWindowCascade.Size = New System.Drawing.Size(152, 22)
        Me.mnuWindowCascade.Text = "Cascade(&C)"
        '
        'mnuDevTool
        '
        Me.mnuDevTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDevToolPanelPosition, Me.mnuDevToolSetupUSBiSerial, Me.mnuDevToolSetupSystemTime, Me.ToolStripSeparator1, Me.mnuDevToolDevloperLogCX2, Me.mnuDevToolDevloperLogCX2W, Me.mnuDevToolSensorMonitor, Me.mnuDevToolPageCountMonitor, Me.ToolStripSeparator2, Me.mnuDevToolSColorSensorAdjust, Me.mnuDevToolHeadCorrectionSetting, Me.mnuDevToolSetupOfCWDDataW})
        Me.mnuDevTool.Name = "mnuDevTool"
        Me.mnuDevTool.Size = New System.Drawing.Size(80, 20)
        Me.mnuDevTool.Text = "DevTool(&D)"
        '
        'mnuDevToolPanelPosition
        '
        Me.mnuDevToolPanelPosition.Name = "mnuDevToolPanelPosition"
        Me.mnuDevToolPanelPosition.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolPanelPosition.Text = "Setup of PanelPosition(&P)..."
        '
        'mnuDevToolSetupUSBiSerial
        '
        Me.mnuDevToolSetupUSBiSerial.Name = "mnuDevToolSetupUSBiSerial"
        Me.mnuDevToolSetupUSBiSerial.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolSetupUSBiSerial.Text = "Setup of USB iSerialNumber(&U)..."
        '
        'mnuDevToolSetupSystemTime
        '
        Me.mnuDevToolSetupSystemTime.Name = "mnuDevToolSetupSystemTime"
        Me.mnuDevToolSetupSystemTime.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolSetupSystemTime.Text = "Setup of System Time(&T)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(253, 6)
        '
        'mnuDevToolDevloperLogCX2
        '
        Me.mnuDevToolDevloperLogCX2.Name = "mnuDevToolDevloperLogCX2"
        Me.mnuDevToolDevloperLogCX2.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolDevloperLogCX2.Text = "Developer Log CX2(&L)..."
        '
        'mnuDevToolDevloperLogCX2W
        '
        Me.mnuDevToolDevloperLogCX2W.Name = "mnuDevToolDevloperLogCX2W"
        Me.mnuDevToolDevloperLogCX2W.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolDevloperLogCX2W.Text = "Developer Log CX2W(&E)..."
        '
        'mnuDevToolSensorMonitor
        '
        Me.mnuDevToolSensorMonitor.Name = "mnuDevToolSensorMonitor"
        Me.mnuDevToolSensorMonitor.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolSensorMonitor.Text = "Sensor Monitor with graph(&M)..."
        '
        'mnuDevToolPageCountMonitor
        '
        Me.mnuDevToolPageCountMonitor.Name = "mnuDevToolPageCountMonitor"
        Me.mnuDevToolPageCountMonitor.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolPageCountMonitor.Text = "Page Count Monitor(&G)..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(253, 6)
        '
        'mnuDevToolSColorSensorAdjust
        '
        Me.mnuDevToolSColorSensorAdjust.Name = "mnuDevToolSColorSensorAdjust"
        Me.mnuDevToolSColorSensorAdjust.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolSColorSensorAdjust.Text = "Color Sensor Adjustment(&C)..."
        '
        'mnuDevToolHeadCorrectionSetting
        '
        Me.mnuDevToolHeadCorrectionSetting.Name = "mnuDevToolHeadCorrectionSetting"
        Me.mnuDevToolHeadCorrectionSetting.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolHeadCorrectionSetting.Text = "Head Correction Setting(&H)..."
        '
        'mnuDevToolSetupOfCWDDataW
        '
        Me.mnuDevToolSetupOfCWDDataW.Name = "mnuDevToolSetupOfCWDDataW"
        Me.mnuDevToolSetupOfCWDDataW.Size = New System.Drawing.Size(256, 22)
        Me.mnuDevToolSetupOfCWDDataW.Text = "Setup of CWD data(&W)..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelpContents, Me.mnuHelpSearch, Me.mnuBar50, Me.mnuHelpAbout})
        Me.mnuHelp.MergeAction = System.Windows.Forms.MergeAction.Remove
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(62, 20)
        Me.mnuHelp.Text = "Help(&H)"
        '
        'mnuHelpContents
        '
        Me.mnuHelpContents.Enabled = False
        Me.mnuHelpContents.Name = "mnuHelpContents"
        Me.mnuHelpContents.Size = New System.Drawing.Size(149, 22)
        Me.mnuHelpContents.Text = "Contents (&C)"
        Me.mnuHelpContents.Visible = False
        '
        'mnuHelpSearch
        '
        Me.mnuHelpSearch.Enabled = False
        Me.mnuHelpSearch.Name = "mnuHelpSearch"
        Me.mnuHelpSearch.Size = New System.Drawing.Size(149, 22)
        Me.mnuHelpSearch.Text = "Keyword (&K)..."
        Me.mnuHelpSearch.Visible = False
        '
        'mnuBar50
        '
        Me.mnuBar50.Name = "mnuBar50"
        Me.mnuBar50.Size = New System.Drawing.Size(146, 6)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Name = "mnuHelpAbout"
        Me.mnuHelpAbout.Size = New System.Drawing.Size(149, 22)
        Me.mnuHelpAbout.Text = "About(&A)"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 690)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1034, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'frmMain
        '
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.ClientSize = New System.Drawing.Size(1034, 712)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MainMenu1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  DS2W-Tools"
        Me.MainMenu1.ResumeLayout(False)
        Me.MainMenu1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents mnuCtl As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuCtlWriteData As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents mnuBar291 As System.Windows.Forms.ToolStripSeparator
    Public WithEvents mnuVersionChk As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents mnuDevTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolSensorMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolDevloperLogCX2W As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionErrorLogCX2W As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolSColorSensorAdjust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionMotorAdjustment As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolPageCountMonitor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolHeadCorrectionSetting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionSetupStandbyTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionSetupColorSensor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolPanelPosition As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolSetupUSBiSerial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuOptionSetupUSBiSerial As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionSetupHeadRank As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionSetupEndKeepMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolSetupOfCWDDataW As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolDevloperLogCX2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOptionErrorLogCX2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDevToolSetupSystemTime As System.Windows.Forms.ToolStripMenuItem
End Class
