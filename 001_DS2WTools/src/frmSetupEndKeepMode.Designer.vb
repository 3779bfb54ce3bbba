<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSetupEndKeepMode
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.ComboBox_SW = New System.Windows.Forms.ComboBox
        Me.Button_Setup = New System.Windows.Forms.Button
        Me.Button_Get = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ComboBox_SW
        '
        Me.ComboBox_SW.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_SW.FormattingEnabled = True
        Me.ComboBox_SW.Items.AddRange(New Object() {"Enable", "Disable"})
        Me.ComboBox_SW.Location = New System.Drawing.Point(132, 21)
        Me.ComboBox_SW.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ComboBox_SW.Name = "ComboBox_SW"
        Me.ComboBox_SW.Size = New System.Drawing.Size(118, 23)
        Me.ComboBox_SW.TabIndex = 0
        '
        'Button_Setup
        '
        Me.Button_Setup.Enabled = False
        Me.Button_Setup.Location = New System.Drawing.Point(148, 95)
        Me.Button_Setup.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Setup.Name = "Button_Setup"
        Me.Button_Setup.Size = New System.Drawing.Size(104, 31)
        Me.Button_Setup.TabIndex = 1
        Me.Button_Setup.Text = "Setup"
        Me.Button_Setup.UseVisualStyleBackColor = True
        '
        'Button_Get
        '
        Me.Button_Get.Location = New System.Drawing.Point(148, 60)
        Me.Button_Get.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_Get.Name = "Button_Get"
        Me.Button_Get.Size = New System.Drawing.Size(104, 31)
        Me.Button_Get.TabIndex = 1
        Me.Button_Get.Text = "Get"
        Me.Button_Get.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 32)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "End Keep Mode:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmSetupEndKeepMode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(269, 142)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button_Get)
        Me.Controls.Add(Me.Button_Setup)
        Me.Controls.Add(Me.ComboBox_SW)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(285, 180)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(285, 180)
        Me.Name = "frmSetupEndKeepMode"
        Me.ShowIcon = False
        Me.Text = "Setup of End Keep Mode"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ComboBox_SW As System.Windows.Forms.ComboBox
    Friend WithEvents Button_Setup As System.Windows.Forms.Button
    Friend WithEvents Button_Get As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
