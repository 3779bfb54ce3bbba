''' <summary>
''' Lets the user read and write the printer's end keep mode through a two-entry combo box. Get
''' queries the printer and selects entry 1 when the reply begins with "00", otherwise entry 0;
''' Setup sends True for entry 0 and False for any other selection. Setup starts disabled and is
''' enabled once a successful Get completes or a selection with text is made. Both buttons are
''' disabled while the printer is being contacted.
''' </summary>
Public Class frmSetupEndKeepMode

    Private Sub Button_Get_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Get.Click
        Button_Get.Enabled = False
        Button_Setup.Enabled = False

        Me.ComboBox_SW.SelectedIndex = -1
        Me.Update()
        Sleep(100)

        Dim cr As String = PRINTER_MNTR_MNT_RD_EndKeepMode()
        If cr.Length = 0 Then
            MsgBox("Printer not responding")
            Me.ComboBox_SW.Text = ""
            Button_Get.Enabled = True
            Exit Sub
        End If
        If cr.StartsWith("00") Then
            Me.ComboBox_SW.SelectedIndex = 1
        Else
            Me.ComboBox_SW.SelectedIndex = 0
        End If

        Button_Get.Enabled = True
        Button_Setup.Enabled = True
    End Sub

    Private Sub Button_Setup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Setup.Click
        Button_Get.Enabled = False
        Button_Setup.Enabled = False

        Dim st As Boolean
        If Me.ComboBox_SW.SelectedIndex = 0 Then
            st = True
        Else
            st = False
        End If

        If Not PRINTER_MNT_WT_EndKeepMode(st) Then
            MsgBox("Printer not responding")
        End If

        Button_Get.Enabled = True
        Button_Setup.Enabled = True
    End Sub

    Private Sub frmSetupEndKeepMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Button_Setup.Enabled = False
    End Sub

    Private Sub ComboBox_SW_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_SW.SelectedIndexChanged
        If Me.ComboBox_SW.Text.Length > 0 Then
            Me.Button_Setup.Enabled = True
        End If
    End Sub
End Class
