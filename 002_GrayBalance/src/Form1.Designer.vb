Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnPrintTestChart = New System.Windows.Forms.Button
        Me.btnSendDataTable = New System.Windows.Forms.Button
        Me.lblSelectedGray = New System.Windows.Forms.Label
        Me.txtSelectedValue = New System.Windows.Forms.TextBox
        Me.gbGrayBalance = New System.Windows.Forms.GroupBox
        Me.pnlChartImage = New System.Windows.Forms.Panel
        Me.btnA1 = New System.Windows.Forms.Button
        Me.btnA2 = New System.Windows.Forms.Button
        Me.btnA3 = New System.Windows.Forms.Button
        Me.btnA4 = New System.Windows.Forms.Button
        Me.btnA5 = New System.Windows.Forms.Button
        Me.btnA6 = New System.Windows.Forms.Button
        Me.btnB1 = New System.Windows.Forms.Button
        Me.btnB2 = New System.Windows.Forms.Button
        Me.btnB3 = New System.Windows.Forms.Button
        Me.btnB4 = New System.Windows.Forms.Button
        Me.btnB5 = New System.Windows.Forms.Button
        Me.btnB6 = New System.Windows.Forms.Button
        Me.btnB7 = New System.Windows.Forms.Button
        Me.btnC1 = New System.Windows.Forms.Button
        Me.btnC2 = New System.Windows.Forms.Button
        Me.btnC3 = New System.Windows.Forms.Button
        Me.btnC4 = New System.Windows.Forms.Button
        Me.btnC5 = New System.Windows.Forms.Button
        Me.btnC6 = New System.Windows.Forms.Button
        Me.btnC7 = New System.Windows.Forms.Button
        Me.btnC8 = New System.Windows.Forms.Button
        Me.btnD1 = New System.Windows.Forms.Button
        Me.btnD2 = New System.Windows.Forms.Button
        Me.btnD3 = New System.Windows.Forms.Button
        Me.btnD4 = New System.Windows.Forms.Button
        Me.btnD5 = New System.Windows.Forms.Button
        Me.btnD6 = New System.Windows.Forms.Button
        Me.btnD7 = New System.Windows.Forms.Button
        Me.btnD8 = New System.Windows.Forms.Button
        Me.btnD9 = New System.Windows.Forms.Button
        Me.btnE1 = New System.Windows.Forms.Button
        Me.btnE2 = New System.Windows.Forms.Button
        Me.btnE3 = New System.Windows.Forms.Button
        Me.btnE4 = New System.Windows.Forms.Button
        Me.btnE5 = New System.Windows.Forms.Button
        Me.btnE6 = New System.Windows.Forms.Button
        Me.btnE7 = New System.Windows.Forms.Button
        Me.btnE8 = New System.Windows.Forms.Button
        Me.btnE9 = New System.Windows.Forms.Button
        Me.btnE10 = New System.Windows.Forms.Button
        Me.btnF1 = New System.Windows.Forms.Button
        Me.btnF2 = New System.Windows.Forms.Button
        Me.btnF3 = New System.Windows.Forms.Button
        Me.btnF4 = New System.Windows.Forms.Button
        Me.btnF5 = New System.Windows.Forms.Button
        Me.btnF6 = New System.Windows.Forms.Button
        Me.btnF7 = New System.Windows.Forms.Button
        Me.btnF8 = New System.Windows.Forms.Button
        Me.btnF9 = New System.Windows.Forms.Button
        Me.btnF10 = New System.Windows.Forms.Button
        Me.btnF11 = New System.Windows.Forms.Button
        Me.btnG1 = New System.Windows.Forms.Button
        Me.btnG2 = New System.Windows.Forms.Button
        Me.btnG3 = New System.Windows.Forms.Button
        Me.btnG4 = New System.Windows.Forms.Button
        Me.btnG5 = New System.Windows.Forms.Button
        Me.btnG6 = New System.Windows.Forms.Button
        Me.btnG7 = New System.Windows.Forms.Button
        Me.btnG8 = New System.Windows.Forms.Button
        Me.btnG9 = New System.Windows.Forms.Button
        Me.btnG10 = New System.Windows.Forms.Button
        Me.btnH1 = New System.Windows.Forms.Button
        Me.btnH2 = New System.Windows.Forms.Button
        Me.btnH3 = New System.Windows.Forms.Button
        Me.btnH4 = New System.Windows.Forms.Button
        Me.btnH5 = New System.Windows.Forms.Button
        Me.btnH6 = New System.Windows.Forms.Button
        Me.btnH7 = New System.Windows.Forms.Button
        Me.btnH8 = New System.Windows.Forms.Button
        Me.btnH9 = New System.Windows.Forms.Button
        Me.btnI1 = New System.Windows.Forms.Button
        Me.btnI2 = New System.Windows.Forms.Button
        Me.btnI3 = New System.Windows.Forms.Button
        Me.btnI4 = New System.Windows.Forms.Button
        Me.btnI5 = New System.Windows.Forms.Button
        Me.btnI6 = New System.Windows.Forms.Button
        Me.btnI7 = New System.Windows.Forms.Button
        Me.btnI8 = New System.Windows.Forms.Button
        Me.btnJ1 = New System.Windows.Forms.Button
        Me.btnJ2 = New System.Windows.Forms.Button
        Me.btnJ3 = New System.Windows.Forms.Button
        Me.btnJ4 = New System.Windows.Forms.Button
        Me.btnJ5 = New System.Windows.Forms.Button
        Me.btnJ6 = New System.Windows.Forms.Button
        Me.btnJ7 = New System.Windows.Forms.Button
        Me.btnK1 = New System.Windows.Forms.Button
        Me.btnK2 = New System.Windows.Forms.Button
        Me.btnK3 = New System.Windows.Forms.Button
        Me.btnK4 = New System.Windows.Forms.Button
        Me.btnK5 = New System.Windows.Forms.Button
        Me.btnK6 = New System.Windows.Forms.Button
        Me.pd = New System.Drawing.Printing.PrintDocument
        Me.gbGrayBalance.SuspendLayout()
        Me.pnlChartImage.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPrintTestChart
        '
        Me.btnPrintTestChart.Location = New System.Drawing.Point(379, 13)
        Me.btnPrintTestChart.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnPrintTestChart.Name = "btnPrintTestChart"
        Me.btnPrintTestChart.Size = New System.Drawing.Size(191, 38)
        Me.btnPrintTestChart.TabIndex = 0
        Me.btnPrintTestChart.Text = "Print Test Chart"
        Me.btnPrintTestChart.UseVisualStyleBackColor = True
        '
        'btnSendDataTable
        '
        Me.btnSendDataTable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendDataTable.Location = New System.Drawing.Point(379, 543)
        Me.btnSendDataTable.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSendDataTable.Name = "btnSendDataTable"
        Me.btnSendDataTable.Size = New System.Drawing.Size(191, 38)
        Me.btnSendDataTable.TabIndex = 1
        Me.btnSendDataTable.Text = "Send Data Table"
        Me.btnSendDataTable.UseVisualStyleBackColor = True
        '
        'lblSelectedGray
        '
        Me.lblSelectedGray.Location = New System.Drawing.Point(12, 25)
        Me.lblSelectedGray.Name = "lblSelectedGray"
        Me.lblSelectedGray.Size = New System.Drawing.Size(100, 15)
        Me.lblSelectedGray.TabIndex = 2
        Me.lblSelectedGray.Text = "Selected Value:"
        '
        'txtSelectedValue
        '
        Me.txtSelectedValue.BackColor = System.Drawing.Color.White
        Me.txtSelectedValue.Location = New System.Drawing.Point(118, 19)
        Me.txtSelectedValue.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSelectedValue.Name = "txtSelectedValue"
        Me.txtSelectedValue.ReadOnly = True
        Me.txtSelectedValue.Size = New System.Drawing.Size(116, 21)
        Me.txtSelectedValue.TabIndex = 3
        Me.txtSelectedValue.TabStop = False
        '
        'gbGrayBalance
        '
        Me.gbGrayBalance.Controls.Add(Me.pnlChartImage)
        Me.gbGrayBalance.Location = New System.Drawing.Point(12, 58)
        Me.gbGrayBalance.Name = "gbGrayBalance"
        Me.gbGrayBalance.Size = New System.Drawing.Size(564, 478)
        Me.gbGrayBalance.TabIndex = 5
        Me.gbGrayBalance.TabStop = False
        Me.gbGrayBalance.Text = "Gray Balance"
        '
        'pnlChartImage
        '
        Me.pnlChartImage.BackgroundImage = My.Resources.Resources.TestChartDisplay
        Me.pnlChartImage.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pnlChartImage.Controls.Add(Me.btnA1)
        Me.pnlChartImage.Controls.Add(Me.btnA2)
        Me.pnlChartImage.Controls.Add(Me.btnA3)
        Me.pnlChartImage.Controls.Add(Me.btnA4)
        Me.pnlChartImage.Controls.Add(Me.btnA5)
        Me.pnlChartImage.Controls.Add(Me.btnA6)
        Me.pnlChartImage.Controls.Add(Me.btnB1)
        Me.pnlChartImage.Controls.Add(Me.btnB2)
        Me.pnlChartImage.Controls.Add(Me.btnB3)
        Me.pnlChartImage.Controls.Add(Me.btnB4)
        Me.pnlChartImage.Controls.Add(Me.btnB5)
        Me.pnlChartImage.Controls.Add(Me.btnB6)
        Me.pnlChartImage.Controls.Add(Me.btnB7)
        Me.pnlChartImage.Controls.Add(Me.btnC1)
        Me.pnlChartImage.Controls.Add(Me.btnC2)
        Me.pnlChartImage.Controls.Add(Me.btnC3)
        Me.pnlChartImage.Controls.Add(Me.btnC4)
        Me.pnlChartImage.Controls.Add(Me.btnC5)
        Me.pnlChartImage.Controls.Add(Me.btnC6)
        Me.pnlChartImage.Controls.Add(Me.btnC7)
        Me.pnlChartImage.Controls.Add(Me.btnC8)
        Me.pnlChartImage.Controls.Add(Me.btnD1)
        Me.pnlChartImage.Controls.Add(Me.btnD2)
        Me.pnlChartImage.Controls.Add(Me.btnD3)
        Me.pnlChartImage.Controls.Add(Me.btnD4)
        Me.pnlChartImage.Controls.Add(Me.btnD5)
        Me.pnlChartImage.Controls.Add(Me.btnD6)
        Me.pnlChartImage.Controls.Add(Me.btnD7)
        Me.pnlChartImage.Controls.Add(Me.btnD8)
        Me.pnlChartImage.Controls.Add(Me.btnD9)
        Me.pnlChartImage.Controls.Add(Me.btnE1)
        Me.pnlChartImage.Controls.Add(Me.btnE2)
        Me.pnlChartImage.Controls.Add(Me.btnE3)
        Me.pnlChartImage.Controls.Add(Me.btnE4)
        Me.pnlChartImage.Controls.Add(Me.btnE5)
        Me.pnlChartImage.Controls.Add(Me.btnE6)
        Me.pnlChartImage.Controls.Add(Me.btnE7)
        Me.pnlChartImage.Controls.Add(Me.btnE8)
        Me.pnlChartImage.Controls.Add(Me.btnE9)
        Me.pnlChartImage.Controls.Add(Me.btnE10)
        Me.pnlChartImage.Controls.Add(Me.btnF1)
        Me.pnlChartImage.Controls.Add(Me.btnF2)
        Me.pnlChartImage.Controls.Add(Me.btnF3)
        Me.pnlChartImage.Controls.Add(Me.btnF4)
        Me.pnlChartImage.Controls.Add(Me.btnF5)
        Me.pnlChartImage.Controls.Add(Me.btnF6)
        Me.pnlChartImage.Controls.Add(Me.btnF7)
        Me.pnlChartImage.Controls.Add(Me.btnF8)
        Me.pnlChartImage.Controls.Add(Me.btnF9)
        Me.pnlChartImage.Controls.Add(Me.btnF10)
        Me.pnlChartImage.Controls.Add(Me.btnF11)
        Me.pnlChartImage.Controls.Add(Me.btnG1)
        Me.pnlChartImage.Controls.Add(Me.btnG2)
        Me.pnlChartImage.Controls.Add(Me.btnG3)
        Me.pnlChartImage.Controls.Add(Me.btnG4)
        Me.pnlChartImage.Controls.Add(Me.btnG5)
        Me.pnlChartImage.Controls.Add(Me.btnG6)
        Me.pnlChartImage.Controls.Add(Me.btnG7)
        Me.pnlChartImage.Controls.Add(Me.btnG8)
        Me.pnlChartImage.Controls.Add(Me.btnG9)
        Me.pnlChartImage.Controls.Add(Me.btnG10)
        Me.pnlChartImage.Controls.Add(Me.btnH1)
        Me.pnlChartImage.Controls.Add(Me.btnH2)
        Me.pnlChartImage.Controls.Add(Me.btnH3)
        Me.pnlChartImage.Controls.Add(Me.btnH4)
        Me.pnlChartImage.Controls.Add(Me.btnH5)
        Me.pnlChartImage.Controls.Add(Me.btnH6)
        Me.pnlChartImage.Controls.Add(Me.btnH7)
        Me.pnlChartImage.Controls.Add(Me.btnH8)
        Me.pnlChartImage.Controls.Add(Me.btnH9)
        Me.pnlChartImage.Controls.Add(Me.btnI1)
        Me.pnlChartImage.Controls.Add(Me.btnI2)
        Me.pnlChartImage.Controls.Add(Me.btnI3)
        Me.pnlChartImage.Controls.Add(Me.btnI4)
        Me.pnlChartImage.Controls.Add(Me.btnI5)
        Me.pnlChartImage.Controls.Add(Me.btnI6)
        Me.pnlChartImage.Controls.Add(Me.btnI7)
        Me.pnlChartImage.Controls.Add(Me.btnI8)
        Me.pnlChartImage.Controls.Add(Me.btnJ1)
        Me.pnlChartImage.Controls.Add(Me.btnJ2)
        Me.pnlChartImage.Controls.Add(Me.btnJ3)
        Me.pnlChartImage.Controls.Add(Me.btnJ4)
        Me.pnlChartImage.Controls.Add(Me.btnJ5)
        Me.pnlChartImage.Controls.Add(Me.btnJ6)
        Me.pnlChartImage.Controls.Add(Me.btnJ7)
        Me.pnlChartImage.Controls.Add(Me.btnK1)
        Me.pnlChartImage.Controls.Add(Me.btnK2)
        Me.pnlChartImage.Controls.Add(Me.btnK3)
        Me.pnlChartImage.Controls.Add(Me.btnK4)
        Me.pnlChartImage.Controls.Add(Me.btnK5)
        Me.pnlChartImage.Controls.Add(Me.btnK6)
        Me.pnlChartImage.Location = New System.Drawing.Point(6, 20)
        Me.pnlChartImage.Name = "pnlChartImage"
        Me.pnlChartImage.Size = New System.Drawing.Size(552, 452)
        Me.pnlChartImage.TabIndex = 6
        '
        'btnA1
        '
        Me.btnA1.BackColor = System.Drawing.Color.Transparent
        Me.btnA1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA1.FlatAppearance.BorderSize = 0
        Me.btnA1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA1.ForeColor = System.Drawing.Color.White
        Me.btnA1.Location = New System.Drawing.Point(29, 118)
        Me.btnA1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA1.Name = "btnA1"
        Me.btnA1.Size = New System.Drawing.Size(40, 32)
        Me.btnA1.TabIndex = 7
        Me.btnA1.TabStop = False
        Me.btnA1.Text = "A1"
        Me.btnA1.UseVisualStyleBackColor = True
        '
        'btnA2
        '
        Me.btnA2.BackColor = System.Drawing.Color.Transparent
        Me.btnA2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA2.FlatAppearance.BorderSize = 0
        Me.btnA2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA2.ForeColor = System.Drawing.Color.White
        Me.btnA2.Location = New System.Drawing.Point(29, 153)
        Me.btnA2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA2.Name = "btnA2"
        Me.btnA2.Size = New System.Drawing.Size(40, 32)
        Me.btnA2.TabIndex = 8
        Me.btnA2.TabStop = False
        Me.btnA2.Text = "A2"
        Me.btnA2.UseVisualStyleBackColor = True
        '
        'btnA3
        '
        Me.btnA3.BackColor = System.Drawing.Color.Transparent
        Me.btnA3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA3.FlatAppearance.BorderSize = 0
        Me.btnA3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA3.ForeColor = System.Drawing.Color.White
        Me.btnA3.Location = New System.Drawing.Point(29, 189)
        Me.btnA3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA3.Name = "btnA3"
        Me.btnA3.Size = New System.Drawing.Size(40, 32)
        Me.btnA3.TabIndex = 9
        Me.btnA3.TabStop = False
        Me.btnA3.Text = "A3"
        Me.btnA3.UseVisualStyleBackColor = True
        '
        'btnA4
        '
        Me.btnA4.BackColor = System.Drawing.Color.Transparent
        Me.btnA4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA4.FlatAppearance.BorderSize = 0
        Me.btnA4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA4.ForeColor = System.Drawing.Color.White
        Me.btnA4.Location = New System.Drawing.Point(29, 225)
        Me.btnA4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA4.Name = "btnA4"
        Me.btnA4.Size = New System.Drawing.Size(40, 32)
        Me.btnA4.TabIndex = 10
        Me.btnA4.TabStop = False
        Me.btnA4.Text = "A4"
        Me.btnA4.UseVisualStyleBackColor = True
        '
        'btnA5
        '
        Me.btnA5.BackColor = System.Drawing.Color.Transparent
        Me.btnA5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA5.FlatAppearance.BorderSize = 0
        Me.btnA5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA5.ForeColor = System.Drawing.Color.White
        Me.btnA5.Location = New System.Drawing.Point(29, 260)
        Me.btnA5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA5.Name = "btnA5"
        Me.btnA5.Size = New System.Drawing.Size(40, 32)
        Me.btnA5.TabIndex = 12
        Me.btnA5.TabStop = False
        Me.btnA5.Text = "A5"
        Me.btnA5.UseVisualStyleBackColor = True
        '
        'btnA6
        '
        Me.btnA6.BackColor = System.Drawing.Color.Transparent
        Me.btnA6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnA6.FlatAppearance.BorderSize = 0
        Me.btnA6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnA6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnA6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnA6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnA6.ForeColor = System.Drawing.Color.White
        Me.btnA6.Location = New System.Drawing.Point(29, 296)
        Me.btnA6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnA6.Name = "btnA6"
        Me.btnA6.Size = New System.Drawing.Size(40, 32)
        Me.btnA6.TabIndex = 11
        Me.btnA6.TabStop = False
        Me.btnA6.Text = "A6"
        Me.btnA6.UseVisualStyleBackColor = True
        '
        'btnB1
        '
        Me.btnB1.BackColor = System.Drawing.Color.Transparent
        Me.btnB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB1.FlatAppearance.BorderSize = 0
        Me.btnB1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB1.ForeColor = System.Drawing.Color.White
        Me.btnB1.Location = New System.Drawing.Point(74, 101)
        Me.btnB1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB1.Name = "btnB1"
        Me.btnB1.Size = New System.Drawing.Size(40, 32)
        Me.btnB1.TabIndex = 13
        Me.btnB1.TabStop = False
        Me.btnB1.Text = "B1"
        Me.btnB1.UseVisualStyleBackColor = True
        '
        'btnB2
        '
        Me.btnB2.BackColor = System.Drawing.Color.Transparent
        Me.btnB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB2.FlatAppearance.BorderSize = 0
        Me.btnB2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB2.ForeColor = System.Drawing.Color.White
        Me.btnB2.Location = New System.Drawing.Point(74, 136)
        Me.btnB2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB2.Name = "btnB2"
        Me.btnB2.Size = New System.Drawing.Size(40, 32)
        Me.btnB2.TabIndex = 14
        Me.btnB2.TabStop = False
        Me.btnB2.Text = "B2"
        Me.btnB2.UseVisualStyleBackColor = True
        '
        'btnB3
        '
        Me.btnB3.BackColor = System.Drawing.Color.Transparent
        Me.btnB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB3.FlatAppearance.BorderSize = 0
        Me.btnB3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB3.ForeColor = System.Drawing.Color.White
        Me.btnB3.Location = New System.Drawing.Point(74, 172)
        Me.btnB3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB3.Name = "btnB3"
        Me.btnB3.Size = New System.Drawing.Size(40, 32)
        Me.btnB3.TabIndex = 15
        Me.btnB3.TabStop = False
        Me.btnB3.Text = "B3"
        Me.btnB3.UseVisualStyleBackColor = True
        '
        'btnB4
        '
        Me.btnB4.BackColor = System.Drawing.Color.Transparent
        Me.btnB4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB4.FlatAppearance.BorderSize = 0
        Me.btnB4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB4.ForeColor = System.Drawing.Color.White
        Me.btnB4.Location = New System.Drawing.Point(74, 208)
        Me.btnB4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB4.Name = "btnB4"
        Me.btnB4.Size = New System.Drawing.Size(40, 32)
        Me.btnB4.TabIndex = 16
        Me.btnB4.TabStop = False
        Me.btnB4.Text = "B4"
        Me.btnB4.UseVisualStyleBackColor = True
        '
        'btnB5
        '
        Me.btnB5.BackColor = System.Drawing.Color.Transparent
        Me.btnB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB5.FlatAppearance.BorderSize = 0
        Me.btnB5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB5.ForeColor = System.Drawing.Color.White
        Me.btnB5.Location = New System.Drawing.Point(74, 243)
        Me.btnB5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB5.Name = "btnB5"
        Me.btnB5.Size = New System.Drawing.Size(40, 32)
        Me.btnB5.TabIndex = 17
        Me.btnB5.TabStop = False
        Me.btnB5.Text = "B5"
        Me.btnB5.UseVisualStyleBackColor = True
        '
        'btnB6
        '
        Me.btnB6.BackColor = System.Drawing.Color.Transparent
        Me.btnB6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB6.FlatAppearance.BorderSize = 0
        Me.btnB6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB6.ForeColor = System.Drawing.Color.White
        Me.btnB6.Location = New System.Drawing.Point(74, 279)
        Me.btnB6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB6.Name = "btnB6"
        Me.btnB6.Size = New System.Drawing.Size(40, 32)
        Me.btnB6.TabIndex = 18
        Me.btnB6.TabStop = False
        Me.btnB6.Text = "B6"
        Me.btnB6.UseVisualStyleBackColor = True
        '
        'btnB7
        '
        Me.btnB7.BackColor = System.Drawing.Color.Transparent
        Me.btnB7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnB7.FlatAppearance.BorderSize = 0
        Me.btnB7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnB7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnB7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnB7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnB7.ForeColor = System.Drawing.Color.White
        Me.btnB7.Location = New System.Drawing.Point(74, 314)
        Me.btnB7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnB7.Name = "btnB7"
        Me.btnB7.Size = New System.Drawing.Size(40, 32)
        Me.btnB7.TabIndex = 19
        Me.btnB7.TabStop = False
        Me.btnB7.Text = "B7"
        Me.btnB7.UseVisualStyleBackColor = True
        '
        'btnC1
        '
        Me.btnC1.BackColor = System.Drawing.Color.Transparent
        Me.btnC1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC1.FlatAppearance.BorderSize = 0
        Me.btnC1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC1.ForeColor = System.Drawing.Color.White
        Me.btnC1.Location = New System.Drawing.Point(120, 83)
        Me.btnC1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC1.Name = "btnC1"
        Me.btnC1.Size = New System.Drawing.Size(40, 32)
        Me.btnC1.TabIndex = 20
        Me.btnC1.TabStop = False
        Me.btnC1.Text = "C1"
        Me.btnC1.UseVisualStyleBackColor = True
        '
        'btnC2
        '
        Me.btnC2.BackColor = System.Drawing.Color.Transparent
        Me.btnC2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC2.FlatAppearance.BorderSize = 0
        Me.btnC2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC2.ForeColor = System.Drawing.Color.White
        Me.btnC2.Location = New System.Drawing.Point(120, 118)
        Me.btnC2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC2.Name = "btnC2"
        Me.btnC2.Size = New System.Drawing.Size(40, 32)
        Me.btnC2.TabIndex = 21
        Me.btnC2.TabStop = False
        Me.btnC2.Text = "C2"
        Me.btnC2.UseVisualStyleBackColor = True
        '
        'btnC3
        '
        Me.btnC3.BackColor = System.Drawing.Color.Transparent
        Me.btnC3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC3.FlatAppearance.BorderSize = 0
        Me.btnC3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC3.ForeColor = System.Drawing.Color.White
        Me.btnC3.Location = New System.Drawing.Point(120, 154)
        Me.btnC3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC3.Name = "btnC3"
        Me.btnC3.Size = New System.Drawing.Size(40, 32)
        Me.btnC3.TabIndex = 22
        Me.btnC3.TabStop = False
        Me.btnC3.Text = "C3"
        Me.btnC3.UseVisualStyleBackColor = True
        '
        'btnC4
        '
        Me.btnC4.BackColor = System.Drawing.Color.Transparent
        Me.btnC4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC4.FlatAppearance.BorderSize = 0
        Me.btnC4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC4.ForeColor = System.Drawing.Color.White
        Me.btnC4.Location = New System.Drawing.Point(120, 190)
        Me.btnC4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC4.Name = "btnC4"
        Me.btnC4.Size = New System.Drawing.Size(40, 32)
        Me.btnC4.TabIndex = 23
        Me.btnC4.TabStop = False
        Me.btnC4.Text = "C4"
        Me.btnC4.UseVisualStyleBackColor = True
        '
        'btnC5
        '
        Me.btnC5.BackColor = System.Drawing.Color.Transparent
        Me.btnC5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC5.FlatAppearance.BorderSize = 0
        Me.btnC5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC5.ForeColor = System.Drawing.Color.White
        Me.btnC5.Location = New System.Drawing.Point(120, 225)
        Me.btnC5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC5.Name = "btnC5"
        Me.btnC5.Size = New System.Drawing.Size(40, 32)
        Me.btnC5.TabIndex = 24
        Me.btnC5.TabStop = False
        Me.btnC5.Text = "C5"
        Me.btnC5.UseVisualStyleBackColor = True
        '
        'btnC6
        '
        Me.btnC6.BackColor = System.Drawing.Color.Transparent
        Me.btnC6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC6.FlatAppearance.BorderSize = 0
        Me.btnC6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC6.ForeColor = System.Drawing.Color.White
        Me.btnC6.Location = New System.Drawing.Point(120, 261)
        Me.btnC6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC6.Name = "btnC6"
        Me.btnC6.Size = New System.Drawing.Size(40, 32)
        Me.btnC6.TabIndex = 25
        Me.btnC6.TabStop = False
        Me.btnC6.Text = "C6"
        Me.btnC6.UseVisualStyleBackColor = True
        '
        'btnC7
        '
        Me.btnC7.BackColor = System.Drawing.Color.Transparent
        Me.btnC7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC7.FlatAppearance.BorderSize = 0
        Me.btnC7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC7.ForeColor = System.Drawing.Color.White
        Me.btnC7.Location = New System.Drawing.Point(120, 296)
        Me.btnC7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC7.Name = "btnC7"
        Me.btnC7.Size = New System.Drawing.Size(40, 32)
        Me.btnC7.TabIndex = 26
        Me.btnC7.TabStop = False
        Me.btnC7.Text = "C7"
        Me.btnC7.UseVisualStyleBackColor = True
        '
        'btnC8
        '
        Me.btnC8.BackColor = System.Drawing.Color.Transparent
        Me.btnC8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnC8.FlatAppearance.BorderSize = 0
        Me.btnC8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnC8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnC8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnC8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnC8.ForeColor = System.Drawing.Color.White
        Me.btnC8.Location = New System.Drawing.Point(120, 332)
        Me.btnC8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnC8.Name = "btnC8"
        Me.btnC8.Size = New System.Drawing.Size(40, 32)
        Me.btnC8.TabIndex = 27
        Me.btnC8.TabStop = False
        Me.btnC8.Text = "C8"
        Me.btnC8.UseVisualStyleBackColor = True
        '
        'btnD1
        '
        Me.btnD1.BackColor = System.Drawing.Color.Transparent
        Me.btnD1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD1.FlatAppearance.BorderSize = 0
        Me.btnD1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD1.ForeColor = System.Drawing.Color.White
        Me.btnD1.Location = New System.Drawing.Point(166, 67)
        Me.btnD1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD1.Name = "btnD1"
        Me.btnD1.Size = New System.Drawing.Size(40, 32)
        Me.btnD1.TabIndex = 28
        Me.btnD1.TabStop = False
        Me.btnD1.Text = "D1"
        Me.btnD1.UseVisualStyleBackColor = True
        '
        'btnD2
        '
        Me.btnD2.BackColor = System.Drawing.Color.Transparent
        Me.btnD2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD2.FlatAppearance.BorderSize = 0
        Me.btnD2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD2.ForeColor = System.Drawing.Color.White
        Me.btnD2.Location = New System.Drawing.Point(166, 102)
        Me.btnD2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD2.Name = "btnD2"
        Me.btnD2.Size = New System.Drawing.Size(40, 32)
        Me.btnD2.TabIndex = 29
        Me.btnD2.TabStop = False
        Me.btnD2.Text = "D2"
        Me.btnD2.UseVisualStyleBackColor = True
        '
        'btnD3
        '
        Me.btnD3.BackColor = System.Drawing.Color.Transparent
        Me.btnD3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD3.FlatAppearance.BorderSize = 0
        Me.btnD3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD3.ForeColor = System.Drawing.Color.White
        Me.btnD3.Location = New System.Drawing.Point(166, 138)
        Me.btnD3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD3.Name = "btnD3"
        Me.btnD3.Size = New System.Drawing.Size(40, 32)
        Me.btnD3.TabIndex = 30
        Me.btnD3.TabStop = False
        Me.btnD3.Text = "D3"
        Me.btnD3.UseVisualStyleBackColor = True
        '
        'btnD4
        '
        Me.btnD4.BackColor = System.Drawing.Color.Transparent
        Me.btnD4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD4.FlatAppearance.BorderSize = 0
        Me.btnD4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD4.ForeColor = System.Drawing.Color.White
        Me.btnD4.Location = New System.Drawing.Point(166, 174)
        Me.btnD4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD4.Name = "btnD4"
        Me.btnD4.Size = New System.Drawing.Size(40, 32)
        Me.btnD4.TabIndex = 31
        Me.btnD4.TabStop = False
        Me.btnD4.Text = "D4"
        Me.btnD4.UseVisualStyleBackColor = True
        '
        'btnD5
        '
        Me.btnD5.BackColor = System.Drawing.Color.Transparent
        Me.btnD5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD5.FlatAppearance.BorderSize = 0
        Me.btnD5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD5.ForeColor = System.Drawing.Color.White
        Me.btnD5.Location = New System.Drawing.Point(166, 209)
        Me.btnD5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD5.Name = "btnD5"
        Me.btnD5.Size = New System.Drawing.Size(40, 32)
        Me.btnD5.TabIndex = 32
        Me.btnD5.TabStop = False
        Me.btnD5.Text = "D5"
        Me.btnD5.UseVisualStyleBackColor = True
        '
        'btnD6
        '
        Me.btnD6.BackColor = System.Drawing.Color.Transparent
        Me.btnD6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD6.FlatAppearance.BorderSize = 0
        Me.btnD6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD6.ForeColor = System.Drawing.Color.White
        Me.btnD6.Location = New System.Drawing.Point(166, 245)
        Me.btnD6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD6.Name = "btnD6"
        Me.btnD6.Size = New System.Drawing.Size(40, 32)
        Me.btnD6.TabIndex = 33
        Me.btnD6.TabStop = False
        Me.btnD6.Text = "D6"
        Me.btnD6.UseVisualStyleBackColor = True
        '
        'btnD7
        '
        Me.btnD7.BackColor = System.Drawing.Color.Transparent
        Me.btnD7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD7.FlatAppearance.BorderSize = 0
        Me.btnD7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD7.ForeColor = System.Drawing.Color.White
        Me.btnD7.Location = New System.Drawing.Point(166, 280)
        Me.btnD7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD7.Name = "btnD7"
        Me.btnD7.Size = New System.Drawing.Size(40, 32)
        Me.btnD7.TabIndex = 34
        Me.btnD7.TabStop = False
        Me.btnD7.Text = "D7"
        Me.btnD7.UseVisualStyleBackColor = True
        '
        'btnD8
        '
        Me.btnD8.BackColor = System.Drawing.Color.Transparent
        Me.btnD8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD8.FlatAppearance.BorderSize = 0
        Me.btnD8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD8.ForeColor = System.Drawing.Color.White
        Me.btnD8.Location = New System.Drawing.Point(166, 315)
        Me.btnD8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD8.Name = "btnD8"
        Me.btnD8.Size = New System.Drawing.Size(40, 32)
        Me.btnD8.TabIndex = 35
        Me.btnD8.TabStop = False
        Me.btnD8.Text = "D8"
        Me.btnD8.UseVisualStyleBackColor = True
        '
        'btnD9
        '
        Me.btnD9.BackColor = System.Drawing.Color.Transparent
        Me.btnD9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnD9.FlatAppearance.BorderSize = 0
        Me.btnD9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnD9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnD9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnD9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnD9.ForeColor = System.Drawing.Color.White
        Me.btnD9.Location = New System.Drawing.Point(166, 351)
        Me.btnD9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnD9.Name = "btnD9"
        Me.btnD9.Size = New System.Drawing.Size(40, 32)
        Me.btnD9.TabIndex = 36
        Me.btnD9.TabStop = False
        Me.btnD9.Text = "D9"
        Me.btnD9.UseVisualStyleBackColor = True
        '
        'btnE1
        '
        Me.btnE1.BackColor = System.Drawing.Color.Transparent
        Me.btnE1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE1.FlatAppearance.BorderSize = 0
        Me.btnE1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE1.ForeColor = System.Drawing.Color.White
        Me.btnE1.Location = New System.Drawing.Point(211, VER_NUM_LOWER)
        Me.btnE1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE1.Name = "btnE1"
        Me.btnE1.Size = New System.Drawing.Size(40, 32)
        Me.btnE1.TabIndex = 37
        Me.btnE1.TabStop = False
        Me.btnE1.Text = "E1"
        Me.btnE1.UseVisualStyleBackColor = True
        '
        'btnE2
        '
        Me.btnE2.BackColor = System.Drawing.Color.Transparent
        Me.btnE2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE2.FlatAppearance.BorderSize = 0
        Me.btnE2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE2.ForeColor = System.Drawing.Color.White
        Me.btnE2.Location = New System.Drawing.Point(211, 85)
        Me.btnE2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE2.Name = "btnE2"
        Me.btnE2.Size = New System.Drawing.Size(40, 32)
        Me.btnE2.TabIndex = 38
        Me.btnE2.TabStop = False
        Me.btnE2.Text = "E2"
        Me.btnE2.UseVisualStyleBackColor = True
        '
        'btnE3
        '
        Me.btnE3.BackColor = System.Drawing.Color.Transparent
        Me.btnE3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE3.FlatAppearance.BorderSize = 0
        Me.btnE3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE3.ForeColor = System.Drawing.Color.White
        Me.btnE3.Location = New System.Drawing.Point(211, 121)
        Me.btnE3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE3.Name = "btnE3"
        Me.btnE3.Size = New System.Drawing.Size(40, 32)
        Me.btnE3.TabIndex = 39
        Me.btnE3.TabStop = False
        Me.btnE3.Text = "E3"
        Me.btnE3.UseVisualStyleBackColor = True
        '
        'btnE4
        '
        Me.btnE4.BackColor = System.Drawing.Color.Transparent
        Me.btnE4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE4.FlatAppearance.BorderSize = 0
        Me.btnE4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE4.ForeColor = System.Drawing.Color.White
        Me.btnE4.Location = New System.Drawing.Point(211, 156)
        Me.btnE4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE4.Name = "btnE4"
        Me.btnE4.Size = New System.Drawing.Size(40, 32)
        Me.btnE4.TabIndex = 40
        Me.btnE4.TabStop = False
        Me.btnE4.Text = "E4"
        Me.btnE4.UseVisualStyleBackColor = True
        '
        'btnE5
        '
        Me.btnE5.BackColor = System.Drawing.Color.Transparent
        Me.btnE5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE5.FlatAppearance.BorderSize = 0
        Me.btnE5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE5.ForeColor = System.Drawing.Color.White
        Me.btnE5.Location = New System.Drawing.Point(211, 191)
        Me.btnE5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE5.Name = "btnE5"
        Me.btnE5.Size = New System.Drawing.Size(40, 32)
        Me.btnE5.TabIndex = 41
        Me.btnE5.TabStop = False
        Me.btnE5.Text = "E5"
        Me.btnE5.UseVisualStyleBackColor = True
        '
        'btnE6
        '
        Me.btnE6.BackColor = System.Drawing.Color.Transparent
        Me.btnE6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE6.FlatAppearance.BorderSize = 0
        Me.btnE6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE6.ForeColor = System.Drawing.Color.White
        Me.btnE6.Location = New System.Drawing.Point(211, 227)
        Me.btnE6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE6.Name = "btnE6"
        Me.btnE6.Size = New System.Drawing.Size(40, 32)
        Me.btnE6.TabIndex = 42
        Me.btnE6.TabStop = False
        Me.btnE6.Text = "E6"
        Me.btnE6.UseVisualStyleBackColor = True
        '
        'btnE7
        '
        Me.btnE7.BackColor = System.Drawing.Color.Transparent
        Me.btnE7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE7.FlatAppearance.BorderSize = 0
        Me.btnE7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE7.ForeColor = System.Drawing.Color.White
        Me.btnE7.Location = New System.Drawing.Point(211, 263)
        Me.btnE7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE7.Name = "btnE7"
        Me.btnE7.Size = New System.Drawing.Size(40, 32)
        Me.btnE7.TabIndex = 43
        Me.btnE7.TabStop = False
        Me.btnE7.Text = "E7"
        Me.btnE7.UseVisualStyleBackColor = True
        '
        'btnE8
        '
        Me.btnE8.BackColor = System.Drawing.Color.Transparent
        Me.btnE8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE8.FlatAppearance.BorderSize = 0
        Me.btnE8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE8.ForeColor = System.Drawing.Color.White
        Me.btnE8.Location = New System.Drawing.Point(211, 298)
        Me.btnE8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE8.Name = "btnE8"
        Me.btnE8.Size = New System.Drawing.Size(40, 32)
        Me.btnE8.TabIndex = 44
        Me.btnE8.TabStop = False
        Me.btnE8.Text = "E8"
        Me.btnE8.UseVisualStyleBackColor = True
        '
        'btnE9
        '
        Me.btnE9.BackColor = System.Drawing.Color.Transparent
        Me.btnE9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE9.FlatAppearance.BorderSize = 0
        Me.btnE9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE9.ForeColor = System.Drawing.Color.White
        Me.btnE9.Location = New System.Drawing.Point(211, 334)
        Me.btnE9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE9.Name = "btnE9"
        Me.btnE9.Size = New System.Drawing.Size(40, 32)
        Me.btnE9.TabIndex = 45
        Me.btnE9.TabStop = False
        Me.btnE9.Text = "E9"
        Me.btnE9.UseVisualStyleBackColor = True
        '
        'btnE10
        '
        Me.btnE10.BackColor = System.Drawing.Color.Transparent
        Me.btnE10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnE10.FlatAppearance.BorderSize = 0
        Me.btnE10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnE10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnE10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnE10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnE10.ForeColor = System.Drawing.Color.White
        Me.btnE10.Location = New System.Drawing.Point(211, 369)
        Me.btnE10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnE10.Name = "btnE10"
        Me.btnE10.Size = New System.Drawing.Size(40, 32)
        Me.btnE10.TabIndex = 46
        Me.btnE10.TabStop = False
        Me.btnE10.Text = "E10"
        Me.btnE10.UseVisualStyleBackColor = True
        '
        'btnF1
        '
        Me.btnF1.BackColor = System.Drawing.Color.Transparent
        Me.btnF1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF1.FlatAppearance.BorderSize = 0
        Me.btnF1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF1.ForeColor = System.Drawing.Color.White
        Me.btnF1.Location = New System.Drawing.Point(257, 33)
        Me.btnF1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF1.Name = "btnF1"
        Me.btnF1.Size = New System.Drawing.Size(40, 32)
        Me.btnF1.TabIndex = 47
        Me.btnF1.TabStop = False
        Me.btnF1.Text = "F1"
        Me.btnF1.UseVisualStyleBackColor = True
        '
        'btnF2
        '
        Me.btnF2.BackColor = System.Drawing.Color.Transparent
        Me.btnF2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF2.FlatAppearance.BorderSize = 0
        Me.btnF2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF2.ForeColor = System.Drawing.Color.White
        Me.btnF2.Location = New System.Drawing.Point(257, 68)
        Me.btnF2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF2.Name = "btnF2"
        Me.btnF2.Size = New System.Drawing.Size(40, 32)
        Me.btnF2.TabIndex = 48
        Me.btnF2.TabStop = False
        Me.btnF2.Text = "F2"
        Me.btnF2.UseVisualStyleBackColor = True
        '
        'btnF3
        '
        Me.btnF3.BackColor = System.Drawing.Color.Transparent
        Me.btnF3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF3.FlatAppearance.BorderSize = 0
        Me.btnF3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF3.ForeColor = System.Drawing.Color.White
        Me.btnF3.Location = New System.Drawing.Point(257, 104)
        Me.btnF3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF3.Name = "btnF3"
        Me.btnF3.Size = New System.Drawing.Size(40, 32)
        Me.btnF3.TabIndex = 49
        Me.btnF3.TabStop = False
        Me.btnF3.Text = "F3"
        Me.btnF3.UseVisualStyleBackColor = True
        '
        'btnF4
        '
        Me.btnF4.BackColor = System.Drawing.Color.Transparent
        Me.btnF4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF4.FlatAppearance.BorderSize = 0
        Me.btnF4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF4.ForeColor = System.Drawing.Color.White
        Me.btnF4.Location = New System.Drawing.Point(257, 139)
        Me.btnF4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF4.Name = "btnF4"
        Me.btnF4.Size = New System.Drawing.Size(40, 32)
        Me.btnF4.TabIndex = VER_NUM_LOWER
        Me.btnF4.TabStop = False
        Me.btnF4.Text = "F4"
        Me.btnF4.UseVisualStyleBackColor = True
        '
        'btnF5
        '
        Me.btnF5.BackColor = System.Drawing.Color.Transparent
        Me.btnF5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF5.FlatAppearance.BorderSize = 0
        Me.btnF5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF5.ForeColor = System.Drawing.Color.White
        Me.btnF5.Location = New System.Drawing.Point(257, 175)
        Me.btnF5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF5.Name = "btnF5"
        Me.btnF5.Size = New System.Drawing.Size(40, 32)
        Me.btnF5.TabIndex = 51
        Me.btnF5.TabStop = False
        Me.btnF5.Text = "F5"
        Me.btnF5.UseVisualStyleBackColor = True
        '
        'btnF6
        '
        Me.btnF6.BackColor = System.Drawing.Color.Transparent
        Me.btnF6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF6.FlatAppearance.BorderSize = 0
        Me.btnF6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF6.ForeColor = System.Drawing.Color.White
        Me.btnF6.Location = New System.Drawing.Point(257, 210)
        Me.btnF6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF6.Name = GRAY_BALANCE_CENTER
        Me.btnF6.Size = New System.Drawing.Size(40, 32)
        Me.btnF6.TabIndex = 52
        Me.btnF6.TabStop = False
        Me.btnF6.Text = "F6"
        Me.btnF6.UseVisualStyleBackColor = True
        '
        'btnF7
        '
        Me.btnF7.BackColor = System.Drawing.Color.Transparent
        Me.btnF7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF7.FlatAppearance.BorderSize = 0
        Me.btnF7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF7.ForeColor = System.Drawing.Color.White
        Me.btnF7.Location = New System.Drawing.Point(257, 246)
        Me.btnF7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF7.Name = "btnF7"
        Me.btnF7.Size = New System.Drawing.Size(40, 32)
        Me.btnF7.TabIndex = 53
        Me.btnF7.TabStop = False
        Me.btnF7.Text = "F7"
        Me.btnF7.UseVisualStyleBackColor = True
        '
        'btnF8
        '
        Me.btnF8.BackColor = System.Drawing.Color.Transparent
        Me.btnF8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF8.FlatAppearance.BorderSize = 0
        Me.btnF8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF8.ForeColor = System.Drawing.Color.White
        Me.btnF8.Location = New System.Drawing.Point(257, 281)
        Me.btnF8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF8.Name = "btnF8"
        Me.btnF8.Size = New System.Drawing.Size(40, 32)
        Me.btnF8.TabIndex = 54
        Me.btnF8.TabStop = False
        Me.btnF8.Text = "F8"
        Me.btnF8.UseVisualStyleBackColor = True
        '
        'btnF9
        '
        Me.btnF9.BackColor = System.Drawing.Color.Transparent
        Me.btnF9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF9.FlatAppearance.BorderSize = 0
        Me.btnF9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF9.ForeColor = System.Drawing.Color.White
        Me.btnF9.Location = New System.Drawing.Point(257, 317)
        Me.btnF9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF9.Name = "btnF9"
        Me.btnF9.Size = New System.Drawing.Size(40, 32)
        Me.btnF9.TabIndex = 55
        Me.btnF9.TabStop = False
        Me.btnF9.Text = "F9"
        Me.btnF9.UseVisualStyleBackColor = True
        '
        'btnF10
        '
        Me.btnF10.BackColor = System.Drawing.Color.Transparent
        Me.btnF10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF10.FlatAppearance.BorderSize = 0
        Me.btnF10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF10.ForeColor = System.Drawing.Color.White
        Me.btnF10.Location = New System.Drawing.Point(257, 352)
        Me.btnF10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF10.Name = "btnF10"
        Me.btnF10.Size = New System.Drawing.Size(40, 32)
        Me.btnF10.TabIndex = 56
        Me.btnF10.TabStop = False
        Me.btnF10.Text = "F10"
        Me.btnF10.UseVisualStyleBackColor = True
        '
        'btnF11
        '
        Me.btnF11.BackColor = System.Drawing.Color.Transparent
        Me.btnF11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnF11.FlatAppearance.BorderSize = 0
        Me.btnF11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnF11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnF11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnF11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnF11.ForeColor = System.Drawing.Color.White
        Me.btnF11.Location = New System.Drawing.Point(257, 388)
        Me.btnF11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnF11.Name = "btnF11"
        Me.btnF11.Size = New System.Drawing.Size(40, 32)
        Me.btnF11.TabIndex = 57
        Me.btnF11.TabStop = False
        Me.btnF11.Text = "F11"
        Me.btnF11.UseVisualStyleBackColor = True
        '
        'btnG1
        '
        Me.btnG1.BackColor = System.Drawing.Color.Transparent
        Me.btnG1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG1.FlatAppearance.BorderSize = 0
        Me.btnG1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG1.ForeColor = System.Drawing.Color.White
        Me.btnG1.Location = New System.Drawing.Point(302, VER_NUM_LOWER)
        Me.btnG1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG1.Name = "btnG1"
        Me.btnG1.Size = New System.Drawing.Size(40, 32)
        Me.btnG1.TabIndex = 58
        Me.btnG1.TabStop = False
        Me.btnG1.Text = "G1"
        Me.btnG1.UseVisualStyleBackColor = True
        '
        'btnG2
        '
        Me.btnG2.BackColor = System.Drawing.Color.Transparent
        Me.btnG2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG2.FlatAppearance.BorderSize = 0
        Me.btnG2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG2.ForeColor = System.Drawing.Color.White
        Me.btnG2.Location = New System.Drawing.Point(302, 85)
        Me.btnG2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG2.Name = "btnG2"
        Me.btnG2.Size = New System.Drawing.Size(40, 32)
        Me.btnG2.TabIndex = 59
        Me.btnG2.TabStop = False
        Me.btnG2.Text = "G2"
        Me.btnG2.UseVisualStyleBackColor = True
        '
        'btnG3
        '
        Me.btnG3.BackColor = System.Drawing.Color.Transparent
        Me.btnG3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG3.FlatAppearance.BorderSize = 0
        Me.btnG3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG3.ForeColor = System.Drawing.Color.White
        Me.btnG3.Location = New System.Drawing.Point(302, 121)
        Me.btnG3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG3.Name = "btnG3"
        Me.btnG3.Size = New System.Drawing.Size(40, 32)
        Me.btnG3.TabIndex = 60
        Me.btnG3.TabStop = False
        Me.btnG3.Text = "G3"
        Me.btnG3.UseVisualStyleBackColor = True
        '
        'btnG4
        '
        Me.btnG4.BackColor = System.Drawing.Color.Transparent
        Me.btnG4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG4.FlatAppearance.BorderSize = 0
        Me.btnG4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG4.ForeColor = System.Drawing.Color.White
        Me.btnG4.Location = New System.Drawing.Point(302, 156)
        Me.btnG4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG4.Name = "btnG4"
        Me.btnG4.Size = New System.Drawing.Size(40, 32)
        Me.btnG4.TabIndex = 61
        Me.btnG4.TabStop = False
        Me.btnG4.Text = "G4"
        Me.btnG4.UseVisualStyleBackColor = True
        '
        'btnG5
        '
        Me.btnG5.BackColor = System.Drawing.Color.Transparent
        Me.btnG5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG5.FlatAppearance.BorderSize = 0
        Me.btnG5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG5.ForeColor = System.Drawing.Color.White
        Me.btnG5.Location = New System.Drawing.Point(302, 191)
        Me.btnG5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG5.Name = "btnG5"
        Me.btnG5.Size = New System.Drawing.Size(40, 32)
        Me.btnG5.TabIndex = 62
        Me.btnG5.TabStop = False
        Me.btnG5.Text = "G5"
        Me.btnG5.UseVisualStyleBackColor = True
        '
        'btnG6
        '
        Me.btnG6.BackColor = System.Drawing.Color.Transparent
        Me.btnG6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG6.FlatAppearance.BorderSize = 0
        Me.btnG6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG6.ForeColor = System.Drawing.Color.White
        Me.btnG6.Location = New System.Drawing.Point(302, 227)
        Me.btnG6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG6.Name = "btnG6"
        Me.btnG6.Size = New System.Drawing.Size(40, 32)
        Me.btnG6.TabIndex = 63
        Me.btnG6.TabStop = False
        Me.btnG6.Text = "G6"
        Me.btnG6.UseVisualStyleBackColor = True
        '
        'btnG7
        '
        Me.btnG7.BackColor = System.Drawing.Color.Transparent
        Me.btnG7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG7.FlatAppearance.BorderSize = 0
        Me.btnG7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG7.ForeColor = System.Drawing.Color.White
        Me.btnG7.Location = New System.Drawing.Point(302, 263)
        Me.btnG7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG7.Name = "btnG7"
        Me.btnG7.Size = New System.Drawing.Size(40, 32)
        Me.btnG7.TabIndex = 64
        Me.btnG7.TabStop = False
        Me.btnG7.Text = "G7"
        Me.btnG7.UseVisualStyleBackColor = True
        '
        'btnG8
        '
        Me.btnG8.BackColor = System.Drawing.Color.Transparent
        Me.btnG8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG8.FlatAppearance.BorderSize = 0
        Me.btnG8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG8.ForeColor = System.Drawing.Color.White
        Me.btnG8.Location = New System.Drawing.Point(302, 298)
        Me.btnG8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG8.Name = "btnG8"
        Me.btnG8.Size = New System.Drawing.Size(40, 32)
        Me.btnG8.TabIndex = 65
        Me.btnG8.TabStop = False
        Me.btnG8.Text = "G8"
        Me.btnG8.UseVisualStyleBackColor = True
        '
        'btnG9
        '
        Me.btnG9.BackColor = System.Drawing.Color.Transparent
        Me.btnG9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG9.FlatAppearance.BorderSize = 0
        Me.btnG9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG9.ForeColor = System.Drawing.Color.White
        Me.btnG9.Location = New System.Drawing.Point(302, 334)
        Me.btnG9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG9.Name = "btnG9"
        Me.btnG9.Size = New System.Drawing.Size(40, 32)
        Me.btnG9.TabIndex = 66
        Me.btnG9.TabStop = False
        Me.btnG9.Text = "G9"
        Me.btnG9.UseVisualStyleBackColor = True
        '
        'btnG10
        '
        Me.btnG10.BackColor = System.Drawing.Color.Transparent
        Me.btnG10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnG10.FlatAppearance.BorderSize = 0
        Me.btnG10.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnG10.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnG10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnG10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnG10.ForeColor = System.Drawing.Color.White
        Me.btnG10.Location = New System.Drawing.Point(302, 369)
        Me.btnG10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnG10.Name = "btnG10"
        Me.btnG10.Size = New System.Drawing.Size(40, 32)
        Me.btnG10.TabIndex = 67
        Me.btnG10.TabStop = False
        Me.btnG10.Text = "G10"
        Me.btnG10.UseVisualStyleBackColor = True
        '
        'btnH1
        '
        Me.btnH1.BackColor = System.Drawing.Color.Transparent
        Me.btnH1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH1.FlatAppearance.BorderSize = 0
        Me.btnH1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH1.ForeColor = System.Drawing.Color.White
        Me.btnH1.Location = New System.Drawing.Point(348, 67)
        Me.btnH1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH1.Name = "btnH1"
        Me.btnH1.Size = New System.Drawing.Size(40, 32)
        Me.btnH1.TabIndex = 68
        Me.btnH1.TabStop = False
        Me.btnH1.Text = "H1"
        Me.btnH1.UseVisualStyleBackColor = True
        '
        'btnH2
        '
        Me.btnH2.BackColor = System.Drawing.Color.Transparent
        Me.btnH2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH2.FlatAppearance.BorderSize = 0
        Me.btnH2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH2.ForeColor = System.Drawing.Color.White
        Me.btnH2.Location = New System.Drawing.Point(348, 102)
        Me.btnH2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH2.Name = "btnH2"
        Me.btnH2.Size = New System.Drawing.Size(40, 32)
        Me.btnH2.TabIndex = 69
        Me.btnH2.TabStop = False
        Me.btnH2.Text = "H2"
        Me.btnH2.UseVisualStyleBackColor = True
        '
        'btnH3
        '
        Me.btnH3.BackColor = System.Drawing.Color.Transparent
        Me.btnH3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH3.FlatAppearance.BorderSize = 0
        Me.btnH3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH3.ForeColor = System.Drawing.Color.White
        Me.btnH3.Location = New System.Drawing.Point(348, 138)
        Me.btnH3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH3.Name = "btnH3"
        Me.btnH3.Size = New System.Drawing.Size(40, 32)
        Me.btnH3.TabIndex = 70
        Me.btnH3.TabStop = False
        Me.btnH3.Text = "H3"
        Me.btnH3.UseVisualStyleBackColor = True
        '
        'btnH4
        '
        Me.btnH4.BackColor = System.Drawing.Color.Transparent
        Me.btnH4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH4.FlatAppearance.BorderSize = 0
        Me.btnH4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH4.ForeColor = System.Drawing.Color.White
        Me.btnH4.Location = New System.Drawing.Point(348, 174)
        Me.btnH4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH4.Name = "btnH4"
        Me.btnH4.Size = New System.Drawing.Size(40, 32)
        Me.btnH4.TabIndex = 71
        Me.btnH4.TabStop = False
        Me.btnH4.Text = "H4"
        Me.btnH4.UseVisualStyleBackColor = True
        '
        'btnH5
        '
        Me.btnH5.BackColor = System.Drawing.Color.Transparent
        Me.btnH5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH5.FlatAppearance.BorderSize = 0
        Me.btnH5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH5.ForeColor = System.Drawing.Color.White
        Me.btnH5.Location = New System.Drawing.Point(348, 209)
        Me.btnH5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH5.Name = "btnH5"
        Me.btnH5.Size = New System.Drawing.Size(40, 32)
        Me.btnH5.TabIndex = 72
        Me.btnH5.TabStop = False
        Me.btnH5.Text = "H5"
        Me.btnH5.UseVisualStyleBackColor = True
        '
        'btnH6
        '
        Me.btnH6.BackColor = System.Drawing.Color.Transparent
        Me.btnH6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH6.FlatAppearance.BorderSize = 0
        Me.btnH6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH6.ForeColor = System.Drawing.Color.White
        Me.btnH6.Location = New System.Drawing.Point(348, 245)
        Me.btnH6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH6.Name = "btnH6"
        Me.btnH6.Size = New System.Drawing.Size(40, 32)
        Me.btnH6.TabIndex = 73
        Me.btnH6.TabStop = False
        Me.btnH6.Text = "H6"
        Me.btnH6.UseVisualStyleBackColor = True
        '
        'btnH7
        '
        Me.btnH7.BackColor = System.Drawing.Color.Transparent
        Me.btnH7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH7.FlatAppearance.BorderSize = 0
        Me.btnH7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH7.ForeColor = System.Drawing.Color.White
        Me.btnH7.Location = New System.Drawing.Point(348, 280)
        Me.btnH7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH7.Name = "btnH7"
        Me.btnH7.Size = New System.Drawing.Size(40, 32)
        Me.btnH7.TabIndex = 74
        Me.btnH7.TabStop = False
        Me.btnH7.Text = "H7"
        Me.btnH7.UseVisualStyleBackColor = True
        '
        'btnH8
        '
        Me.btnH8.BackColor = System.Drawing.Color.Transparent
        Me.btnH8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH8.FlatAppearance.BorderSize = 0
        Me.btnH8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH8.ForeColor = System.Drawing.Color.White
        Me.btnH8.Location = New System.Drawing.Point(348, 315)
        Me.btnH8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH8.Name = "btnH8"
        Me.btnH8.Size = New System.Drawing.Size(40, 32)
        Me.btnH8.TabIndex = 75
        Me.btnH8.TabStop = False
        Me.btnH8.Text = "H8"
        Me.btnH8.UseVisualStyleBackColor = True
        '
        'btnH9
        '
        Me.btnH9.BackColor = System.Drawing.Color.Transparent
        Me.btnH9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnH9.FlatAppearance.BorderSize = 0
        Me.btnH9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnH9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnH9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnH9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnH9.ForeColor = System.Drawing.Color.White
        Me.btnH9.Location = New System.Drawing.Point(348, 351)
        Me.btnH9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnH9.Name = "btnH9"
        Me.btnH9.Size = New System.Drawing.Size(40, 32)
        Me.btnH9.TabIndex = 76
        Me.btnH9.TabStop = False
        Me.btnH9.Text = "H9"
        Me.btnH9.UseVisualStyleBackColor = True
        '
        'btnI1
        '
        Me.btnI1.BackColor = System.Drawing.Color.Transparent
        Me.btnI1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI1.FlatAppearance.BorderSize = 0
        Me.btnI1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI1.ForeColor = System.Drawing.Color.White
        Me.btnI1.Location = New System.Drawing.Point(393, 83)
        Me.btnI1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI1.Name = "btnI1"
        Me.btnI1.Size = New System.Drawing.Size(40, 32)
        Me.btnI1.TabIndex = 77
        Me.btnI1.TabStop = False
        Me.btnI1.Text = "I1"
        Me.btnI1.UseVisualStyleBackColor = True
        '
        'btnI2
        '
        Me.btnI2.BackColor = System.Drawing.Color.Transparent
        Me.btnI2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI2.FlatAppearance.BorderSize = 0
        Me.btnI2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI2.ForeColor = System.Drawing.Color.White
        Me.btnI2.Location = New System.Drawing.Point(393, 118)
        Me.btnI2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI2.Name = "btnI2"
        Me.btnI2.Size = New System.Drawing.Size(40, 32)
        Me.btnI2.TabIndex = 78
        Me.btnI2.TabStop = False
        Me.btnI2.Text = "I2"
        Me.btnI2.UseVisualStyleBackColor = True
        '
        'btnI3
        '
        Me.btnI3.BackColor = System.Drawing.Color.Transparent
        Me.btnI3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI3.FlatAppearance.BorderSize = 0
        Me.btnI3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI3.ForeColor = System.Drawing.Color.White
        Me.btnI3.Location = New System.Drawing.Point(393, 154)
        Me.btnI3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI3.Name = "btnI3"
        Me.btnI3.Size = New System.Drawing.Size(40, 32)
        Me.btnI3.TabIndex = 79
        Me.btnI3.TabStop = False
        Me.btnI3.Text = "I3"
        Me.btnI3.UseVisualStyleBackColor = True
        '
        'btnI4
        '
        Me.btnI4.BackColor = System.Drawing.Color.Transparent
        Me.btnI4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI4.FlatAppearance.BorderSize = 0
        Me.btnI4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI4.ForeColor = System.Drawing.Color.White
        Me.btnI4.Location = New System.Drawing.Point(393, 190)
        Me.btnI4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI4.Name = "btnI4"
        Me.btnI4.Size = New System.Drawing.Size(40, 32)
        Me.btnI4.TabIndex = 80
        Me.btnI4.TabStop = False
        Me.btnI4.Text = "I4"
        Me.btnI4.UseVisualStyleBackColor = True
        '
        'btnI5
        '
        Me.btnI5.BackColor = System.Drawing.Color.Transparent
        Me.btnI5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI5.FlatAppearance.BorderSize = 0
        Me.btnI5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI5.ForeColor = System.Drawing.Color.White
        Me.btnI5.Location = New System.Drawing.Point(393, 225)
        Me.btnI5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI5.Name = "btnI5"
        Me.btnI5.Size = New System.Drawing.Size(40, 32)
        Me.btnI5.TabIndex = 81
        Me.btnI5.TabStop = False
        Me.btnI5.Text = "I5"
        Me.btnI5.UseVisualStyleBackColor = True
        '
        'btnI6
        '
        Me.btnI6.BackColor = System.Drawing.Color.Transparent
        Me.btnI6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI6.FlatAppearance.BorderSize = 0
        Me.btnI6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI6.ForeColor = System.Drawing.Color.White
        Me.btnI6.Location = New System.Drawing.Point(393, 261)
        Me.btnI6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI6.Name = "btnI6"
        Me.btnI6.Size = New System.Drawing.Size(40, 32)
        Me.btnI6.TabIndex = 82
        Me.btnI6.TabStop = False
        Me.btnI6.Text = "I6"
        Me.btnI6.UseVisualStyleBackColor = True
        '
        'btnI7
        '
        Me.btnI7.BackColor = System.Drawing.Color.Transparent
        Me.btnI7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI7.FlatAppearance.BorderSize = 0
        Me.btnI7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI7.ForeColor = System.Drawing.Color.White
        Me.btnI7.Location = New System.Drawing.Point(393, 296)
        Me.btnI7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI7.Name = "btnI7"
        Me.btnI7.Size = New System.Drawing.Size(40, 32)
        Me.btnI7.TabIndex = 83
        Me.btnI7.TabStop = False
        Me.btnI7.Text = "I7"
        Me.btnI7.UseVisualStyleBackColor = True
        '
        'btnI8
        '
        Me.btnI8.BackColor = System.Drawing.Color.Transparent
        Me.btnI8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnI8.FlatAppearance.BorderSize = 0
        Me.btnI8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnI8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnI8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnI8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnI8.ForeColor = System.Drawing.Color.White
        Me.btnI8.Location = New System.Drawing.Point(393, 332)
        Me.btnI8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnI8.Name = "btnI8"
        Me.btnI8.Size = New System.Drawing.Size(40, 32)
        Me.btnI8.TabIndex = 84
        Me.btnI8.TabStop = False
        Me.btnI8.Text = "I8"
        Me.btnI8.UseVisualStyleBackColor = True
        '
        'btnJ1
        '
        Me.btnJ1.BackColor = System.Drawing.Color.Transparent
        Me.btnJ1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ1.FlatAppearance.BorderSize = 0
        Me.btnJ1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ1.ForeColor = System.Drawing.Color.White
        Me.btnJ1.Location = New System.Drawing.Point(439, 101)
        Me.btnJ1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ1.Name = "btnJ1"
        Me.btnJ1.Size = New System.Drawing.Size(40, 32)
        Me.btnJ1.TabIndex = 85
        Me.btnJ1.TabStop = False
        Me.btnJ1.Text = "J1"
        Me.btnJ1.UseVisualStyleBackColor = True
        '
        'btnJ2
        '
        Me.btnJ2.BackColor = System.Drawing.Color.Transparent
        Me.btnJ2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ2.FlatAppearance.BorderSize = 0
        Me.btnJ2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ2.ForeColor = System.Drawing.Color.White
        Me.btnJ2.Location = New System.Drawing.Point(439, 136)
        Me.btnJ2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ2.Name = "btnJ2"
        Me.btnJ2.Size = New System.Drawing.Size(40, 32)
        Me.btnJ2.TabIndex = 86
        Me.btnJ2.TabStop = False
        Me.btnJ2.Text = "J2"
        Me.btnJ2.UseVisualStyleBackColor = True
        '
        'btnJ3
        '
        Me.btnJ3.BackColor = System.Drawing.Color.Transparent
        Me.btnJ3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ3.FlatAppearance.BorderSize = 0
        Me.btnJ3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ3.ForeColor = System.Drawing.Color.White
        Me.btnJ3.Location = New System.Drawing.Point(439, 172)
        Me.btnJ3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ3.Name = "btnJ3"
        Me.btnJ3.Size = New System.Drawing.Size(40, 32)
        Me.btnJ3.TabIndex = 87
        Me.btnJ3.TabStop = False
        Me.btnJ3.Text = "J3"
        Me.btnJ3.UseVisualStyleBackColor = True
        '
        'btnJ4
        '
        Me.btnJ4.BackColor = System.Drawing.Color.Transparent
        Me.btnJ4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ4.FlatAppearance.BorderSize = 0
        Me.btnJ4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ4.ForeColor = System.Drawing.Color.White
        Me.btnJ4.Location = New System.Drawing.Point(439, 208)
        Me.btnJ4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ4.Name = "btnJ4"
        Me.btnJ4.Size = New System.Drawing.Size(40, 32)
        Me.btnJ4.TabIndex = 88
        Me.btnJ4.TabStop = False
        Me.btnJ4.Text = "J4"
        Me.btnJ4.UseVisualStyleBackColor = True
        '
        'btnJ5
        '
        Me.btnJ5.BackColor = System.Drawing.Color.Transparent
        Me.btnJ5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ5.FlatAppearance.BorderSize = 0
        Me.btnJ5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ5.ForeColor = System.Drawing.Color.White
        Me.btnJ5.Location = New System.Drawing.Point(439, 243)
        Me.btnJ5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ5.Name = "btnJ5"
        Me.btnJ5.Size = New System.Drawing.Size(40, 32)
        Me.btnJ5.TabIndex = 89
        Me.btnJ5.TabStop = False
        Me.btnJ5.Text = "J5"
        Me.btnJ5.UseVisualStyleBackColor = True
        '
        'btnJ6
        '
        Me.btnJ6.BackColor = System.Drawing.Color.Transparent
        Me.btnJ6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ6.FlatAppearance.BorderSize = 0
        Me.btnJ6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ6.ForeColor = System.Drawing.Color.White
        Me.btnJ6.Location = New System.Drawing.Point(439, 279)
        Me.btnJ6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ6.Name = "btnJ6"
        Me.btnJ6.Size = New System.Drawing.Size(40, 32)
        Me.btnJ6.TabIndex = 90
        Me.btnJ6.TabStop = False
        Me.btnJ6.Text = "J6"
        Me.btnJ6.UseVisualStyleBackColor = True
        '
        'btnJ7
        '
        Me.btnJ7.BackColor = System.Drawing.Color.Transparent
        Me.btnJ7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnJ7.FlatAppearance.BorderSize = 0
        Me.btnJ7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnJ7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnJ7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJ7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJ7.ForeColor = System.Drawing.Color.White
        Me.btnJ7.Location = New System.Drawing.Point(439, 314)
        Me.btnJ7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnJ7.Name = "btnJ7"
        Me.btnJ7.Size = New System.Drawing.Size(40, 32)
        Me.btnJ7.TabIndex = 91
        Me.btnJ7.TabStop = False
        Me.btnJ7.Text = "J7"
        Me.btnJ7.UseVisualStyleBackColor = True
        '
        'btnK1
        '
        Me.btnK1.BackColor = System.Drawing.Color.Transparent
        Me.btnK1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK1.FlatAppearance.BorderSize = 0
        Me.btnK1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK1.ForeColor = System.Drawing.Color.White
        Me.btnK1.Location = New System.Drawing.Point(484, 118)
        Me.btnK1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK1.Name = "btnK1"
        Me.btnK1.Size = New System.Drawing.Size(40, 32)
        Me.btnK1.TabIndex = 92
        Me.btnK1.TabStop = False
        Me.btnK1.Text = "K1"
        Me.btnK1.UseVisualStyleBackColor = True
        '
        'btnK2
        '
        Me.btnK2.BackColor = System.Drawing.Color.Transparent
        Me.btnK2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK2.FlatAppearance.BorderSize = 0
        Me.btnK2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK2.ForeColor = System.Drawing.Color.White
        Me.btnK2.Location = New System.Drawing.Point(484, 153)
        Me.btnK2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK2.Name = "btnK2"
        Me.btnK2.Size = New System.Drawing.Size(40, 32)
        Me.btnK2.TabIndex = 93
        Me.btnK2.TabStop = False
        Me.btnK2.Text = "K2"
        Me.btnK2.UseVisualStyleBackColor = True
        '
        'btnK3
        '
        Me.btnK3.BackColor = System.Drawing.Color.Transparent
        Me.btnK3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK3.FlatAppearance.BorderSize = 0
        Me.btnK3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK3.ForeColor = System.Drawing.Color.White
        Me.btnK3.Location = New System.Drawing.Point(484, 189)
        Me.btnK3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK3.Name = "btnK3"
        Me.btnK3.Size = New System.Drawing.Size(40, 32)
        Me.btnK3.TabIndex = 94
        Me.btnK3.TabStop = False
        Me.btnK3.Text = "K3"
        Me.btnK3.UseVisualStyleBackColor = True
        '
        'btnK4
        '
        Me.btnK4.BackColor = System.Drawing.Color.Transparent
        Me.btnK4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK4.FlatAppearance.BorderSize = 0
        Me.btnK4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK4.ForeColor = System.Drawing.Color.White
        Me.btnK4.Location = New System.Drawing.Point(484, 225)
        Me.btnK4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK4.Name = "btnK4"
        Me.btnK4.Size = New System.Drawing.Size(40, 32)
        Me.btnK4.TabIndex = 95
        Me.btnK4.TabStop = False
        Me.btnK4.Text = "K4"
        Me.btnK4.UseVisualStyleBackColor = True
        '
        'btnK5
        '
        Me.btnK5.BackColor = System.Drawing.Color.Transparent
        Me.btnK5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK5.FlatAppearance.BorderSize = 0
        Me.btnK5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK5.ForeColor = System.Drawing.Color.White
        Me.btnK5.Location = New System.Drawing.Point(484, 260)
        Me.btnK5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK5.Name = "btnK5"
        Me.btnK5.Size = New System.Drawing.Size(40, 32)
        Me.btnK5.TabIndex = 96
        Me.btnK5.TabStop = False
        Me.btnK5.Text = "K5"
        Me.btnK5.UseVisualStyleBackColor = True
        '
        'btnK6
        '
        Me.btnK6.BackColor = System.Drawing.Color.Transparent
        Me.btnK6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnK6.FlatAppearance.BorderSize = 0
        Me.btnK6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnK6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnK6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnK6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnK6.ForeColor = System.Drawing.Color.White
        Me.btnK6.Location = New System.Drawing.Point(484, 296)
        Me.btnK6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnK6.Name = "btnK6"
        Me.btnK6.Size = New System.Drawing.Size(40, 32)
        Me.btnK6.TabIndex = 97
        Me.btnK6.TabStop = False
        Me.btnK6.Text = "K6"
        Me.btnK6.UseVisualStyleBackColor = True
        '
        'pd
        '
        Me.pd.DocumentName = "TestChart"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(588, 594)
        Me.Controls.Add(Me.gbGrayBalance)
        Me.Controls.Add(Me.btnSendDataTable)
        Me.Controls.Add(Me.lblSelectedGray)
        Me.Controls.Add(Me.txtSelectedValue)
        Me.Controls.Add(Me.btnPrintTestChart)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.Text = "Gray Balance Sample"
        Me.gbGrayBalance.ResumeLayout(False)
        Me.pnlChartImage.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
