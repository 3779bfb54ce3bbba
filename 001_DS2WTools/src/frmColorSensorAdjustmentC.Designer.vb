<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorSensorAdjustmentC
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
        Me.components = New System.ComponentModel.Container
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label_GainCoefB = New System.Windows.Forms.Label
        Me.Label_GainOffsetB = New System.Windows.Forms.Label
        Me.Label_GainCoefG = New System.Windows.Forms.Label
        Me.Label_GainOffsetG = New System.Windows.Forms.Label
        Me.Label_GainCoefR = New System.Windows.Forms.Label
        Me.Label_GainOffsetR = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label_AjdB = New System.Windows.Forms.Label
        Me.Label_AjdG = New System.Windows.Forms.Label
        Me.Label_AjdR = New System.Windows.Forms.Label
        Me.Label_RawB = New System.Windows.Forms.Label
        Me.Label_RawG = New System.Windows.Forms.Label
        Me.Label_RawR = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button_AdjColorSens = New System.Windows.Forms.Button
        Me.Label_AdjColorSensGate = New System.Windows.Forms.Label
        Me.Label_AdjColorSensStatus = New System.Windows.Forms.Label
        Me.Timer_PolColorSensResult = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ColorRibonStatusResult = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefB)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetB)
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefG)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetG)
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefR)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetR)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Location = New System.Drawing.Point(206, 297)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(150, 136)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gain"
        '
        'Label_GainCoefB
        '
        Me.Label_GainCoefB.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefB.Location = New System.Drawing.Point(83, 102)
        Me.Label_GainCoefB.Name = "Label_GainCoefB"
        Me.Label_GainCoefB.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainCoefB.TabIndex = 8
        Me.Label_GainCoefB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetB
        '
        Me.Label_GainOffsetB.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetB.Location = New System.Drawing.Point(19, 102)
        Me.Label_GainOffsetB.Name = "Label_GainOffsetB"
        Me.Label_GainOffsetB.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainOffsetB.TabIndex = 8
        Me.Label_GainOffsetB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainCoefG
        '
        Me.Label_GainCoefG.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefG.Location = New System.Drawing.Point(83, 71)
        Me.Label_GainCoefG.Name = "Label_GainCoefG"
        Me.Label_GainCoefG.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainCoefG.TabIndex = 7
        Me.Label_GainCoefG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetG
        '
        Me.Label_GainOffsetG.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetG.Location = New System.Drawing.Point(19, 71)
        Me.Label_GainOffsetG.Name = "Label_GainOffsetG"
        Me.Label_GainOffsetG.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainOffsetG.TabIndex = 7
        Me.Label_GainOffsetG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainCoefR
        '
        Me.Label_GainCoefR.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefR.Location = New System.Drawing.Point(83, 38)
        Me.Label_GainCoefR.Name = "Label_GainCoefR"
        Me.Label_GainCoefR.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainCoefR.TabIndex = 6
        Me.Label_GainCoefR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetR
        '
        Me.Label_GainOffsetR.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetR.Location = New System.Drawing.Point(19, 38)
        Me.Label_GainOffsetR.Name = "Label_GainOffsetR"
        Me.Label_GainOffsetR.Size = New System.Drawing.Size(49, 24)
        Me.Label_GainOffsetR.TabIndex = 6
        Me.Label_GainOffsetR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(21, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(39, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Offset"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(89, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(33, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Coef"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label_AjdB)
        Me.GroupBox3.Controls.Add(Me.Label_AjdG)
        Me.GroupBox3.Controls.Add(Me.Label_AjdR)
        Me.GroupBox3.Controls.Add(Me.Label_RawB)
        Me.GroupBox3.Controls.Add(Me.Label_RawG)
        Me.GroupBox3.Controls.Add(Me.Label_RawR)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 297)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(182, 136)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ColorSensor"
        '
        'Label_AjdB
        '
        Me.Label_AjdB.BackColor = System.Drawing.Color.White
        Me.Label_AjdB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdB.Location = New System.Drawing.Point(99, 102)
        Me.Label_AjdB.Name = "Label_AjdB"
        Me.Label_AjdB.Size = New System.Drawing.Size(65, 24)
        Me.Label_AjdB.TabIndex = 8
        Me.Label_AjdB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AjdG
        '
        Me.Label_AjdG.BackColor = System.Drawing.Color.White
        Me.Label_AjdG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdG.Location = New System.Drawing.Point(99, 71)
        Me.Label_AjdG.Name = "Label_AjdG"
        Me.Label_AjdG.Size = New System.Drawing.Size(65, 24)
        Me.Label_AjdG.TabIndex = 7
        Me.Label_AjdG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AjdR
        '
        Me.Label_AjdR.BackColor = System.Drawing.Color.White
        Me.Label_AjdR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdR.Location = New System.Drawing.Point(99, 38)
        Me.Label_AjdR.Name = "Label_AjdR"
        Me.Label_AjdR.Size = New System.Drawing.Size(65, 24)
        Me.Label_AjdR.TabIndex = 6
        Me.Label_AjdR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawB
        '
        Me.Label_RawB.BackColor = System.Drawing.Color.White
        Me.Label_RawB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawB.Location = New System.Drawing.Point(27, 102)
        Me.Label_RawB.Name = "Label_RawB"
        Me.Label_RawB.Size = New System.Drawing.Size(65, 24)
        Me.Label_RawB.TabIndex = 5
        Me.Label_RawB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawG
        '
        Me.Label_RawG.BackColor = System.Drawing.Color.White
        Me.Label_RawG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawG.Location = New System.Drawing.Point(27, 71)
        Me.Label_RawG.Name = "Label_RawG"
        Me.Label_RawG.Size = New System.Drawing.Size(65, 24)
        Me.Label_RawG.TabIndex = 4
        Me.Label_RawG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawR
        '
        Me.Label_RawR.BackColor = System.Drawing.Color.White
        Me.Label_RawR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawR.Location = New System.Drawing.Point(27, 38)
        Me.Label_RawR.Name = "Label_RawR"
        Me.Label_RawR.Size = New System.Drawing.Size(65, 24)
        Me.Label_RawR.TabIndex = 4
        Me.Label_RawR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "B"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "G"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(99, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(55, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Adjusted"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(44, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(32, 15)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Raw"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "R"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(215, 271)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(61, 15)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "GateTime"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(21, 25)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 21)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Status:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button_AdjColorSens
        '
        Me.Button_AdjColorSens.Location = New System.Drawing.Point(43, 68)
        Me.Button_AdjColorSens.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_AdjColorSens.Name = "Button_AdjColorSens"
        Me.Button_AdjColorSens.Size = New System.Drawing.Size(135, 34)
        Me.Button_AdjColorSens.TabIndex = 2
        Me.Button_AdjColorSens.Text = "Start Setup"
        Me.Button_AdjColorSens.UseVisualStyleBackColor = True
        '
        'Label_AdjColorSensGate
        '
        Me.Label_AdjColorSensGate.BackColor = System.Drawing.Color.White
        Me.Label_AdjColorSensGate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AdjColorSensGate.Location = New System.Drawing.Point(280, 267)
        Me.Label_AdjColorSensGate.Name = "Label_AdjColorSensGate"
        Me.Label_AdjColorSensGate.Size = New System.Drawing.Size(65, 24)
        Me.Label_AdjColorSensGate.TabIndex = 4
        Me.Label_AdjColorSensGate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AdjColorSensStatus
        '
        Me.Label_AdjColorSensStatus.BackColor = System.Drawing.Color.White
        Me.Label_AdjColorSensStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AdjColorSensStatus.Location = New System.Drawing.Point(93, 22)
        Me.Label_AdjColorSensStatus.Name = "Label_AdjColorSensStatus"
        Me.Label_AdjColorSensStatus.Size = New System.Drawing.Size(82, 24)
        Me.Label_AdjColorSensStatus.TabIndex = 4
        Me.Label_AdjColorSensStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmColorSensorAdjustmentC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(219, 125)
        Me.Controls.Add(Me.Label_AdjColorSensStatus)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label_AdjColorSensGate)
        Me.Controls.Add(Me.Button_AdjColorSens)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(225, 153)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(225, 153)
        Me.Name = "frmColorSensorAdjustmentC"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Setup of Color Sensor"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_RawB As System.Windows.Forms.Label
    Friend WithEvents Label_RawG As System.Windows.Forms.Label
    Friend WithEvents Label_RawR As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_AjdB As System.Windows.Forms.Label
    Friend WithEvents Label_AjdG As System.Windows.Forms.Label
    Friend WithEvents Label_AjdR As System.Windows.Forms.Label
    Friend WithEvents Button_AdjColorSens As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label_AdjColorSensGate As System.Windows.Forms.Label
    Friend WithEvents Label_AdjColorSensStatus As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label_GainCoefB As System.Windows.Forms.Label
    Friend WithEvents Label_GainOffsetB As System.Windows.Forms.Label
    Friend WithEvents Label_GainCoefG As System.Windows.Forms.Label
    Friend WithEvents Label_GainOffsetG As System.Windows.Forms.Label
    Friend WithEvents Label_GainCoefR As System.Windows.Forms.Label
    Friend WithEvents Label_GainOffsetR As System.Windows.Forms.Label
    Friend WithEvents Timer_PolColorSensResult As System.Windows.Forms.Timer
    Friend WithEvents Timer_ColorRibonStatusResult As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
End Class
