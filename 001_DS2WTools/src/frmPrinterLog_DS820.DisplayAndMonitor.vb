' Shows printer log data on the form and runs a timed monitor that repeatedly reads the printer's
' latest log record, displays it and appends it to a CSV file. MonitorLog_Start locks the
' controls, opens the file, turns on log mode, writes the log information header, then starts
' Timer_GetLog and the stopwatch. Each Timer_GetLog tick stops the timer, requests and parses one
' record, displays and writes it, then either re-arms the timer or finishes through
' MonitorLog_End. The sMonPrm* settings, sMonMeasCount, sMonStopWatch and csvMonLogFile are shared
' by these steps, and the settings are changed only through the monitor configuration dialog. Tab
' switching toggles between error-log labels and monitor labels.
Imports System.IO.TextReader
Imports System.IO
Imports DS2WTools.CX2WProtocol

Partial Public Class frmPrinterLog_DS820
    Inherits System.Windows.Forms.Form

#Region "Inner class"
    ''' <summary>
    ''' Only NotQuery has an explicit value, so the later members take 1, 2 and 3 by implicit
    ''' increment, stored in a single Byte.
    ''' </summary>
    Public Enum QueryState As Byte
        NotQuery = 0
        GetInfomation
        GetRecord
        Finished
    End Enum
#End Region

#Region "Function"

    '---------------------------------------------------------------------------
    '   Display Log Information Data
    '---------------------------------------------------------------------------
    Private Sub DispLogInfo(ByRef data As LogInfoStruct)
        ' Copies each field of the log information into its label; ClearLogInfo must reset the
        ' same set of labels, so any label added here needs a matching line there.
        Me.Label_Model.Text = data.model
        Me.Label_SerialNo.Text = data.serialNo
        Me.Label_USBiSerialNumber.Text = data.usbserialNo
        Me.Label_Version.Text = data.version

        ' The HDM and RX templates get the same four version and four checksum fields, taken from
        ' the plain and the _RX members respectively.
        TmplCWD_HDM.lbl300Ver.Text = data.cwdVersion300
        TmplCWD_HDM.lbl600Ver.Text = data.cwdVersion600
        TmplCWD_HDM.lblslowVer.Text = data.cwdVersionSlow
        TmplCWD_HDM.lblreserveVer.Text = data.cwdVersionSlow2
        ' Checksums are formatted as at least four uppercase hex digits before ConvertHexString,
        ' so a value of 26 becomes "001A".
        TmplCWD_HDM.lbl300Sum.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
        TmplCWD_HDM.lbl600Sum.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
        TmplCWD_HDM.lblslowSum.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))
        TmplCWD_HDM.lblreserveSum.Text = ConvertHexString(data.cwdCheckSumSlow2.ToString("X4"))

        TmplCWD_RX.lbl300Ver.Text = data.cwdVersion300_RX
        TmplCWD_RX.lbl600Ver.Text = data.cwdVersion600_RX
        TmplCWD_RX.lblslowVer.Text = data.cwdVersionSlow_RX
        TmplCWD_RX.lblreserveVer.Text = data.cwdVersionSlow2_RX
        TmplCWD_RX.lbl300Sum.Text = ConvertHexString(data.cwdCheckSum300_RX.ToString("X4"))
        TmplCWD_RX.lbl600Sum.Text = ConvertHexString(data.cwdCheckSum600_RX.ToString("X4"))
        TmplCWD_RX.lblslowSum.Text = ConvertHexString(data.cwdCheckSumSlow_RX.ToString("X4"))
        TmplCWD_RX.lblreserveSum.Text = ConvertHexString(data.cwdCheckSumSlow2_RX.ToString("X4"))

        Me.Label_HeadReg.Text = data.headReg.ToString()
        Me.Label_HeatRank.Text = data.heatRank.ToString()
        ' Offsets are held in tenths; dividing by 10.0 gives a Double, so 25 shows as "2.5" and -7
        ' as "-0.7".
        Me.Label_PrintPosOffset.Text = (data.printPosOffset / 10.0).ToString("0.0")
        Me.Label_CutPosOffset.Text = (data.cutPosOffset / 10.0).ToString("0.0")
        Me.Label_GateTime.Text = data.gateTime.ToString()
        ' Gains are shown as "0x" plus at least four hex digits, for example 255 becomes "0x00FF";
        ' larger values simply show more digits.
        Me.Label_Factry_GainR.Text = "0x" & data.factoryGainR.ToString("X4")
        Me.Label_Factry_GainG.Text = "0x" & data.factoryGainG.ToString("X4")
        Me.Label_Factry_GainB.Text = "0x" & data.factoryGainB.ToString("X4")
        ' Total record count is displayed here, but this label is only visible in error-log mode
        ' (see SwDisplayMode).
        Me.Label_NumOfTotalRec.Text = data.numOfRec.ToString()
    End Sub

    '---------------------------------------------------------------------------
    '   Clear Log Information.
    '---------------------------------------------------------------------------
    Private Sub ClearLogInfo(ByRef dispStr As String)
        ' Writes the same placeholder text into every label that DispLogInfo fills, so the two
        ' methods must be kept label-for-label in step.
        Me.Label_Model.Text = dispStr
        Me.Label_SerialNo.Text = dispStr
        Me.Label_USBiSerialNumber.Text = dispStr
        Me.Label_Version.Text = dispStr

        TmplCWD_HDM.lbl300Ver.Text = dispStr
        TmplCWD_HDM.lbl600Ver.Text = dispStr
        TmplCWD_HDM.lblslowVer.Text = dispStr
        TmplCWD_HDM.lblreserveVer.Text = dispStr
        TmplCWD_HDM.lbl300Sum.Text = dispStr
        TmplCWD_HDM.lbl600Sum.Text = dispStr
        TmplCWD_HDM.lblslowSum.Text = dispStr
        TmplCWD_HDM.lblreserveSum.Text = dispStr

        TmplCWD_RX.lbl300Ver.Text = dispStr
        TmplCWD_RX.lbl600Ver.Text = dispStr
        TmplCWD_RX.lblslowVer.Text = dispStr
        TmplCWD_RX.lblreserveVer.Text = dispStr
        TmplCWD_RX.lbl300Sum.Text = dispStr
        TmplCWD_RX.lbl600Sum.Text = dispStr
        TmplCWD_RX.lblslowSum.Text = dispStr
        TmplCWD_RX.lblreserveSum.Text = dispStr

        Me.Label_HeadReg.Text = dispStr
        Me.Label_HeatRank.Text = dispStr
        Me.Label_PrintPosOffset.Text = dispStr
        Me.Label_CutPosOffset.Text = dispStr
        Me.Label_GateTime.Text = dispStr
        Me.Label_Factry_GainR.Text = dispStr
        Me.Label_Factry_GainG.Text = dispStr
        Me.Label_Factry_GainB.Text = dispStr
        Me.Label_NumOfTotalRec.Text = dispStr
    End Sub

    '---------------------------------------------------------------------------
    '   Display Log Record Information.
    '---------------------------------------------------------------------------
    Private Sub DispLogRecord(ByRef record As LogRecordStruct)

        ' The high byte of formatVer must be &H5A to count as valid; then only the low byte is
        ' shown, so &H5A03 displays "3" while &H0003 or &H1203 displays "---".
        If (record.formatVer And &HFF00) = &H5A00 Then
            Me.Label_LogVer.Text = (record.formatVer And &HFF).ToString()
        Else
            Me.Label_LogVer.Text = "---"
        End If
        Me.Label_RecNo.Text = record.recNo.ToString()
        Me.Label_ErrCode.Text = record.errCode.ToString()
        Me.Label_PrinterSts.Text = record.printerSts.ToString()
        ' Printer status is shown twice: as the raw number and as text from Convert_FwStatusToStr.
        Me.Label_ExtPrinterStsStr.Text = Convert_FwStatusToStr(record.printerSts)
        ' The error position is padded to eight hex digits, for example 4096 becomes "0x00001000".
        Me.Label_ErrLocation.Text = "0x" & record.errPosition.ToString("X8")
        Me.Label_SystemClock.Text = record.elapsedTime.ToString()

        ' The tag serial number is formatted as sixteen hex digits before ConvertHexString, so
        ' leading zeros are kept.
        Me.Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))
        Me.Label_MediaCode.Text = record.mediaCode.ToString()
        Me.Label_MediaCodeStr.Text = Convert_MediaCodeToString(record.mediaCode)
        ' mediaType is a string, so it is shown as received and only turned into a number for the
        ' text lookup below.
        Me.Label_MediaType.Text = record.mediaType
        Dim iMediaCode As UInt32
        ' The lookup runs only when the text parses as an unsigned 32-bit integer, for example
        ' "12"; empty, negative or non-numeric text gives "---".
        If UInt32.TryParse(record.mediaType, iMediaCode) Then
            Me.Label_MediaTypeStr.Text = Convert_MediaTypeToString(iMediaCode)
        Else
            Me.Label_MediaTypeStr.Text = "---"
        End If
        Me.Label_RibonLotNo.Text = record.ribonLotNo
        Me.Label_PageCapacity.Text = record.mediaCapacity.ToString()
        Me.Label_PageCount.Text = record.pageCount.ToString()
        Me.Label_RibonDiameter.Text = record.ribonDiameter.ToString()
        Me.Label_RibonDiameterFwd.Text = record.ribonDiameterLvFwd.ToString()
        Me.Label_RibonDiameterRew.Text = record.ribonDiameterLvRew.ToString()
        Me.Label_PaperDiameterLevel.Text = record.paperDiameterLv.ToString()
        ' Raw sensor readings are converted by CX2WConvertAD and shown with two decimals and a
        ' unit; the humidity conversion also takes the media temperature reading as input.
        Me.Label_HeadTemp.Text = CX2WConvertAD.ConvTemperature(record.headTemp).ToString("F2") & " C"
        Me.Label_MediaTemp.Text = CX2WConvertAD.ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        Me.Label_HumidityTemp.Text = CX2WConvertAD.ConvHumidity(record.humidityTemp, record.mediaTemp).ToString() & " %"
        Me.Label_HeadVolt.Text = CX2WConvertAD.ConvHeadVoltage(record.headVolt).ToString("F2") & " V"
        Me.Label_HeadPosSens1.Text = record.headPosSens1.ToString()
        Me.Label_HeadPosSens2.Text = record.headPosSens2.ToString()
        Me.Label_RibonHomePosSens.Text = record.ribonHomePosSens.ToString()
        ' The ribbon, end, size and out sensors use ConvVoltage50, while the mark sensor further
        ' down uses ConvVoltage33.
        Me.Label_RibonSensCenter.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensCenter).ToString("F2") & " V"
        Me.Label_RibonSensRight.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensRight).ToString("F2") & " V"
        ' Colour sensor readings are held in tenths, so 123 displays "12.3".
        Me.Label_RIbonSensRed.Text = (record.ribonSensRed / 10.0).ToString("F1")
        Me.Label_RibonSensGreen.Text = (record.ribonSensGreen / 10.0).ToString("F1")
        Me.Label_RibonSensBlue.Text = (record.ribonSensBlue / 10.0).ToString("F1")
        Me.Label_GainR.Text = "0x" & record.colorSensGainR.ToString("X4")
        Me.Label_GainG.Text = "0x" & record.colorSensGainG.ToString("X4")
        Me.Label_GainB.Text = "0x" & record.colorSensGainB.ToString("X4")
        Me.Label_EndSens.Text = CX2WConvertAD.ConvVoltage50(record.endSens).ToString("F2") & " V"
        Me.Label_SizeSens.Text = CX2WConvertAD.ConvVoltage50(record.sizeSens).ToString("F2") & " V"
        Me.Label_OutSens.Text = CX2WConvertAD.ConvVoltage50(record.outSens).ToString("F2") & " V"
        Me.Label_MarkSens.Text = CX2WConvertAD.ConvVoltage33(record.markSens).ToString("F2") & " V"
        Me.Label_CUtterHomePosL.Text = record.cutterHomePosLeft.ToString()
        Me.Label_CutterHomePosR.Text = record.cutterHomePosRight.ToString()
        Me.Label_BreakSens.Text = record.breakSens.ToString()
        Me.Label_CoverSens.Text = record.coverSens.ToString()
        Me.Label_DustBoxSens.Text = record.dustBoxSens.ToString()
        Me.Label_CoolFunErrSignal.Text = record.coolFunErrSignal.ToString()
        Me.Label_MotorVoltage.Text = "0x" & record.motorVoltage.ToString("X4")
        Me.Label_PrintResolution.Text = record.printResolution.ToString()
        Me.Label_LifeCount.Text = record.lifeCount.ToString()
        Me.Label_PaperPos.Text = record.paperPos.ToString()
        Me.Label_RibonPos.Text = record.ribonPos.ToString()
        Me.Label_RibonTension.Text = record.ribonTension.ToString()
        Me.Label_MotorDutyRibbonForward.Text = record.motorDutyMain.ToString()    ' ver.1.0.9
        Me.Label_MotorDutyRibbonRewind.Text = record.motorDutyRewind.ToString()   ' ver.1.0.9
        Me.Label_CutterMode.Text = record.cutterMode.ToString()
        ' The label is emptied first because the loop appends to its current text; without this,
        ' old values would pile up on each refresh.
        Me.Label_FullCutterSetup1.Text = ""
        For i As Integer = 0 To 7
            ' Elements 0 to 7 go to the first label, each padded to four digits and followed by a
            ' space, so 5 shows as "0005 "; the array needs at least 16 elements.
            Me.Label_FullCutterSetup1.Text = Label_FullCutterSetup1.Text & record.fullCutterSetupPrm(i).ToString("0000") & " "
        Next
        Me.Label_FullCutterSetup2.Text = ""
        For i As Integer = 8 To 15
            ' Elements 8 to 15 fill the second label the same way.
            Me.Label_FullCutterSetup2.Text = Label_FullCutterSetup2.Text & record.fullCutterSetupPrm(i).ToString("0000") & " "
        Next
        Me.Label_OvercoatSetting.Text = record.overcoatMode.ToString()
        ' Overlap and print count share one label, joined by ", ".
        Me.Label_PanoramaOverlapSetting.Text = record.panoramaOverlap.ToString() & ", " & record.panoramaPrintCount.ToString() 'ver.1.0.9
        Me.Label_LatestPrintDate.Text = record.latestPrintTime
        Me.Label_CtrlStatusMainMotor.Text = record.mainMotorCtrl.ToString()
        Me.Label_MainMotorCurrent.Text = record.mainMotorCurrent.ToString()
        Me.Label_CtrlStatusRibbonForwardMotor.Text = record.ribonMotorCtrlFwd.ToString()
        Me.Label_CtrlStatusRibbonRewindMotor.Text = record.ribonMotorCtrlRwd.ToString()
        Me.Label_CtrlStatusPaperWindingMotor.Text = record.paperMotorCtrl.ToString()
        Me.Label_MotorDutyPaperWinding.Text = record.paperMotorDuty.ToString()
        Me.Label_CtrlStatusHeadMotor.Text = record.headMotorCtrl.ToString()
        Me.Label_CtrlStatusCutterMotor.Text = record.cutterMotorCtrl.ToString()
        Me.Label_HeadCountTotal.Text = record.headCountTotal.ToString()
        Me.Label_HeadCountMatte.Text = record.headCountMatte.ToString()
        Me.Label_RibbonDutyCorrection.Text = record.ribonMotorDutyCorrect.ToString()
        Me.Label_MulticutCode.Text = record.multicutCode.ToString()
        Me.Label_NumOfLine.Text = record.numOfLine.ToString()
        Me.Label_MatteCount.Text = record.matteCount.ToString()
        Me.Label_HeadPulseLife.Text = record.headPulseLife.ToString()
        Me.Label_HeadDistanceLife.Text = record.headDistanceLife.ToString()
        Me.Label_CutMotorLife.Text = record.cutMotorLife.ToString()
        Me.Label_HeadupMotorLife.Text = record.headupMotorLife.ToString()
        Me.Label_RibonTensionMotorLife.Text = record.ribonTensionMotorLife.ToString()
        Me.Label_RibonFwdMotorLife.Text = record.ribonFwdMotorLife.ToString()
        Me.Label_RibonRewMotorLife.Text = record.ribonRewMotorLife.ToString()
        Me.Label_CoolFunLife.Text = record.coolFunLife.ToString()
        Me.Label_ErrorOccurredVer.Text = record.errorOccurredVer
        Me.Label_ErrorOccurredCWD.Text = record.errorOccurredCWD
        ' This checksum is shown as plain hex without the "0x" prefix that the gain labels use.
        Me.Label_CWDChecksum.Text = record.cwdChwckSum.ToString("X4")
        Me.Label_CWDInternalNo.Text = record.cwdInternalNo.ToString()
    End Sub

    '---------------------------------------------------------------------------
    '   Clear Log Record Information.
    '---------------------------------------------------------------------------
    Private Sub ClearLogRecord(ByRef dispStr As String)
        ' Mirrors DispLogRecord: every label it writes is reset to the same placeholder, so
        ' additions there need a matching line here.
        Me.Label_LogVer.Text = dispStr
        Me.Label_RecNo.Text = dispStr
        Me.Label_ErrCode.Text = dispStr
        Me.Label_PrinterSts.Text = dispStr
        Me.Label_ExtPrinterStsStr.Text = dispStr
        Me.Label_ErrLocation.Text = dispStr
        Me.Label_SystemClock.Text = dispStr

        Me.Label_TagSerialNo.Text = dispStr
        Me.Label_MediaCode.Text = dispStr
        Me.Label_MediaCodeStr.Text = dispStr
        Me.Label_MediaType.Text = dispStr
        Me.Label_MediaTypeStr.Text = dispStr
        Me.Label_RibonLotNo.Text = dispStr
        Me.Label_PageCapacity.Text = dispStr
        Me.Label_PageCount.Text = dispStr
        Me.Label_RibonDiameter.Text = dispStr
        Me.Label_RibonDiameterFwd.Text = dispStr
        Me.Label_RibonDiameterRew.Text = dispStr
        Me.Label_PaperDiameterLevel.Text = dispStr
        Me.Label_HeadTemp.Text = dispStr
        Me.Label_MediaTemp.Text = dispStr
        Me.Label_HumidityTemp.Text = dispStr
        Me.Label_HeadVolt.Text = dispStr
        Me.Label_HeadPosSens1.Text = dispStr
        Me.Label_HeadPosSens2.Text = dispStr
        Me.Label_RibonHomePosSens.Text = dispStr
        Me.Label_RibonSensCenter.Text = dispStr
        Me.Label_RibonSensRight.Text = dispStr
        Me.Label_RIbonSensRed.Text = dispStr
        Me.Label_RibonSensGreen.Text = dispStr
        Me.Label_RibonSensBlue.Text = dispStr
        Me.Label_GainR.Text = dispStr
        Me.Label_GainG.Text = dispStr
        Me.Label_GainB.Text = dispStr
        Me.Label_EndSens.Text = dispStr
        Me.Label_SizeSens.Text = dispStr
        Me.Label_OutSens.Text = dispStr
        Me.Label_MarkSens.Text = dispStr
        Me.Label_CUtterHomePosL.Text = dispStr
        Me.Label_CutterHomePosR.Text = dispStr
        Me.Label_BreakSens.Text = dispStr
        Me.Label_CoverSens.Text = dispStr
        Me.Label_DustBoxSens.Text = dispStr
        Me.Label_CoolFunErrSignal.Text = dispStr
        Me.Label_MotorVoltage.Text = dispStr
        Me.Label_PrintResolution.Text = dispStr
        Me.Label_LifeCount.Text = dispStr
        Me.Label_PaperPos.Text = dispStr
        Me.Label_RibonPos.Text = dispStr
        Me.Label_RibonTension.Text = dispStr
        Me.Label_MotorDutyRibbonForward.Text = dispStr
        Me.Label_MotorDutyRibbonRewind.Text = dispStr
        Me.Label_CutterMode.Text = dispStr
        Me.Label_FullCutterSetup1.Text = dispStr
        Me.Label_FullCutterSetup2.Text = dispStr
        Me.Label_OvercoatSetting.Text = dispStr
        Me.Label_PanoramaOverlapSetting.Text = dispStr
        Me.Label_LatestPrintDate.Text = dispStr
        Me.Label_CtrlStatusMainMotor.Text = dispStr
        Me.Label_MainMotorCurrent.Text = dispStr
        Me.Label_CtrlStatusRibbonForwardMotor.Text = dispStr
        Me.Label_CtrlStatusRibbonRewindMotor.Text = dispStr
        Me.Label_CtrlStatusPaperWindingMotor.Text = dispStr
        Me.Label_MotorDutyPaperWinding.Text = dispStr
        Me.Label_CtrlStatusHeadMotor.Text = dispStr
        Me.Label_CtrlStatusCutterMotor.Text = dispStr
        Me.Label_HeadCountTotal.Text = dispStr
        Me.Label_HeadCountMatte.Text = dispStr
        Me.Label_RibbonDutyCorrection.Text = dispStr
        Me.Label_MulticutCode.Text = dispStr
        Me.Label_NumOfLine.Text = dispStr
        Me.Label_MatteCount.Text = dispStr
        Me.Label_HeadPulseLife.Text = dispStr
        Me.Label_HeadDistanceLife.Text = dispStr
        Me.Label_CutMotorLife.Text = dispStr
        Me.Label_HeadupMotorLife.Text = dispStr
        Me.Label_RibonTensionMotorLife.Text = dispStr
        Me.Label_RibonFwdMotorLife.Text = dispStr
        Me.Label_RibonRewMotorLife.Text = dispStr
        Me.Label_CoolFunLife.Text = dispStr
        Me.Label_ErrorOccurredVer.Text = dispStr
        Me.Label_ErrorOccurredCWD.Text = dispStr
        Me.Label_CWDChecksum.Text = dispStr
        Me.Label_CWDInternalNo.Text = dispStr
    End Sub

    '---------------------------------------------------------------------------
    '   Button Click : Monitor Start
    '---------------------------------------------------------------------------
    Private Sub Button_MonStart_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MonStart.Click
        ' MonitorLog_Start already restores the buttons on failure; calling MonitorLog_End as well
        ' also stops the timer, closes the output file and redisplays the configured settings.
        If MonitorLog_Start() = False Then
            MonitorLog_End()
            Exit Sub
        Else
            ' The timestamp stays empty until the first tick calls DisplayNowTime.
            Me.Label_TimeStamp.Text = ""
        End If
    End Sub

    '---------------------------------------------------------------------------
    '   Button Click : Monitor Stop
    '---------------------------------------------------------------------------
    Private Sub Button_MonStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MonStop.Click
        Dim ret = MsgBoxResult.Ok

        ' Forever mode stops at once; count and time modes ask first, and Cancel leaves monitoring
        ' running.
        If sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever Then
            MonitorLog_End()
        Else
            ret = MsgBox("Are you sure want to abort?", MsgBoxStyle.OkCancel)
            If ret = MsgBoxResult.Ok Then
                MonitorLog_End()
            End If
        End If
        ' The timestamp is cleared whichever way the prompt was answered.
        Me.Label_TimeStamp.Text = ""
    End Sub

    '---------------------------------------------------------------------------
    '   Timer Event : Get Log
    '---------------------------------------------------------------------------
    Private Sub Timer_GetLog_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_GetLog.Tick
        Dim record As LogRecordStruct
        ' The timer is stopped first so that another tick cannot start while this query is
        ' running; it is re-enabled only at the end if monitoring continues.
        Me.Timer_GetLog.Enabled = False
        ' The upper bound 512 gives a 513-byte receive buffer.
        Dim msg(512) As Byte

        ' The LED turns green on every poll; Timer_MonLED turns it back to gray on its next tick.
        Label_MonLED.BackColor = System.Drawing.Color.Chartreuse
        Timer_MonLED.Enabled = True

        ' Get Log Request
        If PRINTER_ERR_LOG_RequetRecord() = False Then
            ' Any failure shows a message and ends monitoring; the timer stays disabled because it
            ' was switched off at the start of the tick.
            MsgBox(" Error in send log request.")
            MonitorLog_End()
            Exit Sub
        End If

        ' Get Log Record
        If PRINTER_ERR_LOG_QueryDetailLog(-1, msg, BUFFER_SIZE) = False Then
            ' Index -1 is what this call passes for the monitor read.
            MsgBox("Error in send log query command.")
            MonitorLog_End()
            Exit Sub
        End If

        ' Parse Log Information.
        ReDim record.fullCutterSetupPrm(16)
        ' The ReDim on the previous line gives fullCutterSetupPrm 17 elements (0 to 16), which
        ' covers the 16 that DispLogRecord reads; a failed parse ends monitoring.
        If record.Parse(msg, 1) = False Then
            MsgBox("Error in parse message.")
            MonitorLog_End()
            Exit Sub
        End If


        'Display Date and time
        DisplayNowTime()

        ' Display Log Record
        DispLogRecord(record)

        ' Write Log Record to Output File
        csvMonLogFile.WriteLogRecordWithTimeStamp(record, CInt(sMonStopWatch.ElapsedMilliseconds), 1)
        ' The count goes up after the row is written, so with a target of 10 the tenth tick shows
        ' "10/10 times" and ends.
        sMonMeasCount += 1

        Select Case sMonPrmRepeatType
            Case DlgMonitorConfig.MonRepeatType.Count
                Me.Label_MonTime.Text = sMonMeasCount.ToString() & "/" & sMonPrmRepeatTime.ToString() & " times"
                If sMonMeasCount >= sMonPrmRepeatTime Then GoTo RepeatEnd
            Case DlgMonitorConfig.MonRepeatType.Time
                ' CInt rounds to the nearest whole number, ties to even, so with a 60-second
                ' target an elapsed 59.5 rounds to 60 and the run ends.
                Dim elapse = CInt(sMonStopWatch.Elapsed.TotalSeconds)
                Me.Label_MonTime.Text = elapse.ToString() & "/" & sMonPrmRepeatTime.ToString() & " sec"
                If elapse >= sMonPrmRepeatTime Then GoTo RepeatEnd
            Case Else
                ' Forever mode has no limit; it only shows how many polls have been made.
                Me.Label_MonTime.Text = sMonMeasCount.ToString() & " times"
        End Select


        ' Re-enabling the timer starts a new full interval, so the real period is the interval
        ' plus the time the query took.
        msg = Nothing
        Me.Timer_GetLog.Enabled = True
        Return

RepeatEnd:
        ' Reached only through GoTo when the count or time target is met; the timer is already
        ' disabled here.
        MsgBoxAuto("Completed!", 2, 0)

        msg = Nothing
        ' This closes the output file and resets the controls, the same end path as a manual stop.
        MonitorLog_End()

    End Sub

    '---------------------------------------------------------------------------
    '   Monitor Start
    '---------------------------------------------------------------------------
    Private Function MonitorLog_Start() As Boolean
        Dim info As LogInfoStruct

        ' Control Start/Stop Button
        Me.Button_MonStart.Enabled = False
        ' Only Stop stays usable while monitoring; the settings button and filename box are locked
        ' so the settings cannot change mid-run.
        Me.Button_MonStop.Enabled = True
        Me.Button_MonitorConf.Enabled = False
        Me.TextBox_OutputFilename.Enabled = False
        ' The count restarts at zero for each run so that count-mode limits apply per run.
        sMonMeasCount = 0

        'Open Output File
        csvMonLogFile.Filename = sMonPrmFilepath & "\" & sMonPrmFilename
        ' Path.GetFullPath resolves a relative folder against the current working directory, so
        ' the box shows where the file will really be written.
        TextBox_OutputFilename.Text = Path.GetFullPath(csvMonLogFile.Filename)
        If csvMonLogFile.Open() = False Then
            ' A file that cannot be opened stops the start-up before any printer command is sent.
            MsgBoxAuto("File open error. (" & csvMonLogFile.Filename & ")", 3, 0)
            GoTo errExit
        End If

        ' Turn On Log Mode.
        If PRINTER_ERR_LOG_Enable() = False Then
            ' Log mode must be on before the info query and the timed record requests.
            MsgBox("Error in send log query command.")
            GoTo errExit
        End If

        ' Log Info Query
        If Log_QueryInfo(info) = False Then
            ' Log_QueryInfo fills info; on failure start-up stops without writing a header.
            GoTo errExit
        End If
        ' The log information header is written once, before any record rows.
        csvMonLogFile.WriteLogInfo(info, 1)

        ' Start Timer
        Timer_GetLog.Interval = sMonPrmInterval
        ' The first tick comes one interval after this, so the first poll is not immediate.
        Timer_GetLog.Enabled = True

        ' Reset followed by Start makes elapsed time count from zero for each run, which both the
        ' row timestamps and time mode rely on.
        sMonStopWatch.Reset()
        sMonStopWatch.Start()
        Return True

errExit:
        ' Puts the controls back as they were before the start attempt; the caller then runs
        ' MonitorLog_End for the timer and file.
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True
        Return False
    End Function

    '---------------------------------------------------------------------------
    '   Monitor End
    '---------------------------------------------------------------------------
    Private Sub MonitorLog_End()
        ' Safe to reach from every exit path: it restores the controls, stops polling and closes
        ' the file no matter how far start-up got.
        Button_MonStart.Enabled = True
        Button_MonStop.Enabled = False
        Button_MonitorConf.Enabled = True
        TextBox_OutputFilename.Enabled = True
        Timer_GetLog.Enabled = False

        'Close Output File
        csvMonLogFile.Close()
        ' Replaces the progress text in Label_MonTime with the configured target again.
        MonitorPram_Disp()

    End Sub

    Private Sub TabControl_FuncSw_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl_FuncSw.SelectedIndexChanged
        ' Mode is chosen by comparing the tab caption with "ErrorLog", so renaming that tab
        ' changes which mode is selected.
        If TabControl_FuncSw.SelectedTab.Text = "ErrorLog" Then
            sbErrLogMode = True
        Else
            sbErrLogMode = False
        End If

        ' The shared sbErrLogMode flag is stored first, then the labels are toggled to match.
        SwDisplayMode(sbErrLogMode)
    End Sub

    ''' <summary>
    ''' Record selector and total count are shown only in error-log mode, and the timestamp only in
    ''' monitor mode.
    ''' </summary>
    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)
        '-------------------------------------
        ' Error Log Mode
        '-------------------------------------
        RecSelecter.Visible = bErrLogMode
        Label_RecSelectorUnit.Visible = bErrLogMode
        Label_RecSelectorPer.Visible = bErrLogMode
        Label_NumOfTotalRec.Visible = bErrLogMode

        '-------------------------------------
        ' Monitor Mode
        '-------------------------------------
        Label_TimeStamp.Visible = Not bErrLogMode
    End Sub

    Private Sub DisplayNowTime()
        ' 24-hour format on a second line, for example "Measurement at" followed by "14:05:09".
        Label_TimeStamp.Text = "Measurement at " & vbCrLf & Format(Now, "HH:mm:ss")
    End Sub

    ''' <summary>
    ''' The dialog is given the current settings and writes them back only on OK; Cancel leaves
    ''' every setting unchanged.
    ''' </summary>
    Private Sub Button_MonitorConf_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_MonitorConf.Click
        Dim monConf As New DlgMonitorConfig

        monConf.Interval = sMonPrmInterval
        monConf.RepeatTime = sMonPrmRepeatTime
        ' IsRepeatTypeTime is given the repeat type value here and read back into
        ' sMonPrmRepeatType below.
        monConf.IsRepeatTypeTime = sMonPrmRepeatType
        monConf.FilePath = sMonPrmFilepath
        monConf.FileName = sMonPrmFilename

        If monConf.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            sMonPrmInterval = monConf.Interval
            sMonPrmRepeatTime = monConf.RepeatTime
            sMonPrmRepeatType = monConf.IsRepeatTypeTime
            sMonPrmFilepath = monConf.FilePath
            sMonPrmFilename = monConf.FileName
            ' The display is refreshed so that the labels and filename box show the new settings.
            MonitorPram_Disp()
        End If
        monConf.Close()
    End Sub

    Private Sub MonitorPram_Disp()
        ' Shows the configured target rather than progress: a count in times, a duration in
        ' seconds, or "Forever " for any other type.
        Select Case sMonPrmRepeatType
            Case DlgMonitorConfig.MonRepeatType.Count
                Label_MonTime.Text = sMonPrmRepeatTime.ToString & " times"
            Case DlgMonitorConfig.MonRepeatType.Time
                Label_MonTime.Text = sMonPrmRepeatTime.ToString & " sec"
            Case Else
                Label_MonTime.Text = "Forever "
        End Select

        Me.Label_MonInterval.Text = sMonPrmInterval.ToString() & " msec"
        ' The same folder-plus-name rule as MonitorLog_Start, so the box shows the path that will
        ' actually be opened.
        Dim fullpath = System.IO.Path.GetFullPath(sMonPrmFilepath & "\" & sMonPrmFilename)
        TextBox_OutputFilename.Text = fullpath
    End Sub

    Private Sub Timer_MonLED_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_MonLED.Tick
        ' This is a one-shot timer: it restores the gray LED and switches itself off until the
        ' next poll enables it again.
        Label_MonLED.BackColor = System.Drawing.Color.DarkGray
        Timer_MonLED.Enabled = False
    End Sub

    Private Sub TabControl_FuncSw_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) Handles TabControl_FuncSw.Selecting
        ' While polling is scheduled, switching to the first tab is cancelled, so monitor mode
        ' cannot be left mid-run.
        If Timer_GetLog.Enabled AndAlso e.TabPageIndex = 0 Then
            e.Cancel = True
        End If
    End Sub

    Private Sub frmPrinterLog_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form re-enables the main form's menu item that opens this log window.
        My.Forms.frmMain.mnuOptionErrorLogCX2W.Enabled = True
    End Sub
#End Region

End Class
