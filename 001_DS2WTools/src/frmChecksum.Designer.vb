<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChecksum
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents Button_Get As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button_Get = New System.Windows.Forms.Button
        Me.tbCWDVersionCheck = New System.Windows.Forms.TabControl
        Me.tbRX = New System.Windows.Forms.TabPage
        Me.TmplCWD_RX = New DS2WTools.tmplCWD
        Me.tbHQL = New System.Windows.Forms.TabPage
        Me.TmplCWD_HQL = New DS2WTools.tmplCWD
        Me.tbHDM = New System.Windows.Forms.TabPage
        Me.TmplCWD_HDM = New DS2WTools.tmplCWD
        Me.Button_Clear = New System.Windows.Forms.Button
        Me.tbCWDVersionCheck.SuspendLayout()
        Me.tbRX.SuspendLayout()
        Me.tbHQL.SuspendLayout()
        Me.tbHDM.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Get
        '
        Me.Button_Get.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Get.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Get.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_Get.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Get.Location = New System.Drawing.Point(320, 154)
        Me.Button_Get.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Get.Name = "Button_Get"
        Me.Button_Get.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Get.Size = New System.Drawing.Size(96, 31)
        Me.Button_Get.TabIndex = 2
        Me.Button_Get.Text = "Get"
        Me.Button_Get.UseVisualStyleBackColor = False
        '
        'tbCWDVersionCheck
        '
        Me.tbCWDVersionCheck.Controls.Add(Me.tbRX)
        Me.tbCWDVersionCheck.Controls.Add(Me.tbHQL)
        Me.tbCWDVersionCheck.Controls.Add(Me.tbHDM)
        Me.tbCWDVersionCheck.Location = New System.Drawing.Point(12, 12)
        Me.tbCWDVersionCheck.Name = "tbCWDVersionCheck"
        Me.tbCWDVersionCheck.SelectedIndex = 0
        Me.tbCWDVersionCheck.Size = New System.Drawing.Size(404, 135)
        Me.tbCWDVersionCheck.TabIndex = 3
        '
        'tbRX
        '
        Me.tbRX.Controls.Add(Me.TmplCWD_RX)
        Me.tbRX.Location = New System.Drawing.Point(4, 24)
        Me.tbRX.Name = "tbRX"
        Me.tbRX.Padding = New System.Windows.Forms.Padding(3)
        Me.tbRX.Size = New System.Drawing.Size(396, 107)
        Me.tbRX.TabIndex = 0
        Me.tbRX.Text = "Digital"
        Me.tbRX.UseVisualStyleBackColor = True
        '
        'TmplCWD_RX
        '
        Me.TmplCWD_RX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_RX.Location = New System.Drawing.Point(3, 3)
        Me.TmplCWD_RX.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_RX.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_RX.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_RX.Name = "TmplCWD_RX"
        Me.TmplCWD_RX.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_RX.TabIndex = 0
        '
        'tbHQL
        '
        Me.tbHQL.Controls.Add(Me.TmplCWD_HQL)
        Me.tbHQL.Location = New System.Drawing.Point(4, 24)
        Me.tbHQL.Name = "tbHQL"
        Me.tbHQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tbHQL.Size = New System.Drawing.Size(396, 107)
        Me.tbHQL.TabIndex = 1
        Me.tbHQL.Text = "HQL"
        Me.tbHQL.UseVisualStyleBackColor = True
        '
        'TmplCWD_HQL
        '
        Me.TmplCWD_HQL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_HQL.Location = New System.Drawing.Point(3, 3)
        Me.TmplCWD_HQL.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_HQL.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.Name = "TmplCWD_HQL"
        Me.TmplCWD_HQL.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HQL.TabIndex = 0
        '
        'tbHDM
        '
        Me.tbHDM.Controls.Add(Me.TmplCWD_HDM)
        Me.tbHDM.Location = New System.Drawing.Point(4, 24)
        Me.tbHDM.Name = "tbHDM"
        Me.tbHDM.Size = New System.Drawing.Size(396, 107)
        Me.tbHDM.TabIndex = 2
        Me.tbHDM.Text = "Pure Premium"
        Me.tbHDM.UseVisualStyleBackColor = True
        '
        'TmplCWD_HDM
        '
        Me.TmplCWD_HDM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TmplCWD_HDM.Location = New System.Drawing.Point(3, 3)
        Me.TmplCWD_HDM.Margin = New System.Windows.Forms.Padding(0)
        Me.TmplCWD_HDM.MaximumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.MinimumSize = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.Name = "TmplCWD_HDM"
        Me.TmplCWD_HDM.Size = New System.Drawing.Size(390, 101)
        Me.TmplCWD_HDM.TabIndex = 0
        '
        'Button_Clear
        '
        Me.Button_Clear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button_Clear.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Clear.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Button_Clear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button_Clear.Location = New System.Drawing.Point(12, 154)
        Me.Button_Clear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button_Clear.Size = New System.Drawing.Size(86, 31)
        Me.Button_Clear.TabIndex = 2
        Me.Button_Clear.Text = "Clear"
        Me.Button_Clear.UseVisualStyleBackColor = False
        '
        'frmChecksum
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(428, 198)
        Me.Controls.Add(Me.tbCWDVersionCheck)
        Me.Controls.Add(Me.Button_Clear)
        Me.Controls.Add(Me.Button_Get)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(3, 29)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(434, 226)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(434, 226)
        Me.Name = "frmChecksum"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "CWD Version Check"
        Me.tbCWDVersionCheck.ResumeLayout(False)
        Me.tbRX.ResumeLayout(False)
        Me.tbHQL.ResumeLayout(False)
        Me.tbHDM.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tbCWDVersionCheck As System.Windows.Forms.TabControl
    Friend WithEvents tbRX As System.Windows.Forms.TabPage
    Friend WithEvents tbHQL As System.Windows.Forms.TabPage
    Friend WithEvents TmplCWD_RX As DS2WTools.tmplCWD
    Friend WithEvents tbHDM As System.Windows.Forms.TabPage
    Friend WithEvents TmplCWD_HQL As DS2WTools.tmplCWD
    Friend WithEvents TmplCWD_HDM As DS2WTools.tmplCWD
    Public WithEvents Button_Clear As System.Windows.Forms.Button
End Class
