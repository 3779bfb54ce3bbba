<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPanoramaApp
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel_SourceFile = New System.Windows.Forms.Panel
        Me.TextBox_SrcImgFilename = New System.Windows.Forms.TextBox
        Me.Button_SrcImgFilename = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_CorrTblFilename = New System.Windows.Forms.Button
        Me.Button_LUTTblFilename = New System.Windows.Forms.Button
        Me.TextBox_CorrFilename = New System.Windows.Forms.TextBox
        Me.Button_ICCTblFilename = New System.Windows.Forms.Button
        Me.TextBox_LUTFilename = New System.Windows.Forms.TextBox
        Me.TextBox_ICCTblFilename = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label_MediaClass = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_PrinterSts = New System.Windows.Forms.Label
        Me.Label_PrinterName = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox_SrcImg = New System.Windows.Forms.PictureBox
        Me.MenuStrip_Main = New System.Windows.Forms.MenuStrip
        Me.FileFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortSettingRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InitializeSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitxToolStripMenu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer_Mon = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox_CorrType = New System.Windows.Forms.GroupBox
        Me.Radio_CorrImmValue = New System.Windows.Forms.RadioButton
        Me.Radio_CorrSensorValue = New System.Windows.Forms.RadioButton
        Me.Numeric_CorrImmHumidVal = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Numeric_CorrImmTempVal = New System.Windows.Forms.NumericUpDown
        Me.Label_CorrSensHumidVal = New System.Windows.Forms.Label
        Me.Label_CorrSensTempVal = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox_ParameterFiles = New System.Windows.Forms.GroupBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox_HighDensity = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox_OverCoat = New System.Windows.Forms.ComboBox
        Me.ComboBox_Resolution = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Numeric_NumOfDiv = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.CopyUpDown = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button_ProcAndPrint = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel_SourceFile.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox_SrcImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip_Main.SuspendLayout()
        Me.GroupBox_CorrType.SuspendLayout()
        CType(Me.Numeric_CorrImmHumidVal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_CorrImmTempVal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_ParameterFiles.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Numeric_NumOfDiv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CopyUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_SourceFile
        '
        Me.Panel_SourceFile.Controls.Add(Me.TextBox_SrcImgFilename)
        Me.Panel_SourceFile.Controls.Add(Me.Button_SrcImgFilename)
        Me.Panel_SourceFile.Controls.Add(Me.Label2)
        Me.Panel_SourceFile.Location = New System.Drawing.Point(11, 203)
        Me.Panel_SourceFile.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Panel_SourceFile.Name = "Panel_SourceFile"
        Me.Panel_SourceFile.Size = New System.Drawing.Size(768, 47)
        Me.Panel_SourceFile.TabIndex = 11
        '
        'TextBox_SrcImgFilename
        '
        Me.TextBox_SrcImgFilename.Location = New System.Drawing.Point(147, 10)
        Me.TextBox_SrcImgFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_SrcImgFilename.Name = "TextBox_SrcImgFilename"
        Me.TextBox_SrcImgFilename.Size = New System.Drawing.Size(548, 25)
        Me.TextBox_SrcImgFilename.TabIndex = 4
        '
        'Button_SrcImgFilename
        '
        Me.Button_SrcImgFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SrcImgFilename.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_SrcImgFilename.Location = New System.Drawing.Point(699, 10)
        Me.Button_SrcImgFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_SrcImgFilename.Name = "Button_SrcImgFilename"
        Me.Button_SrcImgFilename.Size = New System.Drawing.Size(57, 27)
        Me.Button_SrcImgFilename.TabIndex = 5
        Me.Button_SrcImgFilename.Text = "Browse"
        Me.Button_SrcImgFilename.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 13)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Source image file"
        '
        'Button_CorrTblFilename
        '
        Me.Button_CorrTblFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_CorrTblFilename.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_CorrTblFilename.Location = New System.Drawing.Point(444, 107)
        Me.Button_CorrTblFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_CorrTblFilename.Name = "Button_CorrTblFilename"
        Me.Button_CorrTblFilename.Size = New System.Drawing.Size(57, 27)
        Me.Button_CorrTblFilename.TabIndex = 3
        Me.Button_CorrTblFilename.Text = "Browse"
        Me.Button_CorrTblFilename.UseVisualStyleBackColor = True
        '
        'Button_LUTTblFilename
        '
        Me.Button_LUTTblFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_LUTTblFilename.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.Button_LUTTblFilename.Location = New System.Drawing.Point(444, 68)
        Me.Button_LUTTblFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_LUTTblFilename.Name = "Button_LUTTblFilename"
        Me.Button_LUTTblFilename.Size = New System.Drawing.Size(57, 27)
        Me.Button_LUTTblFilename.TabIndex = 3
        Me.Button_LUTTblFilename.Text = "Browse"
        Me.Button_LUTTblFilename.UseVisualStyleBackColor = True
        '
        'TextBox_CorrFilename
        '
        Me.TextBox_CorrFilename.Location = New System.Drawing.Point(133, 108)
        Me.TextBox_CorrFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_CorrFilename.Name = "TextBox_CorrFilename"
        Me.TextBox_CorrFilename.Size = New System.Drawing.Size(307, 25)
        Me.TextBox_CorrFilename.TabIndex = 2
        '
        'Button_ICCTblFilename
        '
        Me.Button_ICCTblFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ICCTblFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ICCTblFilename.Location = New System.Drawing.Point(444, 28)
        Me.Button_ICCTblFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_ICCTblFilename.Name = "Button_ICCTblFilename"
        Me.Button_ICCTblFilename.Size = New System.Drawing.Size(57, 27)
        Me.Button_ICCTblFilename.TabIndex = 1
        Me.Button_ICCTblFilename.Text = "Browse"
        Me.Button_ICCTblFilename.UseVisualStyleBackColor = True
        '
        'TextBox_LUTFilename
        '
        Me.TextBox_LUTFilename.Location = New System.Drawing.Point(133, 69)
        Me.TextBox_LUTFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_LUTFilename.Name = "TextBox_LUTFilename"
        Me.TextBox_LUTFilename.Size = New System.Drawing.Size(307, 25)
        Me.TextBox_LUTFilename.TabIndex = 2
        '
        'TextBox_ICCTblFilename
        '
        Me.TextBox_ICCTblFilename.Location = New System.Drawing.Point(133, 30)
        Me.TextBox_ICCTblFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_ICCTblFilename.Name = "TextBox_ICCTblFilename"
        Me.TextBox_ICCTblFilename.Size = New System.Drawing.Size(307, 25)
        Me.TextBox_ICCTblFilename.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(11, 24)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 32)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "ICC table" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " management file"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 73)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Look-up table file"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label_MediaClass)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label_PrinterSts)
        Me.GroupBox3.Controls.Add(Me.Label_PrinterName)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 33)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(363, 160)
        Me.GroupBox3.TabIndex = 12
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Printer status"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 128)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 17)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Media"
        '
        'Label_MediaClass
        '
        Me.Label_MediaClass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MediaClass.Location = New System.Drawing.Point(74, 122)
        Me.Label_MediaClass.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_MediaClass.Name = "Label_MediaClass"
        Me.Label_MediaClass.Size = New System.Drawing.Size(270, 29)
        Me.Label_MediaClass.TabIndex = 1
        Me.Label_MediaClass.Text = "N/A"
        Me.Label_MediaClass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 81)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 17)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Status"
        '
        'Label_PrinterSts
        '
        Me.Label_PrinterSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterSts.Location = New System.Drawing.Point(74, 75)
        Me.Label_PrinterSts.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PrinterSts.Name = "Label_PrinterSts"
        Me.Label_PrinterSts.Size = New System.Drawing.Size(270, 29)
        Me.Label_PrinterSts.TabIndex = 0
        Me.Label_PrinterSts.Text = "N/A"
        Me.Label_PrinterSts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PrinterName
        '
        Me.Label_PrinterName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterName.Location = New System.Drawing.Point(74, 28)
        Me.Label_PrinterName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PrinterName.Name = "Label_PrinterName"
        Me.Label_PrinterName.Size = New System.Drawing.Size(270, 29)
        Me.Label_PrinterName.TabIndex = 0
        Me.Label_PrinterName.Text = "N/A"
        Me.Label_PrinterName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 34)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Printer"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox_SrcImg)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 258)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(247, 142)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Source image"
        '
        'PictureBox_SrcImg
        '
        Me.PictureBox_SrcImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_SrcImg.Location = New System.Drawing.Point(12, 26)
        Me.PictureBox_SrcImg.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PictureBox_SrcImg.Name = "PictureBox_SrcImg"
        Me.PictureBox_SrcImg.Size = New System.Drawing.Size(223, 105)
        Me.PictureBox_SrcImg.TabIndex = 0
        Me.PictureBox_SrcImg.TabStop = False
        '
        'MenuStrip_Main
        '
        Me.MenuStrip_Main.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileFToolStripMenuItem})
        Me.MenuStrip_Main.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip_Main.Name = "MenuStrip_Main"
        Me.MenuStrip_Main.Padding = New System.Windows.Forms.Padding(6, 4, 0, 4)
        Me.MenuStrip_Main.Size = New System.Drawing.Size(790, 29)
        Me.MenuStrip_Main.TabIndex = 13
        Me.MenuStrip_Main.Text = "MenuStrip1"
        '
        'FileFToolStripMenuItem
        '
        Me.FileFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortSettingRToolStripMenuItem, Me.InitializeSettingsToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitxToolStripMenu_File_Exit})
        Me.FileFToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileFToolStripMenuItem.Name = "FileFToolStripMenuItem"
        Me.FileFToolStripMenuItem.Size = New System.Drawing.Size(62, 21)
        Me.FileFToolStripMenuItem.Text = "File(&F)"
        '
        'PortSettingRToolStripMenuItem
        '
        Me.PortSettingRToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortSettingRToolStripMenuItem.Name = "PortSettingRToolStripMenuItem"
        Me.PortSettingRToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.PortSettingRToolStripMenuItem.Text = "Port setting...(&R)"
        '
        'InitializeSettingsToolStripMenuItem
        '
        Me.InitializeSettingsToolStripMenuItem.Name = "InitializeSettingsToolStripMenuItem"
        Me.InitializeSettingsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.InitializeSettingsToolStripMenuItem.Text = "Initialize setting(&I)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'ExitxToolStripMenu_File_Exit
        '
        Me.ExitxToolStripMenu_File_Exit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitxToolStripMenu_File_Exit.Name = "ExitxToolStripMenu_File_Exit"
        Me.ExitxToolStripMenu_File_Exit.Size = New System.Drawing.Size(187, 22)
        Me.ExitxToolStripMenu_File_Exit.Text = "Exit(&X)"
        '
        'Timer_Mon
        '
        Me.Timer_Mon.Interval = 1000
        '
        'GroupBox_CorrType
        '
        Me.GroupBox_CorrType.Controls.Add(Me.Radio_CorrImmValue)
        Me.GroupBox_CorrType.Controls.Add(Me.Radio_CorrSensorValue)
        Me.GroupBox_CorrType.Controls.Add(Me.Numeric_CorrImmHumidVal)
        Me.GroupBox_CorrType.Controls.Add(Me.Label13)
        Me.GroupBox_CorrType.Controls.Add(Me.Label15)
        Me.GroupBox_CorrType.Controls.Add(Me.Numeric_CorrImmTempVal)
        Me.GroupBox_CorrType.Controls.Add(Me.Label_CorrSensHumidVal)
        Me.GroupBox_CorrType.Controls.Add(Me.Label_CorrSensTempVal)
        Me.GroupBox_CorrType.Controls.Add(Me.Label19)
        Me.GroupBox_CorrType.Controls.Add(Me.Label17)
        Me.GroupBox_CorrType.Controls.Add(Me.Label18)
        Me.GroupBox_CorrType.Controls.Add(Me.Label12)
        Me.GroupBox_CorrType.Controls.Add(Me.Label16)
        Me.GroupBox_CorrType.Controls.Add(Me.Label14)
        Me.GroupBox_CorrType.Location = New System.Drawing.Point(801, 33)
        Me.GroupBox_CorrType.Name = "GroupBox_CorrType"
        Me.GroupBox_CorrType.Size = New System.Drawing.Size(228, 265)
        Me.GroupBox_CorrType.TabIndex = 8
        Me.GroupBox_CorrType.TabStop = False
        Me.GroupBox_CorrType.Text = "Correction Type"
        '
        'Radio_CorrImmValue
        '
        Me.Radio_CorrImmValue.AutoSize = True
        Me.Radio_CorrImmValue.Location = New System.Drawing.Point(23, 130)
        Me.Radio_CorrImmValue.Name = "Radio_CorrImmValue"
        Me.Radio_CorrImmValue.Size = New System.Drawing.Size(132, 21)
        Me.Radio_CorrImmValue.TabIndex = 7
        Me.Radio_CorrImmValue.TabStop = True
        Me.Radio_CorrImmValue.Text = "Immediate value"
        Me.Radio_CorrImmValue.UseVisualStyleBackColor = True
        '
        'Radio_CorrSensorValue
        '
        Me.Radio_CorrSensorValue.AutoSize = True
        Me.Radio_CorrSensorValue.Location = New System.Drawing.Point(23, 31)
        Me.Radio_CorrSensorValue.Name = "Radio_CorrSensorValue"
        Me.Radio_CorrSensorValue.Size = New System.Drawing.Size(111, 21)
        Me.Radio_CorrSensorValue.TabIndex = 7
        Me.Radio_CorrSensorValue.TabStop = True
        Me.Radio_CorrSensorValue.Text = "Sensor value"
        Me.Radio_CorrSensorValue.UseVisualStyleBackColor = True
        '
        'Numeric_CorrImmHumidVal
        '
        Me.Numeric_CorrImmHumidVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_CorrImmHumidVal.Location = New System.Drawing.Point(137, 181)
        Me.Numeric_CorrImmHumidVal.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Numeric_CorrImmHumidVal.Name = "Numeric_CorrImmHumidVal"
        Me.Numeric_CorrImmHumidVal.Size = New System.Drawing.Size(53, 26)
        Me.Numeric_CorrImmHumidVal.TabIndex = 6
        Me.Numeric_CorrImmHumidVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_CorrImmHumidVal.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(64, 87)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(64, 17)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Humidity"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(64, 186)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(64, 17)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Humidity"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Numeric_CorrImmTempVal
        '
        Me.Numeric_CorrImmTempVal.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_CorrImmTempVal.Location = New System.Drawing.Point(137, 153)
        Me.Numeric_CorrImmTempVal.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Numeric_CorrImmTempVal.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Numeric_CorrImmTempVal.Name = "Numeric_CorrImmTempVal"
        Me.Numeric_CorrImmTempVal.Size = New System.Drawing.Size(53, 26)
        Me.Numeric_CorrImmTempVal.TabIndex = 6
        Me.Numeric_CorrImmTempVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_CorrImmTempVal.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label_CorrSensHumidVal
        '
        Me.Label_CorrSensHumidVal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Label_CorrSensHumidVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CorrSensHumidVal.Location = New System.Drawing.Point(137, 83)
        Me.Label_CorrSensHumidVal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CorrSensHumidVal.Name = "Label_CorrSensHumidVal"
        Me.Label_CorrSensHumidVal.Size = New System.Drawing.Size(41, 24)
        Me.Label_CorrSensHumidVal.TabIndex = 1
        Me.Label_CorrSensHumidVal.Text = "--"
        Me.Label_CorrSensHumidVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_CorrSensTempVal
        '
        Me.Label_CorrSensTempVal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.Label_CorrSensTempVal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CorrSensTempVal.Location = New System.Drawing.Point(137, 55)
        Me.Label_CorrSensTempVal.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_CorrSensTempVal.Name = "Label_CorrSensTempVal"
        Me.Label_CorrSensTempVal.Size = New System.Drawing.Size(41, 24)
        Me.Label_CorrSensTempVal.TabIndex = 1
        Me.Label_CorrSensTempVal.Text = "--"
        Me.Label_CorrSensTempVal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(185, 59)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(19, 17)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "C"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(194, 158)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(19, 17)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "C"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(185, 87)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 17)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "%"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(38, 59)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 17)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Temperature"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(194, 186)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 17)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "%"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(38, 158)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Temperature"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox_ParameterFiles
        '
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Label20)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.TextBox_ICCTblFilename)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Label1)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Label3)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Button_CorrTblFilename)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.TextBox_LUTFilename)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Button_LUTTblFilename)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.Button_ICCTblFilename)
        Me.GroupBox_ParameterFiles.Controls.Add(Me.TextBox_CorrFilename)
        Me.GroupBox_ParameterFiles.Location = New System.Drawing.Point(266, 258)
        Me.GroupBox_ParameterFiles.Name = "GroupBox_ParameterFiles"
        Me.GroupBox_ParameterFiles.Size = New System.Drawing.Size(513, 142)
        Me.GroupBox_ParameterFiles.TabIndex = 15
        Me.GroupBox_ParameterFiles.TabStop = False
        Me.GroupBox_ParameterFiles.Text = "Parameter files"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 112)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 16)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "Correct table file"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox_HighDensity)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox_OverCoat)
        Me.GroupBox1.Controls.Add(Me.ComboBox_Resolution)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Numeric_NumOfDiv)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.CopyUpDown)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Button_ProcAndPrint)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Location = New System.Drawing.Point(379, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 162)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Print settings"
        '
        'ComboBox_HighDensity
        '
        Me.ComboBox_HighDensity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_HighDensity.FormattingEnabled = True
        Me.ComboBox_HighDensity.Items.AddRange(New Object() {"Disable", "Enable"})
        Me.ComboBox_HighDensity.Location = New System.Drawing.Point(95, 93)
        Me.ComboBox_HighDensity.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.ComboBox_HighDensity.Name = "ComboBox_HighDensity"
        Me.ComboBox_HighDensity.Size = New System.Drawing.Size(116, 25)
        Me.ComboBox_HighDensity.TabIndex = 47
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 85)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 39)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "High density mode"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_OverCoat
        '
        Me.ComboBox_OverCoat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_OverCoat.FormattingEnabled = True
        Me.ComboBox_OverCoat.Items.AddRange(New Object() {"Glossy", "Matte", "Luster"})
        Me.ComboBox_OverCoat.Location = New System.Drawing.Point(95, 129)
        Me.ComboBox_OverCoat.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.ComboBox_OverCoat.Name = "ComboBox_OverCoat"
        Me.ComboBox_OverCoat.Size = New System.Drawing.Size(116, 25)
        Me.ComboBox_OverCoat.TabIndex = 45
        '
        'ComboBox_Resolution
        '
        Me.ComboBox_Resolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resolution.FormattingEnabled = True
        Me.ComboBox_Resolution.Items.AddRange(New Object() {"300 dpi", "600 dpi"})
        Me.ComboBox_Resolution.Location = New System.Drawing.Point(95, 58)
        Me.ComboBox_Resolution.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.ComboBox_Resolution.Name = "ComboBox_Resolution"
        Me.ComboBox_Resolution.Size = New System.Drawing.Size(116, 25)
        Me.ComboBox_Resolution.TabIndex = 42
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 131)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 21)
        Me.Label9.TabIndex = 44
        Me.Label9.Text = "Over coat"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(10, 61)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 18)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Resolution"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Numeric_NumOfDiv
        '
        Me.Numeric_NumOfDiv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Numeric_NumOfDiv.Location = New System.Drawing.Point(309, 21)
        Me.Numeric_NumOfDiv.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Numeric_NumOfDiv.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.Numeric_NumOfDiv.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.Numeric_NumOfDiv.Name = "Numeric_NumOfDiv"
        Me.Numeric_NumOfDiv.Size = New System.Drawing.Size(63, 26)
        Me.Numeric_NumOfDiv.TabIndex = 41
        Me.Numeric_NumOfDiv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_NumOfDiv.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(228, 14)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 40)
        Me.Label10.TabIndex = 40
        Me.Label10.Text = "Number of panels"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(523, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 20)
        Me.RadioButton2.TabIndex = 39
        Me.RadioButton2.Text = "Auto"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(449, 88)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(68, 20)
        Me.RadioButton1.TabIndex = 38
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Manual"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(449, 52)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(57, 29)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "clear"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(263, 60)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 17)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Copy"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CopyUpDown
        '
        Me.CopyUpDown.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyUpDown.Location = New System.Drawing.Point(310, 57)
        Me.CopyUpDown.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.CopyUpDown.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.CopyUpDown.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.CopyUpDown.Name = "CopyUpDown"
        Me.CopyUpDown.Size = New System.Drawing.Size(63, 26)
        Me.CopyUpDown.TabIndex = 34
        Me.CopyUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.CopyUpDown.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(95, 22)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(116, 25)
        Me.ComboBox1.TabIndex = 33
        Me.ComboBox1.Text = "6x8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(49, 25)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 16)
        Me.Label7.TabIndex = 32
        Me.Label7.Text = "Size"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_ProcAndPrint
        '
        Me.Button_ProcAndPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProcAndPrint.Location = New System.Drawing.Point(226, 93)
        Me.Button_ProcAndPrint.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_ProcAndPrint.Name = "Button_ProcAndPrint"
        Me.Button_ProcAndPrint.Size = New System.Drawing.Size(162, 61)
        Me.Button_ProcAndPrint.TabIndex = 24
        Me.Button_ProcAndPrint.Text = "Panorama print"
        Me.Button_ProcAndPrint.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Location = New System.Drawing.Point(226, 93)
        Me.Button2.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 61)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'FormPanoramaApp
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(790, 411)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox_ParameterFiles)
        Me.Controls.Add(Me.GroupBox_CorrType)
        Me.Controls.Add(Me.Panel_SourceFile)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip_Main)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.Name = "FormPanoramaApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panorama Print Application"
        Me.Panel_SourceFile.ResumeLayout(False)
        Me.Panel_SourceFile.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox_SrcImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip_Main.ResumeLayout(False)
        Me.MenuStrip_Main.PerformLayout()
        Me.GroupBox_CorrType.ResumeLayout(False)
        Me.GroupBox_CorrType.PerformLayout()
        CType(Me.Numeric_CorrImmHumidVal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_CorrImmTempVal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_ParameterFiles.ResumeLayout(False)
        Me.GroupBox_ParameterFiles.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Numeric_NumOfDiv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CopyUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_SourceFile As System.Windows.Forms.Panel
    Friend WithEvents TextBox_SrcImgFilename As System.Windows.Forms.TextBox
    Friend WithEvents Button_SrcImgFilename As System.Windows.Forms.Button
    Friend WithEvents Button_LUTTblFilename As System.Windows.Forms.Button
    Friend WithEvents Button_ICCTblFilename As System.Windows.Forms.Button
    Friend WithEvents TextBox_LUTFilename As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_ICCTblFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_PrinterSts As System.Windows.Forms.Label
    Friend WithEvents Label_PrinterName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_SrcImg As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents FileFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortSettingRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitxToolStripMenu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_Mon As System.Windows.Forms.Timer
    Friend WithEvents GroupBox_CorrType As System.Windows.Forms.GroupBox
    Friend WithEvents Numeric_CorrImmHumidVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Numeric_CorrImmTempVal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Radio_CorrImmValue As System.Windows.Forms.RadioButton
    Friend WithEvents Radio_CorrSensorValue As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_CorrSensHumidVal As System.Windows.Forms.Label
    Friend WithEvents Label_CorrSensTempVal As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button_CorrTblFilename As System.Windows.Forms.Button
    Friend WithEvents TextBox_CorrFilename As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_ParameterFiles As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_ProcAndPrint As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CopyUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Numeric_NumOfDiv As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_OverCoat As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_Resolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents InitializeSettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox_HighDensity As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label_MediaClass As System.Windows.Forms.Label

End Class
