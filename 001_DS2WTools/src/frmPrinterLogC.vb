''' <summary>
''' A form that reads a printer's error log through protocol helpers and shows either the log header
''' or one log record in labels. Log_QueryInfo fetches the header at record index 0 into
''' stLogInfoData and caps its record count. Log_QueryRec fetches one record by index, and that
''' index must not exceed the cached count, so the header must be queried first. The record selector
''' pages through records, and saving writes every record, from the highest index down to 1, into a
''' CSV file under a progress form. sCurRecPos tracks the shown record, where -1 means current
''' status rather than a stored record.
''' </summary>
Public Class frmPrinterLogC
    Enum QueryState As Byte
        NotQuery = 0
        GetInfomation = 1
        GetRecord = 2
        Finished = 3
    End Enum

    ''' <summary>
    ''' Passed as a record index to ask for current status. Because numOfRec is never negative, the
    ''' count check in Log_QueryRec always passes for -1.
    ''' </summary>
    Const REQ_CURRENT_LOG As Integer = -1
    ''' <summary>
    ''' Upper limit applied to numOfRec after parsing the header, so loops and the selector never go
    ''' past 256.
    ''' </summary>
    Const RECORD_MAX As Integer = 256
    ''' <summary>
    ''' Arrays declared as buf(BUFFER_SIZE) have an inclusive upper bound, so they hold 513 bytes
    ''' while 512 is passed as the length.
    ''' </summary>
    Const BUFFER_SIZE As Integer = 512
    Const LOG_MSG_HEAD_SIZE As Integer = 32

    ''' <summary>
    ''' Cached header whose numOfRec sets the selector range, the save loop bounds and the validity
    ''' check in Log_QueryRec.
    ''' </summary>
    Public stLogInfoData As CX2WProtocol.LogInfoStruct
    ''' <summary>
    ''' Currently displayed record: 0 for none, 1 to numOfRec for a stored record, or
    ''' REQ_CURRENT_LOG.
    ''' </summary>
    Public sCurRecPos As Integer
    Public sbErrLogMode As Boolean = True
    Private csvMonLogFile As New CSVFileIO

    ''' <summary>
    ''' Zeroing the count keeps the selector disabled, and any record request made before a header
    ''' query reports no data.
    ''' </summary>
    Private Sub frmPrinterLogC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearLogInfo("---")
        ClearLogRecord("---")
        stLogInfoData.numOfRec = 0
        sCurRecPos = 0
    End Sub

    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable
        ' Paging needs at least two records. With a single record, Log_QueryRec already shows it.
        If stLogInfoData.numOfRec > 1 And bEnable = True Then     'Record Selecter enable cauz 2 records most
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub

    Private Sub Button_GetLatestLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetLatestLog.Click
        Call SetEnableButtons(False)
        ' Set before the query so that when Log_QueryRec writes 1 into RecSelecter, the
        ' ValueChanged handler sees an equal position and returns without a second query.
        sCurRecPos = 1              'set a first record
        Call SwDisplayMode(True)
        Call Log_QueryInfo(stLogInfoData)   'get LogInfo
        Call Log_QueryRec(sCurRecPos) 'get current record
        Call SetEnableButtons(True)
    End Sub

    Private Sub Button_GetCurrentLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetCurrentLog.Click
        Call SetEnableButtons(False)
        ' Current status is not a numbered record, so the selector controls are hidden.
        Call SwDisplayMode(False)
        ' Each failure re-enables the buttons before leaving, since they were disabled above.
        If PRINTER_ERR_LOG_RequetRecord() = False Then       'reflash error info in printer
            MsgBox("Error in send color adjustment command.")
            Call SetEnableButtons(True)
            Exit Sub
        End If
        Call Log_QueryInfo(stLogInfoData)   'get LogInfo
        If PRINTER_ERR_LOG_RequetRecord() = False Then       'send log request command
            MsgBox(" Error in send log request.")
            Call SetEnableButtons(True)
            Exit Sub
        End If
        sCurRecPos = REQ_CURRENT_LOG                         'display current status 
        Call Log_QueryRec(sCurRecPos)                        'get current cuerrent record
        Call SetEnableButtons(True)
    End Sub

    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveLogFile.Click
        Dim dataFile As New CSVFileIO
        Dim monLogData As CX2WProtocol.LogRecordStruct
        Dim frmProg As New frmProgress
        ' One buffer is reused for every record in the loop.
        Dim buf(BUFFER_SIZE) As Byte
        Dim recCount As Integer
        Dim i As Integer
        Dim msg As String
        Call SetEnableButtons(False)
        Call SwDisplayMode(True)
        If Log_QueryInfo(stLogInfoData) = False Then
            Call SetEnableButtons(True)
            Exit Sub
        End If
        ' If the dialog is cancelled or fails, the method returns before the main form is
        ' disabled.
        If dataFile.OpenWithDialog("CX2Log_") = False Then
            Call SetEnableButtons(True)
            Exit Sub
        End If

        ' The main form stays disabled while progress is shown. Every exit from the loop below
        ' re-enables it and closes the progress form.
        frmMain.Enabled = False
        frmProg.Show()

        ' The header is written ahead of the records.
        dataFile.WriteLogInfo(stLogInfoData, 0)

        If stLogInfoData.numOfRec > 0 Then
            recCount = 0
            ' Walks from the highest index down to 1, fetching and parsing each record into the
            ' shared buffer.
            For i = stLogInfoData.numOfRec To 1 Step -1
                If PRINTER_ERR_LOG_QueryStdLog(i, buf, BUFFER_SIZE) = False Then
                    frmMain.Activate()
                    frmProg.Close()
                    frmMain.Enabled = True
                    MsgBox("Error in send log query command.")
                    dataFile.Close()
                    GoTo SaveLog_End
                End If
                If monLogData.Parse(buf, 0) = False Then
                    frmMain.Activate()
                    frmProg.Close()
                    frmMain.Enabled = True
                    MsgBox("Error in parse message.")
                    dataFile.Close()
                    GoTo SaveLog_End
                Else
                    ' Reaching index 1 moves the selector there. Unless sCurRecPos is already 1,
                    ' this fires ValueChanged and displays record 1.
                    If i = 1 Then
                        RecSelecter.Value = i
                    End If
                    recCount += 1
                    frmProg.ProgressMsg = recCount.ToString & "/" & stLogInfoData.numOfRec.ToString & " records"
                    ' Percentage of records done, for example 3 of 12 gives 3 / 12 * 100 = 25.
                    frmProg.ProgressValue = recCount / stLogInfoData.numOfRec * 100
                    frmProg.Update()

                    ' Lets the progress form repaint and lets its abort request be registered
                    ' between records.
                    System.Windows.Forms.Application.DoEvents()


                    dataFile.WriteLogRecordShrink(monLogData, 0)
                    ' Abort is checked after writing, so the record just fetched is still saved.
                    If frmProg.IsAborting Then
                        Exit For
                    End If
                End If
            Next i
        End If

        frmMain.Activate()
        frmProg.Close()
        frmMain.Enabled = True

        dataFile.Close()
        ' The counts match only when the loop ran to completion. A log with zero records also
        ' reports "Finish!" with 0 records written.
        If (recCount = stLogInfoData.numOfRec) Then
            msg = "Finish!"
        Else
            msg = "Abort... "
        End If
        msg = msg & "   Wrote " & recCount.ToString & " record(s)"
        MsgBoxAuto(msg, 1, 0)

' Error paths arrive here after closing the file and restoring the main form, which skips the
' summary message.
SaveLog_End:
        Erase buf

        Call SetEnableButtons(True)
    End Sub

    Private Sub RecSelecter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecSelecter.ValueChanged
        ' Programmatic writes of the already-shown value end here without querying again.
        If sCurRecPos = RecSelecter.Value Then
            Exit Sub
        End If

        ' Detached so that the clamping below and the selector write inside Log_QueryRec do not
        ' re-enter this handler. It is reattached at the end.
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        Call SetEnableButtons(False)
        If stLogInfoData.numOfRec = 0 Then
            RecSelecter.Value = 0
        Else
            ' Clamps into 1 to numOfRec, for example a value of 9 with 5 records becomes 5.
            If RecSelecter.Value < 1 Then
                RecSelecter.Value = 1
            ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
                RecSelecter.Value = stLogInfoData.numOfRec
            End If
            Dim lastRecPos As Integer
            lastRecPos = sCurRecPos
            sCurRecPos = RecSelecter.Value
            ' Log_QueryRec clears the record labels on failure, so the earlier position is
            ' restored and queried again to refill them.
            If Log_QueryRec(sCurRecPos) = False Then
                sCurRecPos = lastRecPos
                Log_QueryRec(sCurRecPos)
            End If
        End If

        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        Call SetEnableButtons(True)
    End Sub

    ''' <summary>
    ''' ByRef lets Parse fill the caller's struct directly. The result is True only when both the
    ''' query and the parse succeed, and the header labels show "---" otherwise.
    ''' </summary>
    Private Function Log_QueryInfo(ByRef logInfo As CX2WProtocol.LogInfoStruct) As Boolean
        Dim buf(BUFFER_SIZE) As Byte

        If PRINTER_ERR_LOG_QueryStdLog(0, buf, BUFFER_SIZE) = False Then
            MsgBox("Error in send log query command.")
            Log_QueryInfo = False
        ElseIf logInfo.Parse(buf, 0) = False Then
            MsgBox("Error in parse message.")
            Log_QueryInfo = False
        Else
            ' For example, a reported count of 300 is stored as 256.
            If logInfo.numOfRec > RECORD_MAX Then logInfo.numOfRec = RECORD_MAX
            Call DispLogInfo(logInfo)
            Erase buf
            Log_QueryInfo = True
            Exit Function
        End If

        Erase buf
        Call ClearLogInfo("---")
        Log_QueryInfo = False
    End Function

    ''' <summary>
    ''' Shows the record and returns True. On any failure it clears the record labels and returns
    ''' False.
    ''' </summary>
    Private Function Log_QueryRec(ByVal recNum As Integer) As Boolean
        Dim logRec As CX2WProtocol.LogRecordStruct = Nothing
        Dim buf(BUFFER_SIZE) As Byte
        ' An index above the cached count means the log was cleared since the last header query,
        ' or that there are no records (count 0, index 1). Both cases fall to "No log data."
        If stLogInfoData.numOfRec >= recNum Then
            ' log clear happen, display by old number is nonsence!!
            If PRINTER_ERR_LOG_QueryStdLog(recNum, buf, BUFFER_SIZE) = False Then
                MsgBox("Error in send log query command.")
                GoTo ClearLog_Query
            End If

            If logRec.Parse(buf, 0) = False Then
                MsgBox("Error in parse message.")
                GoTo ClearLog_Query
            End If
            Call DispLogRecord(logRec)
            ' The selector only takes stored record numbers, so -1 is not written to it.
            If recNum <> REQ_CURRENT_LOG Then RecSelecter.Value = recNum 'Displayed status is not Current.
        Else 'No record, display cear record str in LogClear case
            Dim msg As String
            msg = "No log data."
            MsgBoxAuto(msg, 1, 0)
            ' The selector is reset to 0 so it no longer points at a record that is gone.
            RecSelecter.Value = 0 'No log data
            GoTo ClearLog_Query
        End If

        Erase buf
        Log_QueryRec = True
        Exit Function

ClearLog_Query:
        Erase buf
        Call ClearLogRecord("---")
        Log_QueryRec = False
    End Function

    Private Sub DispLogInfo(ByRef data As CX2WProtocol.LogInfoStruct)
        Label_Model.Text = data.model
        Label_SerialNo.Text = data.serialNo
        Label_Version.Text = data.version
        Label_CWDVer300.Text = data.cwdVersion300
        Label_CWDVer600.Text = data.cwdVersion600
        Label_CWDVerSlow.Text = data.cwdVersionSlow
        ' X4 gives four hex digits, which ConvertHexString splits into byte pairs, for example
        ' 0x1A2B becomes "1A 2B ".
        Label_CWDChkSum300.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
        Label_CWDChkSum600.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
        Label_CWDChkSumSlow.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))
        Label_HeadReg.Text = data.headReg.ToString
        Label_HeatRank.Text = data.heatRank.ToString
        ' Offsets are in tenths of a millimetre, so 25 shows as "2.5 mm".
        Label_PrintPosOffset.Text = (data.printPosOffset / 10).ToString("0.0") & " mm"
        Label_CutPosOffset.Text = (data.cutPosOffset / 10).ToString("0.0") & " mm"
        Label_NumOfTotalRec.Text = data.numOfRec.ToString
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
        Label_NumOfTotalRec.Text = dispStr
    End Sub

    Private Sub DispLogRecord(ByRef record As CX2WProtocol.LogRecordStruct)
        ' The current-status record carries a negative recNo, which is shown as blank.
        If record.recNo >= 0 Then
            Label_RecNo.Text = record.recNo.ToString 'Normal select
        Else
            Label_RecNo.Text = "" 'Current state
        End If
        Label_ErrorStsStr.Text = record.errCode
        Label_PrinterStsStr.Text = CX2WProtocol.Convert_FwStatusToStr(record.printerSts)
        ' X16 pads to 16 hex digits, shown as eight space-separated byte pairs.
        Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))
        Label_MediaCode.Text = record.mediaCode.ToString
        Label_MediaCodeStr.Text = CX2WProtocol.Convert_MediaCodeToString(record.mediaCode)
        Label_MediaType.Text = record.mediaType.ToString
        Label_RibonLotNo.Text = record.ribonLotNo
        Label_PageCapacity.Text = record.mediaCapacity.ToString
        Label_PageCount.Text = record.pageCount.ToString
        Label_HeadTemp.Text = CX2WConvertAD.ConvTemperature(record.headTemp).ToString("F2") & " C"
        Label_MediaTemp.Text = CX2WConvertAD.ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        Label_HumidityTemp.Text = CX2WConvertAD.ConvHumidity(record.humidityTemp, record.mediaTemp).ToString & " %"
        Label_HeadVoltage.Text = CX2WConvertAD.ConvHeadVoltage(record.headVolt).ToString("F2") & " V"
        Label_PaperSensEnd.Text = CX2WConvertAD.ConvVoltage50(record.endSens).ToString("F2") & " V"
        Label_PaperSensSize.Text = CX2WConvertAD.ConvVoltage50(record.sizeSens).ToString("F2") & " V"
        Label_PaperSensOut.Text = CX2WConvertAD.ConvVoltage50(record.outSens).ToString("F2") & " V"
        Label_PaperSensMark.Text = CX2WConvertAD.ConvVoltage33(record.markSens).ToString("F2") & " V"
        ' Divides by 10 and rounds with F0, for example 1234 becomes 123.4 and shows as "123".
        Label_RGBSensR.Text = (record.ribonSensRed / 10).ToString("F0")
        Label_RGBSensG.Text = (record.ribonSensGreen / 10).ToString("F0")
        Label_RGBSensB.Text = (record.ribonSensBlue / 10).ToString("F0")
        Label_RibonSensC.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensCenter).ToString("F2") & " V"
        Label_RibonSensR.Text = CX2WConvertAD.ConvVoltage50(record.ribonSensRight).ToString("F2") & " V"
        Label_LifeCount.Text = record.lifeCount.ToString
    End Sub

    Private Sub ClearLogRecord(ByRef dispStr As String)
        Label_RecNo.Text = dispStr
        Label_ErrorStsStr.Text = dispStr
        Label_PrinterStsStr.Text = dispStr
        Label_TagSerialNo.Text = dispStr
        Label_MediaCode.Text = dispStr
        Label_MediaCodeStr.Text = dispStr
        Label_MediaType.Text = dispStr
        Label_RibonLotNo.Text = dispStr
        Label_PageCapacity.Text = dispStr
        Label_PageCount.Text = dispStr
        Label_HeadTemp.Text = dispStr
        Label_MediaTemp.Text = dispStr
        Label_HumidityTemp.Text = dispStr
        Label_HeadVoltage.Text = dispStr
        Label_PaperSensEnd.Text = dispStr
        Label_PaperSensSize.Text = dispStr
        Label_PaperSensOut.Text = dispStr
        Label_PaperSensMark.Text = dispStr
        Label_RGBSensR.Text = dispStr
        Label_RGBSensG.Text = dispStr
        Label_RGBSensB.Text = dispStr
        Label_RibonSensC.Text = dispStr
        Label_RibonSensR.Text = dispStr
        Label_LifeCount.Text = dispStr
    End Sub

    ''' <summary>
    ''' Splits the string into two-character chunks, each followed by a space, including the last.
    ''' An odd-length input leaves a single final character.
    ''' </summary>
    Private Function ConvertHexString(ByRef srcStr As String) As String
        Dim tempStr As String = ""
        Dim i As Integer

        For i = 1 To srcStr.Length Step 2
            tempStr = tempStr + Mid(srcStr, i, 2) & " "
        Next i

        ConvertHexString = tempStr
    End Function

    Private Sub frmPrinterLogC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Re-enables the main-form menu item for this log tool once the form is closed.
        frmMain.mnuDevToolDevloperLogCX2W.Enabled = True
    End Sub

    ''' <summary>
    ''' True shows the record-selection controls used for stored records. False hides them for the
    ''' current-status view.
    ''' </summary>
    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)
        If bErrLogMode Then
            RecSelecter.Visible = True
            Label_RecSelectorUnit.Visible = True
            Label_RecSelectorPer.Visible = True
            Label_NumOfTotalRec.Visible = True
            Label_Record.Visible = True
            Label_RecNo.Visible = True
            GroupBox_RecSelecter.Visible = True
        Else
            RecSelecter.Visible = False
            Label_RecSelectorUnit.Visible = False
            Label_RecSelectorPer.Visible = False
            Label_NumOfTotalRec.Visible = False
            Label_Record.Visible = False
            Label_RecNo.Visible = False
            GroupBox_RecSelecter.Visible = False
        End If
    End Sub

End Class
