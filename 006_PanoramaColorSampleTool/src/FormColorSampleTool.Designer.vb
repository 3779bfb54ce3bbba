<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormColorSampleTool
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.Panel_PanoramaRelated = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox_Resolution = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label_PrinterSts = New System.Windows.Forms.Label
        Me.Label_FirmVer = New System.Windows.Forms.Label
        Me.Label_PrinterName = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBox_RotatePrint = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox_SrcImg = New System.Windows.Forms.PictureBox
        Me.GroupBox_PanoImg = New System.Windows.Forms.GroupBox
        Me.PictureBox_PanoImg1 = New System.Windows.Forms.PictureBox
        Me.PictureBox_PanoImg2 = New System.Windows.Forms.PictureBox
        Me.Label_SmplImg2 = New System.Windows.Forms.Label
        Me.Label_SmplImg1 = New System.Windows.Forms.Label
        Me.Button_Print = New System.Windows.Forms.Button
        Me.Button_Proc = New System.Windows.Forms.Button
        Me.Button_ProcAndPrint = New System.Windows.Forms.Button
        Me.MenuStrip_Main = New System.Windows.Forms.MenuStrip
        Me.FileFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PortSettingRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitxToolStripMenu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer_Mon = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_SrcImgFilename = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button_SrcImgFilename = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Numeric_Img2C = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Numeric_Img1C = New System.Windows.Forms.NumericUpDown
        Me.Numeric_Img2M = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Numeric_Img1M = New System.Windows.Forms.NumericUpDown
        Me.Numeric_Img2Y = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Numeric_Img1Y = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Numeric_LUTPos = New System.Windows.Forms.NumericUpDown
        Me.TextBox_LUTFilename = New System.Windows.Forms.TextBox
        Me.Button_LUTTblFilename = New System.Windows.Forms.Button
        Me.Button_SetDutyParam = New System.Windows.Forms.Button
        Me.Numeric_Scale = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox_SrcImg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_PanoImg.SuspendLayout()
        CType(Me.PictureBox_PanoImg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_PanoImg2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip_Main.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Numeric_Img2C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Img1C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Img2M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Img1M, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Img2Y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Img1Y, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Numeric_LUTPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Numeric_Scale, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel_PanoramaRelated
        '
        Me.Panel_PanoramaRelated.Location = New System.Drawing.Point(904, 269)
        Me.Panel_PanoramaRelated.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Panel_PanoramaRelated.Name = "Panel_PanoramaRelated"
        Me.Panel_PanoramaRelated.Size = New System.Drawing.Size(664, 256)
        Me.Panel_PanoramaRelated.TabIndex = 4
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.ComboBox_Resolution)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label_PrinterSts)
        Me.GroupBox3.Controls.Add(Me.Label_FirmVer)
        Me.GroupBox3.Controls.Add(Me.Label_PrinterName)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 33)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox3.Size = New System.Drawing.Size(659, 115)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Printer status && settings"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(406, 21)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 25)
        Me.ComboBox1.TabIndex = 35
        Me.ComboBox1.Text = "6x8"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(336, 27)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 16)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "Size"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Resolution
        '
        Me.ComboBox_Resolution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Resolution.FormattingEnabled = True
        Me.ComboBox_Resolution.Items.AddRange(New Object() {"300 dpi", "600 dpi"})
        Me.ComboBox_Resolution.Location = New System.Drawing.Point(406, 50)
        Me.ComboBox_Resolution.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.ComboBox_Resolution.Name = "ComboBox_Resolution"
        Me.ComboBox_Resolution.Size = New System.Drawing.Size(82, 25)
        Me.ComboBox_Resolution.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(39, 55)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Status"
        '
        'Label_PrinterSts
        '
        Me.Label_PrinterSts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterSts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PrinterSts.Location = New System.Drawing.Point(97, 52)
        Me.Label_PrinterSts.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PrinterSts.Name = "Label_PrinterSts"
        Me.Label_PrinterSts.Size = New System.Drawing.Size(220, 20)
        Me.Label_PrinterSts.TabIndex = 0
        Me.Label_PrinterSts.Text = "N/A"
        Me.Label_PrinterSts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_FirmVer
        '
        Me.Label_FirmVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_FirmVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_FirmVer.Location = New System.Drawing.Point(98, 81)
        Me.Label_FirmVer.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_FirmVer.Name = "Label_FirmVer"
        Me.Label_FirmVer.Size = New System.Drawing.Size(220, 20)
        Me.Label_FirmVer.TabIndex = 0
        Me.Label_FirmVer.Text = "N/A"
        Me.Label_FirmVer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_PrinterName
        '
        Me.Label_PrinterName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PrinterName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PrinterName.Location = New System.Drawing.Point(98, 23)
        Me.Label_PrinterName.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_PrinterName.Name = "Label_PrinterName"
        Me.Label_PrinterName.Size = New System.Drawing.Size(220, 20)
        Me.Label_PrinterName.TabIndex = 0
        Me.Label_PrinterName.Text = "N/A"
        Me.Label_PrinterName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 82)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Firmware Ver."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(38, 29)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Printer"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(335, 55)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Resolution"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_RotatePrint
        '
        Me.CheckBox_RotatePrint.AutoSize = True
        Me.CheckBox_RotatePrint.Location = New System.Drawing.Point(507, 390)
        Me.CheckBox_RotatePrint.Name = "CheckBox_RotatePrint"
        Me.CheckBox_RotatePrint.Size = New System.Drawing.Size(163, 21)
        Me.CheckBox_RotatePrint.TabIndex = 1
        Me.CheckBox_RotatePrint.Text = "With inverted printing"
        Me.CheckBox_RotatePrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBox_RotatePrint.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PictureBox_SrcImg)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 222)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.GroupBox2.Size = New System.Drawing.Size(220, 187)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Source image"
        '
        'PictureBox_SrcImg
        '
        Me.PictureBox_SrcImg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_SrcImg.Location = New System.Drawing.Point(10, 25)
        Me.PictureBox_SrcImg.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PictureBox_SrcImg.Name = "PictureBox_SrcImg"
        Me.PictureBox_SrcImg.Size = New System.Drawing.Size(199, 150)
        Me.PictureBox_SrcImg.TabIndex = 0
        Me.PictureBox_SrcImg.TabStop = False
        '
        'GroupBox_PanoImg
        '
        Me.GroupBox_PanoImg.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox_PanoImg.Controls.Add(Me.PictureBox_PanoImg1)
        Me.GroupBox_PanoImg.Controls.Add(Me.PictureBox_PanoImg2)
        Me.GroupBox_PanoImg.Controls.Add(Me.Label_SmplImg2)
        Me.GroupBox_PanoImg.Controls.Add(Me.Label_SmplImg1)
        Me.GroupBox_PanoImg.Location = New System.Drawing.Point(11, 453)
        Me.GroupBox_PanoImg.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.GroupBox_PanoImg.Name = "GroupBox_PanoImg"
        Me.GroupBox_PanoImg.Padding = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.GroupBox_PanoImg.Size = New System.Drawing.Size(918, 288)
        Me.GroupBox_PanoImg.TabIndex = 8
        Me.GroupBox_PanoImg.TabStop = False
        Me.GroupBox_PanoImg.Text = "Sample images"
        '
        'PictureBox_PanoImg1
        '
        Me.PictureBox_PanoImg1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_PanoImg1.Location = New System.Drawing.Point(521, 32)
        Me.PictureBox_PanoImg1.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PictureBox_PanoImg1.Name = "PictureBox_PanoImg1"
        Me.PictureBox_PanoImg1.Size = New System.Drawing.Size(290, 220)
        Me.PictureBox_PanoImg1.TabIndex = 0
        Me.PictureBox_PanoImg1.TabStop = False
        '
        'PictureBox_PanoImg2
        '
        Me.PictureBox_PanoImg2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_PanoImg2.Location = New System.Drawing.Point(107, 32)
        Me.PictureBox_PanoImg2.Margin = New System.Windows.Forms.Padding(3, 7, 3, 7)
        Me.PictureBox_PanoImg2.Name = "PictureBox_PanoImg2"
        Me.PictureBox_PanoImg2.Size = New System.Drawing.Size(290, 220)
        Me.PictureBox_PanoImg2.TabIndex = 0
        Me.PictureBox_PanoImg2.TabStop = False
        '
        'Label_SmplImg2
        '
        Me.Label_SmplImg2.AutoSize = True
        Me.Label_SmplImg2.Location = New System.Drawing.Point(195, 261)
        Me.Label_SmplImg2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_SmplImg2.Name = "Label_SmplImg2"
        Me.Label_SmplImg2.Size = New System.Drawing.Size(114, 17)
        Me.Label_SmplImg2.TabIndex = 1
        Me.Label_SmplImg2.Text = "Sample image 2"
        '
        'Label_SmplImg1
        '
        Me.Label_SmplImg1.AutoSize = True
        Me.Label_SmplImg1.Location = New System.Drawing.Point(609, 261)
        Me.Label_SmplImg1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label_SmplImg1.Name = "Label_SmplImg1"
        Me.Label_SmplImg1.Size = New System.Drawing.Size(114, 17)
        Me.Label_SmplImg1.TabIndex = 1
        Me.Label_SmplImg1.Text = "Sample image 1"
        '
        'Button_Print
        '
        Me.Button_Print.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Print.Location = New System.Drawing.Point(766, 107)
        Me.Button_Print.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_Print.Name = "Button_Print"
        Me.Button_Print.Size = New System.Drawing.Size(164, 34)
        Me.Button_Print.TabIndex = 2
        Me.Button_Print.Text = "Print"
        Me.Button_Print.UseVisualStyleBackColor = True
        '
        'Button_Proc
        '
        Me.Button_Proc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_Proc.Location = New System.Drawing.Point(766, 64)
        Me.Button_Proc.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_Proc.Name = "Button_Proc"
        Me.Button_Proc.Size = New System.Drawing.Size(164, 34)
        Me.Button_Proc.TabIndex = 1
        Me.Button_Proc.Text = "Process image"
        Me.Button_Proc.UseVisualStyleBackColor = True
        '
        'Button_ProcAndPrint
        '
        Me.Button_ProcAndPrint.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_ProcAndPrint.Location = New System.Drawing.Point(236, 339)
        Me.Button_ProcAndPrint.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_ProcAndPrint.Name = "Button_ProcAndPrint"
        Me.Button_ProcAndPrint.Size = New System.Drawing.Size(434, 43)
        Me.Button_ProcAndPrint.TabIndex = 3
        Me.Button_ProcAndPrint.Text = "Print"
        Me.Button_ProcAndPrint.UseVisualStyleBackColor = True
        '
        'MenuStrip_Main
        '
        Me.MenuStrip_Main.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip_Main.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileFToolStripMenuItem})
        Me.MenuStrip_Main.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip_Main.Name = "MenuStrip_Main"
        Me.MenuStrip_Main.Padding = New System.Windows.Forms.Padding(6, 4, 0, 4)
        Me.MenuStrip_Main.Size = New System.Drawing.Size(679, 29)
        Me.MenuStrip_Main.TabIndex = 0
        Me.MenuStrip_Main.Text = "MenuStrip1"
        '
        'FileFToolStripMenuItem
        '
        Me.FileFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PortSettingRToolStripMenuItem, Me.ToolStripSeparator1, Me.ExitxToolStripMenu_File_Exit})
        Me.FileFToolStripMenuItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileFToolStripMenuItem.Name = "FileFToolStripMenuItem"
        Me.FileFToolStripMenuItem.Size = New System.Drawing.Size(62, 21)
        Me.FileFToolStripMenuItem.Text = "File(&F)"
        '
        'PortSettingRToolStripMenuItem
        '
        Me.PortSettingRToolStripMenuItem.Name = "PortSettingRToolStripMenuItem"
        Me.PortSettingRToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.PortSettingRToolStripMenuItem.Text = "Port setting...(&R)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(180, 6)
        '
        'ExitxToolStripMenu_File_Exit
        '
        Me.ExitxToolStripMenu_File_Exit.Name = "ExitxToolStripMenu_File_Exit"
        Me.ExitxToolStripMenu_File_Exit.Size = New System.Drawing.Size(183, 22)
        Me.ExitxToolStripMenu_File_Exit.Text = "Exit(&X)"
        '
        'Timer_Mon
        '
        Me.Timer_Mon.Interval = 500
        '
        'TextBox_SrcImgFilename
        '
        Me.TextBox_SrcImgFilename.Location = New System.Drawing.Point(28, 187)
        Me.TextBox_SrcImgFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_SrcImgFilename.Name = "TextBox_SrcImgFilename"
        Me.TextBox_SrcImgFilename.Size = New System.Drawing.Size(567, 25)
        Me.TextBox_SrcImgFilename.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 163)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(121, 17)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Source image file"
        '
        'Button_SrcImgFilename
        '
        Me.Button_SrcImgFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SrcImgFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SrcImgFilename.Location = New System.Drawing.Point(599, 185)
        Me.Button_SrcImgFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_SrcImgFilename.Name = "Button_SrcImgFilename"
        Me.Button_SrcImgFilename.Size = New System.Drawing.Size(62, 27)
        Me.Button_SrcImgFilename.TabIndex = 12
        Me.Button_SrcImgFilename.Text = "Browse"
        Me.Button_SrcImgFilename.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Numeric_Img2C)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Numeric_Img1C)
        Me.GroupBox4.Controls.Add(Me.Numeric_Img2M)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.Numeric_Img1M)
        Me.GroupBox4.Controls.Add(Me.Numeric_Img2Y)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.Numeric_Img1Y)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Location = New System.Drawing.Point(766, 165)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(503, 96)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Duty of each color"
        '
        'Numeric_Img2C
        '
        Me.Numeric_Img2C.DecimalPlaces = 3
        Me.Numeric_Img2C.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img2C.Location = New System.Drawing.Point(374, 58)
        Me.Numeric_Img2C.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img2C.Name = "Numeric_Img2C"
        Me.Numeric_Img2C.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img2C.TabIndex = 5
        Me.Numeric_Img2C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img2C.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(354, 62)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 17)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "C"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(65, 62)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 17)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Image2"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 30)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Image1"
        '
        'Numeric_Img1C
        '
        Me.Numeric_Img1C.DecimalPlaces = 3
        Me.Numeric_Img1C.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img1C.Location = New System.Drawing.Point(374, 26)
        Me.Numeric_Img1C.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img1C.Name = "Numeric_Img1C"
        Me.Numeric_Img1C.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img1C.TabIndex = 2
        Me.Numeric_Img1C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img1C.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Numeric_Img2M
        '
        Me.Numeric_Img2M.DecimalPlaces = 3
        Me.Numeric_Img2M.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img2M.Location = New System.Drawing.Point(264, 58)
        Me.Numeric_Img2M.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img2M.Name = "Numeric_Img2M"
        Me.Numeric_Img2M.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img2M.TabIndex = 4
        Me.Numeric_Img2M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img2M.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(354, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 17)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "C"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(242, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 17)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "M"
        '
        'Numeric_Img1M
        '
        Me.Numeric_Img1M.DecimalPlaces = 3
        Me.Numeric_Img1M.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img1M.Location = New System.Drawing.Point(264, 26)
        Me.Numeric_Img1M.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img1M.Name = "Numeric_Img1M"
        Me.Numeric_Img1M.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img1M.TabIndex = 1
        Me.Numeric_Img1M.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img1M.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Numeric_Img2Y
        '
        Me.Numeric_Img2Y.DecimalPlaces = 3
        Me.Numeric_Img2Y.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img2Y.Location = New System.Drawing.Point(154, 58)
        Me.Numeric_Img2Y.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img2Y.Name = "Numeric_Img2Y"
        Me.Numeric_Img2Y.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img2Y.TabIndex = 3
        Me.Numeric_Img2Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img2Y.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(242, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "M"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(135, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(17, 17)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Y"
        '
        'Numeric_Img1Y
        '
        Me.Numeric_Img1Y.DecimalPlaces = 3
        Me.Numeric_Img1Y.Increment = New Decimal(New Integer() {5, 0, 0, 131072})
        Me.Numeric_Img1Y.Location = New System.Drawing.Point(154, 26)
        Me.Numeric_Img1Y.Maximum = New Decimal(New Integer() {15, 0, 0, 65536})
        Me.Numeric_Img1Y.Name = "Numeric_Img1Y"
        Me.Numeric_Img1Y.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Img1Y.TabIndex = 0
        Me.Numeric_Img1Y.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Img1Y.Value = New Decimal(New Integer() {8, 0, 0, 65536})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(135, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Y"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Numeric_LUTPos)
        Me.GroupBox1.Controls.Add(Me.TextBox_LUTFilename)
        Me.GroupBox1.Controls.Add(Me.Button_LUTTblFilename)
        Me.GroupBox1.Location = New System.Drawing.Point(236, 222)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(434, 107)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Look-up table file"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(14, 71)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 17)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Table position"
        '
        'Numeric_LUTPos
        '
        Me.Numeric_LUTPos.Location = New System.Drawing.Point(118, 69)
        Me.Numeric_LUTPos.Maximum = New Decimal(New Integer() {600, 0, 0, 0})
        Me.Numeric_LUTPos.Name = "Numeric_LUTPos"
        Me.Numeric_LUTPos.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_LUTPos.TabIndex = 22
        Me.Numeric_LUTPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_LUTFilename
        '
        Me.TextBox_LUTFilename.Location = New System.Drawing.Point(10, 24)
        Me.TextBox_LUTFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.TextBox_LUTFilename.Name = "TextBox_LUTFilename"
        Me.TextBox_LUTFilename.Size = New System.Drawing.Size(349, 25)
        Me.TextBox_LUTFilename.TabIndex = 0
        '
        'Button_LUTTblFilename
        '
        Me.Button_LUTTblFilename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_LUTTblFilename.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_LUTTblFilename.Location = New System.Drawing.Point(363, 22)
        Me.Button_LUTTblFilename.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_LUTTblFilename.Name = "Button_LUTTblFilename"
        Me.Button_LUTTblFilename.Size = New System.Drawing.Size(62, 27)
        Me.Button_LUTTblFilename.TabIndex = 1
        Me.Button_LUTTblFilename.Text = "Browse"
        Me.Button_LUTTblFilename.UseVisualStyleBackColor = True
        '
        'Button_SetDutyParam
        '
        Me.Button_SetDutyParam.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_SetDutyParam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_SetDutyParam.Location = New System.Drawing.Point(766, 281)
        Me.Button_SetDutyParam.Margin = New System.Windows.Forms.Padding(2, 5, 2, 5)
        Me.Button_SetDutyParam.Name = "Button_SetDutyParam"
        Me.Button_SetDutyParam.Size = New System.Drawing.Size(110, 27)
        Me.Button_SetDutyParam.TabIndex = 24
        Me.Button_SetDutyParam.Text = "Set to duty value"
        Me.Button_SetDutyParam.UseVisualStyleBackColor = True
        '
        'Numeric_Scale
        '
        Me.Numeric_Scale.Location = New System.Drawing.Point(813, 323)
        Me.Numeric_Scale.Maximum = New Decimal(New Integer() {1200, 0, 0, 0})
        Me.Numeric_Scale.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Numeric_Scale.Name = "Numeric_Scale"
        Me.Numeric_Scale.Size = New System.Drawing.Size(64, 25)
        Me.Numeric_Scale.TabIndex = 26
        Me.Numeric_Scale.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Numeric_Scale.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(763, 326)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 17)
        Me.Label14.TabIndex = 25
        Me.Label14.Text = "Scale"
        '
        'FormColorSampleTool
        '
        Me.AllowDrop = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(679, 420)
        Me.Controls.Add(Me.Numeric_Scale)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button_SetDutyParam)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.TextBox_SrcImgFilename)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button_SrcImgFilename)
        Me.Controls.Add(Me.CheckBox_RotatePrint)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel_PanoramaRelated)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox_PanoImg)
        Me.Controls.Add(Me.Button_Print)
        Me.Controls.Add(Me.Button_Proc)
        Me.Controls.Add(Me.Button_ProcAndPrint)
        Me.Controls.Add(Me.MenuStrip_Main)
        Me.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MaximizeBox = False
        Me.Name = "FormColorSampleTool"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panorama color sample tool"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox_SrcImg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_PanoImg.ResumeLayout(False)
        Me.GroupBox_PanoImg.PerformLayout()
        CType(Me.PictureBox_PanoImg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_PanoImg2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip_Main.ResumeLayout(False)
        Me.MenuStrip_Main.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Numeric_Img2C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Img1C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Img2M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Img1M, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Img2Y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Img1Y, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Numeric_LUTPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Numeric_Scale, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel_PanoramaRelated As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_PrinterSts As System.Windows.Forms.Label
    Friend WithEvents Label_PrinterName As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_SrcImg As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox_PanoImg As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox_PanoImg1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_PanoImg2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_SmplImg2 As System.Windows.Forms.Label
    Friend WithEvents Label_SmplImg1 As System.Windows.Forms.Label
    Friend WithEvents Button_Print As System.Windows.Forms.Button
    Friend WithEvents Button_Proc As System.Windows.Forms.Button
    Friend WithEvents Button_ProcAndPrint As System.Windows.Forms.Button
    Friend WithEvents MenuStrip_Main As System.Windows.Forms.MenuStrip
    Friend WithEvents FileFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PortSettingRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitxToolStripMenu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer_Mon As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_RotatePrint As System.Windows.Forms.CheckBox
    Friend WithEvents Label_FirmVer As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_SrcImgFilename As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button_SrcImgFilename As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Numeric_Img2C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Numeric_Img1C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numeric_Img2M As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Numeric_Img1M As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numeric_Img2Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Numeric_Img1Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_LUTFilename As System.Windows.Forms.TextBox
    Friend WithEvents Button_LUTTblFilename As System.Windows.Forms.Button
    Friend WithEvents ComboBox_Resolution As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Numeric_LUTPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button_SetDutyParam As System.Windows.Forms.Button
    Friend WithEvents Numeric_Scale As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
