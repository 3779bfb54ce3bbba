''' <summary>Reads and writes the printer's serial number (1 to 12 letters or digits).</summary>
Friend Class frmSetupSerialNo
    Inherits frmValueSetup

    Const Title As String = "Setup of Printer Serial No"
    Const SERIAL_MAX As Integer = 12

    Private Sub frmSetupSerialNo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Label1.Text = "Printer serial No."
        ' MaxLength limits only what the user enters. A serial read from the printer and set from
        ' code is not cut, so Setup checks the length again.
        Text1.MaxLength = SERIAL_MAX
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        Dim serial As String = PRINTER_INFO_SerialNo()
        If serial = "" Then
            MsgBox("Printer not responding")
        End If
        ' The box is set even when the reply is empty, which clears any earlier value.
        Text1.Text = serial
    End Sub

    Private Sub cmdSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetup.Click
        ' Surrounding spaces are removed before the check, e.g. " AB12 " sends "AB12".
        Dim serial As String = Text1.Text.Trim()
        ' Char.IsLetterOrDigit accepts Unicode letters and digits, not only A-Z and 0-9.
        If serial.Length = 0 OrElse serial.Length > SERIAL_MAX OrElse Not serial.All(Function(c) Char.IsLetterOrDigit(c)) Then
            MsgBox("Serial No. is 1 to " & SERIAL_MAX & " letters or digits.")
            Exit Sub
        End If
        If Not PRINTER_MNTW_SerialNo(serial) Then
            MsgBox("Printer not responding")
        End If
    End Sub
End Class
