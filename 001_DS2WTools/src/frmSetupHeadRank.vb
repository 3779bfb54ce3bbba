''' <summary>
''' Reads and writes the printer head rank, which is kept between 3600 and 4400. Get expects a reply
''' starting with "HR" and shows the next four characters as a number. Setup clamps the text box
''' value, sends it, and on success stores it in Data1.HeadRank. The Setup button starts disabled
''' and is enabled by typing in or leaving the text box. For example, if the reply is "HR4000", then
''' Mid(response, 3, 4) gives "4000", and the box shows 4000.
''' </summary>
Friend Class frmSetupHeadRank
	Inherits System.Windows.Forms.Form
	
    Const Title As String = "Setup HeadRank"

    ''' <summary>
    ''' Any reply not starting with "HR", including an empty one, is treated as no response.
    ''' </summary>
    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim response As String
        response = PRINTER_MNTR_HeadRank()
        If Strings.Left(response, 2) = "HR" Then
            Text1.Text = Val(Mid(response, 3, 4))
        Else
            MsgBox("Printer not responding")
            Text1.Text = ""
        End If
	End Sub
	
	Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click
		
		' Val returns 0 for non-numeric text, so such input becomes 3600; 5000 becomes 4400.
		If Val(Text1.Text) < 3600 Then
			Text1.Text = 3600
		ElseIf Val(Text1.Text) > 4400 Then 
			Text1.Text = 4400
		End If
        If PRINTER_MNTW_HeadRank(CInt(Val(Text1.Text))) Then
            ' The value was clamped just above, so it always fits in a Short.
            Data1.HeadRank = CShort(Val(Text1.Text))
            cmdSetup.Enabled = True
        Else
            MsgBox("Printer not responding")
        End If
	End Sub
	
	Private Sub Text1_Leave(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text1.Leave
		
		If Val(Text1.Text) < 3600 Then
			Text1.Text = 3600
		ElseIf Val(Text1.Text) > 4400 Then 
			Text1.Text = 4400
		End If
		
		cmdSetup.Enabled = True
	End Sub
	
	Private Sub frmSetupHeadRank_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
		cmdSetup.Enabled = False
	End Sub

    Private Sub Text1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Text1.TextChanged
        ' Any non-empty text enables Setup, even non-numeric text, because the clamp in Setup
        ' turns it into a value in range.
        If Text1.Text.Length > 0 Then
            Me.cmdSetup.Enabled = True
        Else
            Me.cmdSetup.Enabled = False
        End If
    End Sub
End Class
