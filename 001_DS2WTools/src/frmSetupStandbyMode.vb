''' <summary>
''' Reads and writes the time (minutes, 0 to 60) after which the printer goes into standby mode,
''' as frmSetupEndKeepMode does the end keep mode.
''' </summary>
Friend Class frmSetupStandbyMode
    Inherits frmValueSetup

    Const Title As String = "Setup of Standby Mode Transition Time"
    Const TIME_MAX As Integer = 60

    Private Sub frmSetupStandbyMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Label1.Text = "Standby mode transition time (min, 0 to " & TIME_MAX & ")"
        ' Setup stays disabled until a read succeeds or text is typed.
        cmdSetup.Enabled = False
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        cmdGet.Enabled = False
        cmdSetup.Enabled = False
        Text1.Text = ""
        ' Update repaints now, so the cleared box and disabled buttons show before the read runs.
        Me.Update()
        Sleep(100)

        Dim minutes As Integer = DS820Stat.GetStandbyTime(GetCvPort.CvPort)
        If minutes < 0 Then
            MsgBox("Printer not responding")
            ' Only Get comes back after a failure. Setup stays off because the box is empty, until
            ' the user types.
            cmdGet.Enabled = True
            Exit Sub
        End If
        Text1.Text = CStr(minutes)
        cmdGet.Enabled = True
        cmdSetup.Enabled = True
    End Sub

    Private Sub cmdSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetup.Click
        ' The Int comparison rejects fractions, e.g. 2.5. The bounds 0 and 60 are both allowed.
        If Not IsNumeric(Text1.Text) OrElse Val(Text1.Text) < 0 OrElse Val(Text1.Text) > TIME_MAX OrElse Val(Text1.Text) <> Int(Val(Text1.Text)) Then
            MsgBox("Standby mode transition time is 0 to " & TIME_MAX & " minutes.")
            Exit Sub
        End If
        ' Both buttons are locked during the write and unlocked afterwards, whatever the result.
        cmdGet.Enabled = False
        cmdSetup.Enabled = False
        If Not DS820Stat.SetStandbyTime(GetCvPort.CvPort, CInt(Val(Text1.Text))) Then
            MsgBox("Printer not responding")
        End If
        cmdGet.Enabled = True
        cmdSetup.Enabled = True
    End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        ' This handler only enables Setup and never disables it. Emptying the box leaves Setup on,
        ' and the checks in cmdSetup_Click then reject the empty text.
        If Text1.Text.Length > 0 Then cmdSetup.Enabled = True
    End Sub
End Class
