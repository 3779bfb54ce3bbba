<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmColorSensorAdjustment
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
        Me.components = New System.ComponentModel.Container()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label_GainCoefB = New System.Windows.Forms.Label()
        Me.Label_GainOffsetB = New System.Windows.Forms.Label()
        Me.Label_GainB = New System.Windows.Forms.Label()
        Me.Label_GainCoefG = New System.Windows.Forms.Label()
        Me.Label_GainOffsetG = New System.Windows.Forms.Label()
        Me.Label_GainCoefR = New System.Windows.Forms.Label()
        Me.Label_GainG = New System.Windows.Forms.Label()
        Me.Label_GainOffsetR = New System.Windows.Forms.Label()
        Me.Label_GainR = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label_AjdB = New System.Windows.Forms.Label()
        Me.Label_AjdG = New System.Windows.Forms.Label()
        Me.Label_AjdR = New System.Windows.Forms.Label()
        Me.Label_RawB = New System.Windows.Forms.Label()
        Me.Label_RawG = New System.Windows.Forms.Label()
        Me.Label_RawR = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button_GetAdjustStatus = New System.Windows.Forms.Button()
        Me.Button_AdjColorSens = New System.Windows.Forms.Button()
        Me.Label_AdjColorSensGate = New System.Windows.Forms.Label()
        Me.Label_AdjColorSensStatus = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button_MeasDiameter = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label_RibonGainCoefB = New System.Windows.Forms.Label()
        Me.Label_RibonGainOffsetB = New System.Windows.Forms.Label()
        Me.Label_RibonGainB = New System.Windows.Forms.Label()
        Me.Label_RibonGainCoefG = New System.Windows.Forms.Label()
        Me.Label_RibonGainOffsetG = New System.Windows.Forms.Label()
        Me.Label_RibonGainCoefR = New System.Windows.Forms.Label()
        Me.Label_RibonGainG = New System.Windows.Forms.Label()
        Me.Label_RibonGainOffsetR = New System.Windows.Forms.Label()
        Me.Label_RibonGainR = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_RibonStatus = New System.Windows.Forms.Button()
        Me.Label_RibonGate = New System.Windows.Forms.Label()
        Me.Label_RibonStatus = New System.Windows.Forms.Label()
        Me.Timer_PolColorSensResult = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_ColorRibonStatusResult = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label_AdjColorSensGate)
        Me.GroupBox1.Controls.Add(Me.Label_AdjColorSensStatus)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Button_GetAdjustStatus)
        Me.GroupBox1.Controls.Add(Me.Button_AdjColorSens)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 12)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(406, 228)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Adjust color sensors"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefB)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetB)
        Me.GroupBox4.Controls.Add(Me.Label_GainB)
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefG)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetG)
        Me.GroupBox4.Controls.Add(Me.Label_GainCoefR)
        Me.GroupBox4.Controls.Add(Me.Label_GainG)
        Me.GroupBox4.Controls.Add(Me.Label_GainOffsetR)
        Me.GroupBox4.Controls.Add(Me.Label_GainR)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Location = New System.Drawing.Point(206, 50)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox4.Size = New System.Drawing.Size(182, 129)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Gain"
        '
        'Label_GainCoefB
        '
        Me.Label_GainCoefB.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefB.Location = New System.Drawing.Point(57, 96)
        Me.Label_GainCoefB.Name = "Label_GainCoefB"
        Me.Label_GainCoefB.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainCoefB.TabIndex = 8
        Me.Label_GainCoefB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetB
        '
        Me.Label_GainOffsetB.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetB.Location = New System.Drawing.Point(13, 96)
        Me.Label_GainOffsetB.Name = "Label_GainOffsetB"
        Me.Label_GainOffsetB.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainOffsetB.TabIndex = 8
        Me.Label_GainOffsetB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainB
        '
        Me.Label_GainB.BackColor = System.Drawing.Color.White
        Me.Label_GainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainB.Location = New System.Drawing.Point(103, 96)
        Me.Label_GainB.Name = "Label_GainB"
        Me.Label_GainB.Size = New System.Drawing.Size(63, 23)
        Me.Label_GainB.TabIndex = 8
        Me.Label_GainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainCoefG
        '
        Me.Label_GainCoefG.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefG.Location = New System.Drawing.Point(57, 65)
        Me.Label_GainCoefG.Name = "Label_GainCoefG"
        Me.Label_GainCoefG.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainCoefG.TabIndex = 7
        Me.Label_GainCoefG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetG
        '
        Me.Label_GainOffsetG.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetG.Location = New System.Drawing.Point(13, 65)
        Me.Label_GainOffsetG.Name = "Label_GainOffsetG"
        Me.Label_GainOffsetG.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainOffsetG.TabIndex = 7
        Me.Label_GainOffsetG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainCoefR
        '
        Me.Label_GainCoefR.BackColor = System.Drawing.Color.White
        Me.Label_GainCoefR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainCoefR.Location = New System.Drawing.Point(57, 35)
        Me.Label_GainCoefR.Name = "Label_GainCoefR"
        Me.Label_GainCoefR.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainCoefR.TabIndex = 6
        Me.Label_GainCoefR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainG
        '
        Me.Label_GainG.BackColor = System.Drawing.Color.White
        Me.Label_GainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainG.Location = New System.Drawing.Point(103, 65)
        Me.Label_GainG.Name = "Label_GainG"
        Me.Label_GainG.Size = New System.Drawing.Size(63, 23)
        Me.Label_GainG.TabIndex = 7
        Me.Label_GainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainOffsetR
        '
        Me.Label_GainOffsetR.BackColor = System.Drawing.Color.White
        Me.Label_GainOffsetR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainOffsetR.Location = New System.Drawing.Point(13, 35)
        Me.Label_GainOffsetR.Name = "Label_GainOffsetR"
        Me.Label_GainOffsetR.Size = New System.Drawing.Size(36, 23)
        Me.Label_GainOffsetR.TabIndex = 6
        Me.Label_GainOffsetR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_GainR
        '
        Me.Label_GainR.BackColor = System.Drawing.Color.White
        Me.Label_GainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_GainR.Location = New System.Drawing.Point(103, 35)
        Me.Label_GainR.Name = "Label_GainR"
        Me.Label_GainR.Size = New System.Drawing.Size(63, 23)
        Me.Label_GainR.TabIndex = 6
        Me.Label_GainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(6, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Offset"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(103, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "<-Raw"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(52, 18)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(47, 16)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Coef"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.GroupBox3.Location = New System.Drawing.Point(13, 50)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox3.Size = New System.Drawing.Size(182, 129)
        Me.GroupBox3.TabIndex = 10
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ColorSensor"
        '
        'Label_AjdB
        '
        Me.Label_AjdB.BackColor = System.Drawing.Color.White
        Me.Label_AjdB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdB.Location = New System.Drawing.Point(99, 96)
        Me.Label_AjdB.Name = "Label_AjdB"
        Me.Label_AjdB.Size = New System.Drawing.Size(65, 23)
        Me.Label_AjdB.TabIndex = 8
        Me.Label_AjdB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AjdG
        '
        Me.Label_AjdG.BackColor = System.Drawing.Color.White
        Me.Label_AjdG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdG.Location = New System.Drawing.Point(99, 65)
        Me.Label_AjdG.Name = "Label_AjdG"
        Me.Label_AjdG.Size = New System.Drawing.Size(65, 23)
        Me.Label_AjdG.TabIndex = 7
        Me.Label_AjdG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AjdR
        '
        Me.Label_AjdR.BackColor = System.Drawing.Color.White
        Me.Label_AjdR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AjdR.Location = New System.Drawing.Point(99, 35)
        Me.Label_AjdR.Name = "Label_AjdR"
        Me.Label_AjdR.Size = New System.Drawing.Size(65, 23)
        Me.Label_AjdR.TabIndex = 6
        Me.Label_AjdR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawB
        '
        Me.Label_RawB.BackColor = System.Drawing.Color.White
        Me.Label_RawB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawB.Location = New System.Drawing.Point(27, 96)
        Me.Label_RawB.Name = "Label_RawB"
        Me.Label_RawB.Size = New System.Drawing.Size(65, 23)
        Me.Label_RawB.TabIndex = 5
        Me.Label_RawB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawG
        '
        Me.Label_RawG.BackColor = System.Drawing.Color.White
        Me.Label_RawG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawG.Location = New System.Drawing.Point(27, 65)
        Me.Label_RawG.Name = "Label_RawG"
        Me.Label_RawG.Size = New System.Drawing.Size(65, 23)
        Me.Label_RawG.TabIndex = 4
        Me.Label_RawG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RawR
        '
        Me.Label_RawR.BackColor = System.Drawing.Color.White
        Me.Label_RawR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RawR.Location = New System.Drawing.Point(27, 35)
        Me.Label_RawR.Name = "Label_RawR"
        Me.Label_RawR.Size = New System.Drawing.Size(65, 23)
        Me.Label_RawR.TabIndex = 4
        Me.Label_RawR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(5, 100)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(5, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "G"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(94, 19)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(74, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Adjusted"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(30, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(58, 16)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Raw"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(5, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "R"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(192, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(86, 15)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "GateTime"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(6, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(92, 15)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "Status"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button_GetAdjustStatus
        '
        Me.Button_GetAdjustStatus.Location = New System.Drawing.Point(243, 186)
        Me.Button_GetAdjustStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_GetAdjustStatus.Name = "Button_GetAdjustStatus"
        Me.Button_GetAdjustStatus.Size = New System.Drawing.Size(108, 34)
        Me.Button_GetAdjustStatus.TabIndex = 2
        Me.Button_GetAdjustStatus.Text = "Get"
        Me.Button_GetAdjustStatus.UseVisualStyleBackColor = True
        '
        'Button_AdjColorSens
        '
        Me.Button_AdjColorSens.Location = New System.Drawing.Point(50, 186)
        Me.Button_AdjColorSens.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_AdjColorSens.Name = "Button_AdjColorSens"
        Me.Button_AdjColorSens.Size = New System.Drawing.Size(108, 34)
        Me.Button_AdjColorSens.TabIndex = 2
        Me.Button_AdjColorSens.Text = "Adjust && Get"
        Me.Button_AdjColorSens.UseVisualStyleBackColor = True
        '
        'Label_AdjColorSensGate
        '
        Me.Label_AdjColorSensGate.BackColor = System.Drawing.Color.White
        Me.Label_AdjColorSensGate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AdjColorSensGate.Location = New System.Drawing.Point(280, 20)
        Me.Label_AdjColorSensGate.Name = "Label_AdjColorSensGate"
        Me.Label_AdjColorSensGate.Size = New System.Drawing.Size(65, 23)
        Me.Label_AdjColorSensGate.TabIndex = 4
        Me.Label_AdjColorSensGate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AdjColorSensStatus
        '
        Me.Label_AdjColorSensStatus.BackColor = System.Drawing.Color.White
        Me.Label_AdjColorSensStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_AdjColorSensStatus.Location = New System.Drawing.Point(106, 20)
        Me.Label_AdjColorSensStatus.Name = "Label_AdjColorSensStatus"
        Me.Label_AdjColorSensStatus.Size = New System.Drawing.Size(82, 23)
        Me.Label_AdjColorSensStatus.TabIndex = 4
        Me.Label_AdjColorSensStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label_RibonGate)
        Me.GroupBox2.Controls.Add(Me.Label_RibonStatus)
        Me.GroupBox2.Controls.Add(Me.Button_MeasDiameter)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Button_RibonStatus)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 261)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(406, 240)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Color ribon status"
        '
        'Button_MeasDiameter
        '
        Me.Button_MeasDiameter.Location = New System.Drawing.Point(50, 192)
        Me.Button_MeasDiameter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_MeasDiameter.Name = "Button_MeasDiameter"
        Me.Button_MeasDiameter.Size = New System.Drawing.Size(108, 34)
        Me.Button_MeasDiameter.TabIndex = 11
        Me.Button_MeasDiameter.Text = "Adjust"
        Me.Button_MeasDiameter.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainCoefB)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainOffsetB)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainB)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainCoefG)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainOffsetG)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainCoefR)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainG)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainOffsetR)
        Me.GroupBox5.Controls.Add(Me.Label_RibonGainR)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Location = New System.Drawing.Point(40, 49)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox5.Size = New System.Drawing.Size(348, 136)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Gain"
        '
        'Label_RibonGainCoefB
        '
        Me.Label_RibonGainCoefB.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainCoefB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainCoefB.Location = New System.Drawing.Point(152, 101)
        Me.Label_RibonGainCoefB.Name = "Label_RibonGainCoefB"
        Me.Label_RibonGainCoefB.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainCoefB.TabIndex = 8
        Me.Label_RibonGainCoefB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainOffsetB
        '
        Me.Label_RibonGainOffsetB.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainOffsetB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainOffsetB.Location = New System.Drawing.Point(106, 101)
        Me.Label_RibonGainOffsetB.Name = "Label_RibonGainOffsetB"
        Me.Label_RibonGainOffsetB.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainOffsetB.TabIndex = 8
        Me.Label_RibonGainOffsetB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainB
        '
        Me.Label_RibonGainB.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainB.Location = New System.Drawing.Point(196, 101)
        Me.Label_RibonGainB.Name = "Label_RibonGainB"
        Me.Label_RibonGainB.Size = New System.Drawing.Size(63, 23)
        Me.Label_RibonGainB.TabIndex = 8
        Me.Label_RibonGainB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainCoefG
        '
        Me.Label_RibonGainCoefG.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainCoefG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainCoefG.Location = New System.Drawing.Point(152, 70)
        Me.Label_RibonGainCoefG.Name = "Label_RibonGainCoefG"
        Me.Label_RibonGainCoefG.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainCoefG.TabIndex = 7
        Me.Label_RibonGainCoefG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainOffsetG
        '
        Me.Label_RibonGainOffsetG.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainOffsetG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainOffsetG.Location = New System.Drawing.Point(106, 70)
        Me.Label_RibonGainOffsetG.Name = "Label_RibonGainOffsetG"
        Me.Label_RibonGainOffsetG.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainOffsetG.TabIndex = 7
        Me.Label_RibonGainOffsetG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainCoefR
        '
        Me.Label_RibonGainCoefR.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainCoefR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainCoefR.Location = New System.Drawing.Point(152, 40)
        Me.Label_RibonGainCoefR.Name = "Label_RibonGainCoefR"
        Me.Label_RibonGainCoefR.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainCoefR.TabIndex = 6
        Me.Label_RibonGainCoefR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainG
        '
        Me.Label_RibonGainG.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainG.Location = New System.Drawing.Point(196, 70)
        Me.Label_RibonGainG.Name = "Label_RibonGainG"
        Me.Label_RibonGainG.Size = New System.Drawing.Size(63, 23)
        Me.Label_RibonGainG.TabIndex = 7
        Me.Label_RibonGainG.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainOffsetR
        '
        Me.Label_RibonGainOffsetR.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainOffsetR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainOffsetR.Location = New System.Drawing.Point(106, 40)
        Me.Label_RibonGainOffsetR.Name = "Label_RibonGainOffsetR"
        Me.Label_RibonGainOffsetR.Size = New System.Drawing.Size(36, 23)
        Me.Label_RibonGainOffsetR.TabIndex = 6
        Me.Label_RibonGainOffsetR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonGainR
        '
        Me.Label_RibonGainR.BackColor = System.Drawing.Color.White
        Me.Label_RibonGainR.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGainR.Location = New System.Drawing.Point(196, 40)
        Me.Label_RibonGainR.Name = "Label_RibonGainR"
        Me.Label_RibonGainR.Size = New System.Drawing.Size(63, 23)
        Me.Label_RibonGainR.TabIndex = 6
        Me.Label_RibonGainR.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(44, 105)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 19)
        Me.Label46.TabIndex = 2
        Me.Label46.Text = "B"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(187, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 15)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "<-Raw"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(44, 75)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(60, 19)
        Me.Label47.TabIndex = 1
        Me.Label47.Text = "G"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(44, 44)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 19)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "R"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(91, 22)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 15)
        Me.Label51.TabIndex = 0
        Me.Label51.Text = "Offset"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(139, 22)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(62, 18)
        Me.Label52.TabIndex = 0
        Me.Label52.Text = "Coef"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(192, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "GateTime"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(21, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 15)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Status"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button_RibonStatus
        '
        Me.Button_RibonStatus.Location = New System.Drawing.Point(243, 192)
        Me.Button_RibonStatus.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button_RibonStatus.Name = "Button_RibonStatus"
        Me.Button_RibonStatus.Size = New System.Drawing.Size(108, 34)
        Me.Button_RibonStatus.TabIndex = 2
        Me.Button_RibonStatus.Text = "Get"
        Me.Button_RibonStatus.UseVisualStyleBackColor = True
        '
        'Label_RibonGate
        '
        Me.Label_RibonGate.BackColor = System.Drawing.Color.White
        Me.Label_RibonGate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonGate.Location = New System.Drawing.Point(280, 21)
        Me.Label_RibonGate.Name = "Label_RibonGate"
        Me.Label_RibonGate.Size = New System.Drawing.Size(65, 23)
        Me.Label_RibonGate.TabIndex = 4
        Me.Label_RibonGate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_RibonStatus
        '
        Me.Label_RibonStatus.BackColor = System.Drawing.Color.White
        Me.Label_RibonStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_RibonStatus.Location = New System.Drawing.Point(106, 21)
        Me.Label_RibonStatus.Name = "Label_RibonStatus"
        Me.Label_RibonStatus.Size = New System.Drawing.Size(82, 23)
        Me.Label_RibonStatus.TabIndex = 4
        Me.Label_RibonStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmColorSensorAdjustment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(427, 511)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(433, 539)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(433, 539)
        Me.Name = "frmColorSensorAdjustment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Color Sensor Adjustment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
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
    Friend WithEvents Label_GainB As System.Windows.Forms.Label
    Friend WithEvents Label_GainG As System.Windows.Forms.Label
    Friend WithEvents Label_GainR As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainCoefB As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainOffsetB As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainB As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainCoefG As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainOffsetG As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainCoefR As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainG As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGainOffsetR As System.Windows.Forms.Label
    Friend WithEvents Button_RibonStatus As System.Windows.Forms.Button
    Friend WithEvents Label_RibonGainR As System.Windows.Forms.Label
    Friend WithEvents Label_RibonGate As System.Windows.Forms.Label
    Friend WithEvents Label_RibonStatus As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Timer_PolColorSensResult As System.Windows.Forms.Timer
    Friend WithEvents Timer_ColorRibonStatusResult As System.Windows.Forms.Timer
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_MeasDiameter As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_GetAdjustStatus As System.Windows.Forms.Button

End Class
