''' <summary>
''' Drives a printer's motor adjustment from a form: it starts the adjustment through the
''' printer-control call, then polls the result on a timer until the result leaves the in-progress
''' state or a tick limit is reached, showing status and correction value in two labels.
''' getMotorAdjustmentResult is the one place that reads, parses and displays the result record, and
''' both the timer and the Get Result button go through it. sPollCount is shared by the start
''' button, which resets it, and the timer, which counts in-progress ticks. Both buttons stay
''' disabled while an operation or poll runs. Two more buttons send a chosen .mcd file of motor
''' correction data to the printer, and read the printer's correction data back into an .mcd text
''' file.
''' </summary>
Public Class frmMotorAdjustment

    Private Const BUFFER_SIZE As Integer = 256

    Private Const BEGIN_STR As String = ""
    Private Const ERROR_STR As String = "----"
    Private Const CHECK_TIMEOUT As Integer = 300

    ''' <summary>
    ''' Number of ticks so far that reported status 2 or higher, reset each time an adjustment is
    ''' started.
    ''' </summary>
    Private sPollCount As Integer

    Private Sub Button_AdjColorSens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AdjMotor.Click
        Button_AdjMotor.Enabled = False
        Button_GetResult.Enabled = False

        If Not PRINTER_CNTRL_AdjustMotor() Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
            Button_AdjMotor.Enabled = True
            Button_GetResult.Enabled = True
            Exit Sub
        End If

        ' The labels are cleared only after the start call succeeds, so a failed start leaves
        ' "Error" showing.
        Label_AdjMotorStatus.Text = BEGIN_STR
        Label_CorrValue.Text = BEGIN_STR
        Timer_PolResult.Enabled = True
        sPollCount = 0
    End Sub

    Private Sub Timer_PolResult_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_PolResult.Tick
        Dim tmp As CX2WProtocol.AdjustMotorResultRec
        Dim stat As Integer
        Dim dmy As String = New String(Chr(0), BUFFER_SIZE)

        ' The timer is stopped while the printer is read and turned back on only when another poll
        ' is wanted, so ticks cannot pile up behind a slow read.
        Timer_PolResult.Enabled = False

        stat = getMotorAdjustmentResult()

        ' A second read and parse decides whether the error labels override the display; only when
        ' it succeeds does stat decide whether to keep polling.
        If PRINTER_MNT_RD_AdjustMotorResult(dmy, BUFFER_SIZE) < 0 Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
        Else
            If Not tmp.Parse(dmy) Then
                Label_AdjMotorStatus.Text = "Error"
                Label_CorrValue.Text = "Error"
            Else
                dmy = Nothing

                ' Status 0 (OK), 1 (Failed) and -1 (read or parse error) end polling, while 2 and
                ' above keep it going. With CHECK_TIMEOUT at 300, the 301st in-progress tick shows
                ' Timeout.
                If stat >= 2 Then
                    sPollCount += 1
                    If sPollCount > CHECK_TIMEOUT Then
                        Label_AdjMotorStatus.Text = "Timeout"
                        Label_CorrValue.Text = ERROR_STR
                    Else
                        Timer_PolResult.Enabled = True
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Every path that ends polling reaches this point, so the buttons become usable again.
        Button_AdjMotor.Enabled = True
        Button_GetResult.Enabled = True
    End Sub

    Private Sub Button_GetResult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetResult.Click
        Button_AdjMotor.Enabled = False
        Button_GetResult.Enabled = False

        getMotorAdjustmentResult()

        Button_AdjMotor.Enabled = True
        Button_GetResult.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns the parsed status, or -1 when the read fails or the record cannot be parsed; in both
    ''' of those cases both labels show "Error". Status 2 updates only the status label and leaves
    ''' the correction value as it was, and any other value above 2 changes neither label.
    ''' </summary>
    Private Function getMotorAdjustmentResult() As Integer
        Dim tmp As CX2WProtocol.AdjustMotorResultRec

        Dim dmy As String = New String(Chr(0), BUFFER_SIZE)

        If PRINTER_MNT_RD_AdjustMotorResult(dmy, BUFFER_SIZE) < 0 Then
            Label_AdjMotorStatus.Text = "Error"
            Label_CorrValue.Text = "Error"
        Else
            If Not tmp.Parse(dmy) Then
                Label_AdjMotorStatus.Text = "Error"
                Label_CorrValue.Text = "Error"
            Else
                dmy = Nothing

                Select Case tmp.m_status
                    Case 0
                        Label_AdjMotorStatus.Text = "OK"
                        Label_CorrValue.Text = tmp.m_correctVal.ToString
                    Case 1
                        Label_AdjMotorStatus.Text = "Failed"
                        Label_CorrValue.Text = ERROR_STR
                    Case 2
                        Label_AdjMotorStatus.Text = "Adjust"
                    Case Else
                        ' DO NOTHING
                End Select

                getMotorAdjustmentResult = tmp.m_status
                Exit Function
            End If
        End If

        dmy = Nothing

        getMotorAdjustmentResult = -1
    End Function

    Private Sub cmdHCDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDWrite.Click
        Dim fnstruct As FNStructType
        Dim fname As String

        On Error GoTo PROC_ERR

        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.mcd|*.mcd"
            If .ShowDialog = DialogResult.OK Then
                fname = .FileName
                If fname = "" Then Exit Sub
            Else
                Exit Sub
            End If
        End With

        ' fnstruct.path lets the next dialog in either handler open in that folder, but FilePath2
        ' is updated only after the printer accepts the file.
        Call ParseFileName(fname, fnstruct)

        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Call Me.Update()

        If PRINTER_MNTW_MotorCorrectionData(fname) Then
            FilePath2 = fnstruct.path
        Else
            MsgBox("Printer not responding")
        End If
        frmMain.StatusStrip1.Items.Clear()
        Exit Sub

' Any runtime error after the On Error line lands here, including one from the dialog or the send.
PROC_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)
    End Sub

    Private Sub cmdHCDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDLoad.Click
        Dim cname As String
        Dim sw As System.IO.StreamWriter
        Dim Enc As System.Text.Encoding
        Dim dsa As SaveFileDialog = New SaveFileDialog()
        Dim i As Integer
        ' VB array bounds are inclusive, so this holds 8193 bytes, and data.Length passes 8193 as
        ' the buffer size.
        Dim data(4096 * 2) As Byte
        Dim ST As UInt16
        Dim size As Integer
        Dim j As Integer

        On Error GoTo PROC_ERR

        With dsa

            ' ダイアログボックスのタイトルを設定
            .Title = "Select Motor Correctin Data File"

            ' 初期表示するディレクトリを設定
            .InitialDirectory = FilePath2

            ' デフォルトで表示されるファイル名を設定
            .FileName = ""

            ' デフォルトで表示されるフィルタを設定
            .Filter = "*.mcd|*.mcd"

            ' 前回閉じたときのフォルダを表示する
            .RestoreDirectory = True

            If .ShowDialog() = DialogResult.OK Then
                cname = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
            .Dispose()
        End With

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Call Me.Update()

        Enc = System.Text.Encoding.GetEncoding("Shift_JIS")  'Windows-31J
        sw = New System.IO.StreamWriter(cname, False, Enc)

        ' Nine blocks, indices 0 to 8, each become one comma-separated line of the file; if a read
        ' fails the loop stops, and the lines already written are still saved by the Close below.
        For i = 0 To 8
            size = PRINTER_MNTR_MotorCorrectionData(i, data, data.Length)
            If (size < 0) Then
                MsgBox("Printer not responding")
                Exit For
            End If

            j = 0
            Do While j < size
                ' Each pair is little-endian: bytes 52 and 18 give 52 + 18 * 256 = 4660, which is
                ' written as decimal text.
                ST = data(j) + data(j + 1) * BUFFER_SIZE
                sw.Write(ST)
                j = j + 2
                ' A comma goes only between values, so a block of size 4 gives "v1,v2" followed by
                ' the line break.
                If j < size Then
                    sw.Write(","c)
                End If
            Loop
            sw.Write(vbCrLf)
        Next
        sw.Close()
        frmMain.StatusStrip1.Items.Clear()
        Exit Sub

PROC_ERR:
        MsgBox("FileOpen Error", , "DS2-Tools")
        FileClose(1)
        ' sw is still Nothing if the error came before the writer was created.
        If sw IsNot Nothing Then sw.Close()
    End Sub

End Class
