''' <summary>
''' Runs two printer maintenance procedures from a form: a color sensor adjustment and a color
''' ribbon status read, plus a one-shot diameter measurement request. For the sensor, the click
''' handler sends the adjust command and starts a timer. The timer's ticks call GetAdjustResult
''' until the printer reports a finished status, an error or a poll timeout, and a separate button
''' calls the same function once without polling. For the ribbon, the click handler only starts a
''' timer, and each tick reads and parses the status itself, rescheduling while the printer reports
''' status 2. Both polls count attempts in the shared sPollCount field, which each start button
''' resets, and each flow keeps its buttons disabled until its timer path reaches the completion
''' label.
''' </summary>
Public Class frmColorSensorAdjustment
    ''' <summary>
    ''' Length of the receive string, which is pre-filled with null characters and passed with this
    ''' size to each maintenance read call.
    ''' </summary>
    Const BUFFER_SIZE As Integer = 256      '255byte
    ''' <summary>
    ''' Written to result labels when a run starts, before any value arrives, as opposed to
    ''' ERROR_STR, which marks values left unknown after an error, a timeout or a manual query.
    ''' </summary>
    Const BEGIN_STR As String = ""
    Const ERROR_STR As String = "---"

    ''' <summary>
    ''' Poll attempt counter shared by both timer handlers; each start button resets it to zero, and
    ''' it is compared against 30 to end a poll with Timeout.
    ''' </summary>
    Private sPollCount As Integer

    '----------------------------------------------------------
    ' Button_AdjColorSens_Click
    '----------------------------------------------------------
    Private Sub Button_AdjColorSens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_AdjColorSens.Click
        ' The button stays disabled until the poll ends, so a second adjustment cannot start while
        ' one is being polled; only the failure path below and the Label_COMPLETE block re-enable
        ' it.
        Button_AdjColorSens.Enabled = False

        Label_AdjColorSensStatus.Text = BEGIN_STR
        Label_AdjColorSensStatus.Text = BEGIN_STR
        Label_AdjColorSensGate.Text = BEGIN_STR
        Label_RawR.Text = BEGIN_STR
        Label_RawG.Text = BEGIN_STR
        Label_RawB.Text = BEGIN_STR
        Label_AjdR.Text = BEGIN_STR
        Label_AjdG.Text = BEGIN_STR
        Label_AjdB.Text = BEGIN_STR
        Label_GainR.Text = BEGIN_STR
        Label_GainG.Text = BEGIN_STR
        Label_GainB.Text = BEGIN_STR
        Label_GainOffsetR.Text = BEGIN_STR
        Label_GainOffsetG.Text = BEGIN_STR
        Label_GainOffsetB.Text = BEGIN_STR
        Label_GainCoefR.Text = BEGIN_STR
        Label_GainCoefG.Text = BEGIN_STR
        Label_GainCoefB.Text = BEGIN_STR


        ' Repaints the cleared labels now, since the form does not otherwise redraw until this
        ' handler returns from the printer call.
        Me.Update()

        If Not PRINTER_CNTRL_AjustColorSensor() Then
            MsgBox("Printer not responding")
            Label_AdjColorSensStatus.Text = "Error"
            Button_AdjColorSens.Enabled = True
            Exit Sub
        End If

        Label_AdjColorSensStatus.Text = "WRK"

        ' From here the tick handler takes over: it re-enables the timer while the result is
        ' pending and leaves it disabled on completion, error or timeout.
        Timer_PolColorSensResult.Enabled = True
        sPollCount = 0

        Exit Sub
    End Sub

    '----------------------------------------------------------
    ' Button_GetAdjustStatus_Click
    '----------------------------------------------------------
    Private Sub Button_GetAdjustStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetAdjustStatus.Click
        ' Gain fields are pre-set to ERROR_STR so that, if the read or parse fails, they show
        ' dashes instead of older values.
        Label_GainR.Text = ERROR_STR
        Label_GainG.Text = ERROR_STR
        Label_GainB.Text = ERROR_STR
        Label_GainOffsetR.Text = ERROR_STR
        Label_GainOffsetG.Text = ERROR_STR
        Label_GainOffsetB.Text = ERROR_STR
        Label_GainCoefR.Text = ERROR_STR
        Label_GainCoefG.Text = ERROR_STR
        Label_GainCoefB.Text = ERROR_STR

        Me.Update()

        ' Passing False makes GetAdjustResult show values even while status is 2, paint labels
        ' gray and leave the poll timer alone, so it returns only -1 or 1 here.
        If (GetAdjustResult(False) < 0) Then
            Label_AdjColorSensStatus.Text = "Error"
            Exit Sub
        End If
        Exit Sub
    End Sub

    '----------------------------------------------------------
    ' Timer_PolColorSensResult_Tick
    '----------------------------------------------------------
    Private Sub Timer_PolColorSensResult_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_PolColorSensResult.Tick
        Dim sts As Integer
        ' GetAdjustResult has already disabled this timer, so it runs again only if the pending
        ' branch below re-enables it.
        sts = GetAdjustResult(True)

        If (sts > 0) Then
            GoTo Label_COMPLETE
        ElseIf (sts = 0) Then
            sPollCount += 1
            ' sPollCount starts at 0 and is incremented before the test, so Timeout is reported on
            ' the 31st consecutive pending result.
            If (sPollCount > 30) Then
                Label_AdjColorSensStatus.Text = "Timeout"
            Else
                Timer_PolColorSensResult.Enabled = True
                Exit Sub
            End If
        ElseIf (sts < 0) Then
            ' On a read or parse failure GetAdjustResult has already shown the message box, so
            ' this only sets the status text.
            Label_AdjColorSensStatus.Text = "Error"
        End If

        ' Reached only on timeout or error, since success jumps past it; every value label is
        ' marked unknown before the shared exit steps.
        Label_AdjColorSensGate.Text = ERROR_STR
        Label_RawR.Text = ERROR_STR
        Label_RawG.Text = ERROR_STR
        Label_RawB.Text = ERROR_STR
        Label_AjdR.Text = ERROR_STR
        Label_AjdG.Text = ERROR_STR
        Label_AjdB.Text = ERROR_STR
        Label_GainR.Text = ERROR_STR
        Label_GainG.Text = ERROR_STR
        Label_GainB.Text = ERROR_STR
        Label_GainOffsetR.Text = ERROR_STR
        Label_GainOffsetG.Text = ERROR_STR
        Label_GainOffsetB.Text = ERROR_STR
        Label_GainCoefR.Text = ERROR_STR
        Label_GainCoefG.Text = ERROR_STR
        Label_GainCoefB.Text = ERROR_STR

Label_COMPLETE:
        ' Common exit for all finished outcomes: stops polling and lets the user start a new
        ' adjustment.
        Timer_PolColorSensResult.Enabled = False
        Button_AdjColorSens.Enabled = True
        Exit Sub
    End Sub


    '----------------------------------------------------------
    ' GetAdjustResult
    '----------------------------------------------------------
    Private Function GetAdjustResult(ByVal bWithAdjust As Boolean) As Integer
        ' Reads the sensor gain data, parses it and fills the labels. Returns -1 on a failed read
        ' or parse, 0 only when bWithAdjust is True and the printer still reports status 2, and 1
        ' after the labels are filled.
        Dim recvData As String
        Dim sts As Integer
        Dim adjData As CX2WProtocol.AdjustColoSensorResult
        Dim labelBackColor As Color

        If (bWithAdjust) Then
            ' Stops the poll timer during the read, so no further tick runs until the caller
            ' re-enables it.
            Timer_PolColorSensResult.Enabled = False
        End If

        ' A negative return from the read is treated as no response, as is data that fails to
        ' parse below.
        recvData = New String(ControlChars.NullChar, BUFFER_SIZE)
        sts = PRINTER_MNT_RD_ColorSensGain(recvData, BUFFER_SIZE)
        If (sts < 0) Then
            'Status
            Label_AdjColorSensStatus.Text = "Error"
            'Exec Error
            MsgBox("Printer not responding")
            Return -1
        End If

        'Status
        If (Not adjData.Parse(recvData)) Then
            'Status
            Label_AdjColorSensStatus.Text = "Error"
            'Exec Error
            MsgBox("Printer not responding")
            Return -1
        End If
        recvData = Nothing

        ' White marks values from a polled adjustment, gray those from a manual status query.
        If (bWithAdjust) Then
            labelBackColor = Color.White
        Else
            labelBackColor = Color.Gray
        End If
        Label_RawR.BackColor = labelBackColor
        Label_RawG.BackColor = labelBackColor
        Label_RawB.BackColor = labelBackColor
        Label_AjdR.BackColor = labelBackColor
        Label_AjdG.BackColor = labelBackColor
        Label_AjdB.BackColor = labelBackColor
        Label_AdjColorSensStatus.BackColor = labelBackColor

        ' Statuses 0 and 1 set OK or Failed and fall through to show values; a status outside 0 to
        ' 2 leaves the status text unchanged but still shows values.
        Select Case adjData.m_status
            Case 0
                Label_AdjColorSensStatus.Text = "OK"
            Case 1
                Label_AdjColorSensStatus.Text = "Failed"
            Case 2       '調整中
                Label_AdjColorSensStatus.Text = "Adjust"
                ' During polling a pending result returns early, before any value label is
                ' written; a manual query instead shows the in-progress values.
                If (bWithAdjust) Then
                    Return 0
                End If
        End Select

        'Result
        Label_AdjColorSensGate.Text = adjData.m_gateTime.ToString()

        Label_RawR.Text = adjData.m_colorSensR.m_rawValue.ToString()
        Label_RawG.Text = adjData.m_colorSensG.m_rawValue.ToString()
        Label_RawB.Text = adjData.m_colorSensB.m_rawValue.ToString()

        Label_AjdR.Text = adjData.m_colorSensR.m_adjValue.ToString()
        Label_AjdG.Text = adjData.m_colorSensG.m_adjValue.ToString()
        Label_AjdB.Text = adjData.m_colorSensB.m_adjValue.ToString()

        ' Gains are shown as four hex digits; for example, a gain of 300 becomes 0x012C.
        Label_GainR.Text = "0x" & adjData.m_colorSensR.m_gain.ToString("X4")
        Label_GainG.Text = "0x" & adjData.m_colorSensG.m_gain.ToString("X4")
        Label_GainB.Text = "0x" & adjData.m_colorSensB.m_gain.ToString("X4")
        Label_GainOffsetR.Text = adjData.m_colorSensR.m_gainOffset.ToString()
        Label_GainOffsetG.Text = adjData.m_colorSensG.m_gainOffset.ToString()
        Label_GainOffsetB.Text = adjData.m_colorSensB.m_gainOffset.ToString()
        Label_GainCoefR.Text = adjData.m_colorSensR.m_gainCoef.ToString()
        Label_GainCoefG.Text = adjData.m_colorSensG.m_gainCoef.ToString()
        Label_GainCoefB.Text = adjData.m_colorSensB.m_gainCoef.ToString()

        Return 1
    End Function

    '----------------------------------------------------------
    ' Button_MeasDiameter_Click
    '----------------------------------------------------------
    Private Sub Button_MeasDiameter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MeasDiameter.Click
        ' Both ribbon buttons are disabled while the request is sent, so neither ribbon operation
        ' can start meanwhile, and both are re-enabled on either outcome.
        Button_RibonStatus.Enabled = False
        Button_MeasDiameter.Enabled = False

        '---- Requst message ----
        If Not PRINTER_CNTRL_MeasDiameter() Then
            MsgBox("Printer not responding")
            Button_RibonStatus.Enabled = True
            Button_MeasDiameter.Enabled = True
            Exit Sub
        End If

        ' Only confirms that the request was sent; no measurement result is read here.
        MsgBoxAuto("Send request message.", Windows.Forms.DialogResult.OK, MsgBoxStyle.OkOnly)
        Button_RibonStatus.Enabled = True
        Button_MeasDiameter.Enabled = True
    End Sub

    '----------------------------------------------------------
    ' Button_RibonStatus_Click
    '----------------------------------------------------------
    Private Sub Button_RibonStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_RibonStatus.Click
        Label_RibonGate.Text = BEGIN_STR
        Label_RibonGainR.Text = BEGIN_STR
        Label_RibonGainG.Text = BEGIN_STR
        Label_RibonGainB.Text = BEGIN_STR
        Label_RibonGainOffsetR.Text = BEGIN_STR
        Label_RibonGainOffsetG.Text = BEGIN_STR
        Label_RibonGainOffsetB.Text = BEGIN_STR
        Label_RibonGainCoefR.Text = BEGIN_STR
        Label_RibonGainCoefG.Text = BEGIN_STR
        Label_RibonGainCoefB.Text = BEGIN_STR

        Button_RibonStatus.Enabled = False
        Button_MeasDiameter.Enabled = False
        ' An interval of 1 makes the first status read happen almost at once; the tick handler
        ' later lengthens it to 100.
        Timer_ColorRibonStatusResult.Interval = 1
        Timer_ColorRibonStatusResult.Enabled = True

        sPollCount = 0

    End Sub

    Private Sub Timer_ColorRibonStatusResult_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_ColorRibonStatusResult.Tick
        Dim recvData As String
        Dim sts As Integer
        Dim recvResultData As CX2WProtocol.ColorRibonStatus

        ' Disabled on entry so no tick fires during this read; only the pending branches turn it
        ' back on.
        Timer_ColorRibonStatusResult.Enabled = False

        recvData = New String(ControlChars.NullChar, BUFFER_SIZE)
        sts = PRINTER_MNT_RD_ColorRibonStatus(recvData, BUFFER_SIZE)
        If (sts < 0) Then
            'Poll
            Timer_ColorRibonStatusResult.Enabled = False
            'Status
            Label_RibonStatus.Text = "Error"

            'Exec Error
            MsgBox("Printer not responding")
            GoTo Label_COMPLETE
        Else
            If (Not recvResultData.Parse(recvData)) Then
                'Poll
                Timer_ColorRibonStatusResult.Enabled = False
                'Status
                Label_RibonStatus.Text = "Error"
                GoTo Label_COMPLETE
            End If
        End If
        recvData = Nothing

        'Status
        Select Case recvResultData.m_status
            Case 0
                Label_RibonStatus.Text = "OK"
            Case 1       '調整失敗
                Label_RibonStatus.Text = "Failed"
            Case 2       '調整中
                ' With sPollCount at 0, the first pending tick skips this branch, moves to 1 and
                ' reschedules at interval 1. The second pending tick lands here, switches to
                ' interval 100, shows WRK and moves the count to 2.
                If (sPollCount = 1) Then
                    Timer_ColorRibonStatusResult.Stop()
                    Timer_ColorRibonStatusResult.Interval = 100
                    Timer_ColorRibonStatusResult.Start()
                    sPollCount += 1

                    Label_RibonStatus.Text = "WRK"
                    Label_RibonGate.Text = BEGIN_STR

                    Label_RibonGainR.Text = BEGIN_STR
                    Label_RibonGainG.Text = BEGIN_STR
                    Label_RibonGainB.Text = BEGIN_STR
                    Label_RibonGainOffsetR.Text = BEGIN_STR
                    Label_RibonGainOffsetG.Text = BEGIN_STR
                    Label_RibonGainOffsetB.Text = BEGIN_STR
                    Label_RibonGainCoefR.Text = BEGIN_STR
                    Label_RibonGainCoefG.Text = BEGIN_STR
                    Label_RibonGainCoefB.Text = BEGIN_STR

                    Exit Sub
                End If

                ' Counting continues from 2, so Timeout appears when a pending tick finds
                ' sPollCount at 31.
                If (sPollCount > 30) Then
                    Label_RibonStatus.Text = "Timeout"
                    GoTo Label_COMPLETE
                Else
                    sPollCount += 1
                    Timer_ColorRibonStatusResult.Enabled = True
                    Exit Sub
                End If
            ' Unknown status codes fall through like 0 and 1, showing values without changing the
            ' status text.
            Case Else
        End Select

        'Result
        Label_RibonGate.Text = recvResultData.m_gateTime.ToString()

        Label_RibonGainR.Text = "0x" & recvResultData.m_colorR.m_gain.ToString("X4")
        Label_RibonGainG.Text = "0x" & recvResultData.m_colorG.m_gain.ToString("X4")
        Label_RibonGainB.Text = "0x" & recvResultData.m_colorB.m_gain.ToString("X4")
        Label_RibonGainOffsetR.Text = recvResultData.m_colorR.m_gainOffset.ToString()
        Label_RibonGainOffsetG.Text = recvResultData.m_colorG.m_gainOffset.ToString()
        Label_RibonGainOffsetB.Text = recvResultData.m_colorB.m_gainOffset.ToString()
        Label_RibonGainCoefR.Text = recvResultData.m_colorR.m_gainCoef.ToString()
        Label_RibonGainCoefG.Text = recvResultData.m_colorG.m_gainCoef.ToString()
        Label_RibonGainCoefB.Text = recvResultData.m_colorB.m_gainCoef.ToString()

        Timer_ColorRibonStatusResult.Enabled = False

' Shared exit for success, error and timeout: polling stops and both ribbon buttons are usable
' again.
Label_COMPLETE:
        Timer_ColorRibonStatusResult.Enabled = False
        Button_RibonStatus.Enabled = True
        Button_MeasDiameter.Enabled = True

        Exit Sub
    End Sub

End Class
