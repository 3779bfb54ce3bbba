<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows フォーム デザイナで生成されたコード "
    'フォームが ComponentModel.Component を継承する場合は、コンポーネントの一覧をクリーンアップするために、Dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents ButtonPrint As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPrinterName = New System.Windows.Forms.TextBox
        Me.txtPortName = New System.Windows.Forms.TextBox
        Me.txtPrinterStatus = New System.Windows.Forms.TextBox
        Me.txtMediaCounter = New System.Windows.Forms.TextBox
        Me.txtLifeCounter = New System.Windows.Forms.TextBox
        Me.ComboOrientation = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboPaperSize = New System.Windows.Forms.ComboBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboPrintQuality = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBoxBrightness = New System.Windows.Forms.TextBox
        Me.TextBoxContrast = New System.Windows.Forms.TextBox
        Me.ComboBorder = New System.Windows.Forms.ComboBox
        Me.ComboSharpness = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboOvercoatFinish = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboPrintRetry = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboICM = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboColorAdjustment = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxGamma = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxChroma = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMediaCounterH = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboHighDensityPrint = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.pd = New System.Drawing.Printing.PrintDocument
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.NumericQuantity = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.NumericQuantity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonPrint
        '
        Me.ButtonPrint.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPrint.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPrint.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPrint.Location = New System.Drawing.Point(271, 366)
        Me.ButtonPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPrint.Size = New System.Drawing.Size(104, 38)
        Me.ButtonPrint.TabIndex = 0
        Me.ButtonPrint.Text = "Print"
        Me.ButtonPrint.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "Printer"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 46)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 14)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Port"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 71)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 14)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Status"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 94)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(133, 14)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "Media Counter"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 142)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 14)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Life Counter"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPrinterName
        '
        Me.txtPrinterName.Location = New System.Drawing.Point(96, 19)
        Me.txtPrinterName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPrinterName.Name = "txtPrinterName"
        Me.txtPrinterName.ReadOnly = True
        Me.txtPrinterName.Size = New System.Drawing.Size(115, 20)
        Me.txtPrinterName.TabIndex = 21
        Me.txtPrinterName.TabStop = False
        '
        'txtPortName
        '
        Me.txtPortName.Location = New System.Drawing.Point(96, 43)
        Me.txtPortName.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPortName.Name = "txtPortName"
        Me.txtPortName.ReadOnly = True
        Me.txtPortName.Size = New System.Drawing.Size(115, 20)
        Me.txtPortName.TabIndex = 22
        Me.txtPortName.TabStop = False
        '
        'txtPrinterStatus
        '
        Me.txtPrinterStatus.Location = New System.Drawing.Point(96, 67)
        Me.txtPrinterStatus.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPrinterStatus.Name = "txtPrinterStatus"
        Me.txtPrinterStatus.ReadOnly = True
        Me.txtPrinterStatus.Size = New System.Drawing.Size(115, 20)
        Me.txtPrinterStatus.TabIndex = 23
        Me.txtPrinterStatus.TabStop = False
        '
        'txtMediaCounter
        '
        Me.txtMediaCounter.Location = New System.Drawing.Point(145, 91)
        Me.txtMediaCounter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMediaCounter.Name = "txtMediaCounter"
        Me.txtMediaCounter.ReadOnly = True
        Me.txtMediaCounter.Size = New System.Drawing.Size(66, 20)
        Me.txtMediaCounter.TabIndex = 24
        Me.txtMediaCounter.TabStop = False
        Me.txtMediaCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLifeCounter
        '
        Me.txtLifeCounter.Location = New System.Drawing.Point(96, 139)
        Me.txtLifeCounter.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtLifeCounter.Name = "txtLifeCounter"
        Me.txtLifeCounter.ReadOnly = True
        Me.txtLifeCounter.Size = New System.Drawing.Size(115, 20)
        Me.txtLifeCounter.TabIndex = 25
        Me.txtLifeCounter.TabStop = False
        Me.txtLifeCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboOrientation
        '
        Me.ComboOrientation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboOrientation.FormattingEnabled = True
        Me.ComboOrientation.Location = New System.Drawing.Point(96, 44)
        Me.ComboOrientation.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboOrientation.Name = "ComboOrientation"
        Me.ComboOrientation.Size = New System.Drawing.Size(100, 22)
        Me.ComboOrientation.TabIndex = 2
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(6, 50)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 27
        Me.Label6.Text = "Orientation"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(6, 24)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 14)
        Me.Label7.TabIndex = 29
        Me.Label7.Text = "PaperSize"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboPaperSize
        '
        Me.ComboPaperSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPaperSize.FormattingEnabled = True
        Me.ComboPaperSize.Location = New System.Drawing.Point(96, 18)
        Me.ComboPaperSize.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboPaperSize.Name = "ComboPaperSize"
        Me.ComboPaperSize.Size = New System.Drawing.Size(100, 22)
        Me.ComboPaperSize.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 128)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 14)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Print Quality"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboPrintQuality
        '
        Me.ComboPrintQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrintQuality.FormattingEnabled = True
        Me.ComboPrintQuality.Location = New System.Drawing.Point(96, 122)
        Me.ComboPrintQuality.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboPrintQuality.Name = "ComboPrintQuality"
        Me.ComboPrintQuality.Size = New System.Drawing.Size(100, 22)
        Me.ComboPrintQuality.TabIndex = 5
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(202, 102)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(130, 14)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "Brightness"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(202, 128)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 14)
        Me.Label11.TabIndex = 34
        Me.Label11.Text = "Contrast"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxBrightness
        '
        Me.TextBoxBrightness.Location = New System.Drawing.Point(338, 99)
        Me.TextBoxBrightness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBoxBrightness.MaxLength = 4
        Me.TextBoxBrightness.Name = "TextBoxBrightness"
        Me.TextBoxBrightness.Size = New System.Drawing.Size(36, 20)
        Me.TextBoxBrightness.TabIndex = 11
        Me.TextBoxBrightness.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxContrast
        '
        Me.TextBoxContrast.Location = New System.Drawing.Point(338, 125)
        Me.TextBoxContrast.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBoxContrast.MaxLength = 4
        Me.TextBoxContrast.Name = "TextBoxContrast"
        Me.TextBoxContrast.Size = New System.Drawing.Size(36, 20)
        Me.TextBoxContrast.TabIndex = 12
        Me.TextBoxContrast.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBorder
        '
        Me.ComboBorder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBorder.FormattingEnabled = True
        Me.ComboBorder.Location = New System.Drawing.Point(96, 70)
        Me.ComboBorder.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboBorder.Name = "ComboBorder"
        Me.ComboBorder.Size = New System.Drawing.Size(100, 22)
        Me.ComboBorder.TabIndex = 3
        '
        'ComboSharpness
        '
        Me.ComboSharpness.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboSharpness.FormattingEnabled = True
        Me.ComboSharpness.Location = New System.Drawing.Point(96, 96)
        Me.ComboSharpness.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboSharpness.MaxDropDownItems = 11
        Me.ComboSharpness.Name = "ComboSharpness"
        Me.ComboSharpness.Size = New System.Drawing.Size(100, 22)
        Me.ComboSharpness.TabIndex = 4
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(6, 76)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 14)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Border"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(6, 102)
        Me.Label13.Margin = New System.Windows.Forms.Padding(3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 40
        Me.Label13.Text = "Sharpness"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboOvercoatFinish
        '
        Me.ComboOvercoatFinish.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboOvercoatFinish.FormattingEnabled = True
        Me.ComboOvercoatFinish.Location = New System.Drawing.Point(96, 148)
        Me.ComboOvercoatFinish.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboOvercoatFinish.Name = "ComboOvercoatFinish"
        Me.ComboOvercoatFinish.Size = New System.Drawing.Size(100, 22)
        Me.ComboOvercoatFinish.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(6, 154)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(84, 14)
        Me.Label14.TabIndex = 42
        Me.Label14.Text = "Overcoat Finish"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboPrintRetry
        '
        Me.ComboPrintRetry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPrintRetry.FormattingEnabled = True
        Me.ComboPrintRetry.Location = New System.Drawing.Point(96, 174)
        Me.ComboPrintRetry.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboPrintRetry.Name = "ComboPrintRetry"
        Me.ComboPrintRetry.Size = New System.Drawing.Size(100, 22)
        Me.ComboPrintRetry.TabIndex = 7
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(6, 180)
        Me.Label15.Margin = New System.Windows.Forms.Padding(3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 14)
        Me.Label15.TabIndex = 44
        Me.Label15.Text = "Print Retry"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(202, 24)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(98, 14)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "ICM"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboICM
        '
        Me.ComboICM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboICM.FormattingEnabled = True
        Me.ComboICM.Location = New System.Drawing.Point(306, 19)
        Me.ComboICM.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboICM.Name = "ComboICM"
        Me.ComboICM.Size = New System.Drawing.Size(84, 22)
        Me.ComboICM.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(202, 50)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(98, 14)
        Me.Label17.TabIndex = 48
        Me.Label17.Text = "Color Adjustment"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboColorAdjustment
        '
        Me.ComboColorAdjustment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboColorAdjustment.FormattingEnabled = True
        Me.ComboColorAdjustment.Location = New System.Drawing.Point(306, 45)
        Me.ComboColorAdjustment.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboColorAdjustment.Name = "ComboColorAdjustment"
        Me.ComboColorAdjustment.Size = New System.Drawing.Size(84, 22)
        Me.ComboColorAdjustment.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(202, 76)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 14)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Gamma"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxGamma
        '
        Me.TextBoxGamma.Location = New System.Drawing.Point(338, 73)
        Me.TextBoxGamma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBoxGamma.MaxLength = 4
        Me.TextBoxGamma.Name = "TextBoxGamma"
        Me.TextBoxGamma.Size = New System.Drawing.Size(36, 20)
        Me.TextBoxGamma.TabIndex = 10
        Me.TextBoxGamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(202, 154)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(130, 14)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Chroma"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxChroma
        '
        Me.TextBoxChroma.Location = New System.Drawing.Point(338, 151)
        Me.TextBoxChroma.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TextBoxChroma.MaxLength = 4
        Me.TextBoxChroma.Name = "TextBoxChroma"
        Me.TextBoxChroma.Size = New System.Drawing.Size(36, 20)
        Me.TextBoxChroma.TabIndex = 13
        Me.TextBoxChroma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtLifeCounter)
        Me.GroupBox1.Controls.Add(Me.txtMediaCounterH)
        Me.GroupBox1.Controls.Add(Me.txtMediaCounter)
        Me.GroupBox1.Controls.Add(Me.txtPrinterStatus)
        Me.GroupBox1.Controls.Add(Me.txtPortName)
        Me.GroupBox1.Controls.Add(Me.txtPrinterName)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(8, 294)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(222, 165)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Printer Information"
        '
        'txtMediaCounterH
        '
        Me.txtMediaCounterH.Location = New System.Drawing.Point(145, 115)
        Me.txtMediaCounterH.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMediaCounterH.Name = "txtMediaCounterH"
        Me.txtMediaCounterH.ReadOnly = True
        Me.txtMediaCounterH.Size = New System.Drawing.Size(66, 20)
        Me.txtMediaCounterH.TabIndex = 24
        Me.txtMediaCounterH.TabStop = False
        Me.txtMediaCounterH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(6, 118)
        Me.Label21.Margin = New System.Windows.Forms.Padding(3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(133, 14)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Media Half Size Counter"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBoxChroma)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBoxGamma)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.ComboHighDensityPrint)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.ComboColorAdjustment)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.ComboICM)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.ComboPrintRetry)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ComboOvercoatFinish)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ComboSharpness)
        Me.GroupBox2.Controls.Add(Me.ComboBorder)
        Me.GroupBox2.Controls.Add(Me.TextBoxContrast)
        Me.GroupBox2.Controls.Add(Me.TextBoxBrightness)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.ComboPrintQuality)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.ComboPaperSize)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ComboOrientation)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(8, 465)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(396, 201)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Print Option"
        '
        'ComboHighDensityPrint
        '
        Me.ComboHighDensityPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboHighDensityPrint.FormattingEnabled = True
        Me.ComboHighDensityPrint.Location = New System.Drawing.Point(306, 174)
        Me.ComboHighDensityPrint.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ComboHighDensityPrint.Name = "ComboHighDensityPrint"
        Me.ComboHighDensityPrint.Size = New System.Drawing.Size(84, 22)
        Me.ComboHighDensityPrint.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(202, 180)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 14)
        Me.Label22.TabIndex = 48
        Me.Label22.Text = "High Density Print"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(269, 422)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 14)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "Quantity"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(3, 4)
        Me.Image1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(388, 272)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Image1.TabIndex = 0
        Me.Image1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Image1)
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(396, 280)
        Me.Panel1.TabIndex = 55
        '
        'NumericQuantity
        '
        Me.NumericQuantity.Location = New System.Drawing.Point(329, 420)
        Me.NumericQuantity.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericQuantity.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericQuantity.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericQuantity.Name = "NumericQuantity"
        Me.NumericQuantity.Size = New System.Drawing.Size(46, 20)
        Me.NumericQuantity.TabIndex = 56
        Me.NumericQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericQuantity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(412, 674)
        Me.Controls.Add(Me.NumericQuantity)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(8, 34)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "DP-DS820 Print Setting Sample"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.NumericQuantity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPrinterName As System.Windows.Forms.TextBox
    Friend WithEvents txtPortName As System.Windows.Forms.TextBox
    Friend WithEvents txtPrinterStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtMediaCounter As System.Windows.Forms.TextBox
    Friend WithEvents txtLifeCounter As System.Windows.Forms.TextBox
    Friend WithEvents ComboOrientation As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboPaperSize As System.Windows.Forms.ComboBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboPrintQuality As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBrightness As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxContrast As System.Windows.Forms.TextBox
    Friend WithEvents ComboBorder As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSharpness As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboOvercoatFinish As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboPrintRetry As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboICM As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboColorAdjustment As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBoxGamma As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxChroma As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents NumericQuantity As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtMediaCounterH As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents ComboHighDensityPrint As System.Windows.Forms.ComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
#End Region
End Class
