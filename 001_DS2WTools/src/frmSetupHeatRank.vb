''' <summary>Reads and writes the printer's heat rank (-10 to 10), as frmSetupHeadRank does the head rank.</summary>
Friend Class frmSetupHeatRank
    Inherits frmValueSetup

    Const Title As String = "Setup HeatRank"
    Const RANK_MIN As Integer = -10
    Const RANK_MAX As Integer = 10

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim response As String = PRINTER_MNTR_HeatRank()
        ' A reply starts with "HT" and four characters of signed rank, so "HT+003" gives 3.
        If Strings.Left(response, 2) = "HT" Then
            ' Val reads a leading sign, so "HT-005" gives -5. If the reply is short, Mid returns
            ' fewer characters.
            Text1.Text = CStr(Val(Mid(response, 3, 4)))
        Else
            MsgBox("Printer not responding")
            ' Emptying the box fires TextChanged, which disables Setup again.
            Text1.Text = ""
        End If
    End Sub

    Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
        ' The range check is inclusive. A decimal such as 2.5 passes it, and CInt and CShort then
        ' round it to 2.
        If Not IsNumeric(Text1.Text) OrElse Val(Text1.Text) < RANK_MIN OrElse Val(Text1.Text) > RANK_MAX Then
            MsgBox("HeatRank is " & RANK_MIN & " to " & RANK_MAX & ".")
            Exit Sub
        End If
        If PRINTER_MNTW_HeatRank(CInt(Val(Text1.Text))) Then
            ' The stored rank changes only after the printer accepts the write.
            Data1.HeatRank = CShort(Val(Text1.Text))
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub frmSetupHeatRank_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Label1.Text = "HeatRank (" & RANK_MIN & " to " & RANK_MAX & ")"
        ' Setup stays off until the box has any text, whether typed or read.
        cmdSetup.Enabled = False
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        cmdSetup.Enabled = Text1.Text.Length > 0
    End Sub
End Class
