' Shows the USB vendor ID, product ID and iSerial string of the attached printer, and reads or
' writes the printer's serial-use setting. Disp_USBInfomation finds the device through WMI when
' the form loads and before and after each read. Button_Get loads the setting into the combo box,
' and Button_set writes the combo choice back. The Set button starts disabled and is enabled only
' once the combo holds a value.
Option Strict Off
Option Explicit On

Friend Class frmUseSerialNo
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Vendor and product ID pairs that count as the target printer; each row is matched as
    ''' "VID&amp;PID" against the second segment of a USB device ID.
    ''' </summary>
    Dim sUSBProductTbl(,) As String = {{"VID_1343", "PID_0008"}, {"VID_1343", "PID_0009"}, {"VID_1452", "PID_8B01"}, {"VID_1452", "PID_8C01"}, {"VID_1452", "PID_9001"}}

    Const SERIAL_USE_VAL As String = "01"
    Const SERIAL_NOT_USE_VAL As String = "00"
    Const SERIAL_USE_STR As String = "Enable"
    Const SERIAL_NOT_USE_STR As String = "Disable"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Makes the form an MDI child of frmMain and shows the parent so the child has a visible
        ' container.
        Me.MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
    End Sub

    Private Sub frmSetupSerialNo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox_config.Items.Add(SERIAL_USE_STR)
        ComboBox_config.Items.Add(SERIAL_NOT_USE_STR)
        ComboBox_config.DropDownStyle = ComboBoxStyle.DropDownList

        Call Disp_USBInfomation()
        Button_Set.Enabled = False
    End Sub

    Private Sub Button_Get_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Get.Click
        Dim Buf As String
        Dim rstat As Integer


        ' Buffer of 128 null characters, matching the size passed to the read call.
        Buf = New String(Chr(&H0), 128)

        Button_Get.Enabled = False
        Button_Set.Enabled = False

        Call Disp_USBInfomation()

        rstat = PRINTER_MNT_RD_GetUSBiSerial(Buf, 128)
        ' A return above 1 counts as a reply; "01" in the first two characters selects Enable, and
        ' anything else selects Disable.
        If rstat > 1 Then
            If Microsoft.VisualBasic.Left(Buf, 2) = SERIAL_USE_VAL Then
                ComboBox_config.SelectedIndex = 0
            Else
                ComboBox_config.SelectedIndex = 1
            End If

            Call Disp_USBInfomation()

        Else
            Call MsgBox("Printer not responding.")
            ComboBox_config.Text = ""
            ' Clearing the selection empties the combo text, so the check below leaves Set
            ' disabled.
            ComboBox_config.SelectedIndex = -1


        End If

        Button_Get.Enabled = True
        If ComboBox_config.Text.Length > 0 Then
            Button_Set.Enabled = True
        End If
    End Sub

    Private Sub Button_set_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_Set.Click
        Dim bUse As Boolean
        Button_Get.Enabled = False
        Button_Set.Enabled = False

        ' Any selection other than Enable, including no selection, writes the disabled setting.
        If ComboBox_config.SelectedItem = SERIAL_USE_STR Then
            bUse = True
        Else
            bUse = False
        End If
        If PRINTER_MNT_WT_SetUSBiSerial(bUse) = False Then
            Call MsgBox("Printer not responding.")
        End If

        Button_Get.Enabled = True
        Button_Set.Enabled = True

    End Sub

    Private Sub Disp_USBInfomation()
        Dim objWMIService, objItems
        Dim objItem
        Dim retdata() As String
        Dim wdata() As String
        Dim i, cnt As Integer
        Dim serialBuf As String = ""     ' iSerial
        Dim vbuf As String = ""     ' vender
        Dim iStart As Integer
        Dim tempbuf As String
        Dim usbProduct As String = ""

        ' cnt is 0 while searching for a listed USB device, and 1 when the previous item matched
        ' and this item must confirm the printer port.
        cnt = 0
        Label_ISerial.Text = ""
        objWMIService = GetObject("winmgmts:\\.\root\cimv2")
        objItems = objWMIService.ExecQuery("SELECT * FROM Win32_USBControllerDevice")
        For Each objItem In objItems
            tempbuf = objItem.Dependent.ToString
            ' E.g. a Dependent ending in DeviceID="USB\\VID_1343&PID_0008\\ABC123" keeps the text
            ' after the opening quote, then splits into "USB", "VID_1343&PID_0008" and "ABC123"
            ' plus the closing quote, which is stripped later.
            iStart = InStr(tempbuf, "=""")
            tempbuf = Microsoft.VisualBasic.Right(tempbuf, tempbuf.Length - iStart - 1)
            retdata = Split(tempbuf, "\\")
            If cnt = 0 Then
                If retdata(0) = "USB" Then
                    ' Length counts all 10 cells, so the bound 10 / 2 - 1 = 4 visits rows 0 to 4.
                    For i = 0 To sUSBProductTbl.Length / 2 - 1
                        If retdata(1) = sUSBProductTbl(i, 0) + "&" + sUSBProductTbl(i, 1) Then
                            wdata = Split(retdata(2), "&")
                            ' An instance ID with four or more &-separated parts is reported as
                            ' having no iSerial string.
                            If wdata.Length >= 4 Then          ' root hub ??
                                serialBuf = "No iSerial number..."
                            Else
                                serialBuf = retdata(2)
                                serialBuf = Replace(serialBuf, """", "")
                            End If
                            ' Drops the four-character prefix, e.g. "VID_1343" gives "1343";
                            ' usbProduct gets the product ID the same way.
                            vbuf = Mid(sUSBProductTbl(i, 0), 5, sUSBProductTbl(i, 0).Length - 4)
                            usbProduct = Mid(sUSBProductTbl(i, 1), 5, sUSBProductTbl(i, 1).Length - 4)
                            cnt = 1         ' set found
                        End If
                    Next
                End If

            Else
                retdata(2) = Replace(retdata(2), """", "")
                wdata = Split(retdata(2), "&")
                ' Only a port match keeps serialBuf and ends the search; otherwise the match is dropped
                ' and scanning resumes.
                If wdata.Length >= 4 AndAlso StrComp(wdata(3), PrinterPortName, CompareMethod.Text) = 0 Then
                    Exit For
                Else
                    serialBuf = ""
                    cnt = 0
                End If
            End If
        Next objItem

        ' serialBuf is empty when nothing matched or the port check failed; a match on the final
        ' WMI item keeps its serial without a port check.
        If serialBuf.Length = 0 Then
            Label_ISerial.Text = " Not found target printer."
            Label_VenderID.Text = ""
            Label_ProductID.Text = ""
        Else
            Label_ISerial.Text = serialBuf
            Label_VenderID.Text = vbuf
            Label_ProductID.Text = usbProduct
        End If
        ' Drops the WMI object references once the labels are filled.
        objWMIService = Nothing
        objItems = Nothing
        objItem = Nothing
    End Sub

    Private Sub ComboBox_config_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_config.SelectedIndexChanged
        ' Only enables Set once a value is chosen; nothing here disables it again.
        If ComboBox_config.Text.Length > 0 Then
            Button_Set.Enabled = True
        End If
    End Sub
End Class
