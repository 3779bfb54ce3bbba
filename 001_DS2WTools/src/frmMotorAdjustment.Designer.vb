<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMotorAdjustment
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Button_GetResult = New System.Windows.Forms.Button()
        Me.Button_AdjMotor = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label_CorrValue = New System.Windows.Forms.Label()
        Me.Label_AdjMotorStatus = New System.Windows.Forms.Label()
        Me.Timer_PolResult = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdHCDLoad = New System.Windows.Forms.Button()
        Me.cmdHCDWrite = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_GetResult
        '
        Me.Button_GetResult.Location = New System.Drawing.Point(146, 95)
        Me.Button_GetResult.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetResult.Name = "Button_GetResult"
        Me.Button_GetResult.Size = New System.Drawing.Size(108, 34)
        Me.Button_GetResult.TabIndex = 4
        Me.Button_GetResult.Text = "Get"
        Me.Button_GetResult.UseVisualStyleBackColor = True
        '
        'Button_AdjMotor
        '
        Me.Button_AdjMotor.Location = New System.Drawing.Point(13, 95)
        Me.Button_AdjMotor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_AdjMotor.Name = "Button_AdjMotor"
        Me.Button_AdjMotor.Size = New System.Drawing.Size(108, 34)
        Me.Button_AdjMotor.TabIndex = 3
        Me.Button_AdjMotor.Text = "Adjust && Get"
        Me.Button_AdjMotor.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(13, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(98, 32)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "Correction Value"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 15)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(94, 29)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Status"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_CorrValue
        '
        Me.Label_CorrValue.BackColor = System.Drawing.Color.White
        Me.Label_CorrValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_CorrValue.Location = New System.Drawing.Point(115, 55)
        Me.Label_CorrValue.Name = "Label_CorrValue"
        Me.Label_CorrValue.Size = New System.Drawing.Size(81, 23)
        Me.Label_CorrValue.TabIndex = 10
        Me.Label_CorrValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AdjMotorStatus
        '
        Me.Label_AdjMotorStatus.BackColor = System.Drawing.Color.White
        Me.Label_AdjMotorStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AdjMotorStatus.Location = New System.Drawing.Point(115, 11)
        Me.Label_AdjMotorStatus.Name = "Label_AdjMotorStatus"
        Me.Label_AdjMotorStatus.Size = New System.Drawing.Size(81, 23)
        Me.Label_AdjMotorStatus.TabIndex = 11
        Me.Label_AdjMotorStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_PolResult
        '
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdHCDLoad)
        Me.GroupBox1.Controls.Add(Me.cmdHCDWrite)
        Me.GroupBox1.Location = New System.Drawing.Point(315, 15)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(278, 78)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Motor Correction Data (*.MCD)"
        '
        'cmdHCDLoad
        '
        Me.cmdHCDLoad.Location = New System.Drawing.Point(149, 20)
        Me.cmdHCDLoad.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdHCDLoad.Name = "cmdHCDLoad"
        Me.cmdHCDLoad.Size = New System.Drawing.Size(113, 45)
        Me.cmdHCDLoad.TabIndex = 21
        Me.cmdHCDLoad.Text = "Load"
        Me.cmdHCDLoad.UseVisualStyleBackColor = True
        '
        'cmdHCDWrite
        '
        Me.cmdHCDWrite.Location = New System.Drawing.Point(10, 20)
        Me.cmdHCDWrite.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdHCDWrite.Name = "cmdHCDWrite"
        Me.cmdHCDWrite.Size = New System.Drawing.Size(113, 45)
        Me.cmdHCDWrite.TabIndex = 20
        Me.cmdHCDWrite.Text = "Store"
        Me.cmdHCDWrite.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMotorAdjustment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(273, 141)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label_CorrValue)
        Me.Controls.Add(Me.Label_AdjMotorStatus)
        Me.Controls.Add(Me.Button_GetResult)
        Me.Controls.Add(Me.Button_AdjMotor)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(279, 169)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(279, 169)
        Me.Name = "frmMotorAdjustment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Motor adjustment"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_GetResult As System.Windows.Forms.Button
    Friend WithEvents Button_AdjMotor As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label_CorrValue As System.Windows.Forms.Label
    Friend WithEvents Label_AdjMotorStatus As System.Windows.Forms.Label
    Friend WithEvents Timer_PolResult As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdHCDLoad As System.Windows.Forms.Button
    Friend WithEvents cmdHCDWrite As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
