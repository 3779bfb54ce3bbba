<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmplCWDSel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button_CWDOpen300 = New System.Windows.Forms.Button()
        Me.Button_CWDOpen610 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_CWDOpen600 = New System.Windows.Forms.Button()
        Me.Label_CWDFile300 = New System.Windows.Forms.Label()
        Me.Label_Encryption300 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum300 = New System.Windows.Forms.Label()
        Me.Label_CWDFile600 = New System.Windows.Forms.Label()
        Me.Label_Encryption600 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum600 = New System.Windows.Forms.Label()
        Me.CheckBox_CWD610 = New System.Windows.Forms.CheckBox()
        Me.Label_CWDFile610 = New System.Windows.Forms.Label()
        Me.Label_Encryption610 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum610 = New System.Windows.Forms.Label()
        Me.CheckBox_CWD600 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CWD300 = New System.Windows.Forms.CheckBox()
        Me.Button_CWDOpen620 = New System.Windows.Forms.Button()
        Me.CheckBox_CWD620 = New System.Windows.Forms.CheckBox()
        Me.Label_CWDFile620 = New System.Windows.Forms.Label()
        Me.Label_Encryption620 = New System.Windows.Forms.Label()
        Me.Label_CWDChecksum620 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Button_CWDOpen300
        '
        Me.Button_CWDOpen300.Location = New System.Drawing.Point(6, 24)
        Me.Button_CWDOpen300.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_CWDOpen300.Name = "Button_CWDOpen300"
        Me.Button_CWDOpen300.Size = New System.Drawing.Size(54, 26)
        Me.Button_CWDOpen300.TabIndex = 25
        Me.Button_CWDOpen300.Text = "Open"
        Me.Button_CWDOpen300.UseVisualStyleBackColor = True
        '
        'Button_CWDOpen610
        '
        Me.Button_CWDOpen610.Location = New System.Drawing.Point(6, 92)
        Me.Button_CWDOpen610.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_CWDOpen610.Name = "Button_CWDOpen610"
        Me.Button_CWDOpen610.Size = New System.Drawing.Size(54, 26)
        Me.Button_CWDOpen610.TabIndex = 26
        Me.Button_CWDOpen610.Text = "Open"
        Me.Button_CWDOpen610.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(134, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(100, 12)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "CWD file name "
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(664, 6)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(60, 12)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Encryption"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(598, 6)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(60, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Checksum"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_CWDOpen600
        '
        Me.Button_CWDOpen600.Location = New System.Drawing.Point(6, 58)
        Me.Button_CWDOpen600.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_CWDOpen600.Name = "Button_CWDOpen600"
        Me.Button_CWDOpen600.Size = New System.Drawing.Size(54, 26)
        Me.Button_CWDOpen600.TabIndex = 27
        Me.Button_CWDOpen600.Text = "Open"
        Me.Button_CWDOpen600.UseVisualStyleBackColor = True
        '
        'Label_CWDFile300
        '
        Me.Label_CWDFile300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile300.Location = New System.Drawing.Point(134, 24)
        Me.Label_CWDFile300.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDFile300.Name = "Label_CWDFile300"
        Me.Label_CWDFile300.Size = New System.Drawing.Size(458, 26)
        Me.Label_CWDFile300.TabIndex = 21
        Me.Label_CWDFile300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encryption300
        '
        Me.Label_Encryption300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_Encryption300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Encryption300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Encryption300.Location = New System.Drawing.Point(664, 24)
        Me.Label_Encryption300.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Encryption300.Name = "Label_Encryption300"
        Me.Label_Encryption300.Size = New System.Drawing.Size(60, 26)
        Me.Label_Encryption300.TabIndex = 20
        Me.Label_Encryption300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum300
        '
        Me.Label_CWDChecksum300.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum300.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum300.Location = New System.Drawing.Point(598, 24)
        Me.Label_CWDChecksum300.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDChecksum300.Name = "Label_CWDChecksum300"
        Me.Label_CWDChecksum300.Size = New System.Drawing.Size(60, 26)
        Me.Label_CWDChecksum300.TabIndex = 19
        Me.Label_CWDChecksum300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDFile600
        '
        Me.Label_CWDFile600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile600.Location = New System.Drawing.Point(134, 58)
        Me.Label_CWDFile600.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDFile600.Name = "Label_CWDFile600"
        Me.Label_CWDFile600.Size = New System.Drawing.Size(458, 26)
        Me.Label_CWDFile600.TabIndex = 14
        Me.Label_CWDFile600.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encryption600
        '
        Me.Label_Encryption600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_Encryption600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Encryption600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Encryption600.Location = New System.Drawing.Point(664, 56)
        Me.Label_Encryption600.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Encryption600.Name = "Label_Encryption600"
        Me.Label_Encryption600.Size = New System.Drawing.Size(60, 26)
        Me.Label_Encryption600.TabIndex = 15
        Me.Label_Encryption600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum600
        '
        Me.Label_CWDChecksum600.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum600.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum600.Location = New System.Drawing.Point(598, 58)
        Me.Label_CWDChecksum600.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDChecksum600.Name = "Label_CWDChecksum600"
        Me.Label_CWDChecksum600.Size = New System.Drawing.Size(60, 26)
        Me.Label_CWDChecksum600.TabIndex = 16
        Me.Label_CWDChecksum600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_CWD610
        '
        Me.CheckBox_CWD610.AutoSize = True
        Me.CheckBox_CWD610.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_CWD610.Location = New System.Drawing.Point(66, 98)
        Me.CheckBox_CWD610.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox_CWD610.Name = "CheckBox_CWD610"
        Me.CheckBox_CWD610.Size = New System.Drawing.Size(51, 18)
        Me.CheckBox_CWD610.TabIndex = 24
        Me.CheckBox_CWD610.Text = "Slow"
        Me.CheckBox_CWD610.UseVisualStyleBackColor = True
        '
        'Label_CWDFile610
        '
        Me.Label_CWDFile610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile610.Location = New System.Drawing.Point(134, 92)
        Me.Label_CWDFile610.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDFile610.Name = "Label_CWDFile610"
        Me.Label_CWDFile610.Size = New System.Drawing.Size(458, 26)
        Me.Label_CWDFile610.TabIndex = 17
        Me.Label_CWDFile610.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encryption610
        '
        Me.Label_Encryption610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_Encryption610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Encryption610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Encryption610.Location = New System.Drawing.Point(664, 92)
        Me.Label_Encryption610.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Encryption610.Name = "Label_Encryption610"
        Me.Label_Encryption610.Size = New System.Drawing.Size(60, 26)
        Me.Label_Encryption610.TabIndex = 13
        Me.Label_Encryption610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum610
        '
        Me.Label_CWDChecksum610.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum610.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum610.Location = New System.Drawing.Point(598, 92)
        Me.Label_CWDChecksum610.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDChecksum610.Name = "Label_CWDChecksum610"
        Me.Label_CWDChecksum610.Size = New System.Drawing.Size(60, 26)
        Me.Label_CWDChecksum610.TabIndex = 18
        Me.Label_CWDChecksum610.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_CWD600
        '
        Me.CheckBox_CWD600.AutoSize = True
        Me.CheckBox_CWD600.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_CWD600.Location = New System.Drawing.Point(66, 64)
        Me.CheckBox_CWD600.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox_CWD600.Name = "CheckBox_CWD600"
        Me.CheckBox_CWD600.Size = New System.Drawing.Size(44, 18)
        Me.CheckBox_CWD600.TabIndex = 22
        Me.CheckBox_CWD600.Text = "600"
        Me.CheckBox_CWD600.UseVisualStyleBackColor = True
        '
        'CheckBox_CWD300
        '
        Me.CheckBox_CWD300.AutoSize = True
        Me.CheckBox_CWD300.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_CWD300.Location = New System.Drawing.Point(66, 30)
        Me.CheckBox_CWD300.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox_CWD300.Name = "CheckBox_CWD300"
        Me.CheckBox_CWD300.Size = New System.Drawing.Size(44, 18)
        Me.CheckBox_CWD300.TabIndex = 23
        Me.CheckBox_CWD300.Text = "300"
        Me.CheckBox_CWD300.UseVisualStyleBackColor = True
        '
        'Button_CWDOpen620
        '
        Me.Button_CWDOpen620.Location = New System.Drawing.Point(6, 126)
        Me.Button_CWDOpen620.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_CWDOpen620.Name = "Button_CWDOpen620"
        Me.Button_CWDOpen620.Size = New System.Drawing.Size(54, 26)
        Me.Button_CWDOpen620.TabIndex = 32
        Me.Button_CWDOpen620.Text = "Open"
        Me.Button_CWDOpen620.UseVisualStyleBackColor = True
        '
        'CheckBox_CWD620
        '
        Me.CheckBox_CWD620.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.CheckBox_CWD620.AutoSize = True
        Me.CheckBox_CWD620.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_CWD620.Location = New System.Drawing.Point(66, 123)
        Me.CheckBox_CWD620.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CheckBox_CWD620.Name = "CheckBox_CWD620"
        Me.CheckBox_CWD620.Size = New System.Drawing.Size(62, 32)
        Me.CheckBox_CWD620.TabIndex = 31
        Me.CheckBox_CWD620.Text = "Hi-" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Density"
        Me.CheckBox_CWD620.UseVisualStyleBackColor = True
        '
        'Label_CWDFile620
        '
        Me.Label_CWDFile620.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDFile620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDFile620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDFile620.Location = New System.Drawing.Point(134, 126)
        Me.Label_CWDFile620.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDFile620.Name = "Label_CWDFile620"
        Me.Label_CWDFile620.Size = New System.Drawing.Size(458, 26)
        Me.Label_CWDFile620.TabIndex = 29
        Me.Label_CWDFile620.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Encryption620
        '
        Me.Label_Encryption620.BackColor = System.Drawing.SystemColors.Window
        Me.Label_Encryption620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Encryption620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_Encryption620.Location = New System.Drawing.Point(664, 126)
        Me.Label_Encryption620.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Encryption620.Name = "Label_Encryption620"
        Me.Label_Encryption620.Size = New System.Drawing.Size(60, 26)
        Me.Label_Encryption620.TabIndex = 28
        Me.Label_Encryption620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_CWDChecksum620
        '
        Me.Label_CWDChecksum620.BackColor = System.Drawing.SystemColors.Window
        Me.Label_CWDChecksum620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CWDChecksum620.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label_CWDChecksum620.Location = New System.Drawing.Point(598, 126)
        Me.Label_CWDChecksum620.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_CWDChecksum620.Name = "Label_CWDChecksum620"
        Me.Label_CWDChecksum620.Size = New System.Drawing.Size(60, 26)
        Me.Label_CWDChecksum620.TabIndex = 30
        Me.Label_CWDChecksum620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmplCWDSel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button_CWDOpen620)
        Me.Controls.Add(Me.CheckBox_CWD620)
        Me.Controls.Add(Me.Label_CWDFile620)
        Me.Controls.Add(Me.Label_Encryption620)
        Me.Controls.Add(Me.Label_CWDChecksum620)
        Me.Controls.Add(Me.Button_CWDOpen300)
        Me.Controls.Add(Me.Button_CWDOpen610)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button_CWDOpen600)
        Me.Controls.Add(Me.Label_CWDFile300)
        Me.Controls.Add(Me.Label_Encryption300)
        Me.Controls.Add(Me.Label_CWDChecksum300)
        Me.Controls.Add(Me.Label_CWDFile600)
        Me.Controls.Add(Me.Label_Encryption600)
        Me.Controls.Add(Me.Label_CWDChecksum600)
        Me.Controls.Add(Me.CheckBox_CWD610)
        Me.Controls.Add(Me.Label_CWDFile610)
        Me.Controls.Add(Me.Label_Encryption610)
        Me.Controls.Add(Me.Label_CWDChecksum610)
        Me.Controls.Add(Me.CheckBox_CWD600)
        Me.Controls.Add(Me.CheckBox_CWD300)
        Me.Name = "tmplCWDSel"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.Size = New System.Drawing.Size(730, 158)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_CWDOpen300 As System.Windows.Forms.Button
    Friend WithEvents Button_CWDOpen610 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_CWDOpen600 As System.Windows.Forms.Button
    Friend WithEvents Label_CWDFile300 As System.Windows.Forms.Label
    Friend WithEvents Label_Encryption300 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum300 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDFile600 As System.Windows.Forms.Label
    Friend WithEvents Label_Encryption600 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum600 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_CWD610 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_CWDFile610 As System.Windows.Forms.Label
    Friend WithEvents Label_Encryption610 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum610 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_CWD600 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_CWD300 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_CWDOpen620 As System.Windows.Forms.Button
    Friend WithEvents CheckBox_CWD620 As System.Windows.Forms.CheckBox
    Friend WithEvents Label_CWDFile620 As System.Windows.Forms.Label
    Friend WithEvents Label_Encryption620 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum620 As System.Windows.Forms.Label

End Class
