<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrinterLogC_DS820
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Model = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_SerialNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label_PrintPosOffset = New System.Windows.Forms.Label()
        Me.Label_CutPosOffset = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label_HeatRank = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label_HeadReg = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tcCWDVersion = New System.Windows.Forms.TabControl()
        Me.tabRX = New System.Windows.Forms.TabPage()
        Me.TmplCWD_RX = New DS2WTools.tmplCWD()
        Me.tabHQL = New System.Windows.Forms.TabPage()
        Me.TmplCWD_HQL = New DS2WTools.tmplCWD()
        Me.tabHDM = New System.Windows.Forms.TabPage()
        Me.TmplCWD_HDM = New DS2WTools.tmplCWD()
        Me.Label_USBiSerialNumber = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label_ErrorOccurredCWDChecksum = New System.Windows.Forms.Label()
        Me.Label_ErrorOccurredCWDVersion = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_ErrorOccurredVersion = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label_NumOfLine = New System.Windows.Forms.Label()
        Me.Label_MulticutCode = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_HeadCountTotal = New System.Windows.Forms.Label()
        Me.Label_PrintResolution = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_LifeCount = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label_ErrorStsStr = New System.Windows.Forms.Label()
        Me.Label_PrinterStsStr = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label_Record = New System.Windows.Forms.Label()
        Me.Label_RecNo = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label_HeadVoltage = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label_HumidityTemp = New System.Windows.Forms.Label()
        Me.Label_MediaTemp = New System.Windows.Forms.Label()
        Me.Label_HeadTemp = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label_MediaType = New System.Windows.Forms.Label()
        Me.Label_RibonLotNo = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label_MediaTypeStr = New System.Windows.Forms.Label()
        Me.Label_MediaCodeStr = New System.Windows.Forms.Label()
        Me.Label_MediaCode = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label_PageCount = New System.Windows.Forms.Label()
        Me.Label_TagSerialNo = New System.Windows.Forms.Label()
        Me.Label_PageCapacity = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label_RecSelectorUnit = New System.Windows.Forms.Label()
        Me.Button_GetLatestLog = New System.Windows.Forms.Button()
        Me.Label_NumOfTotalRec = New System.Windows.Forms.Label()
        Me.Button_SaveLogFile = New System.Windows.Forms.Button()
        Me.Label_RecSelectorPer = New System.Windows.Forms.Label()
        Me.RecSelecter = New System.Windows.Forms.NumericUpDown()
        Me.Button_GetCurrentLog = New System.Windows.Forms.Button()
        Me.Timer_GetLog = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_MonLED = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.tcCWDVersion.SuspendLayout()
        Me.tabRX.SuspendLayout()
        Me.tabHQL.SuspendLayout()
        Me.tabHDM.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Model:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Model
        '
        Me.Label_Model.BackColor = System.Drawing.Color.DimGray
        Me.Label_Model.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Model.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Model.ForeColor = System.Drawing.Color.White
        Me.Label_Model.Location = New System.Drawing.Point(72, 21)
        Me.Label_Model.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Model.Name = "Label_Model"
        Me.Label_Model.Size = New System.Drawing.Size(160, 17)
        Me.Label_Model.TabIndex = 0
        Me.Label_Model.Text = "12345678"
        Me.Label_Model.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(238, 22)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Serial No:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_SerialNo
        '
        Me.Label_SerialNo.BackColor = System.Drawing.Color.DimGray
        Me.Label_SerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_SerialNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SerialNo.ForeColor = System.Drawing.Color.White
        Me.Label_SerialNo.Location = New System.Drawing.Point(324, 21)
        Me.Label_SerialNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_SerialNo.Name = "Label_SerialNo"
        Me.Label_SerialNo.Size = New System.Drawing.Size(280, 17)
        Me.Label_SerialNo.TabIndex = 0
        Me.Label_SerialNo.Text = "12345678901234567890123456789012"
        Me.Label_SerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 45)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Version:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Version
        '
        Me.Label_Version.BackColor = System.Drawing.Color.DimGray
        Me.Label_Version.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Version.ForeColor = System.Drawing.Color.White
        Me.Label_Version.Location = New System.Drawing.Point(72, 44)
        Me.Label_Version.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(160, 17)
        Me.Label_Version.TabIndex = 0
        Me.Label_Version.Text = "1234567890123456"
        Me.Label_Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.tcCWDVersion)
        Me.GroupBox1.Controls.Add(Me.Label_Version)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label_USBiSerialNumber)
        Me.GroupBox1.Controls.Add(Me.Label_SerialNo)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label_Model)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(633, 212)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Model infomation"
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
        Me.GroupBox4.Location = New System.Drawing.Point(416, 105)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(206, 101)
        Me.GroupBox4.TabIndex = 4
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
        Me.Label_PrintPosOffset.Text = "-99.9"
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
        Me.Label_CutPosOffset.Text = "-99.9"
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
        'tcCWDVersion
        '
        Me.tcCWDVersion.Controls.Add(Me.tabRX)
        Me.tcCWDVersion.Controls.Add(Me.tabHQL)
        Me.tcCWDVersion.Controls.Add(Me.tabHDM)
        Me.tcCWDVersion.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tcCWDVersion.ItemSize = New System.Drawing.Size(42, 15)
        Me.tcCWDVersion.Location = New System.Drawing.Point(6, 79)
        Me.tcCWDVersion.Name = "tcCWDVersion"
        Me.tcCWDVersion.SelectedIndex = 0
        Me.tcCWDVersion.Size = New System.Drawing.Size(401, 127)
        Me.tcCWDVersion.TabIndex = 3
        '
        'tabRX
        '
        Me.tabRX.Controls.Add(Me.TmplCWD_RX)
        Me.tabRX.Location = New System.Drawing.Point(4, 19)
        Me.tabRX.Name = "tabRX"
        Me.tabRX.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRX.Size = New System.Drawing.Size(393, 104)
        Me.tabRX.TabIndex = 1
        Me.tabRX.Text = "Digital"
        Me.tabRX.UseVisualStyleBackColor = True
        '
        'TmplCWD_RX
        '
        Me.TmplCWD_RX.BackColor = System.Drawing.Color.Transparent
        Me.TmplCWD_RX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_RX.Location = New System.Drawing.Point(0, 0)
        Me.TmplCWD_RX.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_RX.MaximumSize = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.MinimumSize = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.Name = "TmplCWD_RX"
        Me.TmplCWD_RX.Size = New System.Drawing.Size(390, 110)
        Me.TmplCWD_RX.TabIndex = 0
        '
        'tabHQL
        '
        Me.tabHQL.AutoScroll = True
        Me.tabHQL.Controls.Add(Me.TmplCWD_HQL)
        Me.tabHQL.Location = New System.Drawing.Point(4, 19)
        Me.tabHQL.Name = "tabHQL"
        Me.tabHQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHQL.Size = New System.Drawing.Size(393, 104)
        Me.tabHQL.TabIndex = 0
        Me.tabHQL.Text = "HQL"
        Me.tabHQL.UseVisualStyleBackColor = True
        '
        'TmplCWD_HQL
        '
        Me.TmplCWD_HQL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_HQL.Location = New System.Drawing.Point(0, 0)
        Me.TmplCWD_HQL.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_HQL.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.Name = "TmplCWD_HQL"
        Me.TmplCWD_HQL.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.TabIndex = 0
        '
        'tabHDM
        '
        Me.tabHDM.Controls.Add(Me.TmplCWD_HDM)
        Me.tabHDM.Location = New System.Drawing.Point(4, 19)
        Me.tabHDM.Name = "tabHDM"
        Me.tabHDM.Size = New System.Drawing.Size(393, 104)
        Me.tabHDM.TabIndex = 2
        Me.tabHDM.Text = "Pure Premium"
        Me.tabHDM.UseVisualStyleBackColor = True
        '
        'TmplCWD_HDM
        '
        Me.TmplCWD_HDM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_HDM.Location = New System.Drawing.Point(0, 0)
        Me.TmplCWD_HDM.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_HDM.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.Name = "TmplCWD_HDM"
        Me.TmplCWD_HDM.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.TabIndex = 0
        '
        'Label_USBiSerialNumber
        '
        Me.Label_USBiSerialNumber.BackColor = System.Drawing.Color.DimGray
        Me.Label_USBiSerialNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_USBiSerialNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_USBiSerialNumber.ForeColor = System.Drawing.Color.White
        Me.Label_USBiSerialNumber.Location = New System.Drawing.Point(324, 44)
        Me.Label_USBiSerialNumber.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_USBiSerialNumber.Name = "Label_USBiSerialNumber"
        Me.Label_USBiSerialNumber.Size = New System.Drawing.Size(280, 17)
        Me.Label_USBiSerialNumber.TabIndex = 0
        Me.Label_USBiSerialNumber.Text = "12345678901234567890123456789012"
        Me.Label_USBiSerialNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(238, 45)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "USB iS/N:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox2)
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Controls.Add(Me.GroupBox8)
        Me.GroupBox5.Controls.Add(Me.Label_Record)
        Me.GroupBox5.Controls.Add(Me.Label_RecNo)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 230)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(633, 309)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Printer Infomation"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_ErrorOccurredCWDChecksum)
        Me.GroupBox2.Controls.Add(Me.Label_ErrorOccurredCWDVersion)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label_ErrorOccurredVersion)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox2.Location = New System.Drawing.Point(6, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(425, 68)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Error Occurred Version Infomation"
        '
        'Label_ErrorOccurredCWDChecksum
        '
        Me.Label_ErrorOccurredCWDChecksum.BackColor = System.Drawing.Color.White
        Me.Label_ErrorOccurredCWDChecksum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorOccurredCWDChecksum.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorOccurredCWDChecksum.Location = New System.Drawing.Point(352, 43)
        Me.Label_ErrorOccurredCWDChecksum.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorOccurredCWDChecksum.Name = "Label_ErrorOccurredCWDChecksum"
        Me.Label_ErrorOccurredCWDChecksum.Size = New System.Drawing.Size(60, 17)
        Me.Label_ErrorOccurredCWDChecksum.TabIndex = 0
        Me.Label_ErrorOccurredCWDChecksum.Text = "XX XX"
        Me.Label_ErrorOccurredCWDChecksum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ErrorOccurredCWDVersion
        '
        Me.Label_ErrorOccurredCWDVersion.BackColor = System.Drawing.Color.White
        Me.Label_ErrorOccurredCWDVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorOccurredCWDVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorOccurredCWDVersion.Location = New System.Drawing.Point(102, 43)
        Me.Label_ErrorOccurredCWDVersion.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorOccurredCWDVersion.Name = "Label_ErrorOccurredCWDVersion"
        Me.Label_ErrorOccurredCWDVersion.Size = New System.Drawing.Size(244, 17)
        Me.Label_ErrorOccurredCWDVersion.TabIndex = 0
        Me.Label_ErrorOccurredCWDVersion.Text = "DS820_HDM_300_0010.CWD"
        Me.Label_ErrorOccurredCWDVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 44)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "CWD version:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ErrorOccurredVersion
        '
        Me.Label_ErrorOccurredVersion.BackColor = System.Drawing.Color.White
        Me.Label_ErrorOccurredVersion.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorOccurredVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorOccurredVersion.Location = New System.Drawing.Point(102, 20)
        Me.Label_ErrorOccurredVersion.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorOccurredVersion.Name = "Label_ErrorOccurredVersion"
        Me.Label_ErrorOccurredVersion.Size = New System.Drawing.Size(244, 17)
        Me.Label_ErrorOccurredVersion.TabIndex = 0
        Me.Label_ErrorOccurredVersion.Text = "DS820 xx.xx"
        Me.Label_ErrorOccurredVersion.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 21)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "FW version:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label_NumOfLine)
        Me.GroupBox9.Controls.Add(Me.Label_MulticutCode)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label_HeadCountTotal)
        Me.GroupBox9.Controls.Add(Me.Label_PrintResolution)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.Label11)
        Me.GroupBox9.Controls.Add(Me.Label10)
        Me.GroupBox9.Controls.Add(Me.Label_LifeCount)
        Me.GroupBox9.Controls.Add(Me.Label83)
        Me.GroupBox9.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox9.Location = New System.Drawing.Point(437, 168)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(185, 135)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Print Infomation"
        '
        'Label_NumOfLine
        '
        Me.Label_NumOfLine.BackColor = System.Drawing.Color.White
        Me.Label_NumOfLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NumOfLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_NumOfLine.Location = New System.Drawing.Point(102, 89)
        Me.Label_NumOfLine.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_NumOfLine.Name = "Label_NumOfLine"
        Me.Label_NumOfLine.Size = New System.Drawing.Size(70, 17)
        Me.Label_NumOfLine.TabIndex = 0
        Me.Label_NumOfLine.Text = "9999"
        Me.Label_NumOfLine.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MulticutCode
        '
        Me.Label_MulticutCode.BackColor = System.Drawing.Color.White
        Me.Label_MulticutCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MulticutCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MulticutCode.Location = New System.Drawing.Point(102, 66)
        Me.Label_MulticutCode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MulticutCode.Name = "Label_MulticutCode"
        Me.Label_MulticutCode.Size = New System.Drawing.Size(70, 17)
        Me.Label_MulticutCode.TabIndex = 0
        Me.Label_MulticutCode.Text = "300"
        Me.Label_MulticutCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 90)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(90, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Line Num:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadCountTotal
        '
        Me.Label_HeadCountTotal.BackColor = System.Drawing.Color.White
        Me.Label_HeadCountTotal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadCountTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadCountTotal.Location = New System.Drawing.Point(102, 112)
        Me.Label_HeadCountTotal.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HeadCountTotal.Name = "Label_HeadCountTotal"
        Me.Label_HeadCountTotal.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadCountTotal.TabIndex = 0
        Me.Label_HeadCountTotal.Text = "9999999"
        Me.Label_HeadCountTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PrintResolution
        '
        Me.Label_PrintResolution.BackColor = System.Drawing.Color.White
        Me.Label_PrintResolution.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrintResolution.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintResolution.Location = New System.Drawing.Point(102, 20)
        Me.Label_PrintResolution.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PrintResolution.Name = "Label_PrintResolution"
        Me.Label_PrintResolution.Size = New System.Drawing.Size(70, 17)
        Me.Label_PrintResolution.TabIndex = 0
        Me.Label_PrintResolution.Text = "300"
        Me.Label_PrintResolution.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(6, 113)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(90, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Head Counter:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 67)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Multicut:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(6, 21)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Resolution:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_LifeCount
        '
        Me.Label_LifeCount.BackColor = System.Drawing.Color.White
        Me.Label_LifeCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_LifeCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_LifeCount.Location = New System.Drawing.Point(102, 43)
        Me.Label_LifeCount.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_LifeCount.Name = "Label_LifeCount"
        Me.Label_LifeCount.Size = New System.Drawing.Size(70, 17)
        Me.Label_LifeCount.TabIndex = 0
        Me.Label_LifeCount.Text = "9999999"
        Me.Label_LifeCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label83.Location = New System.Drawing.Point(6, 44)
        Me.Label83.Margin = New System.Windows.Forms.Padding(3)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(90, 15)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Life Counter:"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label72)
        Me.GroupBox8.Controls.Add(Me.Label_ErrorStsStr)
        Me.GroupBox8.Controls.Add(Me.Label_PrinterStsStr)
        Me.GroupBox8.Controls.Add(Me.Label67)
        Me.GroupBox8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox8.Location = New System.Drawing.Point(6, 20)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(425, 68)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Status"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(6, 21)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 15)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "Error Code:"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_ErrorStsStr
        '
        Me.Label_ErrorStsStr.BackColor = System.Drawing.Color.White
        Me.Label_ErrorStsStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_ErrorStsStr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ErrorStsStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_ErrorStsStr.Location = New System.Drawing.Point(102, 20)
        Me.Label_ErrorStsStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_ErrorStsStr.Name = "Label_ErrorStsStr"
        Me.Label_ErrorStsStr.Size = New System.Drawing.Size(310, 17)
        Me.Label_ErrorStsStr.TabIndex = 0
        Me.Label_ErrorStsStr.Text = "999999"
        Me.Label_ErrorStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PrinterStsStr
        '
        Me.Label_PrinterStsStr.BackColor = System.Drawing.Color.White
        Me.Label_PrinterStsStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterStsStr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PrinterStsStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrinterStsStr.Location = New System.Drawing.Point(102, 43)
        Me.Label_PrinterStsStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PrinterStsStr.Name = "Label_PrinterStsStr"
        Me.Label_PrinterStsStr.Size = New System.Drawing.Size(310, 17)
        Me.Label_PrinterStsStr.TabIndex = 0
        Me.Label_PrinterStsStr.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
        Me.Label_PrinterStsStr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(6, 44)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(90, 15)
        Me.Label67.TabIndex = 0
        Me.Label67.Text = "Printer Status:"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Record
        '
        Me.Label_Record.Location = New System.Drawing.Point(462, 28)
        Me.Label_Record.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Record.Name = "Label_Record"
        Me.Label_Record.Size = New System.Drawing.Size(70, 15)
        Me.Label_Record.TabIndex = 0
        Me.Label_Record.Text = "RecordNo:"
        Me.Label_Record.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_RecNo
        '
        Me.Label_RecNo.BackColor = System.Drawing.Color.White
        Me.Label_RecNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RecNo.Location = New System.Drawing.Point(538, 27)
        Me.Label_RecNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RecNo.Name = "Label_RecNo"
        Me.Label_RecNo.Size = New System.Drawing.Size(84, 17)
        Me.Label_RecNo.TabIndex = 0
        Me.Label_RecNo.Text = "1234567890"
        Me.Label_RecNo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label_HeadVoltage)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.Label_HumidityTemp)
        Me.GroupBox6.Controls.Add(Me.Label_MediaTemp)
        Me.GroupBox6.Controls.Add(Me.Label_HeadTemp)
        Me.GroupBox6.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GroupBox6.Location = New System.Drawing.Point(437, 50)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(185, 112)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Head && Media Sensor"
        '
        'Label_HeadVoltage
        '
        Me.Label_HeadVoltage.BackColor = System.Drawing.SystemColors.Window
        Me.Label_HeadVoltage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadVoltage.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_HeadVoltage.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label_HeadVoltage.Location = New System.Drawing.Point(102, 89)
        Me.Label_HeadVoltage.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HeadVoltage.Name = "Label_HeadVoltage"
        Me.Label_HeadVoltage.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_HeadVoltage.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadVoltage.TabIndex = 35
        Me.Label_HeadVoltage.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label47
        '
        Me.Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label47.Location = New System.Drawing.Point(6, 67)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 15)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Humidity:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 21)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 15)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Head Temp:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(6, 90)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(90, 15)
        Me.Label32.TabIndex = 33
        Me.Label32.Text = "Head Voltage:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label38
        '
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(6, 44)
        Me.Label38.Margin = New System.Windows.Forms.Padding(3)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 15)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "Media Temp:"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HumidityTemp
        '
        Me.Label_HumidityTemp.BackColor = System.Drawing.Color.White
        Me.Label_HumidityTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HumidityTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HumidityTemp.Location = New System.Drawing.Point(102, 66)
        Me.Label_HumidityTemp.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HumidityTemp.Name = "Label_HumidityTemp"
        Me.Label_HumidityTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_HumidityTemp.TabIndex = 0
        Me.Label_HumidityTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTemp
        '
        Me.Label_MediaTemp.BackColor = System.Drawing.Color.White
        Me.Label_MediaTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTemp.Location = New System.Drawing.Point(102, 43)
        Me.Label_MediaTemp.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaTemp.Name = "Label_MediaTemp"
        Me.Label_MediaTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_MediaTemp.TabIndex = 0
        Me.Label_MediaTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_HeadTemp
        '
        Me.Label_HeadTemp.BackColor = System.Drawing.Color.White
        Me.Label_HeadTemp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_HeadTemp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_HeadTemp.Location = New System.Drawing.Point(102, 20)
        Me.Label_HeadTemp.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_HeadTemp.Name = "Label_HeadTemp"
        Me.Label_HeadTemp.Size = New System.Drawing.Size(70, 17)
        Me.Label_HeadTemp.TabIndex = 0
        Me.Label_HeadTemp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label_MediaType)
        Me.GroupBox7.Controls.Add(Me.Label_RibonLotNo)
        Me.GroupBox7.Controls.Add(Me.Label52)
        Me.GroupBox7.Controls.Add(Me.Label53)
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
        Me.GroupBox7.Location = New System.Drawing.Point(6, 168)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(425, 135)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Media Infomation"
        '
        'Label_MediaType
        '
        Me.Label_MediaType.BackColor = System.Drawing.Color.White
        Me.Label_MediaType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaType.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaType.Location = New System.Drawing.Point(102, 66)
        Me.Label_MediaType.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaType.Name = "Label_MediaType"
        Me.Label_MediaType.Size = New System.Drawing.Size(110, 17)
        Me.Label_MediaType.TabIndex = 0
        Me.Label_MediaType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonLotNo
        '
        Me.Label_RibonLotNo.BackColor = System.Drawing.Color.White
        Me.Label_RibonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonLotNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_RibonLotNo.Location = New System.Drawing.Point(102, 89)
        Me.Label_RibonLotNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RibonLotNo.Name = "Label_RibonLotNo"
        Me.Label_RibonLotNo.Size = New System.Drawing.Size(244, 17)
        Me.Label_RibonLotNo.TabIndex = 0
        Me.Label_RibonLotNo.Text = "1234567890123456"
        '
        'Label52
        '
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(6, 90)
        Me.Label52.Margin = New System.Windows.Forms.Padding(3)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(90, 15)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Ribbon Lot No:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(6, 67)
        Me.Label53.Margin = New System.Windows.Forms.Padding(3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(90, 15)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Media Type:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_MediaTypeStr
        '
        Me.Label_MediaTypeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaTypeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaTypeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaTypeStr.Location = New System.Drawing.Point(236, 66)
        Me.Label_MediaTypeStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaTypeStr.Name = "Label_MediaTypeStr"
        Me.Label_MediaTypeStr.Size = New System.Drawing.Size(110, 17)
        Me.Label_MediaTypeStr.TabIndex = 0
        Me.Label_MediaTypeStr.Text = "ABCDEFGHIJ"
        Me.Label_MediaTypeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCodeStr
        '
        Me.Label_MediaCodeStr.BackColor = System.Drawing.Color.White
        Me.Label_MediaCodeStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCodeStr.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCodeStr.Location = New System.Drawing.Point(236, 43)
        Me.Label_MediaCodeStr.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaCodeStr.Name = "Label_MediaCodeStr"
        Me.Label_MediaCodeStr.Size = New System.Drawing.Size(110, 17)
        Me.Label_MediaCodeStr.TabIndex = 0
        Me.Label_MediaCodeStr.Text = "ABCDEFGH"
        Me.Label_MediaCodeStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MediaCode
        '
        Me.Label_MediaCode.BackColor = System.Drawing.Color.White
        Me.Label_MediaCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_MediaCode.Location = New System.Drawing.Point(102, 43)
        Me.Label_MediaCode.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_MediaCode.Name = "Label_MediaCode"
        Me.Label_MediaCode.Size = New System.Drawing.Size(110, 17)
        Me.Label_MediaCode.TabIndex = 0
        Me.Label_MediaCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(6, 44)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(90, 15)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "Media Code:"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PageCount
        '
        Me.Label_PageCount.BackColor = System.Drawing.Color.White
        Me.Label_PageCount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCount.Location = New System.Drawing.Point(102, 112)
        Me.Label_PageCount.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PageCount.Name = "Label_PageCount"
        Me.Label_PageCount.Size = New System.Drawing.Size(110, 17)
        Me.Label_PageCount.TabIndex = 0
        Me.Label_PageCount.Text = "Label1"
        Me.Label_PageCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TagSerialNo
        '
        Me.Label_TagSerialNo.BackColor = System.Drawing.Color.White
        Me.Label_TagSerialNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TagSerialNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_TagSerialNo.Location = New System.Drawing.Point(102, 20)
        Me.Label_TagSerialNo.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_TagSerialNo.Name = "Label_TagSerialNo"
        Me.Label_TagSerialNo.Size = New System.Drawing.Size(244, 17)
        Me.Label_TagSerialNo.TabIndex = 0
        Me.Label_TagSerialNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PageCapacity
        '
        Me.Label_PageCapacity.BackColor = System.Drawing.Color.White
        Me.Label_PageCapacity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PageCapacity.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PageCapacity.Location = New System.Drawing.Point(236, 112)
        Me.Label_PageCapacity.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_PageCapacity.Name = "Label_PageCapacity"
        Me.Label_PageCapacity.Size = New System.Drawing.Size(110, 17)
        Me.Label_PageCapacity.TabIndex = 0
        Me.Label_PageCapacity.Text = "Label1"
        Me.Label_PageCapacity.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(6, 113)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Page Count:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(216, 113)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 15)
        Me.Label58.TabIndex = 0
        Me.Label58.Text = "/"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label59.Location = New System.Drawing.Point(6, 21)
        Me.Label59.Margin = New System.Windows.Forms.Padding(3)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(90, 15)
        Me.Label59.TabIndex = 0
        Me.Label59.Text = "Tag No:"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RecSelectorUnit
        '
        Me.Label_RecSelectorUnit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RecSelectorUnit.Location = New System.Drawing.Point(292, 568)
        Me.Label_RecSelectorUnit.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_RecSelectorUnit.Name = "Label_RecSelectorUnit"
        Me.Label_RecSelectorUnit.Size = New System.Drawing.Size(60, 15)
        Me.Label_RecSelectorUnit.TabIndex = 0
        Me.Label_RecSelectorUnit.Text = "Record(s)"
        Me.Label_RecSelectorUnit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_GetLatestLog
        '
        Me.Button_GetLatestLog.Location = New System.Drawing.Point(370, 545)
        Me.Button_GetLatestLog.Name = "Button_GetLatestLog"
        Me.Button_GetLatestLog.Size = New System.Drawing.Size(129, 30)
        Me.Button_GetLatestLog.TabIndex = 2
        Me.Button_GetLatestLog.Text = "Get Error Log"
        Me.Button_GetLatestLog.UseVisualStyleBackColor = True
        '
        'Label_NumOfTotalRec
        '
        Me.Label_NumOfTotalRec.BackColor = System.Drawing.Color.White
        Me.Label_NumOfTotalRec.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_NumOfTotalRec.Location = New System.Drawing.Point(295, 545)
        Me.Label_NumOfTotalRec.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_NumOfTotalRec.Name = "Label_NumOfTotalRec"
        Me.Label_NumOfTotalRec.Size = New System.Drawing.Size(57, 17)
        Me.Label_NumOfTotalRec.TabIndex = 0
        Me.Label_NumOfTotalRec.Text = "32"
        Me.Label_NumOfTotalRec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_SaveLogFile
        '
        Me.Button_SaveLogFile.Location = New System.Drawing.Point(506, 545)
        Me.Button_SaveLogFile.Name = "Button_SaveLogFile"
        Me.Button_SaveLogFile.Size = New System.Drawing.Size(129, 30)
        Me.Button_SaveLogFile.TabIndex = 2
        Me.Button_SaveLogFile.Text = "Save Log..."
        Me.Button_SaveLogFile.UseVisualStyleBackColor = True
        '
        'Label_RecSelectorPer
        '
        Me.Label_RecSelectorPer.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_RecSelectorPer.Location = New System.Drawing.Point(271, 547)
        Me.Label_RecSelectorPer.Margin = New System.Windows.Forms.Padding(0, 3, 0, 3)
        Me.Label_RecSelectorPer.Name = "Label_RecSelectorPer"
        Me.Label_RecSelectorPer.Size = New System.Drawing.Size(21, 21)
        Me.Label_RecSelectorPer.TabIndex = 0
        Me.Label_RecSelectorPer.Text = "/"
        Me.Label_RecSelectorPer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RecSelecter
        '
        Me.RecSelecter.Enabled = False
        Me.RecSelecter.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecSelecter.Location = New System.Drawing.Point(205, 545)
        Me.RecSelecter.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.RecSelecter.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.RecSelecter.Name = "RecSelecter"
        Me.RecSelecter.Size = New System.Drawing.Size(63, 29)
        Me.RecSelecter.TabIndex = 1
        Me.RecSelecter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_GetCurrentLog
        '
        Me.Button_GetCurrentLog.AutoEllipsis = True
        Me.Button_GetCurrentLog.Enabled = False
        Me.Button_GetCurrentLog.Location = New System.Drawing.Point(505, 545)
        Me.Button_GetCurrentLog.Name = "Button_GetCurrentLog"
        Me.Button_GetCurrentLog.Size = New System.Drawing.Size(129, 30)
        Me.Button_GetCurrentLog.TabIndex = 2
        Me.Button_GetCurrentLog.Text = "Get Current State"
        Me.Button_GetCurrentLog.UseVisualStyleBackColor = True
        Me.Button_GetCurrentLog.Visible = False
        '
        'frmPrinterLogC_DS820
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(657, 602)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label_RecSelectorUnit)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label_NumOfTotalRec)
        Me.Controls.Add(Me.RecSelecter)
        Me.Controls.Add(Me.Button_GetLatestLog)
        Me.Controls.Add(Me.Button_SaveLogFile)
        Me.Controls.Add(Me.Button_GetCurrentLog)
        Me.Controls.Add(Me.Label_RecSelectorPer)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(720, 670)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(600, 640)
        Me.Name = "frmPrinterLogC_DS820"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Error Log"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.tcCWDVersion.ResumeLayout(False)
        Me.tabRX.ResumeLayout(False)
        Me.tabHQL.ResumeLayout(False)
        Me.tabHDM.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.RecSelecter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Model As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_SerialNo As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_LifeCount As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_HeadTemp As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_MediaType As System.Windows.Forms.Label
    Friend WithEvents Label_RibonLotNo As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label_MediaCode As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label_TagSerialNo As System.Windows.Forms.Label
    Friend WithEvents Label_PageCapacity As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label_PageCount As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label_HumidityTemp As System.Windows.Forms.Label
    Friend WithEvents Label_MediaTemp As System.Windows.Forms.Label
    Friend WithEvents Label_NumOfTotalRec As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Timer_GetLog As System.Windows.Forms.Timer
    Friend WithEvents Label_RecSelectorUnit As System.Windows.Forms.Label
    Friend WithEvents RecSelecter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_RecNo As System.Windows.Forms.Label
    Friend WithEvents Label_Record As System.Windows.Forms.Label
    Friend WithEvents Label_RecSelectorPer As System.Windows.Forms.Label
    Friend WithEvents Button_GetLatestLog As System.Windows.Forms.Button
    Friend WithEvents Button_GetCurrentLog As System.Windows.Forms.Button
    Friend WithEvents Button_SaveLogFile As System.Windows.Forms.Button
    Friend WithEvents Timer_MonLED As System.Windows.Forms.Timer
    Friend WithEvents Label_PrinterStsStr As System.Windows.Forms.Label
    Public WithEvents Label_HeadVoltage As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label_MediaCodeStr As System.Windows.Forms.Label
    Friend WithEvents Label_ErrorStsStr As System.Windows.Forms.Label
    Friend WithEvents Label_USBiSerialNumber As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tcCWDVersion As System.Windows.Forms.TabControl
    Friend WithEvents tabHQL As System.Windows.Forms.TabPage
    Friend WithEvents TmplCWD_HQL As DS2WTools.tmplCWD
    Friend WithEvents tabRX As System.Windows.Forms.TabPage
    Friend WithEvents TmplCWD_RX As DS2WTools.tmplCWD
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label_PrintPosOffset As System.Windows.Forms.Label
    Friend WithEvents Label_CutPosOffset As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label_HeatRank As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label_HeadReg As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents tabHDM As System.Windows.Forms.TabPage
    Friend WithEvents TmplCWD_HDM As DS2WTools.tmplCWD
    Friend WithEvents Label_ErrorOccurredVersion As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_ErrorOccurredCWDVersion As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_ErrorOccurredCWDChecksum As System.Windows.Forms.Label
    Friend WithEvents Label_MediaTypeStr As System.Windows.Forms.Label
    Friend WithEvents Label_PrintResolution As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_MulticutCode As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_NumOfLine As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_HeadCountTotal As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label

End Class
