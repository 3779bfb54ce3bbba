<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetupSystemTime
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
        Me.btnGetSytemTime = New System.Windows.Forms.Button()
        Me.btnSetSystemTime = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.numYear = New System.Windows.Forms.NumericUpDown()
        Me.numMonth = New System.Windows.Forms.NumericUpDown()
        Me.numDay = New System.Windows.Forms.NumericUpDown()
        Me.numHour = New System.Windows.Forms.NumericUpDown()
        Me.numMinute = New System.Windows.Forms.NumericUpDown()
        Me.numSecond = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rbSelUTC = New System.Windows.Forms.RadioButton()
        Me.rbSelLocalTime = New System.Windows.Forms.RadioButton()
        CType(Me.numYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMinute, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSecond, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnGetSytemTime
        '
        Me.btnGetSytemTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetSytemTime.Location = New System.Drawing.Point(120, 34)
        Me.btnGetSytemTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnGetSytemTime.Name = "btnGetSytemTime"
        Me.btnGetSytemTime.Size = New System.Drawing.Size(124, 29)
        Me.btnGetSytemTime.TabIndex = 0
        Me.btnGetSytemTime.Text = "Current Time"
        Me.btnGetSytemTime.UseVisualStyleBackColor = True
        '
        'btnSetSystemTime
        '
        Me.btnSetSystemTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetSystemTime.Location = New System.Drawing.Point(327, 99)
        Me.btnSetSystemTime.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSetSystemTime.Name = "btnSetSystemTime"
        Me.btnSetSystemTime.Size = New System.Drawing.Size(87, 29)
        Me.btnSetSystemTime.TabIndex = 1
        Me.btnSetSystemTime.Text = "Set"
        Me.btnSetSystemTime.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Year:"
        '
        'numYear
        '
        Me.numYear.Location = New System.Drawing.Point(14, 30)
        Me.numYear.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.numYear.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.numYear.Minimum = New Decimal(New Integer() {1601, 0, 0, 0})
        Me.numYear.Name = "numYear"
        Me.numYear.Size = New System.Drawing.Size(65, 21)
        Me.numYear.TabIndex = 2
        Me.numYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numYear.Value = New Decimal(New Integer() {2016, 0, 0, 0})
        '
        'numMonth
        '
        Me.numMonth.Location = New System.Drawing.Point(85, 30)
        Me.numMonth.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.numMonth.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numMonth.Name = "numMonth"
        Me.numMonth.Size = New System.Drawing.Size(61, 21)
        Me.numMonth.TabIndex = 3
        Me.numMonth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numMonth.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numDay
        '
        Me.numDay.Location = New System.Drawing.Point(152, 30)
        Me.numDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.numDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numDay.Name = "numDay"
        Me.numDay.Size = New System.Drawing.Size(61, 21)
        Me.numDay.TabIndex = 4
        Me.numDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.numDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'numHour
        '
        Me.numHour.Location = New System.Drawing.Point(219, 30)
        Me.numHour.Maximum = New Decimal(New Integer() {23, 0, 0, 0})
        Me.numHour.Name = "numHour"
        Me.numHour.Size = New System.Drawing.Size(61, 21)
        Me.numHour.TabIndex = 5
        Me.numHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numMinute
        '
        Me.numMinute.Location = New System.Drawing.Point(286, 30)
        Me.numMinute.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.numMinute.Name = "numMinute"
        Me.numMinute.Size = New System.Drawing.Size(61, 21)
        Me.numMinute.TabIndex = 6
        Me.numMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'numSecond
        '
        Me.numSecond.Location = New System.Drawing.Point(353, 30)
        Me.numSecond.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.numSecond.Name = "numSecond"
        Me.numSecond.Size = New System.Drawing.Size(61, 21)
        Me.numSecond.TabIndex = 7
        Me.numSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbSelLocalTime)
        Me.GroupBox1.Controls.Add(Me.rbSelUTC)
        Me.GroupBox1.Controls.Add(Me.btnGetSytemTime)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 70)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Get Current Time"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(82, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Month:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(149, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Day:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(216, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Hour:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(283, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Minute:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(350, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 15)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Second:"
        '
        'rbSelUTC
        '
        Me.rbSelUTC.AutoSize = True
        Me.rbSelUTC.Location = New System.Drawing.Point(6, 20)
        Me.rbSelUTC.Name = "rbSelUTC"
        Me.rbSelUTC.Size = New System.Drawing.Size(50, 19)
        Me.rbSelUTC.TabIndex = 1
        Me.rbSelUTC.TabStop = True
        Me.rbSelUTC.Text = "UTC"
        Me.rbSelUTC.UseVisualStyleBackColor = True
        '
        'rbSelLocalTime
        '
        Me.rbSelLocalTime.AutoSize = True
        Me.rbSelLocalTime.Location = New System.Drawing.Point(6, 45)
        Me.rbSelLocalTime.Name = "rbSelLocalTime"
        Me.rbSelLocalTime.Size = New System.Drawing.Size(86, 19)
        Me.rbSelLocalTime.TabIndex = 2
        Me.rbSelLocalTime.TabStop = True
        Me.rbSelLocalTime.Text = "Local Time"
        Me.rbSelLocalTime.UseVisualStyleBackColor = True
        '
        'frmSetupSystemTime
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 141)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.numSecond)
        Me.Controls.Add(Me.numMinute)
        Me.Controls.Add(Me.numHour)
        Me.Controls.Add(Me.numDay)
        Me.Controls.Add(Me.numMonth)
        Me.Controls.Add(Me.numYear)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSetSystemTime)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(442, 179)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(442, 179)
        Me.Name = "frmSetupSystemTime"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Setup System Time"
        CType(Me.numYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMinute, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSecond, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnGetSytemTime As System.Windows.Forms.Button
    Friend WithEvents btnSetSystemTime As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents numYear As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMonth As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents numHour As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMinute As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSecond As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbSelLocalTime As System.Windows.Forms.RadioButton
    Friend WithEvents rbSelUTC As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
