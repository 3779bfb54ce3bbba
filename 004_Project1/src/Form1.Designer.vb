<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form1
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'. フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	' Windows フォーム デザイナを使用して変更できます。  
	' コード エディタを使って変更しないでください。
    Friend WithEvents cmdSet2 As System.Windows.Forms.Button
	Friend WithEvents cmdSet3 As System.Windows.Forms.Button
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents txtImageSize3_4 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize3_3 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize3_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize3_1 As System.Windows.Forms.TextBox
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents txtImageSize2_4 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize2_3 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize2_2 As System.Windows.Forms.TextBox
	Friend WithEvents txtImageSize2_1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdSet1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtImageSize1_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize1_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize1_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize1_1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdPrint1 As System.Windows.Forms.Button
    Friend WithEvents pd As System.Drawing.Printing.PrintDocument
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdSet4 As System.Windows.Forms.Button
    Friend WithEvents txtImageSize4_scrap As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize4_4 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize4_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize4_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtImageSize4_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtImageSize1_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize1_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtImageSize3_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize3_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtImageSize2_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize2_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtImageSize4_6 As System.Windows.Forms.TextBox
    Friend WithEvents txtImageSize4_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdSet2 = New System.Windows.Forms.Button
        Me.cmdSet3 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtImageSize3_4 = New System.Windows.Forms.TextBox
        Me.txtImageSize3_3 = New System.Windows.Forms.TextBox
        Me.txtImageSize3_2 = New System.Windows.Forms.TextBox
        Me.txtImageSize3_1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtImageSize2_4 = New System.Windows.Forms.TextBox
        Me.txtImageSize2_3 = New System.Windows.Forms.TextBox
        Me.txtImageSize2_2 = New System.Windows.Forms.TextBox
        Me.txtImageSize2_1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdSet1 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtImageSize1_4 = New System.Windows.Forms.TextBox
        Me.txtImageSize1_3 = New System.Windows.Forms.TextBox
        Me.txtImageSize1_2 = New System.Windows.Forms.TextBox
        Me.txtImageSize1_1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdPrint1 = New System.Windows.Forms.Button
        Me.pd = New System.Drawing.Printing.PrintDocument
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.cmdSet4 = New System.Windows.Forms.Button
        Me.txtImageSize4_scrap = New System.Windows.Forms.TextBox
        Me.txtImageSize4_4 = New System.Windows.Forms.TextBox
        Me.txtImageSize4_3 = New System.Windows.Forms.TextBox
        Me.txtImageSize4_2 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtImageSize4_1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtImageSize1_5 = New System.Windows.Forms.TextBox
        Me.txtImageSize1_6 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.txtImageSize2_5 = New System.Windows.Forms.TextBox
        Me.txtImageSize2_6 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtImageSize3_5 = New System.Windows.Forms.TextBox
        Me.txtImageSize3_6 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtImageSize4_5 = New System.Windows.Forms.TextBox
        Me.txtImageSize4_6 = New System.Windows.Forms.TextBox
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdSet2
        '
        Me.cmdSet2.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSet2.Location = New System.Drawing.Point(385, 42)
        Me.cmdSet2.Name = "cmdSet2"
        Me.cmdSet2.Size = New System.Drawing.Size(63, 37)
        Me.cmdSet2.TabIndex = 4
        Me.cmdSet2.Text = "Set"
        Me.cmdSet2.UseVisualStyleBackColor = True
        '
        'cmdSet3
        '
        Me.cmdSet3.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSet3.Location = New System.Drawing.Point(385, 42)
        Me.cmdSet3.Name = "cmdSet3"
        Me.cmdSet3.Size = New System.Drawing.Size(63, 37)
        Me.cmdSet3.TabIndex = 4
        Me.cmdSet3.Text = "Set"
        Me.cmdSet3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.cmdSet3)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_6)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_4)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_5)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_3)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_2)
        Me.GroupBox3.Controls.Add(Me.txtImageSize3_1)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(14, 196)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(454, 85)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SetFullCutterSetup Free Setting"
        '
        'txtImageSize3_4
        '
        Me.txtImageSize3_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_4.Location = New System.Drawing.Point(171, 51)
        Me.txtImageSize3_4.Name = "txtImageSize3_4"
        Me.txtImageSize3_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_4.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_4.TabIndex = 3
        Me.txtImageSize3_4.Text = "20"
        '
        'txtImageSize3_3
        '
        Me.txtImageSize3_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_3.Location = New System.Drawing.Point(120, 51)
        Me.txtImageSize3_3.Name = "txtImageSize3_3"
        Me.txtImageSize3_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_3.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_3.TabIndex = 2
        Me.txtImageSize3_3.Text = "31"
        '
        'txtImageSize3_2
        '
        Me.txtImageSize3_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_2.Location = New System.Drawing.Point(69, 51)
        Me.txtImageSize3_2.Name = "txtImageSize3_2"
        Me.txtImageSize3_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_2.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_2.TabIndex = 1
        Me.txtImageSize3_2.Text = "22"
        '
        'txtImageSize3_1
        '
        Me.txtImageSize3_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_1.Location = New System.Drawing.Point(18, 51)
        Me.txtImageSize3_1.Name = "txtImageSize3_1"
        Me.txtImageSize3_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_1.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_1.TabIndex = 0
        Me.txtImageSize3_1.Text = "27"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(165, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 32)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "Image4" & vbCrLf & "Cut Size"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(114, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 32)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Image3" & vbCrLf & "Cut Size"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(63, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 32)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Image2" & vbCrLf & "Cut Size"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 32)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Image1" & vbCrLf & "Cut Size"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Image1" & vbCrLf & "Cut Size"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdSet2)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_6)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_4)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_5)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_3)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_2)
        Me.GroupBox2.Controls.Add(Me.txtImageSize2_1)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 102)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 85)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SetFullCutterSetup Exsample 2"
        '
        'txtImageSize2_4
        '
        Me.txtImageSize2_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_4.Location = New System.Drawing.Point(171, 52)
        Me.txtImageSize2_4.Name = "txtImageSize2_4"
        Me.txtImageSize2_4.ReadOnly = True
        Me.txtImageSize2_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_4.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_4.TabIndex = 3
        Me.txtImageSize2_4.TabStop = False
        Me.txtImageSize2_4.Text = "20"
        '
        'txtImageSize2_3
        '
        Me.txtImageSize2_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_3.Location = New System.Drawing.Point(120, 52)
        Me.txtImageSize2_3.Name = "txtImageSize2_3"
        Me.txtImageSize2_3.ReadOnly = True
        Me.txtImageSize2_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_3.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_3.TabIndex = 2
        Me.txtImageSize2_3.TabStop = False
        Me.txtImageSize2_3.Text = "20"
        '
        'txtImageSize2_2
        '
        Me.txtImageSize2_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_2.Location = New System.Drawing.Point(69, 52)
        Me.txtImageSize2_2.Name = "txtImageSize2_2"
        Me.txtImageSize2_2.ReadOnly = True
        Me.txtImageSize2_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_2.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_2.TabIndex = 1
        Me.txtImageSize2_2.TabStop = False
        Me.txtImageSize2_2.Text = "25"
        '
        'txtImageSize2_1
        '
        Me.txtImageSize2_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_1.Location = New System.Drawing.Point(18, 52)
        Me.txtImageSize2_1.Name = "txtImageSize2_1"
        Me.txtImageSize2_1.ReadOnly = True
        Me.txtImageSize2_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_1.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_1.TabIndex = 0
        Me.txtImageSize2_1.TabStop = False
        Me.txtImageSize2_1.Text = "30"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(165, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 32)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Image4" & vbCrLf & "Cut Size"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(114, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 32)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Image3" & vbCrLf & "Cut Size"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 32)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Image1" & vbCrLf & "Cut Size"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(63, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 32)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Image2" & vbCrLf & "Cut Size"
        '
        'cmdSet1
        '
        Me.cmdSet1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSet1.Location = New System.Drawing.Point(385, 42)
        Me.cmdSet1.Name = "cmdSet1"
        Me.cmdSet1.Size = New System.Drawing.Size(63, 37)
        Me.cmdSet1.TabIndex = 4
        Me.cmdSet1.Text = "Set"
        Me.cmdSet1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_4)
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_6)
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_3)
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_5)
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_2)
        Me.GroupBox1.Controls.Add(Me.txtImageSize1_1)
        Me.GroupBox1.Controls.Add(Me.cmdSet1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(14, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(454, 85)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SetFullCutterSetup Exsample 1"
        '
        'txtImageSize1_4
        '
        Me.txtImageSize1_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_4.Location = New System.Drawing.Point(171, 51)
        Me.txtImageSize1_4.Name = "txtImageSize1_4"
        Me.txtImageSize1_4.ReadOnly = True
        Me.txtImageSize1_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_4.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_4.TabIndex = 3
        Me.txtImageSize1_4.TabStop = False
        Me.txtImageSize1_4.Text = "20"
        '
        'txtImageSize1_3
        '
        Me.txtImageSize1_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_3.Location = New System.Drawing.Point(120, 51)
        Me.txtImageSize1_3.Name = "txtImageSize1_3"
        Me.txtImageSize1_3.ReadOnly = True
        Me.txtImageSize1_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_3.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_3.TabIndex = 2
        Me.txtImageSize1_3.TabStop = False
        Me.txtImageSize1_3.Text = "20"
        '
        'txtImageSize1_2
        '
        Me.txtImageSize1_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_2.Location = New System.Drawing.Point(69, 51)
        Me.txtImageSize1_2.Name = "txtImageSize1_2"
        Me.txtImageSize1_2.ReadOnly = True
        Me.txtImageSize1_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_2.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_2.TabIndex = 1
        Me.txtImageSize1_2.TabStop = False
        Me.txtImageSize1_2.Text = "20"
        '
        'txtImageSize1_1
        '
        Me.txtImageSize1_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_1.Location = New System.Drawing.Point(18, 51)
        Me.txtImageSize1_1.Name = "txtImageSize1_1"
        Me.txtImageSize1_1.ReadOnly = True
        Me.txtImageSize1_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_1.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_1.TabIndex = 0
        Me.txtImageSize1_1.TabStop = False
        Me.txtImageSize1_1.Text = "20"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(165, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 32)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Image4" & vbCrLf & "Cut Size"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(114, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 32)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Image3" & vbCrLf & "Cut Size"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(63, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 32)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Image2" & vbCrLf & "Cut Size"
        '
        'cmdPrint1
        '
        Me.cmdPrint1.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint1.Location = New System.Drawing.Point(348, 378)
        Me.cmdPrint1.Name = "cmdPrint1"
        Me.cmdPrint1.Size = New System.Drawing.Size(114, 37)
        Me.cmdPrint1.TabIndex = 4
        Me.cmdPrint1.Text = "Print"
        Me.cmdPrint1.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cmdSet4)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_scrap)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_6)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_4)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_5)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_3)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_2)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.txtImageSize4_1)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(14, 287)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(454, 85)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "SetFullCutterSetupEX Free Setting"
        '
        'cmdSet4
        '
        Me.cmdSet4.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSet4.Location = New System.Drawing.Point(385, 42)
        Me.cmdSet4.Name = "cmdSet4"
        Me.cmdSet4.Size = New System.Drawing.Size(63, 37)
        Me.cmdSet4.TabIndex = 5
        Me.cmdSet4.Text = "Set"
        Me.cmdSet4.UseVisualStyleBackColor = True
        '
        'txtImageSize4_scrap
        '
        Me.txtImageSize4_scrap.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_scrap.Location = New System.Drawing.Point(324, 51)
        Me.txtImageSize4_scrap.Name = "txtImageSize4_scrap"
        Me.txtImageSize4_scrap.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_scrap.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_scrap.TabIndex = 4
        Me.txtImageSize4_scrap.Text = "15"
        '
        'txtImageSize4_4
        '
        Me.txtImageSize4_4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_4.Location = New System.Drawing.Point(171, 51)
        Me.txtImageSize4_4.Name = "txtImageSize4_4"
        Me.txtImageSize4_4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_4.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_4.TabIndex = 3
        Me.txtImageSize4_4.Text = "20"
        '
        'txtImageSize4_3
        '
        Me.txtImageSize4_3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_3.Location = New System.Drawing.Point(120, 51)
        Me.txtImageSize4_3.Name = "txtImageSize4_3"
        Me.txtImageSize4_3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_3.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_3.TabIndex = 2
        Me.txtImageSize4_3.Text = "22"
        '
        'txtImageSize4_2
        '
        Me.txtImageSize4_2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_2.Location = New System.Drawing.Point(69, 51)
        Me.txtImageSize4_2.Name = "txtImageSize4_2"
        Me.txtImageSize4_2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_2.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_2.TabIndex = 1
        Me.txtImageSize4_2.Text = "23"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(318, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 32)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Intermediate " & vbCrLf & "Scrap Size"
        '
        'txtImageSize4_1
        '
        Me.txtImageSize4_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_1.Location = New System.Drawing.Point(18, 51)
        Me.txtImageSize4_1.Name = "txtImageSize4_1"
        Me.txtImageSize4_1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_1.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_1.TabIndex = 0
        Me.txtImageSize4_1.Text = "25"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(165, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 32)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Image4" & vbCrLf & "Cut Size"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(114, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 32)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Image3" & vbCrLf & "Cut Size"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(63, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(45, 32)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "Image2" & vbCrLf & "Cut Size"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(45, 32)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Image1" & vbCrLf & "Cut Size"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(216, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 32)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Image5" & vbCrLf & "Cut Size"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(267, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 32)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Image6" & vbCrLf & "Cut Size"
        '
        'txtImageSize1_5
        '
        Me.txtImageSize1_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_5.Location = New System.Drawing.Point(222, 51)
        Me.txtImageSize1_5.Name = "txtImageSize1_5"
        Me.txtImageSize1_5.ReadOnly = True
        Me.txtImageSize1_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_5.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_5.TabIndex = 1
        Me.txtImageSize1_5.TabStop = False
        Me.txtImageSize1_5.Text = "20"
        '
        'txtImageSize1_6
        '
        Me.txtImageSize1_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize1_6.Location = New System.Drawing.Point(273, 51)
        Me.txtImageSize1_6.Name = "txtImageSize1_6"
        Me.txtImageSize1_6.ReadOnly = True
        Me.txtImageSize1_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize1_6.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize1_6.TabIndex = 2
        Me.txtImageSize1_6.TabStop = False
        Me.txtImageSize1_6.Text = "20"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(216, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 32)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Image5" & vbCrLf & "Cut Size"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(267, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 32)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Image6" & vbCrLf & "Cut Size"
        '
        'txtImageSize2_5
        '
        Me.txtImageSize2_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_5.Location = New System.Drawing.Point(222, 52)
        Me.txtImageSize2_5.Name = "txtImageSize2_5"
        Me.txtImageSize2_5.ReadOnly = True
        Me.txtImageSize2_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_5.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_5.TabIndex = 2
        Me.txtImageSize2_5.TabStop = False
        Me.txtImageSize2_5.Text = "20"
        '
        'txtImageSize2_6
        '
        Me.txtImageSize2_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize2_6.Location = New System.Drawing.Point(273, 52)
        Me.txtImageSize2_6.Name = "txtImageSize2_6"
        Me.txtImageSize2_6.ReadOnly = True
        Me.txtImageSize2_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize2_6.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize2_6.TabIndex = 3
        Me.txtImageSize2_6.TabStop = False
        Me.txtImageSize2_6.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(216, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 32)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Image5" & vbCrLf & "Cut Size"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(267, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 32)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "Image6" & vbCrLf & "Cut Size"
        '
        'txtImageSize3_5
        '
        Me.txtImageSize3_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_5.Location = New System.Drawing.Point(222, 51)
        Me.txtImageSize3_5.Name = "txtImageSize3_5"
        Me.txtImageSize3_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_5.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_5.TabIndex = 2
        Me.txtImageSize3_5.Text = "20"
        '
        'txtImageSize3_6
        '
        Me.txtImageSize3_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize3_6.Location = New System.Drawing.Point(273, 51)
        Me.txtImageSize3_6.Name = "txtImageSize3_6"
        Me.txtImageSize3_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize3_6.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize3_6.TabIndex = 3
        Me.txtImageSize3_6.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(216, 20)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 32)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Image5" & vbCrLf & "Cut Size"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(267, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 32)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Image6" & vbCrLf & "Cut Size"
        '
        'txtImageSize4_5
        '
        Me.txtImageSize4_5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_5.Location = New System.Drawing.Point(222, 51)
        Me.txtImageSize4_5.Name = "txtImageSize4_5"
        Me.txtImageSize4_5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_5.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_5.TabIndex = 2
        Me.txtImageSize4_5.Text = "20"
        '
        'txtImageSize4_6
        '
        Me.txtImageSize4_6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtImageSize4_6.Location = New System.Drawing.Point(273, 51)
        Me.txtImageSize4_6.Name = "txtImageSize4_6"
        Me.txtImageSize4_6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtImageSize4_6.Size = New System.Drawing.Size(32, 23)
        Me.txtImageSize4_6.TabIndex = 3
        Me.txtImageSize4_6.Text = "0"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 427)
        Me.Controls.Add(Me.cmdPrint1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "FullCutterSetup Sample"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
