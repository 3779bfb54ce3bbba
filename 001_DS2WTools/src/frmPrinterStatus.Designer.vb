<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPrinterStatus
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
	Public WithEvents txtPrinterStatus As System.Windows.Forms.TextBox
	Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtPrinterStatus = New System.Windows.Forms.TextBox()
        Me.cmdGet = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txtPrinterStatus
        '
        Me.txtPrinterStatus.AcceptsReturn = True
        Me.txtPrinterStatus.BackColor = System.Drawing.SystemColors.Window
        Me.txtPrinterStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrinterStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPrinterStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPrinterStatus.Location = New System.Drawing.Point(107, 20)
        Me.txtPrinterStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtPrinterStatus.MaxLength = 0
        Me.txtPrinterStatus.Name = "txtPrinterStatus"
        Me.txtPrinterStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPrinterStatus.Size = New System.Drawing.Size(201, 21)
        Me.txtPrinterStatus.TabIndex = 2
        Me.txtPrinterStatus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(205, 60)
        Me.cmdGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(104, 31)
        Me.cmdGet.TabIndex = 1
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(4, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(101, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Printer Status:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmPrinterStatus
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(324, 108)
        Me.Controls.Add(Me.txtPrinterStatus)
        Me.Controls.Add(Me.cmdGet)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(402, 443)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(330, 136)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(330, 136)
        Me.Name = "frmPrinterStatus"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = Title
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
