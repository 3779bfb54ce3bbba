<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmPrintSheetsCounter
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		Me.MdiParent = frmMain
		frmMain.Show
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
	Public WithEvents cmdClearB As System.Windows.Forms.Button
	Public WithEvents cmdClearA As System.Windows.Forms.Button
	Public WithEvents cmdGet As System.Windows.Forms.Button
	Public WithEvents labCounterB As System.Windows.Forms.Label
	Public WithEvents labCounterA As System.Windows.Forms.Label
	Public WithEvents labCounterL As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdClearB = New System.Windows.Forms.Button
        Me.cmdClearA = New System.Windows.Forms.Button
        Me.cmdGet = New System.Windows.Forms.Button
        Me.labCounterB = New System.Windows.Forms.Label
        Me.labCounterA = New System.Windows.Forms.Label
        Me.labCounterL = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.labCounterMatte = New System.Windows.Forms.Label
        Me.labCounterM = New System.Windows.Forms.Label
        Me.cmdClearM = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cmdGetMatte = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmdGetHeadCount = New System.Windows.Forms.Button
        Me.labHeadCounter = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdClearB
        '
        Me.cmdClearB.AutoSize = True
        Me.cmdClearB.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearB.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearB.Location = New System.Drawing.Point(220, 110)
        Me.cmdClearB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClearB.Name = "cmdClearB"
        Me.cmdClearB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearB.Size = New System.Drawing.Size(64, 27)
        Me.cmdClearB.TabIndex = 2
        Me.cmdClearB.Text = "Clear B"
        Me.cmdClearB.UseVisualStyleBackColor = False
        '
        'cmdClearA
        '
        Me.cmdClearA.AutoSize = True
        Me.cmdClearA.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearA.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearA.Location = New System.Drawing.Point(220, 71)
        Me.cmdClearA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClearA.Name = "cmdClearA"
        Me.cmdClearA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearA.Size = New System.Drawing.Size(64, 27)
        Me.cmdClearA.TabIndex = 1
        Me.cmdClearA.Text = "Clear A"
        Me.cmdClearA.UseVisualStyleBackColor = False
        '
        'cmdGet
        '
        Me.cmdGet.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGet.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGet.Location = New System.Drawing.Point(314, 108)
        Me.cmdGet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGet.Name = "cmdGet"
        Me.cmdGet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGet.Size = New System.Drawing.Size(104, 31)
        Me.cmdGet.TabIndex = 0
        Me.cmdGet.Text = "Get"
        Me.cmdGet.UseVisualStyleBackColor = False
        '
        'labCounterB
        '
        Me.labCounterB.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterB.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterB.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterB.Location = New System.Drawing.Point(124, 112)
        Me.labCounterB.Name = "labCounterB"
        Me.labCounterB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterB.Size = New System.Drawing.Size(89, 21)
        Me.labCounterB.TabIndex = 8
        Me.labCounterB.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterA
        '
        Me.labCounterA.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterA.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterA.Location = New System.Drawing.Point(124, 74)
        Me.labCounterA.Name = "labCounterA"
        Me.labCounterA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterA.Size = New System.Drawing.Size(89, 21)
        Me.labCounterA.TabIndex = 7
        Me.labCounterA.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterL
        '
        Me.labCounterL.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterL.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterL.Location = New System.Drawing.Point(124, 34)
        Me.labCounterL.Name = "labCounterL"
        Me.labCounterL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterL.Size = New System.Drawing.Size(89, 21)
        Me.labCounterL.TabIndex = 6
        Me.labCounterL.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(107, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Counter B:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Counter A:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(107, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Life counter:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(6, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(107, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Matte Counter:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(6, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(107, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Counter M:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterMatte
        '
        Me.labCounterMatte.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterMatte.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterMatte.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterMatte.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterMatte.Location = New System.Drawing.Point(124, 26)
        Me.labCounterMatte.Name = "labCounterMatte"
        Me.labCounterMatte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterMatte.Size = New System.Drawing.Size(89, 21)
        Me.labCounterMatte.TabIndex = 13
        Me.labCounterMatte.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'labCounterM
        '
        Me.labCounterM.BackColor = System.Drawing.SystemColors.Window
        Me.labCounterM.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCounterM.Cursor = System.Windows.Forms.Cursors.Default
        Me.labCounterM.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labCounterM.Location = New System.Drawing.Point(124, 65)
        Me.labCounterM.Name = "labCounterM"
        Me.labCounterM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labCounterM.Size = New System.Drawing.Size(89, 21)
        Me.labCounterM.TabIndex = 14
        Me.labCounterM.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cmdClearM
        '
        Me.cmdClearM.AutoSize = True
        Me.cmdClearM.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearM.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearM.Location = New System.Drawing.Point(220, 60)
        Me.cmdClearM.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdClearM.Name = "cmdClearM"
        Me.cmdClearM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearM.Size = New System.Drawing.Size(64, 27)
        Me.cmdClearM.TabIndex = 15
        Me.cmdClearM.Text = "Clear M"
        Me.cmdClearM.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdClearB)
        Me.GroupBox1.Controls.Add(Me.cmdClearA)
        Me.GroupBox1.Controls.Add(Me.labCounterB)
        Me.GroupBox1.Controls.Add(Me.labCounterA)
        Me.GroupBox1.Controls.Add(Me.labCounterL)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmdGet)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 8)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(434, 160)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdGetMatte)
        Me.GroupBox2.Controls.Add(Me.cmdClearM)
        Me.GroupBox2.Controls.Add(Me.labCounterM)
        Me.GroupBox2.Controls.Add(Me.labCounterMatte)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 176)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.MaximumSize = New System.Drawing.Size(434, 111)
        Me.GroupBox2.MinimumSize = New System.Drawing.Size(434, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(434, 111)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = False
        '
        'cmdGetMatte
        '
        Me.cmdGetMatte.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetMatte.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetMatte.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetMatte.Location = New System.Drawing.Point(314, 59)
        Me.cmdGetMatte.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGetMatte.Name = "cmdGetMatte"
        Me.cmdGetMatte.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetMatte.Size = New System.Drawing.Size(104, 31)
        Me.cmdGetMatte.TabIndex = 16
        Me.cmdGetMatte.Text = "Get"
        Me.cmdGetMatte.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdGetHeadCount)
        Me.GroupBox3.Controls.Add(Me.labHeadCounter)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 295)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.MaximumSize = New System.Drawing.Size(434, 74)
        Me.GroupBox3.MinimumSize = New System.Drawing.Size(434, 74)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(434, 74)
        Me.GroupBox3.TabIndex = 19
        Me.GroupBox3.TabStop = False
        '
        'cmdGetHeadCount
        '
        Me.cmdGetHeadCount.BackColor = System.Drawing.SystemColors.Control
        Me.cmdGetHeadCount.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdGetHeadCount.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdGetHeadCount.Location = New System.Drawing.Point(314, 22)
        Me.cmdGetHeadCount.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdGetHeadCount.Name = "cmdGetHeadCount"
        Me.cmdGetHeadCount.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdGetHeadCount.Size = New System.Drawing.Size(104, 31)
        Me.cmdGetHeadCount.TabIndex = 16
        Me.cmdGetHeadCount.Text = "Get"
        Me.cmdGetHeadCount.UseVisualStyleBackColor = False
        '
        'labHeadCounter
        '
        Me.labHeadCounter.BackColor = System.Drawing.SystemColors.Window
        Me.labHeadCounter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labHeadCounter.Cursor = System.Windows.Forms.Cursors.Default
        Me.labHeadCounter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.labHeadCounter.Location = New System.Drawing.Point(124, 28)
        Me.labHeadCounter.Name = "labHeadCounter"
        Me.labHeadCounter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.labHeadCounter.Size = New System.Drawing.Size(89, 21)
        Me.labHeadCounter.TabIndex = 14
        Me.labHeadCounter.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(6, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(107, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "Head Counter:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmPrintSheetsCounter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(460, 382)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(466, 410)
        Me.MinimizeBox = False
        Me.Name = "frmPrintSheetsCounter"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents labCounterMatte As System.Windows.Forms.Label
	Public WithEvents labCounterM As System.Windows.Forms.Label
	Public WithEvents cmdClearM As System.Windows.Forms.Button
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetMatte As System.Windows.Forms.Button
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdGetHeadCount As System.Windows.Forms.Button
    Public WithEvents labHeadCounter As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
#End Region 
End Class
