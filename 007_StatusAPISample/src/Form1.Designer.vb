<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Text_CounterP As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Result As System.Windows.Forms.TextBox
    Public WithEvents lblReceive As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text_CounterP = New System.Windows.Forms.TextBox()
        Me.TextBox_Result = New System.Windows.Forms.TextBox()
        Me.lblReceive = New System.Windows.Forms.Label()
        Me.btnGetStatus = New System.Windows.Forms.Button()
        Me.btnGetSerialNo = New System.Windows.Forms.Button()
        Me.btnGetSensorInfo = New System.Windows.Forms.Button()
        Me.btnGetFirmVersion = New System.Windows.Forms.Button()
        Me.btnGetColorDataVersion = New System.Windows.Forms.Button()
        Me.btnGetCounterL = New System.Windows.Forms.Button()
        Me.btnGetCounterA = New System.Windows.Forms.Button()
        Me.btnSetClearCounterA = New System.Windows.Forms.Button()
        Me.btnGetCounterB = New System.Windows.Forms.Button()
        Me.btnSetClearCounterB = New System.Windows.Forms.Button()
        Me.btnGetCounterP = New System.Windows.Forms.Button()
        Me.btnSetCounterP = New System.Windows.Forms.Button()
        Me.btnGetCounterMatte = New System.Windows.Forms.Button()
        Me.btnGetCounterM = New System.Windows.Forms.Button()
        Me.btnSetClearCounterM = New System.Windows.Forms.Button()
        Me.btnGetPQTY = New System.Windows.Forms.Button()
        Me.btnGetFreeBuffer = New System.Windows.Forms.Button()
        Me.btnGetResolutionH = New System.Windows.Forms.Button()
        Me.btnGetResolutionV = New System.Windows.Forms.Button()
        Me.btnSetCutterMode = New System.Windows.Forms.Button()
        Me.btnGetMedia = New System.Windows.Forms.Button()
        Me.btnGetMediaCounter = New System.Windows.Forms.Button()
        Me.btnGetMediaLotNo = New System.Windows.Forms.Button()
        Me.btnGetMediaColorOffset = New System.Windows.Forms.Button()
        Me.btnGetInitialMediaCount = New System.Windows.Forms.Button()
        Me.btnSetColorDataClear = New System.Windows.Forms.Button()
        Me.btnGetRfidMediaClass = New System.Windows.Forms.Button()
        Me.btnGetRfidReserveData = New System.Windows.Forms.Button()
        Me.btnSetUSBSerialEnable = New System.Windows.Forms.Button()
        Me.btnGetUSBSerialEnable = New System.Windows.Forms.Button()
        Me.btnSetFullCutterSetup = New System.Windows.Forms.Button()
        Me.btnGetMediaCounterH = New System.Windows.Forms.Button()
        Me.btnGetColorDataVersionRes = New System.Windows.Forms.Button()
        Me.btnSetEndKeepMode = New System.Windows.Forms.Button()
        Me.btnGetEndKeepMode = New System.Windows.Forms.Button()
        Me.btnSetStandbyTime = New System.Windows.Forms.Button()
        Me.btnGetStandbyTime = New System.Windows.Forms.Button()
        Me.TextBox_Min = New System.Windows.Forms.TextBox()
        Me.btnGetColorDataChecksum = New System.Windows.Forms.Button()
        Me.btnGetColorDataChecksumRes = New System.Windows.Forms.Button()
        Me.TextBox_Cut1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Cut2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Cut3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Cut4 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx1 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx2 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx3 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx4 = New System.Windows.Forms.TextBox()
        Me.btnSetFullCutterSetupEX = New System.Windows.Forms.Button()
        Me.TextBox_CutExDS = New System.Windows.Forms.TextBox()
        Me.btnGetPanoramaPrintable = New System.Windows.Forms.Button()
        Me.btnSetOvercoatFinish = New System.Windows.Forms.Button()
        Me.TextBox_Cut5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Cut6 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx5 = New System.Windows.Forms.TextBox()
        Me.TextBox_CutEx6 = New System.Windows.Forms.TextBox()
        Me.btnSetPrintSpeed = New System.Windows.Forms.Button()
        Me.btnGetColorDataVersionResEX = New System.Windows.Forms.Button()
        Me.btnGetColorDataChecksumResEX = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Text_CounterP
        '
        Me.Text_CounterP.AcceptsReturn = True
        Me.Text_CounterP.BackColor = System.Drawing.SystemColors.Window
        Me.Text_CounterP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text_CounterP.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.Text_CounterP, "Text_CounterP")
        Me.Text_CounterP.Name = "Text_CounterP"
        '
        'TextBox_Result
        '
        Me.TextBox_Result.AcceptsReturn = True
        Me.TextBox_Result.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Result.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.TextBox_Result, "TextBox_Result")
        Me.TextBox_Result.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox_Result.Name = "TextBox_Result"
        '
        'lblReceive
        '
        resources.ApplyResources(Me.lblReceive, "lblReceive")
        Me.lblReceive.BackColor = System.Drawing.SystemColors.Control
        Me.lblReceive.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReceive.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReceive.Name = "lblReceive"
        '
        'btnGetStatus
        '
        Me.btnGetStatus.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetStatus.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetStatus, "btnGetStatus")
        Me.btnGetStatus.Name = "btnGetStatus"
        Me.btnGetStatus.UseVisualStyleBackColor = False
        '
        'btnGetSerialNo
        '
        Me.btnGetSerialNo.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetSerialNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetSerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetSerialNo, "btnGetSerialNo")
        Me.btnGetSerialNo.Name = "btnGetSerialNo"
        Me.btnGetSerialNo.UseVisualStyleBackColor = False
        '
        'btnGetSensorInfo
        '
        Me.btnGetSensorInfo.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetSensorInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetSensorInfo.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetSensorInfo, "btnGetSensorInfo")
        Me.btnGetSensorInfo.Name = "btnGetSensorInfo"
        Me.btnGetSensorInfo.UseVisualStyleBackColor = False
        '
        'btnGetFirmVersion
        '
        Me.btnGetFirmVersion.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetFirmVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetFirmVersion.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetFirmVersion, "btnGetFirmVersion")
        Me.btnGetFirmVersion.Name = "btnGetFirmVersion"
        Me.btnGetFirmVersion.UseVisualStyleBackColor = False
        '
        'btnGetColorDataVersion
        '
        Me.btnGetColorDataVersion.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetColorDataVersion.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetColorDataVersion, "btnGetColorDataVersion")
        Me.btnGetColorDataVersion.Name = "btnGetColorDataVersion"
        Me.btnGetColorDataVersion.UseVisualStyleBackColor = False
        '
        'btnGetCounterL
        '
        Me.btnGetCounterL.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterL.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterL.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterL, "btnGetCounterL")
        Me.btnGetCounterL.Name = "btnGetCounterL"
        Me.btnGetCounterL.UseVisualStyleBackColor = False
        '
        'btnGetCounterA
        '
        Me.btnGetCounterA.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterA.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterA.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterA, "btnGetCounterA")
        Me.btnGetCounterA.Name = "btnGetCounterA"
        Me.btnGetCounterA.UseVisualStyleBackColor = False
        '
        'btnSetClearCounterA
        '
        Me.btnSetClearCounterA.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetClearCounterA.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetClearCounterA.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetClearCounterA, "btnSetClearCounterA")
        Me.btnSetClearCounterA.Name = "btnSetClearCounterA"
        Me.btnSetClearCounterA.UseVisualStyleBackColor = False
        '
        'btnGetCounterB
        '
        Me.btnGetCounterB.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterB.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterB.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterB, "btnGetCounterB")
        Me.btnGetCounterB.Name = "btnGetCounterB"
        Me.btnGetCounterB.UseVisualStyleBackColor = False
        '
        'btnSetClearCounterB
        '
        Me.btnSetClearCounterB.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetClearCounterB.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetClearCounterB.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetClearCounterB, "btnSetClearCounterB")
        Me.btnSetClearCounterB.Name = "btnSetClearCounterB"
        Me.btnSetClearCounterB.UseVisualStyleBackColor = False
        '
        'btnGetCounterP
        '
        Me.btnGetCounterP.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterP.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterP.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterP, "btnGetCounterP")
        Me.btnGetCounterP.Name = "btnGetCounterP"
        Me.btnGetCounterP.UseVisualStyleBackColor = False
        '
        'btnSetCounterP
        '
        Me.btnSetCounterP.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetCounterP.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetCounterP.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetCounterP, "btnSetCounterP")
        Me.btnSetCounterP.Name = "btnSetCounterP"
        Me.btnSetCounterP.UseVisualStyleBackColor = False
        '
        'btnGetCounterMatte
        '
        Me.btnGetCounterMatte.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterMatte.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterMatte.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterMatte, "btnGetCounterMatte")
        Me.btnGetCounterMatte.Name = "btnGetCounterMatte"
        Me.btnGetCounterMatte.UseVisualStyleBackColor = False
        '
        'btnGetCounterM
        '
        Me.btnGetCounterM.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetCounterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetCounterM.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetCounterM, "btnGetCounterM")
        Me.btnGetCounterM.Name = "btnGetCounterM"
        Me.btnGetCounterM.UseVisualStyleBackColor = False
        '
        'btnSetClearCounterM
        '
        Me.btnSetClearCounterM.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetClearCounterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetClearCounterM.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetClearCounterM, "btnSetClearCounterM")
        Me.btnSetClearCounterM.Name = "btnSetClearCounterM"
        Me.btnSetClearCounterM.UseVisualStyleBackColor = False
        '
        'btnGetPQTY
        '
        Me.btnGetPQTY.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetPQTY.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetPQTY.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetPQTY, "btnGetPQTY")
        Me.btnGetPQTY.Name = "btnGetPQTY"
        Me.btnGetPQTY.UseVisualStyleBackColor = False
        '
        'btnGetFreeBuffer
        '
        Me.btnGetFreeBuffer.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetFreeBuffer.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetFreeBuffer.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetFreeBuffer, "btnGetFreeBuffer")
        Me.btnGetFreeBuffer.Name = "btnGetFreeBuffer"
        Me.btnGetFreeBuffer.UseVisualStyleBackColor = False
        '
        'btnGetResolutionH
        '
        Me.btnGetResolutionH.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetResolutionH.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetResolutionH.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetResolutionH, "btnGetResolutionH")
        Me.btnGetResolutionH.Name = "btnGetResolutionH"
        Me.btnGetResolutionH.UseVisualStyleBackColor = False
        '
        'btnGetResolutionV
        '
        Me.btnGetResolutionV.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetResolutionV.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetResolutionV.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetResolutionV, "btnGetResolutionV")
        Me.btnGetResolutionV.Name = "btnGetResolutionV"
        Me.btnGetResolutionV.UseVisualStyleBackColor = False
        '
        'btnSetCutterMode
        '
        Me.btnSetCutterMode.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetCutterMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetCutterMode.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetCutterMode, "btnSetCutterMode")
        Me.btnSetCutterMode.Name = "btnSetCutterMode"
        Me.btnSetCutterMode.UseVisualStyleBackColor = False
        '
        'btnGetMedia
        '
        Me.btnGetMedia.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetMedia.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetMedia.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetMedia, "btnGetMedia")
        Me.btnGetMedia.Name = "btnGetMedia"
        Me.btnGetMedia.UseVisualStyleBackColor = False
        '
        'btnGetMediaCounter
        '
        Me.btnGetMediaCounter.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetMediaCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetMediaCounter.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetMediaCounter, "btnGetMediaCounter")
        Me.btnGetMediaCounter.Name = "btnGetMediaCounter"
        Me.btnGetMediaCounter.UseVisualStyleBackColor = False
        '
        'btnGetMediaLotNo
        '
        Me.btnGetMediaLotNo.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetMediaLotNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetMediaLotNo.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetMediaLotNo, "btnGetMediaLotNo")
        Me.btnGetMediaLotNo.Name = "btnGetMediaLotNo"
        Me.btnGetMediaLotNo.UseVisualStyleBackColor = False
        '
        'btnGetMediaColorOffset
        '
        Me.btnGetMediaColorOffset.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetMediaColorOffset.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetMediaColorOffset.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetMediaColorOffset, "btnGetMediaColorOffset")
        Me.btnGetMediaColorOffset.Name = "btnGetMediaColorOffset"
        Me.btnGetMediaColorOffset.UseVisualStyleBackColor = False
        '
        'btnGetInitialMediaCount
        '
        Me.btnGetInitialMediaCount.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetInitialMediaCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetInitialMediaCount.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetInitialMediaCount, "btnGetInitialMediaCount")
        Me.btnGetInitialMediaCount.Name = "btnGetInitialMediaCount"
        Me.btnGetInitialMediaCount.UseVisualStyleBackColor = False
        '
        'btnSetColorDataClear
        '
        Me.btnSetColorDataClear.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetColorDataClear.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.btnSetColorDataClear, "btnSetColorDataClear")
        Me.btnSetColorDataClear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSetColorDataClear.Name = "btnSetColorDataClear"
        Me.btnSetColorDataClear.UseVisualStyleBackColor = False
        '
        'btnGetRfidMediaClass
        '
        Me.btnGetRfidMediaClass.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetRfidMediaClass.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetRfidMediaClass.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetRfidMediaClass, "btnGetRfidMediaClass")
        Me.btnGetRfidMediaClass.Name = "btnGetRfidMediaClass"
        Me.btnGetRfidMediaClass.UseVisualStyleBackColor = False
        '
        'btnGetRfidReserveData
        '
        Me.btnGetRfidReserveData.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetRfidReserveData.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetRfidReserveData.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetRfidReserveData, "btnGetRfidReserveData")
        Me.btnGetRfidReserveData.Name = "btnGetRfidReserveData"
        Me.btnGetRfidReserveData.UseVisualStyleBackColor = False
        '
        'btnSetUSBSerialEnable
        '
        Me.btnSetUSBSerialEnable.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetUSBSerialEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetUSBSerialEnable.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetUSBSerialEnable, "btnSetUSBSerialEnable")
        Me.btnSetUSBSerialEnable.Name = "btnSetUSBSerialEnable"
        Me.btnSetUSBSerialEnable.UseVisualStyleBackColor = False
        '
        'btnGetUSBSerialEnable
        '
        Me.btnGetUSBSerialEnable.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetUSBSerialEnable.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetUSBSerialEnable.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetUSBSerialEnable, "btnGetUSBSerialEnable")
        Me.btnGetUSBSerialEnable.Name = "btnGetUSBSerialEnable"
        Me.btnGetUSBSerialEnable.UseVisualStyleBackColor = False
        '
        'btnSetFullCutterSetup
        '
        Me.btnSetFullCutterSetup.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetFullCutterSetup.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetFullCutterSetup.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetFullCutterSetup, "btnSetFullCutterSetup")
        Me.btnSetFullCutterSetup.Name = "btnSetFullCutterSetup"
        Me.btnSetFullCutterSetup.UseVisualStyleBackColor = False
        '
        'btnGetMediaCounterH
        '
        Me.btnGetMediaCounterH.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetMediaCounterH.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetMediaCounterH.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetMediaCounterH, "btnGetMediaCounterH")
        Me.btnGetMediaCounterH.Name = "btnGetMediaCounterH"
        Me.btnGetMediaCounterH.UseVisualStyleBackColor = False
        '
        'btnGetColorDataVersionRes
        '
        Me.btnGetColorDataVersionRes.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataVersionRes.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.btnGetColorDataVersionRes, "btnGetColorDataVersionRes")
        Me.btnGetColorDataVersionRes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetColorDataVersionRes.Name = "btnGetColorDataVersionRes"
        Me.btnGetColorDataVersionRes.UseVisualStyleBackColor = False
        '
        'btnSetEndKeepMode
        '
        Me.btnSetEndKeepMode.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetEndKeepMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetEndKeepMode.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetEndKeepMode, "btnSetEndKeepMode")
        Me.btnSetEndKeepMode.Name = "btnSetEndKeepMode"
        Me.btnSetEndKeepMode.UseVisualStyleBackColor = False
        '
        'btnGetEndKeepMode
        '
        Me.btnGetEndKeepMode.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetEndKeepMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetEndKeepMode.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetEndKeepMode, "btnGetEndKeepMode")
        Me.btnGetEndKeepMode.Name = "btnGetEndKeepMode"
        Me.btnGetEndKeepMode.UseVisualStyleBackColor = False
        '
        'btnSetStandbyTime
        '
        Me.btnSetStandbyTime.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetStandbyTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetStandbyTime.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetStandbyTime, "btnSetStandbyTime")
        Me.btnSetStandbyTime.Name = "btnSetStandbyTime"
        Me.btnSetStandbyTime.UseVisualStyleBackColor = False
        '
        'btnGetStandbyTime
        '
        Me.btnGetStandbyTime.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetStandbyTime.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetStandbyTime.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetStandbyTime, "btnGetStandbyTime")
        Me.btnGetStandbyTime.Name = "btnGetStandbyTime"
        Me.btnGetStandbyTime.UseVisualStyleBackColor = False
        '
        'TextBox_Min
        '
        Me.TextBox_Min.AcceptsReturn = True
        Me.TextBox_Min.BackColor = System.Drawing.Color.White
        Me.TextBox_Min.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Min.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Min, "TextBox_Min")
        Me.TextBox_Min.Name = "TextBox_Min"
        '
        'btnGetColorDataChecksum
        '
        Me.btnGetColorDataChecksum.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataChecksum.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetColorDataChecksum.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetColorDataChecksum, "btnGetColorDataChecksum")
        Me.btnGetColorDataChecksum.Name = "btnGetColorDataChecksum"
        Me.btnGetColorDataChecksum.UseVisualStyleBackColor = False
        '
        'btnGetColorDataChecksumRes
        '
        Me.btnGetColorDataChecksumRes.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataChecksumRes.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.btnGetColorDataChecksumRes, "btnGetColorDataChecksumRes")
        Me.btnGetColorDataChecksumRes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetColorDataChecksumRes.Name = "btnGetColorDataChecksumRes"
        Me.btnGetColorDataChecksumRes.UseVisualStyleBackColor = False
        '
        'TextBox_Cut1
        '
        Me.TextBox_Cut1.AcceptsReturn = True
        Me.TextBox_Cut1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut1.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut1, "TextBox_Cut1")
        Me.TextBox_Cut1.Name = "TextBox_Cut1"
        '
        'TextBox_Cut2
        '
        Me.TextBox_Cut2.AcceptsReturn = True
        Me.TextBox_Cut2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut2.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut2, "TextBox_Cut2")
        Me.TextBox_Cut2.Name = "TextBox_Cut2"
        '
        'TextBox_Cut3
        '
        Me.TextBox_Cut3.AcceptsReturn = True
        Me.TextBox_Cut3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut3.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut3, "TextBox_Cut3")
        Me.TextBox_Cut3.Name = "TextBox_Cut3"
        '
        'TextBox_Cut4
        '
        Me.TextBox_Cut4.AcceptsReturn = True
        Me.TextBox_Cut4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut4.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut4, "TextBox_Cut4")
        Me.TextBox_Cut4.Name = "TextBox_Cut4"
        '
        'TextBox_CutEx1
        '
        Me.TextBox_CutEx1.AcceptsReturn = True
        Me.TextBox_CutEx1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx1.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx1, "TextBox_CutEx1")
        Me.TextBox_CutEx1.Name = "TextBox_CutEx1"
        '
        'TextBox_CutEx2
        '
        Me.TextBox_CutEx2.AcceptsReturn = True
        Me.TextBox_CutEx2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx2.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx2, "TextBox_CutEx2")
        Me.TextBox_CutEx2.Name = "TextBox_CutEx2"
        '
        'TextBox_CutEx3
        '
        Me.TextBox_CutEx3.AcceptsReturn = True
        Me.TextBox_CutEx3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx3.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx3, "TextBox_CutEx3")
        Me.TextBox_CutEx3.Name = "TextBox_CutEx3"
        '
        'TextBox_CutEx4
        '
        Me.TextBox_CutEx4.AcceptsReturn = True
        Me.TextBox_CutEx4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx4.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx4, "TextBox_CutEx4")
        Me.TextBox_CutEx4.Name = "TextBox_CutEx4"
        '
        'btnSetFullCutterSetupEX
        '
        Me.btnSetFullCutterSetupEX.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetFullCutterSetupEX.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetFullCutterSetupEX.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetFullCutterSetupEX, "btnSetFullCutterSetupEX")
        Me.btnSetFullCutterSetupEX.Name = "btnSetFullCutterSetupEX"
        Me.btnSetFullCutterSetupEX.UseVisualStyleBackColor = False
        '
        'TextBox_CutExDS
        '
        Me.TextBox_CutExDS.AcceptsReturn = True
        Me.TextBox_CutExDS.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutExDS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutExDS.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutExDS, "TextBox_CutExDS")
        Me.TextBox_CutExDS.Name = "TextBox_CutExDS"
        '
        'btnGetPanoramaPrintable
        '
        Me.btnGetPanoramaPrintable.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetPanoramaPrintable.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnGetPanoramaPrintable.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnGetPanoramaPrintable, "btnGetPanoramaPrintable")
        Me.btnGetPanoramaPrintable.Name = "btnGetPanoramaPrintable"
        Me.btnGetPanoramaPrintable.UseVisualStyleBackColor = False
        '
        'btnSetOvercoatFinish
        '
        Me.btnSetOvercoatFinish.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetOvercoatFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetOvercoatFinish.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetOvercoatFinish, "btnSetOvercoatFinish")
        Me.btnSetOvercoatFinish.Name = "btnSetOvercoatFinish"
        Me.btnSetOvercoatFinish.UseVisualStyleBackColor = False
        '
        'TextBox_Cut5
        '
        Me.TextBox_Cut5.AcceptsReturn = True
        Me.TextBox_Cut5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut5.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut5, "TextBox_Cut5")
        Me.TextBox_Cut5.Name = "TextBox_Cut5"
        '
        'TextBox_Cut6
        '
        Me.TextBox_Cut6.AcceptsReturn = True
        Me.TextBox_Cut6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Cut6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_Cut6.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_Cut6, "TextBox_Cut6")
        Me.TextBox_Cut6.Name = "TextBox_Cut6"
        '
        'TextBox_CutEx5
        '
        Me.TextBox_CutEx5.AcceptsReturn = True
        Me.TextBox_CutEx5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx5.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx5, "TextBox_CutEx5")
        Me.TextBox_CutEx5.Name = "TextBox_CutEx5"
        '
        'TextBox_CutEx6
        '
        Me.TextBox_CutEx6.AcceptsReturn = True
        Me.TextBox_CutEx6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_CutEx6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox_CutEx6.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.TextBox_CutEx6, "TextBox_CutEx6")
        Me.TextBox_CutEx6.Name = "TextBox_CutEx6"
        '
        'btnSetPrintSpeed
        '
        Me.btnSetPrintSpeed.BackColor = System.Drawing.SystemColors.Control
        Me.btnSetPrintSpeed.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSetPrintSpeed.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.btnSetPrintSpeed, "btnSetPrintSpeed")
        Me.btnSetPrintSpeed.Name = "btnSetPrintSpeed"
        Me.btnSetPrintSpeed.UseVisualStyleBackColor = False
        '
        'btnGetColorDataVersionResEX
        '
        Me.btnGetColorDataVersionResEX.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataVersionResEX.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.btnGetColorDataVersionResEX, "btnGetColorDataVersionResEX")
        Me.btnGetColorDataVersionResEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetColorDataVersionResEX.Name = "btnGetColorDataVersionResEX"
        Me.btnGetColorDataVersionResEX.UseVisualStyleBackColor = False
        '
        'btnGetColorDataChecksumResEX
        '
        Me.btnGetColorDataChecksumResEX.BackColor = System.Drawing.SystemColors.Control
        Me.btnGetColorDataChecksumResEX.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.btnGetColorDataChecksumResEX, "btnGetColorDataChecksumResEX")
        Me.btnGetColorDataChecksumResEX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnGetColorDataChecksumResEX.Name = "btnGetColorDataChecksumResEX"
        Me.btnGetColorDataChecksumResEX.UseVisualStyleBackColor = False
        '
        'Form1
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.Controls.Add(Me.btnGetInitialMediaCount)
        Me.Controls.Add(Me.btnGetRfidReserveData)
        Me.Controls.Add(Me.btnGetUSBSerialEnable)
        Me.Controls.Add(Me.btnGetStandbyTime)
        Me.Controls.Add(Me.btnSetStandbyTime)
        Me.Controls.Add(Me.btnSetPrintSpeed)
        Me.Controls.Add(Me.btnSetOvercoatFinish)
        Me.Controls.Add(Me.btnGetPanoramaPrintable)
        Me.Controls.Add(Me.btnGetEndKeepMode)
        Me.Controls.Add(Me.btnSetEndKeepMode)
        Me.Controls.Add(Me.btnSetFullCutterSetupEX)
        Me.Controls.Add(Me.btnSetFullCutterSetup)
        Me.Controls.Add(Me.btnSetUSBSerialEnable)
        Me.Controls.Add(Me.btnGetRfidMediaClass)
        Me.Controls.Add(Me.btnSetColorDataClear)
        Me.Controls.Add(Me.btnGetMediaColorOffset)
        Me.Controls.Add(Me.btnGetMediaLotNo)
        Me.Controls.Add(Me.btnGetMediaCounterH)
        Me.Controls.Add(Me.btnGetMediaCounter)
        Me.Controls.Add(Me.btnGetMedia)
        Me.Controls.Add(Me.btnSetCutterMode)
        Me.Controls.Add(Me.btnGetResolutionV)
        Me.Controls.Add(Me.btnGetResolutionH)
        Me.Controls.Add(Me.btnGetFreeBuffer)
        Me.Controls.Add(Me.btnGetPQTY)
        Me.Controls.Add(Me.btnSetClearCounterM)
        Me.Controls.Add(Me.btnGetCounterM)
        Me.Controls.Add(Me.btnGetCounterMatte)
        Me.Controls.Add(Me.btnSetCounterP)
        Me.Controls.Add(Me.btnGetCounterP)
        Me.Controls.Add(Me.btnSetClearCounterB)
        Me.Controls.Add(Me.btnGetCounterB)
        Me.Controls.Add(Me.btnSetClearCounterA)
        Me.Controls.Add(Me.btnGetCounterA)
        Me.Controls.Add(Me.btnGetCounterL)
        Me.Controls.Add(Me.btnGetColorDataChecksumResEX)
        Me.Controls.Add(Me.btnGetColorDataChecksumRes)
        Me.Controls.Add(Me.btnGetColorDataVersionResEX)
        Me.Controls.Add(Me.btnGetColorDataVersionRes)
        Me.Controls.Add(Me.btnGetColorDataChecksum)
        Me.Controls.Add(Me.btnGetColorDataVersion)
        Me.Controls.Add(Me.btnGetFirmVersion)
        Me.Controls.Add(Me.btnGetSensorInfo)
        Me.Controls.Add(Me.btnGetSerialNo)
        Me.Controls.Add(Me.TextBox_CutExDS)
        Me.Controls.Add(Me.TextBox_CutEx6)
        Me.Controls.Add(Me.TextBox_CutEx5)
        Me.Controls.Add(Me.TextBox_CutEx4)
        Me.Controls.Add(Me.btnGetStatus)
        Me.Controls.Add(Me.TextBox_CutEx3)
        Me.Controls.Add(Me.TextBox_Cut6)
        Me.Controls.Add(Me.TextBox_Cut5)
        Me.Controls.Add(Me.TextBox_Cut4)
        Me.Controls.Add(Me.TextBox_CutEx2)
        Me.Controls.Add(Me.TextBox_Cut3)
        Me.Controls.Add(Me.TextBox_CutEx1)
        Me.Controls.Add(Me.TextBox_Cut2)
        Me.Controls.Add(Me.TextBox_Cut1)
        Me.Controls.Add(Me.TextBox_Min)
        Me.Controls.Add(Me.Text_CounterP)
        Me.Controls.Add(Me.TextBox_Result)
        Me.Controls.Add(Me.lblReceive)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents btnGetStatus As System.Windows.Forms.Button
    Public WithEvents btnGetSerialNo As System.Windows.Forms.Button
    Public WithEvents btnGetSensorInfo As System.Windows.Forms.Button
    Public WithEvents btnGetFirmVersion As System.Windows.Forms.Button
    Public WithEvents btnGetColorDataVersion As System.Windows.Forms.Button
    Public WithEvents btnGetCounterL As System.Windows.Forms.Button
    Public WithEvents btnGetCounterA As System.Windows.Forms.Button
    Public WithEvents btnSetClearCounterA As System.Windows.Forms.Button
    Public WithEvents btnGetCounterB As System.Windows.Forms.Button
    Public WithEvents btnSetClearCounterB As System.Windows.Forms.Button
    Public WithEvents btnGetCounterP As System.Windows.Forms.Button
    Public WithEvents btnSetCounterP As System.Windows.Forms.Button
    Public WithEvents btnGetCounterMatte As System.Windows.Forms.Button
    Public WithEvents btnGetCounterM As System.Windows.Forms.Button
    Public WithEvents btnSetClearCounterM As System.Windows.Forms.Button
    Public WithEvents btnGetPQTY As System.Windows.Forms.Button
    Public WithEvents btnGetFreeBuffer As System.Windows.Forms.Button
    Public WithEvents btnGetResolutionH As System.Windows.Forms.Button
    Public WithEvents btnGetResolutionV As System.Windows.Forms.Button
    Public WithEvents btnSetCutterMode As System.Windows.Forms.Button
    Public WithEvents btnGetMedia As System.Windows.Forms.Button
    Public WithEvents btnGetMediaCounter As System.Windows.Forms.Button
    Public WithEvents btnGetMediaLotNo As System.Windows.Forms.Button
    Public WithEvents btnGetMediaColorOffset As System.Windows.Forms.Button
    Public WithEvents btnGetInitialMediaCount As System.Windows.Forms.Button
    Public WithEvents btnSetColorDataClear As System.Windows.Forms.Button
    Public WithEvents btnGetRfidMediaClass As System.Windows.Forms.Button
    Public WithEvents btnGetRfidReserveData As System.Windows.Forms.Button
    Public WithEvents btnSetUSBSerialEnable As System.Windows.Forms.Button
    Public WithEvents btnGetUSBSerialEnable As System.Windows.Forms.Button
    Public WithEvents btnSetFullCutterSetup As System.Windows.Forms.Button
    Public WithEvents btnGetMediaCounterH As System.Windows.Forms.Button
    Public WithEvents btnGetColorDataVersionRes As System.Windows.Forms.Button
    Public WithEvents btnSetEndKeepMode As System.Windows.Forms.Button
    Public WithEvents btnGetEndKeepMode As System.Windows.Forms.Button
    Public WithEvents btnSetStandbyTime As System.Windows.Forms.Button
    Public WithEvents btnGetStandbyTime As System.Windows.Forms.Button
    Public WithEvents TextBox_Min As System.Windows.Forms.TextBox
    Public WithEvents btnGetColorDataChecksum As System.Windows.Forms.Button
    Public WithEvents btnGetColorDataChecksumRes As System.Windows.Forms.Button
    Public WithEvents TextBox_Cut1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Cut2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Cut3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Cut4 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx1 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx2 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx3 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx4 As System.Windows.Forms.TextBox
    Public WithEvents btnSetFullCutterSetupEX As System.Windows.Forms.Button
    Public WithEvents TextBox_CutExDS As System.Windows.Forms.TextBox
    Public WithEvents btnGetPanoramaPrintable As System.Windows.Forms.Button
    Public WithEvents btnSetOvercoatFinish As System.Windows.Forms.Button
    Public WithEvents TextBox_Cut5 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_Cut6 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx5 As System.Windows.Forms.TextBox
    Public WithEvents TextBox_CutEx6 As System.Windows.Forms.TextBox
    Public WithEvents btnSetPrintSpeed As System.Windows.Forms.Button
    Public WithEvents btnGetColorDataVersionResEX As System.Windows.Forms.Button
    Public WithEvents btnGetColorDataChecksumResEX As System.Windows.Forms.Button
#End Region
End Class
