<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupCWD_DS820
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Button_OutputFile As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_OutputFile = New System.Windows.Forms.Button
        Me.Button_SendToPrinter = New System.Windows.Forms.Button
        Me.Button_OutputAndSend = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cbHDM = New System.Windows.Forms.CheckBox
        Me.cbHQL = New System.Windows.Forms.CheckBox
        Me.cbRX = New System.Windows.Forms.CheckBox
        Me.tcCWDfileSelect = New System.Windows.Forms.TabControl
        Me.tabRX = New System.Windows.Forms.TabPage
        Me.cwd_RX = New DS2WTools.tmplCWDSel
        Me.tabHQL = New System.Windows.Forms.TabPage
        Me.cwd_HQL = New DS2WTools.tmplCWDSel
        Me.tabHDM = New System.Windows.Forms.TabPage
        Me.cwd_HDM = New DS2WTools.tmplCWDSel
        Me.ComboBox_CWDModel = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button_OutputRawFile = New System.Windows.Forms.Button
        Me.Button_CWDVerify = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblVerify620 = New System.Windows.Forms.Label
        Me.lblVerify610 = New System.Windows.Forms.Label
        Me.lblVerify600 = New System.Windows.Forms.Label
        Me.lblHDM_CWDVerify620 = New System.Windows.Forms.Label
        Me.lblHQL_CWDVerify620 = New System.Windows.Forms.Label
        Me.lblHDM_CWDVerify610 = New System.Windows.Forms.Label
        Me.lblRX1_CWDVerify620 = New System.Windows.Forms.Label
        Me.lblHQL_CWDVerify610 = New System.Windows.Forms.Label
        Me.lblHDM_CWDVerify600 = New System.Windows.Forms.Label
        Me.lblVerifyHDM = New System.Windows.Forms.Label
        Me.lblVerifyHQL = New System.Windows.Forms.Label
        Me.lblVerifyRX = New System.Windows.Forms.Label
        Me.lblVerify300 = New System.Windows.Forms.Label
        Me.lblHQL_CWDVerify600 = New System.Windows.Forms.Label
        Me.lblHDM_CWDVerify300 = New System.Windows.Forms.Label
        Me.lblRX1_CWDVerify610 = New System.Windows.Forms.Label
        Me.lblHQL_CWDVerify300 = New System.Windows.Forms.Label
        Me.lblRX1_CWDVerify600 = New System.Windows.Forms.Label
        Me.lblRX_CWDVerify300 = New System.Windows.Forms.Label
        Me.progberState = New System.Windows.Forms.ProgressBar
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblExecutionState = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.tcCWDfileSelect.SuspendLayout()
        Me.tabRX.SuspendLayout()
        Me.tabHQL.SuspendLayout()
        Me.tabHDM.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_OutputFile
        '
        Me.Button_OutputFile.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OutputFile.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_OutputFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_OutputFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OutputFile.Location = New System.Drawing.Point(223, 224)
        Me.Button_OutputFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_OutputFile.Name = "Button_OutputFile"
        Me.Button_OutputFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_OutputFile.Size = New System.Drawing.Size(134, 64)
        Me.Button_OutputFile.TabIndex = 2
        Me.Button_OutputFile.Text = "Output to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "   encryped CWD file"
        Me.Button_OutputFile.UseVisualStyleBackColor = False
        '
        'Button_SendToPrinter
        '
        Me.Button_SendToPrinter.BackColor = System.Drawing.SystemColors.Control
        Me.Button_SendToPrinter.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_SendToPrinter.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_SendToPrinter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_SendToPrinter.Location = New System.Drawing.Point(476, 224)
        Me.Button_SendToPrinter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_SendToPrinter.Name = "Button_SendToPrinter"
        Me.Button_SendToPrinter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_SendToPrinter.Size = New System.Drawing.Size(92, 64)
        Me.Button_SendToPrinter.TabIndex = 2
        Me.Button_SendToPrinter.Text = "Send to printer"
        Me.Button_SendToPrinter.UseVisualStyleBackColor = False
        '
        'Button_OutputAndSend
        '
        Me.Button_OutputAndSend.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OutputAndSend.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_OutputAndSend.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_OutputAndSend.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OutputAndSend.Location = New System.Drawing.Point(574, 224)
        Me.Button_OutputAndSend.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_OutputAndSend.Name = "Button_OutputAndSend"
        Me.Button_OutputAndSend.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_OutputAndSend.Size = New System.Drawing.Size(178, 64)
        Me.Button_OutputAndSend.TabIndex = 2
        Me.Button_OutputAndSend.Text = "Output to encrypted CWD file " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    with send to printer"
        Me.Button_OutputAndSend.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cbHDM)
        Me.GroupBox1.Controls.Add(Me.cbHQL)
        Me.GroupBox1.Controls.Add(Me.cbRX)
        Me.GroupBox1.Controls.Add(Me.tcCWDfileSelect)
        Me.GroupBox1.Controls.Add(Me.ComboBox_CWDModel)
        Me.GroupBox1.Controls.Add(Me.Button_SendToPrinter)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Button_OutputAndSend)
        Me.GroupBox1.Controls.Add(Me.Button_OutputRawFile)
        Me.GroupBox1.Controls.Add(Me.Button_OutputFile)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(762, 296)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Input CWD files"
        '
        'cbHDM
        '
        Me.cbHDM.AutoSize = True
        Me.cbHDM.Location = New System.Drawing.Point(108, 272)
        Me.cbHDM.Name = "cbHDM"
        Me.cbHDM.Size = New System.Drawing.Size(38, 16)
        Me.cbHDM.TabIndex = 6
        Me.cbHDM.Text = "PP"
        Me.cbHDM.UseVisualStyleBackColor = True
        '
        'cbHQL
        '
        Me.cbHQL.AutoSize = True
        Me.cbHQL.Location = New System.Drawing.Point(57, 272)
        Me.cbHQL.Name = "cbHQL"
        Me.cbHQL.Size = New System.Drawing.Size(46, 16)
        Me.cbHQL.TabIndex = 6
        Me.cbHQL.Text = "HQL"
        Me.cbHQL.UseVisualStyleBackColor = True
        '
        'cbRX
        '
        Me.cbRX.AutoSize = True
        Me.cbRX.Location = New System.Drawing.Point(6, 272)
        Me.cbRX.Name = "cbRX"
        Me.cbRX.Size = New System.Drawing.Size(39, 16)
        Me.cbRX.TabIndex = 6
        Me.cbRX.Text = "SD"
        Me.cbRX.UseVisualStyleBackColor = True
        '
        'tcCWDfileSelect
        '
        Me.tcCWDfileSelect.Controls.Add(Me.tabRX)
        Me.tcCWDfileSelect.Controls.Add(Me.tabHQL)
        Me.tcCWDfileSelect.Controls.Add(Me.tabHDM)
        Me.tcCWDfileSelect.Location = New System.Drawing.Point(6, 21)
        Me.tcCWDfileSelect.Name = "tcCWDfileSelect"
        Me.tcCWDfileSelect.SelectedIndex = 0
        Me.tcCWDfileSelect.Size = New System.Drawing.Size(750, 196)
        Me.tcCWDfileSelect.TabIndex = 11
        '
        'tabRX
        '
        Me.tabRX.Controls.Add(Me.cwd_RX)
        Me.tabRX.Location = New System.Drawing.Point(4, 22)
        Me.tabRX.Name = "tabRX"
        Me.tabRX.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRX.Size = New System.Drawing.Size(742, 170)
        Me.tabRX.TabIndex = 0
        Me.tabRX.Text = "Digital"
        Me.tabRX.UseVisualStyleBackColor = True
        '
        'cwd_RX
        '
        Me.cwd_RX.Location = New System.Drawing.Point(6, 6)
        Me.cwd_RX.Name = "cwd_RX"
        Me.cwd_RX.Padding = New System.Windows.Forms.Padding(3)
        Me.cwd_RX.Size = New System.Drawing.Size(730, 158)
        Me.cwd_RX.TabIndex = 0
        '
        'tabHQL
        '
        Me.tabHQL.Controls.Add(Me.cwd_HQL)
        Me.tabHQL.Location = New System.Drawing.Point(4, 22)
        Me.tabHQL.Name = "tabHQL"
        Me.tabHQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHQL.Size = New System.Drawing.Size(742, 170)
        Me.tabHQL.TabIndex = 1
        Me.tabHQL.Text = "HQL"
        Me.tabHQL.UseVisualStyleBackColor = True
        '
        'cwd_HQL
        '
        Me.cwd_HQL.Location = New System.Drawing.Point(6, 6)
        Me.cwd_HQL.Name = "cwd_HQL"
        Me.cwd_HQL.Padding = New System.Windows.Forms.Padding(3)
        Me.cwd_HQL.Size = New System.Drawing.Size(730, 158)
        Me.cwd_HQL.TabIndex = 0
        '
        'tabHDM
        '
        Me.tabHDM.Controls.Add(Me.cwd_HDM)
        Me.tabHDM.Location = New System.Drawing.Point(4, 22)
        Me.tabHDM.Name = "tabHDM"
        Me.tabHDM.Size = New System.Drawing.Size(742, 170)
        Me.tabHDM.TabIndex = 2
        Me.tabHDM.Text = "Pure Premium"
        Me.tabHDM.UseVisualStyleBackColor = True
        '
        'cwd_HDM
        '
        Me.cwd_HDM.Location = New System.Drawing.Point(6, 6)
        Me.cwd_HDM.Name = "cwd_HDM"
        Me.cwd_HDM.Padding = New System.Windows.Forms.Padding(3)
        Me.cwd_HDM.Size = New System.Drawing.Size(730, 158)
        Me.cwd_HDM.TabIndex = 0
        '
        'ComboBox_CWDModel
        '
        Me.ComboBox_CWDModel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_CWDModel.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ComboBox_CWDModel.FormattingEnabled = True
        Me.ComboBox_CWDModel.Items.AddRange(New Object() {"DS-821(TALSAVIA)", "DP-DS820(IXVONO)", "CX2W(ELNELOR)"})
        Me.ComboBox_CWDModel.Location = New System.Drawing.Point(55, 224)
        Me.ComboBox_CWDModel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_CWDModel.Name = "ComboBox_CWDModel"
        Me.ComboBox_CWDModel.Size = New System.Drawing.Size(140, 23)
        Me.ComboBox_CWDModel.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(14, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(35, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Model"
        '
        'Button_OutputRawFile
        '
        Me.Button_OutputRawFile.BackColor = System.Drawing.SystemColors.Control
        Me.Button_OutputRawFile.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_OutputRawFile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_OutputRawFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_OutputRawFile.Location = New System.Drawing.Point(363, 224)
        Me.Button_OutputRawFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_OutputRawFile.Name = "Button_OutputRawFile"
        Me.Button_OutputRawFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_OutputRawFile.Size = New System.Drawing.Size(107, 64)
        Me.Button_OutputRawFile.TabIndex = 2
        Me.Button_OutputRawFile.Text = "Output to " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "raw CWD file"
        Me.Button_OutputRawFile.UseVisualStyleBackColor = False
        '
        'Button_CWDVerify
        '
        Me.Button_CWDVerify.BackColor = System.Drawing.SystemColors.Control
        Me.Button_CWDVerify.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_CWDVerify.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button_CWDVerify.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_CWDVerify.Location = New System.Drawing.Point(43, 35)
        Me.Button_CWDVerify.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_CWDVerify.Name = "Button_CWDVerify"
        Me.Button_CWDVerify.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_CWDVerify.Size = New System.Drawing.Size(150, 72)
        Me.Button_CWDVerify.TabIndex = 2
        Me.Button_CWDVerify.Text = "Compare Checksum"
        Me.Button_CWDVerify.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button_CWDVerify)
        Me.GroupBox2.Controls.Add(Me.lblVerify620)
        Me.GroupBox2.Controls.Add(Me.lblVerify610)
        Me.GroupBox2.Controls.Add(Me.lblVerify600)
        Me.GroupBox2.Controls.Add(Me.lblHDM_CWDVerify620)
        Me.GroupBox2.Controls.Add(Me.lblHQL_CWDVerify620)
        Me.GroupBox2.Controls.Add(Me.lblHDM_CWDVerify610)
        Me.GroupBox2.Controls.Add(Me.lblRX1_CWDVerify620)
        Me.GroupBox2.Controls.Add(Me.lblHQL_CWDVerify610)
        Me.GroupBox2.Controls.Add(Me.lblHDM_CWDVerify600)
        Me.GroupBox2.Controls.Add(Me.lblVerifyHDM)
        Me.GroupBox2.Controls.Add(Me.lblVerifyHQL)
        Me.GroupBox2.Controls.Add(Me.lblVerifyRX)
        Me.GroupBox2.Controls.Add(Me.lblVerify300)
        Me.GroupBox2.Controls.Add(Me.lblHQL_CWDVerify600)
        Me.GroupBox2.Controls.Add(Me.lblHDM_CWDVerify300)
        Me.GroupBox2.Controls.Add(Me.lblRX1_CWDVerify610)
        Me.GroupBox2.Controls.Add(Me.lblHQL_CWDVerify300)
        Me.GroupBox2.Controls.Add(Me.lblRX1_CWDVerify600)
        Me.GroupBox2.Controls.Add(Me.lblRX_CWDVerify300)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(235, 317)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(539, 115)
        Me.GroupBox2.TabIndex = 11
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Verify (To confirmed only files that have been checked)"
        '
        'lblVerify620
        '
        Me.lblVerify620.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerify620.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerify620.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerify620.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerify620.Location = New System.Drawing.Point(458, 17)
        Me.lblVerify620.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerify620.Name = "lblVerify620"
        Me.lblVerify620.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerify620.Size = New System.Drawing.Size(65, 12)
        Me.lblVerify620.TabIndex = 4
        Me.lblVerify620.Text = "Hi-Density"
        Me.lblVerify620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVerify610
        '
        Me.lblVerify610.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerify610.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerify610.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerify610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerify610.Location = New System.Drawing.Point(387, 17)
        Me.lblVerify610.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerify610.Name = "lblVerify610"
        Me.lblVerify610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerify610.Size = New System.Drawing.Size(65, 12)
        Me.lblVerify610.TabIndex = 4
        Me.lblVerify610.Text = "Slow"
        Me.lblVerify610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVerify600
        '
        Me.lblVerify600.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerify600.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerify600.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerify600.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerify600.Location = New System.Drawing.Point(316, 17)
        Me.lblVerify600.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerify600.Name = "lblVerify600"
        Me.lblVerify600.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerify600.Size = New System.Drawing.Size(65, 12)
        Me.lblVerify600.TabIndex = 4
        Me.lblVerify600.Text = "600"
        Me.lblVerify600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDM_CWDVerify620
        '
        Me.lblHDM_CWDVerify620.BackColor = System.Drawing.SystemColors.Window
        Me.lblHDM_CWDVerify620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHDM_CWDVerify620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHDM_CWDVerify620.Location = New System.Drawing.Point(458, 87)
        Me.lblHDM_CWDVerify620.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHDM_CWDVerify620.Name = "lblHDM_CWDVerify620"
        Me.lblHDM_CWDVerify620.Size = New System.Drawing.Size(65, 20)
        Me.lblHDM_CWDVerify620.TabIndex = 5
        Me.lblHDM_CWDVerify620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHQL_CWDVerify620
        '
        Me.lblHQL_CWDVerify620.BackColor = System.Drawing.SystemColors.Window
        Me.lblHQL_CWDVerify620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHQL_CWDVerify620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHQL_CWDVerify620.Location = New System.Drawing.Point(458, 61)
        Me.lblHQL_CWDVerify620.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHQL_CWDVerify620.Name = "lblHQL_CWDVerify620"
        Me.lblHQL_CWDVerify620.Size = New System.Drawing.Size(65, 20)
        Me.lblHQL_CWDVerify620.TabIndex = 5
        Me.lblHQL_CWDVerify620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDM_CWDVerify610
        '
        Me.lblHDM_CWDVerify610.BackColor = System.Drawing.SystemColors.Window
        Me.lblHDM_CWDVerify610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHDM_CWDVerify610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHDM_CWDVerify610.Location = New System.Drawing.Point(387, 87)
        Me.lblHDM_CWDVerify610.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHDM_CWDVerify610.Name = "lblHDM_CWDVerify610"
        Me.lblHDM_CWDVerify610.Size = New System.Drawing.Size(65, 20)
        Me.lblHDM_CWDVerify610.TabIndex = 5
        Me.lblHDM_CWDVerify610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRX1_CWDVerify620
        '
        Me.lblRX1_CWDVerify620.BackColor = System.Drawing.SystemColors.Window
        Me.lblRX1_CWDVerify620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRX1_CWDVerify620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRX1_CWDVerify620.Location = New System.Drawing.Point(458, 35)
        Me.lblRX1_CWDVerify620.Margin = New System.Windows.Forms.Padding(3)
        Me.lblRX1_CWDVerify620.Name = "lblRX1_CWDVerify620"
        Me.lblRX1_CWDVerify620.Size = New System.Drawing.Size(65, 20)
        Me.lblRX1_CWDVerify620.TabIndex = 5
        Me.lblRX1_CWDVerify620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHQL_CWDVerify610
        '
        Me.lblHQL_CWDVerify610.BackColor = System.Drawing.SystemColors.Window
        Me.lblHQL_CWDVerify610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHQL_CWDVerify610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHQL_CWDVerify610.Location = New System.Drawing.Point(387, 61)
        Me.lblHQL_CWDVerify610.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHQL_CWDVerify610.Name = "lblHQL_CWDVerify610"
        Me.lblHQL_CWDVerify610.Size = New System.Drawing.Size(65, 20)
        Me.lblHQL_CWDVerify610.TabIndex = 5
        Me.lblHQL_CWDVerify610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDM_CWDVerify600
        '
        Me.lblHDM_CWDVerify600.BackColor = System.Drawing.SystemColors.Window
        Me.lblHDM_CWDVerify600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHDM_CWDVerify600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHDM_CWDVerify600.Location = New System.Drawing.Point(316, 87)
        Me.lblHDM_CWDVerify600.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHDM_CWDVerify600.Name = "lblHDM_CWDVerify600"
        Me.lblHDM_CWDVerify600.Size = New System.Drawing.Size(65, 20)
        Me.lblHDM_CWDVerify600.TabIndex = 5
        Me.lblHDM_CWDVerify600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblVerifyHDM
        '
        Me.lblVerifyHDM.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerifyHDM.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerifyHDM.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVerifyHDM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerifyHDM.Location = New System.Drawing.Point(199, 91)
        Me.lblVerifyHDM.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerifyHDM.Name = "lblVerifyHDM"
        Me.lblVerifyHDM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerifyHDM.Size = New System.Drawing.Size(40, 12)
        Me.lblVerifyHDM.TabIndex = 4
        Me.lblVerifyHDM.Text = "PP"
        Me.lblVerifyHDM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVerifyHQL
        '
        Me.lblVerifyHQL.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerifyHQL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerifyHQL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVerifyHQL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerifyHQL.Location = New System.Drawing.Point(199, 65)
        Me.lblVerifyHQL.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerifyHQL.Name = "lblVerifyHQL"
        Me.lblVerifyHQL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerifyHQL.Size = New System.Drawing.Size(40, 12)
        Me.lblVerifyHQL.TabIndex = 4
        Me.lblVerifyHQL.Text = "HQL"
        Me.lblVerifyHQL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVerifyRX
        '
        Me.lblVerifyRX.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerifyRX.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerifyRX.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblVerifyRX.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerifyRX.Location = New System.Drawing.Point(199, 39)
        Me.lblVerifyRX.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerifyRX.Name = "lblVerifyRX"
        Me.lblVerifyRX.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerifyRX.Size = New System.Drawing.Size(40, 12)
        Me.lblVerifyRX.TabIndex = 4
        Me.lblVerifyRX.Text = "SD"
        Me.lblVerifyRX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVerify300
        '
        Me.lblVerify300.BackColor = System.Drawing.SystemColors.Control
        Me.lblVerify300.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVerify300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVerify300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVerify300.Location = New System.Drawing.Point(245, 17)
        Me.lblVerify300.Margin = New System.Windows.Forms.Padding(3)
        Me.lblVerify300.Name = "lblVerify300"
        Me.lblVerify300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVerify300.Size = New System.Drawing.Size(65, 12)
        Me.lblVerify300.TabIndex = 4
        Me.lblVerify300.Text = "300"
        Me.lblVerify300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHQL_CWDVerify600
        '
        Me.lblHQL_CWDVerify600.BackColor = System.Drawing.SystemColors.Window
        Me.lblHQL_CWDVerify600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHQL_CWDVerify600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHQL_CWDVerify600.Location = New System.Drawing.Point(316, 61)
        Me.lblHQL_CWDVerify600.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHQL_CWDVerify600.Name = "lblHQL_CWDVerify600"
        Me.lblHQL_CWDVerify600.Size = New System.Drawing.Size(65, 20)
        Me.lblHQL_CWDVerify600.TabIndex = 5
        Me.lblHQL_CWDVerify600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHDM_CWDVerify300
        '
        Me.lblHDM_CWDVerify300.BackColor = System.Drawing.SystemColors.Window
        Me.lblHDM_CWDVerify300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHDM_CWDVerify300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHDM_CWDVerify300.Location = New System.Drawing.Point(245, 87)
        Me.lblHDM_CWDVerify300.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHDM_CWDVerify300.Name = "lblHDM_CWDVerify300"
        Me.lblHDM_CWDVerify300.Size = New System.Drawing.Size(65, 20)
        Me.lblHDM_CWDVerify300.TabIndex = 5
        Me.lblHDM_CWDVerify300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRX1_CWDVerify610
        '
        Me.lblRX1_CWDVerify610.BackColor = System.Drawing.SystemColors.Window
        Me.lblRX1_CWDVerify610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRX1_CWDVerify610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRX1_CWDVerify610.Location = New System.Drawing.Point(387, 35)
        Me.lblRX1_CWDVerify610.Margin = New System.Windows.Forms.Padding(3)
        Me.lblRX1_CWDVerify610.Name = "lblRX1_CWDVerify610"
        Me.lblRX1_CWDVerify610.Size = New System.Drawing.Size(65, 20)
        Me.lblRX1_CWDVerify610.TabIndex = 5
        Me.lblRX1_CWDVerify610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHQL_CWDVerify300
        '
        Me.lblHQL_CWDVerify300.BackColor = System.Drawing.SystemColors.Window
        Me.lblHQL_CWDVerify300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblHQL_CWDVerify300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHQL_CWDVerify300.Location = New System.Drawing.Point(245, 61)
        Me.lblHQL_CWDVerify300.Margin = New System.Windows.Forms.Padding(3)
        Me.lblHQL_CWDVerify300.Name = "lblHQL_CWDVerify300"
        Me.lblHQL_CWDVerify300.Size = New System.Drawing.Size(65, 20)
        Me.lblHQL_CWDVerify300.TabIndex = 5
        Me.lblHQL_CWDVerify300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRX1_CWDVerify600
        '
        Me.lblRX1_CWDVerify600.BackColor = System.Drawing.SystemColors.Window
        Me.lblRX1_CWDVerify600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRX1_CWDVerify600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRX1_CWDVerify600.Location = New System.Drawing.Point(316, 35)
        Me.lblRX1_CWDVerify600.Margin = New System.Windows.Forms.Padding(3)
        Me.lblRX1_CWDVerify600.Name = "lblRX1_CWDVerify600"
        Me.lblRX1_CWDVerify600.Size = New System.Drawing.Size(65, 20)
        Me.lblRX1_CWDVerify600.TabIndex = 5
        Me.lblRX1_CWDVerify600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRX_CWDVerify300
        '
        Me.lblRX_CWDVerify300.BackColor = System.Drawing.SystemColors.Window
        Me.lblRX_CWDVerify300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRX_CWDVerify300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRX_CWDVerify300.Location = New System.Drawing.Point(245, 35)
        Me.lblRX_CWDVerify300.Margin = New System.Windows.Forms.Padding(3)
        Me.lblRX_CWDVerify300.Name = "lblRX_CWDVerify300"
        Me.lblRX_CWDVerify300.Size = New System.Drawing.Size(65, 20)
        Me.lblRX_CWDVerify300.TabIndex = 5
        Me.lblRX_CWDVerify300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'progberState
        '
        Me.progberState.Location = New System.Drawing.Point(6, 87)
        Me.progberState.Name = "progberState"
        Me.progberState.Size = New System.Drawing.Size(205, 23)
        Me.progberState.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 21)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "State:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblExecutionState)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.progberState)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 316)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(217, 117)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Execution Statte"
        '
        'lblExecutionState
        '
        Me.lblExecutionState.BackColor = System.Drawing.SystemColors.Window
        Me.lblExecutionState.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblExecutionState.Location = New System.Drawing.Point(6, 42)
        Me.lblExecutionState.Margin = New System.Windows.Forms.Padding(3)
        Me.lblExecutionState.Name = "lblExecutionState"
        Me.lblExecutionState.Size = New System.Drawing.Size(204, 40)
        Me.lblExecutionState.TabIndex = 13
        Me.lblExecutionState.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSetupCWD_DS820
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(786, 445)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(792, 473)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(792, 473)
        Me.Name = "frmSetupCWD_DS820"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Setup of CWD Data"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tcCWDfileSelect.ResumeLayout(False)
        Me.tabRX.ResumeLayout(False)
        Me.tabHQL.ResumeLayout(False)
        Me.tabHDM.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Button_SendToPrinter As System.Windows.Forms.Button
    Public WithEvents Button_OutputAndSend As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents Button_CWDVerify As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents lblVerify610 As System.Windows.Forms.Label
    Public WithEvents lblVerify600 As System.Windows.Forms.Label
    Public WithEvents lblVerify300 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_CWDModel As System.Windows.Forms.ComboBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblRX1_CWDVerify610 As System.Windows.Forms.Label
    Friend WithEvents lblRX1_CWDVerify600 As System.Windows.Forms.Label
    Friend WithEvents lblRX_CWDVerify300 As System.Windows.Forms.Label
    Public WithEvents Button_OutputRawFile As System.Windows.Forms.Button
    Friend WithEvents tcCWDfileSelect As System.Windows.Forms.TabControl
    Friend WithEvents tabRX As System.Windows.Forms.TabPage
    Friend WithEvents tabHQL As System.Windows.Forms.TabPage
    Friend WithEvents cwd_RX As tmplCWDSel
    Friend WithEvents tabHDM As System.Windows.Forms.TabPage
    Friend WithEvents cwd_HQL As tmplCWDSel
    Friend WithEvents cwd_HDM As tmplCWDSel
    Public WithEvents lblVerify620 As System.Windows.Forms.Label
    Friend WithEvents lblRX1_CWDVerify620 As System.Windows.Forms.Label
    Friend WithEvents cbHDM As System.Windows.Forms.CheckBox
    Friend WithEvents cbHQL As System.Windows.Forms.CheckBox
    Friend WithEvents cbRX As System.Windows.Forms.CheckBox
    Friend WithEvents lblHDM_CWDVerify620 As System.Windows.Forms.Label
    Friend WithEvents lblHQL_CWDVerify620 As System.Windows.Forms.Label
    Friend WithEvents lblHDM_CWDVerify610 As System.Windows.Forms.Label
    Friend WithEvents lblHQL_CWDVerify610 As System.Windows.Forms.Label
    Friend WithEvents lblHDM_CWDVerify600 As System.Windows.Forms.Label
    Friend WithEvents lblHQL_CWDVerify600 As System.Windows.Forms.Label
    Friend WithEvents lblHDM_CWDVerify300 As System.Windows.Forms.Label
    Friend WithEvents lblHQL_CWDVerify300 As System.Windows.Forms.Label
    Public WithEvents lblVerifyHDM As System.Windows.Forms.Label
    Public WithEvents lblVerifyHQL As System.Windows.Forms.Label
    Public WithEvents lblVerifyRX As System.Windows.Forms.Label
    Friend WithEvents progberState As System.Windows.Forms.ProgressBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblExecutionState As System.Windows.Forms.Label
End Class
