<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMechanismAdjustment
#Region "Windows Form Designer generated code "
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
	Public WithEvents cmdSetup As System.Windows.Forms.Button
	Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents cmdSave As System.Windows.Forms.Button
	Public WithEvents cmdOpen As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents ImageList1 As System.Windows.Forms.ImageList
	Public WithEvents Picture1 As System.Windows.Forms.PictureBox
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label_CuttingPos As System.Windows.Forms.Label
	Public WithEvents Label_PrintPos As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMechanismAdjustment))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.cmdSetup = New System.Windows.Forms.Button
        Me.cmdGet = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdOpen = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Picture1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_CuttingPos = New System.Windows.Forms.Label
        Me.Label_PrintPos = New System.Windows.Forms.Label
        Me.NumericUpDownPrintPos = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownCuttingPos = New System.Windows.Forms.NumericUpDown
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label_CenterPos = New System.Windows.Forms.Label
        Me.ComboBox_CenterPos = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPrintPos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCuttingPos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.cmdSetup)
        Me.Frame2.Controls.Add(Me.cmdGet)
        Me.Frame2.ForeColor = System.Drawing.Color.Blue
        Me.Frame2.Location = New System.Drawing.Point(310, 146)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(122, 96)
        Me.Frame2.TabIndex = 4
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Printer"
        '
        'cmdSetup
        '
        Me.cmdSetup.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetup.Location = New System.Drawing.Point(9, 55)
        Me.cmdSetup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSetup.Name = "cmdSetup"
        Me.cmdSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetup.Size = New System.Drawing.Size(104, 31)
        Me.cmdSetup.TabIndex = 1
        Me.cmdSetup.Text = "Setup"
        Me.cmdSetup.UseVisualStyleBackColor = False
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(9, 20)
        Me.cmdGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(104, 31)
        Me.cmdGet.TabIndex = 0
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmdSave)
        Me.Frame1.Controls.Add(Me.cmdOpen)
        Me.Frame1.ForeColor = System.Drawing.Color.Blue
        Me.Frame1.Location = New System.Drawing.Point(310, 41)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(122, 96)
        Me.Frame1.TabIndex = 3
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "File"
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSave.Location = New System.Drawing.Point(9, 55)
        Me.cmdSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSave.Size = New System.Drawing.Size(104, 31)
        Me.cmdSave.TabIndex = 1
        Me.cmdSave.Text = "Save"
        Me.cmdSave.UseVisualStyleBackColor = False
        '
        'cmdOpen
        '
        Me.cmdOpen.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOpen.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOpen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOpen.Location = New System.Drawing.Point(9, 20)
        Me.cmdOpen.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOpen.Size = New System.Drawing.Size(104, 31)
        Me.cmdOpen.TabIndex = 0
        Me.cmdOpen.Text = "Open"
        Me.cmdOpen.UseVisualStyleBackColor = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "")
        Me.ImageList1.Images.SetKeyName(2, "")
        Me.ImageList1.Images.SetKeyName(3, "")
        '
        'Picture1
        '
        Me.Picture1.BackColor = System.Drawing.SystemColors.Window
        Me.Picture1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Picture1.Enabled = False
        Me.Picture1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Picture1.Location = New System.Drawing.Point(46, 16)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Picture1.Size = New System.Drawing.Size(233, 149)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(264, 225)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(29, 15)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(264, 185)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(29, 15)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "mm"
        '
        'Label_CuttingPos
        '
        Me.Label_CuttingPos.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CuttingPos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CuttingPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CuttingPos.Location = New System.Drawing.Point(12, 223)
        Me.Label_CuttingPos.Name = "Label_CuttingPos"
        Me.Label_CuttingPos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_CuttingPos.Size = New System.Drawing.Size(173, 29)
        Me.Label_CuttingPos.TabIndex = 6
        Me.Label_CuttingPos.Text = "Cutting position adjustment:"
        Me.Label_CuttingPos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_PrintPos
        '
        Me.Label_PrintPos.BackColor = System.Drawing.SystemColors.Control
        Me.Label_PrintPos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_PrintPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_PrintPos.Location = New System.Drawing.Point(12, 183)
        Me.Label_PrintPos.Name = "Label_PrintPos"
        Me.Label_PrintPos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_PrintPos.Size = New System.Drawing.Size(172, 30)
        Me.Label_PrintPos.TabIndex = 0
        Me.Label_PrintPos.Text = "Print position adjustment:"
        Me.Label_PrintPos.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDownPrintPos
        '
        Me.NumericUpDownPrintPos.DecimalPlaces = 1
        Me.NumericUpDownPrintPos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownPrintPos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownPrintPos.Location = New System.Drawing.Point(188, 179)
        Me.NumericUpDownPrintPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDownPrintPos.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownPrintPos.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumericUpDownPrintPos.Name = "NumericUpDownPrintPos"
        Me.NumericUpDownPrintPos.Size = New System.Drawing.Size(70, 25)
        Me.NumericUpDownPrintPos.TabIndex = 0
        Me.NumericUpDownPrintPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NumericUpDownCuttingPos
        '
        Me.NumericUpDownCuttingPos.DecimalPlaces = 1
        Me.NumericUpDownCuttingPos.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDownCuttingPos.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownCuttingPos.Location = New System.Drawing.Point(188, 219)
        Me.NumericUpDownCuttingPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumericUpDownCuttingPos.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownCuttingPos.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumericUpDownCuttingPos.Name = "NumericUpDownCuttingPos"
        Me.NumericUpDownCuttingPos.Size = New System.Drawing.Size(70, 25)
        Me.NumericUpDownCuttingPos.TabIndex = 1
        Me.NumericUpDownCuttingPos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label_CenterPos
        '
        Me.Label_CenterPos.AutoSize = True
        Me.Label_CenterPos.BackColor = System.Drawing.SystemColors.Control
        Me.Label_CenterPos.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label_CenterPos.Enabled = False
        Me.Label_CenterPos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_CenterPos.Location = New System.Drawing.Point(5, 325)
        Me.Label_CenterPos.Name = "Label_CenterPos"
        Me.Label_CenterPos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label_CenterPos.Size = New System.Drawing.Size(159, 15)
        Me.Label_CenterPos.TabIndex = 6
        Me.Label_CenterPos.Text = "Center position adjustment:"
        Me.Label_CenterPos.Visible = False
        '
        'ComboBox_CenterPos
        '
        Me.ComboBox_CenterPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CenterPos.Enabled = False
        Me.ComboBox_CenterPos.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_CenterPos.FormattingEnabled = True
        Me.ComboBox_CenterPos.Items.AddRange(New Object() {"   2.00", "   1.67", "   1.33", "   1.00", "   0.67", "   0.33", "   0.00", "   -0.33", "   -0.67", "   -1.00", "   -1.33", "   -1.67", "   -2.00"})
        Me.ComboBox_CenterPos.Location = New System.Drawing.Point(181, 318)
        Me.ComboBox_CenterPos.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_CenterPos.MaxDropDownItems = 13
        Me.ComboBox_CenterPos.Name = "ComboBox_CenterPos"
        Me.ComboBox_CenterPos.Size = New System.Drawing.Size(91, 24)
        Me.ComboBox_CenterPos.TabIndex = 2
        Me.ComboBox_CenterPos.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Enabled = False
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(280, 326)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(29, 15)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "mm"
        Me.Label1.Visible = False
        '
        'frmMechanismAdjustment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(443, 263)
        Me.Controls.Add(Me.ComboBox_CenterPos)
        Me.Controls.Add(Me.NumericUpDownCuttingPos)
        Me.Controls.Add(Me.NumericUpDownPrintPos)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Picture1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label_CenterPos)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_CuttingPos)
        Me.Controls.Add(Me.Label_PrintPos)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(449, 333)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(449, 0)
        Me.Name = "frmMechanismAdjustment"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPrintPos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCuttingPos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDownPrintPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownCuttingPos As System.Windows.Forms.NumericUpDown
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Public WithEvents Label_CenterPos As System.Windows.Forms.Label
    Friend WithEvents ComboBox_CenterPos As System.Windows.Forms.ComboBox
    Public WithEvents Label1 As System.Windows.Forms.Label
#End Region
End Class
