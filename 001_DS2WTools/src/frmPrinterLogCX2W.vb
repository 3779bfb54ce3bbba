' Shows a printer's error log and runs a timed monitor that appends the printer's current record
' to a CSV file. The button handlers read the log info block through Log_QueryInfo into the shared
' stLogInfoData, then read one record through Log_QueryRec. DispLogRecord shows that record, and
' its position is kept in sCurRecPos and mirrored in RecSelecter. Saving walks every record from
' the highest number down to 1 into a CSV file the user picks. Monitoring is started by
' MonitorLog_Start, driven by Timer_GetLog ticks that request, query and log the current record
' with a stopwatch timestamp, and ended by MonitorLog_End.
Imports System.IO

Partial Public Class frmPrinterLog
    Inherits System.Windows.Forms.Form

    Public Enum QueryState As Byte
        NotQuery = 0
        GetInfomation = 1
        GetRecord = 2
        Finished = 3
    End Enum


    Private Sub frmPrinterLogC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Blank labels mean nothing has been read yet; the failure paths write "---" instead, so
        ' the two cases can be told apart.
        ClearLogInfo("")
        ClearLogRecord("")

        ' With zero records, SetEnableButtons keeps RecSelecter disabled and Log_QueryRec refuses
        ' any record number above 0 until a log info block has been read.
        stLogInfoData.numOfRec = 0
        sCurRecPos = 0

        '-- Monitor default parameters --
        sMonPrmInterval = 250
        sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever
        sMonPrmRepeatTime = 100
        sMonPrmFilepath = "."
        sMonPrmFilename = "CX2MonitorLog_$DATE.csv"
        ' This uses the field's current value, so the controls match whichever tab mode
        ' sbErrLogMode already holds.
        SwDisplayMode(sbErrLogMode)
        MonitorPram_Disp()

        ' The stopwatch is only created here; MonitorLog_Start resets and starts it for each run,
        ' and ticks read it for timestamps and for Time mode.
        sMonStopWatch = New Stopwatch
    End Sub


    ''' <summary>
    ''' Disables the fetch and save buttons around each printer exchange. RecSelecter is enabled
    ''' only when enabling and more than one record exists; with 0 or 1 record there is nothing to
    ''' choose between.
    ''' </summary>
    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable
        If stLogInfoData.numOfRec > 1 And bEnable = True Then
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub

    ' Get Latest log
    Private Sub Button_GetLatestLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetLatestLog.Click
        SetEnableButtons(False)

        ' Error-log mode shows the record selector instead of the timestamp label.
        SwDisplayMode(True)

        '-- Log Info request --
        Log_QueryInfo(stLogInfoData)

        ' sCurRecPos is set before the query so that, when Log_QueryRec moves RecSelecter to 1,
        ' RecSelecter_ValueChanged finds the value unchanged and returns instead of querying
        ' again.
        sCurRecPos = 1
        Log_QueryRec(sCurRecPos)

        SetEnableButtons(True)
    End Sub

    ' Get current log
    Private Sub Button_GetCurrentLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetCurrentLog.Click
        SetEnableButtons(False)

        ' Current-log mode hides the record selector and shows the timestamp label that
        ' DisplayNowTime fills.
        SwDisplayMode(False)

        '-- Log Info request --
        Log_QueryInfo(stLogInfoData)

        Call DisplayNowTime()

        '-- Log data request --
        If PRINTER_ERR_LOG_RequetRecord() = False Then
            MsgBox(" Error occurred in sending the log request.")
            SetEnableButtons(True)
            Exit Sub
        End If

        ' -1 asks Log_QueryRec for the most current record. That passes its record-count check
        ' whenever numOfRec is 0 or more, and it leaves RecSelecter where it was.
        sCurRecPos = -1
        Log_QueryRec(sCurRecPos)

        SetEnableButtons(True)
    End Sub


    ' Save log file(CSV)
    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveLogFile.Click
        ' Writes the info block and then every record to a CSV file, showing a progress dialog
        ' that the user can abort.
        Dim logFile As New CSVFileIO
        Dim dlgInfinProgress As New frmProgress
        Dim logRec As CX2WProtocol.LogRecordStruct
        Dim totalRec As Integer
        Dim retCode As Boolean
        Dim bufDetailedlog() As Byte
        Dim cnt As Integer
        Dim mesg As String
        Dim mesgAbrot As String = Nothing

        Call SetEnableButtons(False)

        Call SwDisplayMode(True)    ' ErrorLog Mode

        ' The count is refreshed first, so the loop uses the printer's present number of records
        ' and not a stale one.
        If Log_QueryInfo(stLogInfoData) = False Then
            Call SetEnableButtons(True)
            Exit Sub
        End If

        ReDim bufDetailedlog(512)
        ' If the user cancels the file dialog, nothing is written and only the buttons are
        ' re-enabled.
        If logFile.OpenWithDialog("CX2Log_") = False Then
            ' Abort
        Else
            ' The main form stays disabled while records are read, so only the progress dialog
            ' takes input during the DoEvents calls below.
            frmMain.Enabled = False
            dlgInfinProgress.Show()

            logFile.WriteLogInfo(stLogInfoData, 0)

            If stLogInfoData.numOfRec > 0 Then
                cnt = 0

                ' Records are read from numOfRec down to 1. For example, with 12 records the loop
                ' queries 12, 11, … 1, one printer exchange per record.
                For totalRec = stLogInfoData.numOfRec To 1 Step -1
                    retCode = PRINTER_ERR_LOG_QueryDetailLog(totalRec, bufDetailedlog, BUFFER_SIZE)

                    ' A failed query or parse closes the file with the records written so far and
                    ' jumps past the summary message. In that case no Finish or Abort summary is
                    ' shown.
                    If retCode = False Then
                        frmMain.Activate()
                        dlgInfinProgress.Close()
                        frmMain.Enabled = True
                        MsgBox("Error occurred in sending the query command.")
                        logFile.Close()
                        GoTo EndProc
                    End If

                    retCode = logRec.Parse(bufDetailedlog, 0)

                    If retCode = False Then
                        frmMain.Activate()
                        dlgInfinProgress.Close()
                        frmMain.Enabled = True
                        MsgBox("Error occurred in parse message.")
                        logFile.Close()
                        GoTo EndProc
                    End If

                    ' Moving RecSelecter to 1 after the last record leaves the selector on the
                    ' record that was read last.
                    If totalRec = 1 Then
                        RecSelecter.Value = totalRec
                    End If

                    cnt += 1

                    dlgInfinProgress.ProgressMsg = cnt.ToString & "/" & stLogInfoData.numOfRec.ToString & " records"
                    ' Percentage of records done, computed in floating point before rounding. For
                    ' example, cnt 3 of 12 gives 0.25 * 100 = 25.
                    dlgInfinProgress.ProgressValue = CInt((cnt / stLogInfoData.numOfRec) * 100)
                    dlgInfinProgress.Update()

                    ' Lets the progress dialog repaint and handle its abort button during the
                    ' loop; IsAborting is checked only after this.
                    Call System.Windows.Forms.Application.DoEvents()

                    ' The record read in this pass is written and counted even when the user
                    ' aborts in this pass, so an abort after the 5th record reports 5.
                    logFile.WriteLogRecord(logRec, 0)

                    If dlgInfinProgress.IsAborting = True Then
                        ' On abort the selector moves to the last record read, so the display can
                        ' follow where saving stopped.
                        RecSelecter.Value = totalRec
                        Exit For
                    End If
                Next
            End If

            frmMain.Activate()
            dlgInfinProgress.Close()
            frmMain.Enabled = True
            logFile.Close()

            ' A run counts as finished only when every record was written. With 0 records the loop
            ' never runs, cnt equals numOfRec at 0, and "Finish!" is reported for 0 records.
            If cnt = stLogInfoData.numOfRec Then
                mesgAbrot = "Finish!"
            Else
                mesgAbrot = "Abort... "
            End If

            mesg = mesgAbrot & "   Wrote " & cnt.ToString & " record(s)"
            Call MsgBoxAuto(mesg, 1, 0)
EndProc:
            Erase bufDetailedlog
        End If

        Call SetEnableButtons(True)
    End Sub

    ''' <summary>
    ''' Moves the display to the record chosen in RecSelecter, clamping the value into 1..numOfRec.
    ''' If that record cannot be read, it falls back to the previous one.
    ''' </summary>
    Private Sub RecSelecter_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecSelecter.ValueChanged
        Dim oldpos As Integer

        ' Returns early when a fetch has already set sCurRecPos to the new value, so setting
        ' RecSelecter from code does not cause a second query.
        If sCurRecPos = RecSelecter.Value Then Exit Sub

        Call SetEnableButtons(False)
        ' The handler is detached while it clamps the value and while Log_QueryRec writes
        ' RecSelecter.Value, so those writes cannot re-enter this handler. It is reattached on
        ' every path at EndProc.
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged

        If stLogInfoData.numOfRec = 0 Then
            RecSelecter.Value = 0
        Else
            If RecSelecter.Value < 1 Then
                RecSelecter.Value = 1
            ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
                RecSelecter.Value = stLogInfoData.numOfRec
            End If

            oldpos = sCurRecPos
            sCurRecPos = RecSelecter.Value

            ' On failure the old position is restored and queried again, so the labels show a
            ' record that can be read instead of the "---" left by the failed query.
            If Log_QueryRec(sCurRecPos) = False Then
                sCurRecPos = oldpos
                Log_QueryRec(sCurRecPos)
                GoTo EndProc
            End If
        End If

EndProc:
        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        Call SetEnableButtons(True)
    End Sub

    '--------------------------------------------------------------
    ' Subroutine :Log_QueryInfo
    ' Parameter  :logInfo(OUT)      Log data
    ' Return     :True(Success), False(Error)
    ' Abstract   :Query log information
    '--------------------------------------------------------------
    Private Function Log_QueryInfo(ByRef logInfo As CX2WProtocol.LogInfoStruct) As Boolean
        ' Reads the log info block by querying record number 0 and parsing the reply as a
        ' LogInfoStruct. It shows the result on success, or clears the labels to "---" and returns
        ' False after a message.
        Dim bufDetailedlog(512) As Byte
        Dim retCode As Boolean

        retCode = PRINTER_ERR_LOG_QueryDetailLog(0, bufDetailedlog, BUFFER_SIZE)
        If retCode = False Then
            MsgBox("Error in send log query command.")
            ClearLogInfo("---")
            Log_QueryInfo = False
            Exit Function
        End If

        ' Because logInfo is ByRef, the caller's structure is overwritten in place by the parse,
        ' including stLogInfoData.numOfRec, which the other methods use as the record count.
        retCode = logInfo.Parse(bufDetailedlog, 0)
        If retCode = False Then
            MsgBox("Error in parse message.")
            ClearLogInfo("---")
            Log_QueryInfo = False
            Exit Function
        End If

        DispLogInfo(logInfo)

        Erase bufDetailedlog
        Log_QueryInfo = True
    End Function

    '--------------------------------------------------------------
    ' Subroutine :Log_QueryRec
    ' Parameter  :recNum            The record position in the log file
    ' Return     :True(Success), False(Error)
    ' Abstract   :Query a log record
    '            :if recNum is -1, query the most current log record
    '               in the buffer.
    '--------------------------------------------------------------
    Private Function Log_QueryRec(ByVal recNum As Integer) As Boolean
        Dim bufDetailedlog(512) As Byte
        Dim retCode As Boolean
        Dim mesg As String
        Dim logRec As CX2WProtocol.LogRecordStruct

        '-- Log data request --
        If stLogInfoData.numOfRec >= recNum Then
            retCode = PRINTER_ERR_LOG_QueryDetailLog(recNum, bufDetailedlog, BUFFER_SIZE)
            If retCode = False Then
                MsgBox("Error in send log query command.")
                ClearLogRecord("---")
                Log_QueryRec = False
                Exit Function
            End If

            retCode = logRec.Parse(bufDetailedlog, 0)
            If retCode = False Then
                MsgBox("Error in parse message.")
                ClearLogRecord("---")
                Log_QueryRec = False
                Exit Function
            End If

            DispLogRecord(logRec)

            ' -1 is not a position the selector can show, so RecSelecter is left unchanged for the
            ' current record.
            If recNum <> -1 Then
                RecSelecter.Value = recNum
            End If

        Else
            mesg = "No log data."
            Call MsgBoxAuto(mesg, 1, 0)
            ' Writing 0 here may raise ValueChanged. RecSelecter_ValueChanged then finds numOfRec
            ' at 0 and forces the value back to 0 without querying.
            RecSelecter.Value = 0
            ClearLogRecord("---")
            Log_QueryRec = False
            Exit Function
        End If

        Erase bufDetailedlog
        Log_QueryRec = True
    End Function


    ''' <summary>
    ''' Copies the parsed info block into the labels. Checksums go through ConvertHexString as four
    ''' hex digits, and gains are shown as 0x plus four hex digits; for example, 255 becomes
    ''' "0x00FF".
    ''' </summary>
    Private Sub DispLogInfo(ByRef data As CX2WProtocol.LogInfoStruct)
        Label_Model.Text = data.model
        Label_SerialNo.Text = data.serialNo
        Label_Version.Text = data.version
        Label_CWDVer300.Text = data.cwdVersion300
        Label_CWDVer600.Text = data.cwdVersion600
        Label_CWDVerSlow.Text = data.cwdVersionSlow
        Label_CWDChkSum300.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
        Label_CWDChkSum600.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
        Label_CWDChkSumSlow.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))
        Label_HeadReg.Text = data.headReg.ToString()
        Label_HeatRank.Text = data.heatRank.ToString()
        ' The offsets are stored in tenths of a millimetre and shown with one decimal. For
        ' example, 25 becomes "2.5 mm" and -3 becomes "-0.3 mm".
        Label_PrintPosOffset.Text = (data.printPosOffset / 10.0).ToString("0.0") & " mm"
        Label_CutPosOffset.Text = (data.cutPosOffset / 10.0).ToString("0.0") & " mm"
        Label_GateTime.Text = data.gateTime.ToString()
        Label_Factry_GainR.Text = "0x" & data.factoryGainR.ToString("X4")
        Label_Factry_GainG.Text = "0x" & data.factoryGainG.ToString("X4")
        Label_Factry_GainB.Text = "0x" & data.factoryGainB.ToString("X4")
        Label_NumOfTotalRec.Text = data.numOfRec.ToString()
    End Sub

    Private Sub ClearLogInfo(ByRef dispStr As String)
        Label_Model.Text = dispStr
        Label_SerialNo.Text = dispStr
        Label_Version.Text = dispStr
        Label_CWDVer300.Text = dispStr
        Label_CWDVer600.Text = dispStr
        Label_CWDVerSlow.Text = dispStr
        Label_CWDChkSum300.Text = dispStr
        Label_CWDChkSum600.Text = dispStr
        Label_CWDChkSumSlow.Text = dispStr
        Label_HeadReg.Text = dispStr
        Label_HeatRank.Text = dispStr
        Label_PrintPosOffset.Text = dispStr
        Label_CutPosOffset.Text = dispStr
        Label_GateTime.Text = dispStr
        Label_Factry_GainR.Text = dispStr
        Label_Factry_GainG.Text = dispStr
        Label_Factry_GainB.Text = dispStr
        Label_NumOfTotalRec.Text = dispStr
    End Sub

    ''' <summary>
    ''' Copies one parsed record into the labels. Raw A/D readings are converted through
    ''' CX2WConvertAD and shown with units, and status and media codes are shown both as numbers and
    ''' as text.
    ''' </summary>
    Private Sub DispLogRecord(ByRef record As CX2WProtocol.LogRecordStruct)
        Label_RecNo.Text = record.recNo.ToString()
        Label_ErrCode.Text = record.errCode.ToString()
        Label_PrinterSts.Text = record.printerSts.ToString()
        Label_ExtPrinterStsStr.Text = CX2WProtocol.Convert_FwStatusToStr(record.printerSts)
        ' Error position is shown as 0x plus eight hex digits, and the tag serial number as
        ' sixteen hex digits passed through ConvertHexString.
        Label_ErrLocation.Text = "0x" & record.errPosition.ToString("X8")
        Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))
        Label_MediaCode.Text = record.mediaCode.ToString()
        Label_MediaCodeStr.Text = CX2WProtocol.Convert_MediaCodeToString(record.mediaCode)
        Label_MediaType.Text = record.mediaType.ToString()
        Label_RibonLotNo.Text = record.ribonLotNo
        Label_PageCapacity.Text = record.mediaCapacity.ToString()
        Label_PageCount.Text = record.pageCount.ToString()
        Label_RibonDiameter.Text = record.ribonDiameter.ToString()
        Label_RibonDiameterFwd.Text = record.ribonDiameterLvFwd.ToString()
        Label_RibonDiameterRew.Text = record.ribonDiameterLvRew.ToString()
        Label_HeadTemp.Text = CX2WConvertAD.ConvTemperature(record.headTemp).ToString("F2") & " C"
        Label_MediaTemp.Text = CX2WConvertAD.ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        ' The humidity conversion also takes the media temperature reading as input.
        Label_HumidityTemp.Text = CX2WConvertAD.ConvHumidity(record.humidityTemp, record.mediaTemp).ToString() & " %"
        Label_HeadVolt.Text = CX2WConvertAD.ConvHeadVoltage(record.headVolt).ToString("F2") & " V"
        Label_HeadPosSens1.Text = record.headPosSens1.ToString()
        Label_HeadPosSens2.Text = record.headPosSens2.ToString()
        Label_RibonHomePosSens.Text = record.ribonHomePosSens.ToString()
        Label_RibonSensCenter.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensCenter).ToString("F2") & " V"
        Label_RibonSensRight.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensRight).ToString("F2") & " V"
        ' The three ribbon colour sensor values are divided by ten and shown with one decimal; for
        ' example, 123 becomes "12.3".
        Label_RIbonSensRed.Text = (record.ribonSensRed / 10.0).ToString("F1")
        Label_RibonSensGreen.Text = (record.ribonSensGreen / 10.0).ToString("F1")
        Label_RibonSensBlue.Text = (record.ribonSensBlue / 10.0).ToString("F1")
        Label_GainR.Text = "0x" & record.colorSensGainR.ToString("X4")
        Label_GainG.Text = "0x" & record.colorSensGainG.ToString("X4")
        Label_GainB.Text = "0x" & record.colorSensGainB.ToString("X4")
        Label_EndSens.Text = CX2WConvertAD.ConvVoltage50(record.endSens).ToString("F2") & " V"
        Label_SizeSens.Text = CX2WConvertAD.ConvVoltage50(record.sizeSens).ToString("F2") & " V"
        Label_OutSens.Text = CX2WConvertAD.ConvVoltage50(record.outSens).ToString("F2") & " V"
        Label_MarkSens.Text = CX2WConvertAD.ConvVoltage33(record.markSens).ToString("F2") & " V"
        Label_CUtterHomePosL.Text = record.cutterHomePosLeft.ToString()
        Label_CutterHomePosR.Text = record.cutterHomePosRight.ToString()
        Label_BreakSens.Text = record.breakSens.ToString()
        Label_CoverSens.Text = record.coverSens.ToString()
        Label_DustBoxSens.Text = record.dustBoxSens.ToString()
        Label_CoolFunErrSignal.Text = record.coolFunErrSignal.ToString()
        Label_PrintResolution.Text = record.printResolution.ToString()
        Label_LifeCount.Text = record.lifeCount.ToString()
        Label_PaperPos.Text = record.paperPos.ToString()
        Label_RibonPos.Text = record.ribonPos.ToString()
        Label_RibonTension.Text = record.ribonTension.ToString()
        Label_MotorDutyMain.Text = record.motorDutyMain.ToString()
        Label_MotorDutyRewind.Text = record.motorDutyRewind.ToString()
        Label_HeadPulseLife.Text = record.headPulseLife.ToString()
        Label_HeadDistanceLife.Text = record.headDistanceLife.ToString()
        Label_CutMotorLife.Text = record.cutMotorLife.ToString()
        Label_HeadupMotorLife.Text = record.headupMotorLife.ToString()
        Label_RibonTensionMotorLife.Text = record.ribonTensionMotorLife.ToString
        Label_RibonFwdMotorLife.Text = record.ribonFwdMotorLife.ToString
        Label_RibonRewMotorLife.Text = record.ribonRewMotorLife.ToString
        Label_CoolFunLife.Text = record.coolFunLife.ToString
    End Sub

    ''' <summary>
    ''' Sets every record label to the same text; the callers pass "" for blank and "---" after a
    ''' failed read.
    ''' </summary>
    Private Sub ClearLogRecord(ByRef dispStr As String)
        Label_RecNo.Text = dispStr
        Label_ErrCode.Text = dispStr
        Label_PrinterSts.Text = dispStr
        Label_ExtPrinterStsStr.Text = dispStr
        Label_ErrLocation.Text = dispStr
        Label_TagSerialNo.Text = dispStr
        Label_MediaCode.Text = dispStr
        Label_MediaCodeStr.Text = dispStr
        Label_MediaType.Text = dispStr
        Label_RibonLotNo.Text = dispStr
        Label_PageCapacity.Text = dispStr
        Label_PageCount.Text = dispStr
        Label_RibonDiameter.Text = dispStr
        Label_RibonDiameterFwd.Text = dispStr
        Label_RibonDiameterRew.Text = dispStr
        Label_HeadTemp.Text = dispStr
        Label_MediaTemp.Text = dispStr
        Label_HumidityTemp.Text = dispStr
        Label_HeadVolt.Text = dispStr
        Label_HeadPosSens1.Text = dispStr
        Label_HeadPosSens2.Text = dispStr
        Label_RibonHomePosSens.Text = dispStr
        Label_RibonSensCenter.Text = dispStr
        Label_RibonSensRight.Text = dispStr
        Label_RIbonSensRed.Text = dispStr
        Label_RibonSensGreen.Text = dispStr
        Label_RibonSensBlue.Text = dispStr
        Label_GainR.Text = dispStr
        Label_GainG.Text = dispStr
        Label_GainB.Text = dispStr
        Label_EndSens.Text = dispStr
        Label_SizeSens.Text = dispStr
        Label_OutSens.Text = dispStr
        Label_MarkSens.Text = dispStr
        Label_CUtterHomePosL.Text = dispStr
        Label_CutterHomePosR.Text = dispStr
        Label_BreakSens.Text = dispStr
        Label_CoverSens.Text = dispStr
        Label_DustBoxSens.Text = dispStr
        Label_CoolFunErrSignal.Text = dispStr
        Label_PrintResolution.Text = dispStr
        Label_LifeCount.Text = dispStr
        Label_PaperPos.Text = dispStr
        Label_RibonPos.Text = dispStr
        Label_RibonTension.Text = dispStr
        Label_MotorDutyMain.Text = dispStr
        Label_MotorDutyRewind.Text = dispStr
        Label_HeadPulseLife.Text = dispStr
        Label_HeadDistanceLife.Text = dispStr
        Label_CutMotorLife.Text = dispStr
        Label_HeadupMotorLife.Text = dispStr
        Label_RibonTensionMotorLife.Text = dispStr
        Label_RibonFwdMotorLife.Text = dispStr
        Label_RibonRewMotorLife.Text = dispStr
        Label_CoolFunLife.Text = dispStr
    End Sub

    Private Sub Button_MonStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonStart.Click
        ' When start fails, MonitorLog_End is still called so the CSV file that MonitorLog_Start
        ' may already have opened gets closed and the controls are reset.
        If MonitorLog_Start() = False Then
            MonitorLog_End()
            Exit Sub
        End If
        Label_TimeStamp.Text = ""
    End Sub
    Private Sub Button_MonStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonStop.Click
        ' A Forever run stops at once. A Count or Time run asks first, and Cancel leaves the timer
        ' and file running.
        If sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever Then
            MonitorLog_End()
        Else
            If MsgBox("Are you sure want to abort?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                MonitorLog_End()
            End If
        End If
        Label_TimeStamp.Text = ""
    End Sub

    Private Sub Timer_GetLog_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_GetLog.Tick
        ' Each tick requests a fresh record, reads it back as the current record (-1), shows it
        ' and appends it to the monitor CSV. It then either re-arms the timer or ends the run on
        ' completion or on any error.
        Dim bufRecord(512) As Byte
        Dim retCode As Boolean
        Dim logRec As CX2WProtocol.LogRecordStruct
        Dim curTime As Integer
        Dim mesg As String

        ' The timer is stopped during the exchange and re-armed only at the end of a successful
        ' pass. Ticks therefore never overlap, and the interval is the gap after each pass, not a
        ' fixed rate.
        Timer_GetLog.Enabled = False

        ' The LED label turns green for one tick of Timer_MonLED, whose handler turns it grey
        ' again.
        Label_MonLED.BackColor = Color.Chartreuse
        Timer_MonLED.Enabled = True

        '-- Log data request --
        retCode = PRINTER_ERR_LOG_RequetRecord()
        If retCode = False Then
            MsgBox(" Error in send log request.")
            GoTo ErrorLabal
        End If

        '-- Log data query --
        retCode = PRINTER_ERR_LOG_QueryDetailLog(-1, bufRecord, BUFFER_SIZE)
        If retCode = False Then
            MsgBox("Error in send log query command.")
            GoTo ErrorLabal
        End If

        retCode = logRec.Parse(bufRecord, 0)
        If retCode = False Then
            MsgBox("Error in parse message.")
            GoTo ErrorLabal
        End If

        Call DisplayNowTime()
        DispLogRecord(logRec)

        ' The timestamp is milliseconds since MonitorLog_Start restarted the stopwatch, not the
        ' wall-clock time shown by DisplayNowTime.
        csvMonLogFile.WriteLogRecordWithTimeStamp(logRec, sMonStopWatch.ElapsedMilliseconds, 0)

        sMonMeasCount += 1
        Select Case sMonPrmRepeatType
            Case DlgMonitorConfig.MonRepeatType.Count
                Label_MonTime.Text = sMonMeasCount.ToString & "/" & sMonPrmRepeatTime.ToString & " times"
                ' Count mode ends on the pass that logs the RepeatTime-th record. For example,
                ' with 100, the 100th record is written before completion.
                If sMonMeasCount >= sMonPrmRepeatTime Then
                    GoTo Completed
                End If
            Case DlgMonitorConfig.MonRepeatType.Time
                ' Elapsed seconds are converted to Integer by rounding. For example, 59.6 s
                ' becomes 60, so a 60 s run can end half a second early.
                curTime = sMonStopWatch.Elapsed.TotalSeconds
                Label_MonTime.Text = curTime.ToString & "/" & sMonPrmRepeatTime.ToString & " sec"
                If curTime >= sMonPrmRepeatTime Then
                    GoTo Completed
                End If
            ' Forever mode only shows the count and never ends on its own; only the stop button or
            ' an error ends it.
            Case Else
                Label_MonTime.Text = sMonMeasCount.ToString & " times"
        End Select

        Erase bufRecord
        Timer_GetLog.Enabled = True
        Exit Sub

Completed:
        mesg = "Completed!"
        Call MsgBoxAuto(mesg, 2, 0)
        GoTo ErtyLabel

' The error and completion paths share one cleanup: the timer stays off, the file is closed and
' the controls are restored by MonitorLog_End.
ErrorLabal:
ErtyLabel:
        Erase bufRecord
        MonitorLog_End()
    End Sub

    ''' <summary>
    ''' Prepares a monitor run in a fixed order: lock the controls, open the CSV file, enable log
    ''' generation on the printer, write the info block as the file header, then arm the timer and
    ''' restart the stopwatch. Any failure restores the controls and returns False.
    ''' </summary>
    Private Function MonitorLog_Start() As Boolean
        Dim stLogInfo As CX2WProtocol.LogInfoStruct
        Dim retcode As Boolean
        Dim mesg As String

        Button_MonStart.Enabled = False
        Button_MonStop.Enabled = True
        Button_MonitorConf.Enabled = False
        TextBox_OutputFilename.Enabled = False

        ' The count is reset for each run, so Count mode and the progress text start at zero.
        sMonMeasCount = 0

        '-- File open --
        csvMonLogFile.Filename = sMonPrmFilepath & "\" & sMonPrmFilename
        TextBox_OutputFilename.Text = System.IO.Path.GetFullPath(csvMonLogFile.Filename)
        retcode = csvMonLogFile.Open()
        If retcode = False Then
            mesg = "File open error. (" & csvMonLogFile.Filename & ")"
            Call MsgBoxAuto(mesg, 3, 0)
            GoTo ErrorLabal
        End If

        '-- NormalTextLogの生成を許可 --
        retcode = PRINTER_ERR_LOG_Enable()
        If retcode = False Then
            MsgBox("Error in send log query command.")
            GoTo ErrorLabal
        End If

        '-- Query Info --
        If Log_QueryInfo(stLogInfo) = False Then
            GoTo ErrorLabal
        End If
        csvMonLogFile.WriteLogInfo(stLogInfo, 0)

        Timer_GetLog.Interval = sMonPrmInterval
        Timer_GetLog.Enabled = True

        ' The stopwatch restarts only after the header is written, so the first record's timestamp
        ' is close to one interval.
        sMonStopWatch.Reset()
        sMonStopWatch.Start()

        Return True

ErrorLabal:
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True

        Return False
    End Function

    ''' <summary>
    ''' Ends a run from any path: restores the controls, stops the timer, closes the CSV file and
    ''' puts the configured limits back in the labels that ticks overwrote with progress.
    ''' </summary>
    Private Sub MonitorLog_End()
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True
        Timer_GetLog.Enabled = False
        csvMonLogFile.Close()
        MonitorPram_Disp()
    End Sub


    Private Sub TabControl_FuncSw_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_FuncSw.SelectedIndexChanged
        ' The mode is chosen by matching the tab's caption text, so renaming the "ErrorLog" tab
        ' would make every tab count as monitor mode.
        If TabControl_FuncSw.SelectedTab.Text = "ErrorLog" Then
            sbErrLogMode = True
        Else
            sbErrLogMode = False
        End If

        SwDisplayMode(sbErrLogMode)
    End Sub

    ''' <summary>
    ''' The record selector and record count belong to error-log mode, and the timestamp label
    ''' belongs to current-log and monitor display; exactly one of the two groups is visible.
    ''' </summary>
    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)
        RecSelecter.Visible = bErrLogMode
        Label_RecSelectorUnit.Visible = bErrLogMode
        Label_RecSelectorPer.Visible = bErrLogMode
        Label_NumOfTotalRec.Visible = bErrLogMode
        Label_TimeStamp.Visible = Not bErrLogMode
    End Sub

    Private Sub DisplayNowTime()
        Label_TimeStamp.Text = "Measurement at " & vbCrLf & Format(Now, "HH:mm:ss")
    End Sub

    Private Sub Button_MonitorConf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_MonitorConf.Click
        Dim dlgMonConfig As New DlgMonitorConfig

        ' The dialog is filled with the current settings, and they are copied back only when the
        ' user presses OK, so Cancel leaves every monitor setting unchanged.
        dlgMonConfig.Interval = sMonPrmInterval
        dlgMonConfig.RepeatTime = sMonPrmRepeatTime
        dlgMonConfig.IsRepeatTypeTime = sMonPrmRepeatType
        dlgMonConfig.FilePath = sMonPrmFilepath
        dlgMonConfig.FileName = sMonPrmFilename

        If dlgMonConfig.ShowDialog() = Windows.Forms.DialogResult.OK Then
            sMonPrmInterval = dlgMonConfig.Interval
            sMonPrmRepeatTime = dlgMonConfig.RepeatTime
            sMonPrmRepeatType = dlgMonConfig.IsRepeatTypeTime
            sMonPrmFilepath = dlgMonConfig.FilePath
            sMonPrmFilename = dlgMonConfig.FileName
            MonitorPram_Disp()
        End If

        dlgMonConfig.Close()
    End Sub

    Private Sub MonitorPram_Disp()
        ' Shows the configured limit; any repeat type other than Count or Time is shown as
        ' Forever.
        Select Case sMonPrmRepeatType
            Case DlgMonitorConfig.MonRepeatType.Count
                Label_MonTime.Text = sMonPrmRepeatTime.ToString & " times"
            Case DlgMonitorConfig.MonRepeatType.Time
                Label_MonTime.Text = sMonPrmRepeatTime.ToString & " sec"
            Case Else
                Label_MonTime.Text = "Forever "
        End Select

        Label_MonInterval.Text = sMonPrmInterval.ToString & " msec"

        ' GetFullPath resolves a relative folder such as "." against the process's current
        ' directory at the time of the call.
        Dim outPath As String = System.IO.Path.GetFullPath(sMonPrmFilepath & "\" & sMonPrmFilename)
        TextBox_OutputFilename.Text = outPath
    End Sub

    Private Sub Timer_MonLED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_MonLED.Tick
        Label_MonLED.BackColor = Color.DarkGray
        Timer_MonLED.Enabled = False
    End Sub

    Private Sub TabControl_FuncSw_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl_FuncSw.Selecting
        ' While a monitor run is active, selecting the first tab is cancelled, so the view cannot
        ' leave the monitor until the run ends.
        If Timer_GetLog.Enabled = True Then
            If e.TabPageIndex = 0 Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    Private Sub frmPrinterLog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form turns the main form's menu entry for it back on.
        frmMain.mnuOptionErrorLogCX2W.Enabled = True
    End Sub
End Class
