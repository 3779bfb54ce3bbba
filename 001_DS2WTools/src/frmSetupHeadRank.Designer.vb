<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSetupHeadRank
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
	Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents cmdSetup As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.cmdGet = New System.Windows.Forms.Button()
        Me.cmdSetup = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(112, 21)
        Me.Text1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Text1.MaxLength = 0
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.Size = New System.Drawing.Size(90, 21)
        Me.Text1.TabIndex = 3
        Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(137, 58)
        Me.cmdGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(104, 31)
        Me.cmdGet.TabIndex = 0
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'cmdSetup
        '
        Me.cmdSetup.BackColor = System.Drawing.SystemColors.Control
        Me.cmdSetup.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdSetup.Enabled = False
        Me.cmdSetup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdSetup.Location = New System.Drawing.Point(137, 93)
        Me.cmdSetup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdSetup.Name = "cmdSetup"
        Me.cmdSetup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdSetup.Size = New System.Drawing.Size(104, 31)
        Me.cmdSetup.TabIndex = 1
        Me.cmdSetup.Text = "Setup"
        Me.cmdSetup.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(5, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(99, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "HeadRank:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetupHeadRank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(257, 132)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.cmdGet)
        Me.Controls.Add(Me.cmdSetup)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(263, 183)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(263, 160)
        Me.Name = "frmSetupHeadRank"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
