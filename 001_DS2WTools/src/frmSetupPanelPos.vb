''' <summary>Reads and writes the panel position (PPS) of the printer.</summary>
Friend Class frmSetupPanelPos
    Inherits frmValueSetup

    Const Title As String = "Setup of Panel Position"

    Private Sub frmSetupPanelPos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Label1.Text = "Panel position (dots)"
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        Dim result As New CX2WProtocol.PanelPosRec
        Dim response As String = PRINTER_MNTR_PanelPos()
        ' OrElse skips Parse when the reply is empty. A reply that Parse rejects gives the same
        ' message as no reply.
        If response = "" OrElse Not result.Parse(response) Then
            MsgBox("Printer not responding")
            Exit Sub
        End If
        Text1.Text = CStr(result.m_pps)
    End Sub

    Private Sub cmdSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetup.Click
        ' There is no range check, so any numeric text is sent. A decimal is rounded by CInt, e.g.
        ' 12.5 sends 12.
        If Not IsNumeric(Text1.Text) Then
            MsgBox("Panel position is a number of dots.")
        ElseIf Not PRINTER_MNTW_PanelPos(CInt(Val(Text1.Text))) Then
            MsgBox("Printer not responding")
        End If
    End Sub
End Class
