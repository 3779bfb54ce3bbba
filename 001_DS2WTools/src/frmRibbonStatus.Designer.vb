<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmRibbonStatus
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtOffsetOP As System.Windows.Forms.TextBox
	Public WithEvents txtOffsetCyan As System.Windows.Forms.TextBox
	Public WithEvents txtOffsetMagenta As System.Windows.Forms.TextBox
	Public WithEvents txtOffsetYellow As System.Windows.Forms.TextBox
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents txtRibbonLotNo As System.Windows.Forms.TextBox
	Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
        'NOTE: The following procedure is required by the Windows Form Designer
		'It can be modified using the Windows Form Designer.
		'Do not modify it using the code editor.
		<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
			Me.components = New System.ComponentModel.Container
			Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
			Me.Frame1 = New System.Windows.Forms.GroupBox
			Me.txtOffsetOP = New System.Windows.Forms.TextBox
			Me.txtOffsetCyan = New System.Windows.Forms.TextBox
			Me.txtOffsetMagenta = New System.Windows.Forms.TextBox
			Me.txtOffsetYellow = New System.Windows.Forms.TextBox
			Me.Label6 = New System.Windows.Forms.Label
			Me.Label5 = New System.Windows.Forms.Label
			Me.Label4 = New System.Windows.Forms.Label
			Me.Label3 = New System.Windows.Forms.Label
			Me.txtRibbonLotNo = New System.Windows.Forms.TextBox
			Me.Label2 = New System.Windows.Forms.Label
			Me.Label1 = New System.Windows.Forms.Label
			Me.cmdGet = New System.Windows.Forms.Button
			Me.Label8 = New System.Windows.Forms.Label
			Me.txtMediaSize = New System.Windows.Forms.TextBox
			Me.txtRibbonCounter = New System.Windows.Forms.TextBox
			Me.Frame1.SuspendLayout()
			Me.SuspendLayout()
            Me.Frame1.BackColor = System.Drawing.SystemColors.Control
            Me.Frame1.Controls.Add(txtOffsetOP)
            Me.Frame1.Controls.Add(txtOffsetCyan)
            Me.Frame1.Controls.Add(txtOffsetMagenta)
            Me.Frame1.Controls.Add(txtOffsetYellow)
            Me.Frame1.Controls.Add(Label6)
            Me.Frame1.Controls.Add(Label5)
            Me.Frame1.Controls.Add(Label4)
            Me.Frame1.Controls.Add(Label3)
            Me.Frame1.ForeColor = System.Drawing.Color.Blue
            Frame1.Location = New System.Drawing.Point(17, 127)
            Frame1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Frame1.Name = "Frame1"
            Frame1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
            Frame1.Size = New System.Drawing.Size(169, 169)
            Frame1.TabIndex = 5
            Frame1.TabStop = False
            Frame1.Text = "Offset"
            Me.txtOffsetOP.AcceptsReturn = True
            Me.txtOffsetOP.BackColor = System.Drawing.SystemColors.Window
            Me.txtOffsetOP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtOffsetOP.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtOffsetOP.ForeColor = System.Drawing.SystemColors.WindowText
            txtOffsetOP.Location = New System.Drawing.Point(89, 128)
            txtOffsetOP.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            txtOffsetOP.MaxLength = 0
            txtOffsetOP.Name = "txtOffsetOP"
            txtOffsetOP.RightToLeft = System.Windows.Forms.RightToLeft.No
            txtOffsetOP.Size = New System.Drawing.Size(61, 21)
            txtOffsetOP.TabIndex = 12
            txtOffsetOP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txtOffsetCyan.AcceptsReturn = True
            Me.txtOffsetCyan.BackColor = System.Drawing.SystemColors.Window
            Me.txtOffsetCyan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtOffsetCyan.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtOffsetCyan.ForeColor = System.Drawing.SystemColors.WindowText
            txtOffsetCyan.Location = New System.Drawing.Point(89, 95)
            txtOffsetCyan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            txtOffsetCyan.MaxLength = 0
            txtOffsetCyan.Name = "txtOffsetCyan"
            txtOffsetCyan.RightToLeft = System.Windows.Forms.RightToLeft.No
            txtOffsetCyan.Size = New System.Drawing.Size(61, 21)
            txtOffsetCyan.TabIndex = 10
            txtOffsetCyan.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txtOffsetMagenta.AcceptsReturn = True
            Me.txtOffsetMagenta.BackColor = System.Drawing.SystemColors.Window
            Me.txtOffsetMagenta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtOffsetMagenta.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtOffsetMagenta.ForeColor = System.Drawing.SystemColors.WindowText
            txtOffsetMagenta.Location = New System.Drawing.Point(89, 61)
            txtOffsetMagenta.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            txtOffsetMagenta.MaxLength = 0
            txtOffsetMagenta.Name = "txtOffsetMagenta"
            txtOffsetMagenta.RightToLeft = System.Windows.Forms.RightToLeft.No
            txtOffsetMagenta.Size = New System.Drawing.Size(61, 21)
            txtOffsetMagenta.TabIndex = 8
            txtOffsetMagenta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.txtOffsetYellow.AcceptsReturn = True
            Me.txtOffsetYellow.BackColor = System.Drawing.SystemColors.Window
            Me.txtOffsetYellow.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtOffsetYellow.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtOffsetYellow.ForeColor = System.Drawing.SystemColors.WindowText
            txtOffsetYellow.Location = New System.Drawing.Point(89, 28)
            txtOffsetYellow.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            txtOffsetYellow.MaxLength = 0
            txtOffsetYellow.Name = "txtOffsetYellow"
            txtOffsetYellow.RightToLeft = System.Windows.Forms.RightToLeft.No
            txtOffsetYellow.Size = New System.Drawing.Size(61, 21)
            txtOffsetYellow.TabIndex = 6
            txtOffsetYellow.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.Label6.BackColor = System.Drawing.SystemColors.Control
            Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
            Label6.Location = New System.Drawing.Point(10, 130)
            Label6.Name = "Label6"
            Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label6.Size = New System.Drawing.Size(72, 25)
            Label6.TabIndex = 13
            Label6.Text = "OP:"
            Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.Label5.BackColor = System.Drawing.SystemColors.Control
            Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
            Label5.Location = New System.Drawing.Point(10, 98)
            Label5.Name = "Label5"
            Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label5.Size = New System.Drawing.Size(72, 25)
            Label5.TabIndex = 11
            Label5.Text = "Cyan:"
            Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.Label4.BackColor = System.Drawing.SystemColors.Control
            Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
            Label4.Location = New System.Drawing.Point(10, 64)
            Label4.Name = "Label4"
            Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label4.Size = New System.Drawing.Size(72, 25)
            Label4.TabIndex = 9
            Label4.Text = "Magenta:"
            Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.Label3.BackColor = System.Drawing.SystemColors.Control
            Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
            Label3.Location = New System.Drawing.Point(10, 30)
            Label3.Name = "Label3"
            Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label3.Size = New System.Drawing.Size(72, 25)
            Label3.TabIndex = 7
            Label3.Text = "Yellow:"
            Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.txtRibbonLotNo.AcceptsReturn = True
            Me.txtRibbonLotNo.BackColor = System.Drawing.SystemColors.Window
            Me.txtRibbonLotNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtRibbonLotNo.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtRibbonLotNo.ForeColor = System.Drawing.SystemColors.WindowText
            txtRibbonLotNo.Location = New System.Drawing.Point(153, 90)
            txtRibbonLotNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            txtRibbonLotNo.MaxLength = 0
            txtRibbonLotNo.Name = "txtRibbonLotNo"
            txtRibbonLotNo.RightToLeft = System.Windows.Forms.RightToLeft.No
            txtRibbonLotNo.Size = New System.Drawing.Size(173, 21)
            txtRibbonLotNo.TabIndex = 3
            txtRibbonLotNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.Label2.BackColor = System.Drawing.SystemColors.Control
            Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
            Label2.Location = New System.Drawing.Point(12, 94)
            Label2.Name = "Label2"
            Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label2.Size = New System.Drawing.Size(124, 28)
            Label2.TabIndex = 4
            Label2.Text = "Ribbon Lot No:"
            Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.Label1.BackColor = System.Drawing.SystemColors.Control
            Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
            Label1.Location = New System.Drawing.Point(12, 59)
            Label1.Name = "Label1"
            Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
            Label1.Size = New System.Drawing.Size(124, 28)
            Label1.TabIndex = 0
            Label1.Text = "Ribbon Counter:"
            Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
            Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
            Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
            Me.cmdGet.Location = New System.Drawing.Point(210, 257)
            Me.cmdGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.cmdGet.Name = "cmdGet"
            Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.cmdGet.Size = New System.Drawing.Size(105, 32)
            Me.cmdGet.TabIndex = 1
            Me.cmdGet.Text = "Get"
            Me.cmdGet.UseVisualStyleBackColor = false
            Me.Label8.BackColor = System.Drawing.SystemColors.Control
            Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
            Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
            Me.Label8.Location = New System.Drawing.Point(12, 24)
            Me.Label8.Name = "Label8"
            Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.Label8.Size = New System.Drawing.Size(124, 28)
            Me.Label8.TabIndex = 0
            Me.Label8.Text = "Media Size:"
            Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
            Me.txtMediaSize.AcceptsReturn = true
            Me.txtMediaSize.BackColor = System.Drawing.SystemColors.Window
            Me.txtMediaSize.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtMediaSize.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtMediaSize.ForeColor = System.Drawing.SystemColors.WindowText
            Me.txtMediaSize.Location = New System.Drawing.Point(153, 20)
            Me.txtMediaSize.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txtMediaSize.MaxLength = 0
            Me.txtMediaSize.Name = "txtMediaSize"
            Me.txtMediaSize.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.txtMediaSize.Size = New System.Drawing.Size(59, 21)
            Me.txtMediaSize.TabIndex = 2
            Me.txtMediaSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
            Me.txtRibbonCounter.AcceptsReturn = true
            Me.txtRibbonCounter.BackColor = System.Drawing.SystemColors.Window
            Me.txtRibbonCounter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
            Me.txtRibbonCounter.Cursor = System.Windows.Forms.Cursors.IBeam
            Me.txtRibbonCounter.ForeColor = System.Drawing.SystemColors.WindowText
            Me.txtRibbonCounter.Location = New System.Drawing.Point(153, 55)
            Me.txtRibbonCounter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.txtRibbonCounter.MaxLength = 0
            Me.txtRibbonCounter.Name = "txtRibbonCounter"
            Me.txtRibbonCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.txtRibbonCounter.Size = New System.Drawing.Size(59, 21)
            Me.txtRibbonCounter.TabIndex = 2
            Me.txtRibbonCounter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
            Me.AutoScaleDimensions = New System.Drawing.SizeF(7!, 15!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.AutoScroll = True
            Me.BackColor = System.Drawing.SystemColors.Control
            Me.ClientSize = New System.Drawing.Size(343, 328)
            Me.Controls.Add(Frame1)
            Me.Controls.Add(txtRibbonLotNo)
            Me.Controls.Add(txtMediaSize)
            Me.Controls.Add(txtRibbonCounter)
            Me.Controls.Add(cmdGet)
            Me.Controls.Add(Label8)
            Me.Controls.Add(Label2)
            Me.Controls.Add(Label1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Me.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.Location = New System.Drawing.Point(450, 500)
            Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
            Me.MaximizeBox = False
            Me.MaximumSize = New System.Drawing.Size(349, 356)
            Me.MinimizeBox = False
            Me.MinimumSize = New System.Drawing.Size(349, 356)
            Me.Name = "frmRibbonStatus"
            Me.RightToLeft = System.Windows.Forms.RightToLeft.No
            Me.ShowInTaskbar = false
            Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
            Me.Frame1.ResumeLayout(false)
            Me.Frame1.PerformLayout
            Me.ResumeLayout(false)
            Me.PerformLayout

End Sub
    Public WithEvents cmdGet As System.Windows.Forms.Button
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtMediaSize As System.Windows.Forms.TextBox
    Public WithEvents txtRibbonCounter As System.Windows.Forms.TextBox
#End Region
End Class
