<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmplCWD
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.lbl300dpi = New System.Windows.Forms.Label
        Me.lbl300Ver = New System.Windows.Forms.Label
        Me.lblvername = New System.Windows.Forms.Label
        Me.lbl300Sum = New System.Windows.Forms.Label
        Me.lblchecksum = New System.Windows.Forms.Label
        Me.lbl600dpi = New System.Windows.Forms.Label
        Me.lbl600Ver = New System.Windows.Forms.Label
        Me.lbl600Sum = New System.Windows.Forms.Label
        Me.lblslow = New System.Windows.Forms.Label
        Me.lblslowVer = New System.Windows.Forms.Label
        Me.lblslowSum = New System.Windows.Forms.Label
        Me.lblreserve = New System.Windows.Forms.Label
        Me.lblreserveVer = New System.Windows.Forms.Label
        Me.lblreserveSum = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbl300dpi
        '
        Me.lbl300dpi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl300dpi.Location = New System.Drawing.Point(3, 19)
        Me.lbl300dpi.Name = "lbl300dpi"
        Me.lbl300dpi.Size = New System.Drawing.Size(90, 15)
        Me.lbl300dpi.TabIndex = 0
        Me.lbl300dpi.Text = "(300dpi)"
        Me.lbl300dpi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl300Ver
        '
        Me.lbl300Ver.BackColor = System.Drawing.Color.White
        Me.lbl300Ver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl300Ver.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl300Ver.Location = New System.Drawing.Point(99, 18)
        Me.lbl300Ver.Name = "lbl300Ver"
        Me.lbl300Ver.Size = New System.Drawing.Size(220, 17)
        Me.lbl300Ver.TabIndex = 1
        Me.lbl300Ver.Text = "01234567890123456789"
        Me.lbl300Ver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblvername
        '
        Me.lblvername.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvername.Location = New System.Drawing.Point(99, 0)
        Me.lblvername.Name = "lblvername"
        Me.lblvername.Size = New System.Drawing.Size(220, 15)
        Me.lblvername.TabIndex = 2
        Me.lblvername.Text = "CWD Version"
        Me.lblvername.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl300Sum
        '
        Me.lbl300Sum.BackColor = System.Drawing.Color.White
        Me.lbl300Sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl300Sum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl300Sum.Location = New System.Drawing.Point(325, 18)
        Me.lbl300Sum.Name = "lbl300Sum"
        Me.lbl300Sum.Size = New System.Drawing.Size(59, 17)
        Me.lbl300Sum.TabIndex = 3
        Me.lbl300Sum.Text = "AA BB"
        Me.lbl300Sum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblchecksum
        '
        Me.lblchecksum.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchecksum.Location = New System.Drawing.Point(325, 0)
        Me.lblchecksum.Name = "lblchecksum"
        Me.lblchecksum.Size = New System.Drawing.Size(59, 15)
        Me.lblchecksum.TabIndex = 2
        Me.lblchecksum.Text = "check sum"
        Me.lblchecksum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl600dpi
        '
        Me.lbl600dpi.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl600dpi.Location = New System.Drawing.Point(3, 39)
        Me.lbl600dpi.Name = "lbl600dpi"
        Me.lbl600dpi.Size = New System.Drawing.Size(90, 15)
        Me.lbl600dpi.TabIndex = 0
        Me.lbl600dpi.Text = "(600dpi)"
        Me.lbl600dpi.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl600Ver
        '
        Me.lbl600Ver.BackColor = System.Drawing.Color.White
        Me.lbl600Ver.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl600Ver.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl600Ver.Location = New System.Drawing.Point(99, 38)
        Me.lbl600Ver.Name = "lbl600Ver"
        Me.lbl600Ver.Size = New System.Drawing.Size(220, 17)
        Me.lbl600Ver.TabIndex = 1
        Me.lbl600Ver.Text = "01234567890123456789"
        Me.lbl600Ver.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl600Sum
        '
        Me.lbl600Sum.BackColor = System.Drawing.Color.White
        Me.lbl600Sum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl600Sum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl600Sum.Location = New System.Drawing.Point(325, 38)
        Me.lbl600Sum.Name = "lbl600Sum"
        Me.lbl600Sum.Size = New System.Drawing.Size(59, 17)
        Me.lbl600Sum.TabIndex = 3
        Me.lbl600Sum.Text = "AA BB"
        Me.lbl600Sum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblslow
        '
        Me.lblslow.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblslow.Location = New System.Drawing.Point(3, 59)
        Me.lblslow.Name = "lblslow"
        Me.lblslow.Size = New System.Drawing.Size(90, 15)
        Me.lblslow.TabIndex = 0
        Me.lblslow.Text = "(slow)"
        Me.lblslow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblslowVer
        '
        Me.lblslowVer.BackColor = System.Drawing.Color.White
        Me.lblslowVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblslowVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblslowVer.Location = New System.Drawing.Point(99, 58)
        Me.lblslowVer.Name = "lblslowVer"
        Me.lblslowVer.Size = New System.Drawing.Size(220, 17)
        Me.lblslowVer.TabIndex = 1
        Me.lblslowVer.Text = "01234567890123456789"
        Me.lblslowVer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblslowSum
        '
        Me.lblslowSum.BackColor = System.Drawing.Color.White
        Me.lblslowSum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblslowSum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblslowSum.Location = New System.Drawing.Point(325, 58)
        Me.lblslowSum.Name = "lblslowSum"
        Me.lblslowSum.Size = New System.Drawing.Size(59, 17)
        Me.lblslowSum.TabIndex = 3
        Me.lblslowSum.Text = "AA BB"
        Me.lblslowSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblreserve
        '
        Me.lblreserve.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreserve.Location = New System.Drawing.Point(3, 79)
        Me.lblreserve.Name = "lblreserve"
        Me.lblreserve.Size = New System.Drawing.Size(90, 15)
        Me.lblreserve.TabIndex = 0
        Me.lblreserve.Text = "(reserve)"
        Me.lblreserve.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblreserveVer
        '
        Me.lblreserveVer.BackColor = System.Drawing.Color.White
        Me.lblreserveVer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblreserveVer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreserveVer.Location = New System.Drawing.Point(99, 78)
        Me.lblreserveVer.Name = "lblreserveVer"
        Me.lblreserveVer.Size = New System.Drawing.Size(220, 17)
        Me.lblreserveVer.TabIndex = 1
        Me.lblreserveVer.Text = "01234567890123456789"
        Me.lblreserveVer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblreserveSum
        '
        Me.lblreserveSum.BackColor = System.Drawing.Color.White
        Me.lblreserveSum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblreserveSum.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblreserveSum.Location = New System.Drawing.Point(325, 78)
        Me.lblreserveSum.Name = "lblreserveSum"
        Me.lblreserveSum.Size = New System.Drawing.Size(59, 17)
        Me.lblreserveSum.TabIndex = 3
        Me.lblreserveSum.Text = "AA BB"
        Me.lblreserveSum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tmplCWD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblreserveSum)
        Me.Controls.Add(Me.lblslowSum)
        Me.Controls.Add(Me.lbl600Sum)
        Me.Controls.Add(Me.lblreserveVer)
        Me.Controls.Add(Me.lbl300Sum)
        Me.Controls.Add(Me.lblslowVer)
        Me.Controls.Add(Me.lbl600Ver)
        Me.Controls.Add(Me.lbl300Ver)
        Me.Controls.Add(Me.lblchecksum)
        Me.Controls.Add(Me.lblreserve)
        Me.Controls.Add(Me.lblslow)
        Me.Controls.Add(Me.lblvername)
        Me.Controls.Add(Me.lbl600dpi)
        Me.Controls.Add(Me.lbl300dpi)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.MaximumSize = New System.Drawing.Size(390, 101)
        Me.MinimumSize = New System.Drawing.Size(390, 101)
        Me.Name = "tmplCWD"
        Me.Size = New System.Drawing.Size(390, 101)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl300dpi As System.Windows.Forms.Label
    Friend WithEvents lbl300Ver As System.Windows.Forms.Label
    Friend WithEvents lblvername As System.Windows.Forms.Label
    Friend WithEvents lbl300Sum As System.Windows.Forms.Label
    Friend WithEvents lblchecksum As System.Windows.Forms.Label
    Friend WithEvents lbl600dpi As System.Windows.Forms.Label
    Friend WithEvents lbl600Ver As System.Windows.Forms.Label
    Friend WithEvents lbl600Sum As System.Windows.Forms.Label
    Friend WithEvents lblslow As System.Windows.Forms.Label
    Friend WithEvents lblslowVer As System.Windows.Forms.Label
    Friend WithEvents lblslowSum As System.Windows.Forms.Label
    Friend WithEvents lblreserve As System.Windows.Forms.Label
    Friend WithEvents lblreserveVer As System.Windows.Forms.Label
    Friend WithEvents lblreserveSum As System.Windows.Forms.Label

End Class
