' Reads a printer's error log through the CX2WProtocol calls and shows it on this form.
' Log_QueryInfo fetches the log header (model, versions, CWD checksums, printer parameters, record
' count) into stLogInfoData. Log_QueryRec fetches one numbered record, or the live current state,
' and renders it. The button handlers and the record selector drive both functions, disabling the
' buttons for the whole operation. The header must be queried first, because its capped record
' count gates the selector, the range check in Log_QueryRec and the length of the CSV export loop.
Option Strict On
Option Explicit On

Imports DS2WTools.CX2WProtocol
Imports DS2WTools.CX2WConvertAD


Public Class frmPrinterLogC_DS820
    ''' <summary>
    ''' Shared log header; its numOfRec is read by SetEnableButtons, the selector handler,
    ''' Log_QueryRec and the save loop, so it must be refreshed before records are requested.
    ''' </summary>
    Public stLogInfoData As LogInfoStruct = New LogInfoStruct
    ''' <summary>Current position of log</summary>
    Public sCurRecPos As Integer = 0
    Public sbErrLogMode As Boolean = True
    Private csvMonLogFile As CSVFileIO = New CSVFileIO


    '*** Constant definitions
    Private Const REQ_CURRENT_LOG As Integer = -1
    ''' <summary>
    ''' Applied after each header parse, so a reported count of 40 is treated as 32 everywhere else.
    ''' </summary>
    Private Const RECORD_MAX As Integer = 32        'Maximum number of records
    ''' <summary>
    ''' Arrays declared as b(BUFFER_SIZE) get 513 elements (indexes 0 to 512) under VB bounds rules,
    ''' while 512 is the size passed to the query.
    ''' </summary>
    Private Const BUFFER_SIZE As Integer = 512

    ''' <summary>
    ''' Written onto the reserve slot label of both CWD panels when the form loads.
    ''' </summary>
    Private Const CWD_RESERVE_NAME As String = "(Hi-Density)"

    ''' <summary>
    ''' Passed to the save dialog as the start of the log file name.
    ''' </summary>
    Private Const LOGFILE_HEADER As String = "DP-DS820Log_"  'File name header

    Public Enum QueryState As Byte
        NotQuery = 0
        GetInfomation
        GetRecord
        Finished
    End Enum

    ''' <summary>Form initialize process</summary>
    Private Sub frmPrinterLogC_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        'Model infomation TabPage (remove not compatible control)
        tcCWDVersion.TabPages.Remove(tabHQL)
        ' Both the RX and HDM panels get the same reserve label.
        TmplCWD_RX.lblreserve.Text = CWD_RESERVE_NAME
        TmplCWD_HDM.lblreserve.Text = CWD_RESERVE_NAME

        'Printer error log infomation
        ClearLogInfo("---")
        ' Placeholders remain until a query succeeds; zeroing the count keeps the selector
        ' disabled in SetEnableButtons.
        ClearLogRecord("---")
        stLogInfoData.numOfRec = 0
        sCurRecPos = 0
    End Sub

    ''' <summary>Controls the "has data" switch button of error log</summary>
    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        ' Every handler calls this with False before talking to the printer and with True
        ' afterwards.
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable
        ' The selector is enabled only when there is more than one record to choose from, so with
        ' 0 or 1 records it stays disabled.
        If stLogInfoData.numOfRec > 1 And bEnable = True Then
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub

    ''' <summary>Acquisition error log</summary>
    Private Sub Button_GetLatestLog_Click(sender As System.Object, e As System.EventArgs) Handles Button_GetLatestLog.Click
        SetEnableButtons(False)
        ' Setting the position to 1 before the query means that when Log_QueryRec sets the
        ' selector to 1, the ValueChanged handler sees no change and exits.
        sCurRecPos = 1
        SwDisplayMode(True)
        ' The header is fetched first so the range check in Log_QueryRec uses the current count;
        ' with 0 records, record 1 fails that check and "No log data." is shown.
        Log_QueryInfo(stLogInfoData)
        Log_QueryRec(CUInt(sCurRecPos))
        SetEnableButtons(True)
    End Sub

    ''' <summary>Acquisition current state of error log</summary>
    Private Sub Button_GetCurrentLog_Click(sender As System.Object, e As System.EventArgs) Handles Button_GetCurrentLog.Click
        SetEnableButtons(False)
        ' Current-state mode hides the selector and record-number labels.
        SwDisplayMode(False)
        If Not PRINTER_ERR_LOG_RequetRecord() Then
            MsgBox("Error in send color adjustment command.")
            SetEnableButtons(True)
            Exit Sub
        End If
        Log_QueryInfo(stLogInfoData)
        'request an log data update
        If Not PRINTER_ERR_LOG_RequetRecord() Then
            MsgBox(" Error in send log request.")
            SetEnableButtons(True)
            Exit Sub
        End If
        ' The UInt32.MaxValue argument is the sentinel that Log_QueryRec turns into index -1,
        ' skipping the range check and the selector update.
        sCurRecPos = REQ_CURRENT_LOG
        Log_QueryRec(UInt32.MaxValue)
        SetEnableButtons(True)
    End Sub

    ''' <summary>Save log file</summary>
    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, e As System.EventArgs) Handles Button_SaveLogFile.Click
        Dim bytData() As Byte
        Dim RecBuff As New LogRecordStruct
        Dim csvFile As New CSVFileIO
        Dim wd As New frmProgress
        Dim i As Integer
        Dim MsgBoxString As String
        Dim cntWork As Integer

        SetEnableButtons(False)
        SwDisplayMode(True)
        If Not Log_QueryInfo(stLogInfoData) Then
            SetEnableButtons(True)
            Exit Sub
        End If

        'Get log data
        ReDim bytData(BUFFER_SIZE)

        'Opens file
        If Not csvFile.OpenWithDialog(LOGFILE_HEADER) Then
            SetEnableButtons(True)
            Exit Sub
        End If

        ' The main form is disabled while the progress window is up; each exit path below
        ' re-enables it, activates it and closes the window.
        frmMain.Enabled = False
        wd.Show()

        'Writes file
        csvFile.WriteLogInfo(stLogInfoData, 1)

        'Writes all records
        If stLogInfoData.numOfRec <= 0 Then GoTo SkipSave
        ' Counts written records; comparing it with numOfRec at the end chooses between "Finish!"
        ' and "Abort...".
        cntWork = 0

        ' Walks from the highest index down to 1, so 3 records are written in the order 3, 2, 1.
        For i = CInt(stLogInfoData.numOfRec) To 1 Step -1
            ' A failure jumps to EndSave, which closes the file but skips the summary message.
            If Not PRINTER_ERR_LOG_QueryStdLog(i, bytData, BUFFER_SIZE) Then
                frmMain.Activate()
                wd.Close()
                frmMain.Enabled = True
                MsgBox("Error in send log query command.")
                csvFile.Close()
                GoTo EndSave
            End If

            ' Resized to 17 elements (0 to 16) before every parse, matching Log_QueryRec.
            ReDim RecBuff.fullCutterSetupPrm(16)

            If Not RecBuff.Parse(bytData, 1) Then
                frmMain.Activate()
                wd.Close()
                frmMain.Enabled = True
                MsgBox("Error in parse message.")
                csvFile.Close()
                GoTo EndSave
            End If

            ' Changing the selector to 1 raises ValueChanged, which loads record 1 into the
            ' display unless it is already shown.
            If i = 1 Then RecSelecter.Value = i
            cntWork += 1
            wd.ProgressMsg = cntWork.ToString & "/" & stLogInfoData.numOfRec.ToString & " records"
            ' Division with / is floating-point, so 5 of 20 records gives 25 percent.
            wd.ProgressValue = CInt(cntWork / stLogInfoData.numOfRec * 100)
            wd.Update()
            ' Lets the progress window repaint and register an abort request between records.
            Application.DoEvents()

            csvFile.WriteLogRecordShrink(RecBuff, 1)

            ' The abort is checked after the write, so the record just written is counted; cntWork
            ' then stays below numOfRec and the summary reads "Abort...".
            If wd.IsAborting Then Exit For
        Next

' Also reached directly when the count is 0; cntWork is then 0 as well, so the result is "Finish!
' Wrote 0 record(s)".
SkipSave:
        frmMain.Activate()
        wd.Close()
        frmMain.Enabled = True
        csvFile.Close()

        If cntWork = stLogInfoData.numOfRec Then
            MsgBoxString = "Finish!"
        Else
            MsgBoxString = "Abort... "
        End If
        MsgBoxAuto(MsgBoxString & "   Wrote " & cntWork.ToString & " record(s)", 1, 0)

EndSave:
        ' Both the normal and the error paths end here, so the buttons are always re-enabled once
        ' the header query has passed.
        Erase bytData

        SetEnableButtons(True)
    End Sub


    ''' <summary>Change displaying error log record number</summary>
    Private Sub RecSelecter_ValueChanged(sender As System.Object, e As System.EventArgs) Handles RecSelecter.ValueChanged
        Dim tmpCurrentRecNo As Integer

        ' Exits when the value matches the record already shown, which also absorbs the selector
        ' updates made by Log_QueryRec.
        If sCurRecPos = RecSelecter.Value Then Exit Sub
        ' Detached so the clamping assignments and Log_QueryRec's own selector update below do not
        ' re-enter this handler.
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        SetEnableButtons(False)

        ' With no records the selector is forced back to 0.
        If stLogInfoData.numOfRec = 0 Then
            RecSelecter.Value = 0
            AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
            SetEnableButtons(True)
            Exit Sub
        Else
            ' Clamps to the range 1 to numOfRec; for example, 40 with 32 records becomes 32.
            If RecSelecter.Value < 1 Then
                RecSelecter.Value = 1
            ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
                RecSelecter.Value = stLogInfoData.numOfRec
            End If
            ' If the new record cannot be read, the previous one is queried again so the display
            ' and selector return to it.
            tmpCurrentRecNo = sCurRecPos
            sCurRecPos = CInt(RecSelecter.Value)
            If Not Log_QueryRec(CUInt(sCurRecPos)) Then
                sCurRecPos = tmpCurrentRecNo
                Log_QueryRec(CUInt(sCurRecPos))
            End If
        End If

        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        SetEnableButtons(True)
    End Sub

    ''' <summary>Acquire sub-information of log</summary>
    Private Function Log_QueryInfo(ByRef logInfo As LogInfoStruct) As Boolean
        ' Index 0 asks the printer for the header block rather than a record.
        Dim bytData(BUFFER_SIZE) As Byte

        'get requested data from printer
        If Not PRINTER_ERR_LOG_QueryStdLog(0, bytData, BUFFER_SIZE) Then
            MsgBox("Error in send log query command.")
            GoTo QueryError
        End If

        If Not logInfo.Parse(bytData, 1) Then
            MsgBox("Error in parse message.")
            GoTo QueryError
        End If

        ' Cap applied before display, so the total-record label shows the capped count.
        If logInfo.numOfRec > RECORD_MAX Then
            logInfo.numOfRec = RECORD_MAX
        End If

        DispLogInfo(logInfo)    'display log information

        'release memory
        Erase bytData

        Return (True)

QueryError:
        ' On failure the header labels are reset to "---" and False is returned; stLogInfoData is
        ' not cleared here.
        Erase bytData
        'Clear info display
        ClearLogInfo("---")
        Return (False)
    End Function

    ''' <summary>
    ''' Queries one record by number, or the live state when given UInt32.MaxValue, and displays it;
    ''' on any failure the record labels are reset and False is returned.
    ''' </summary>
    Private Function Log_QueryRec(ByVal recNum As UInt32) As Boolean
        Dim RecBuff As New LogRecordStruct
        Dim bytData(BUFFER_SIZE) As Byte
        Dim MsgBoxString As String

        ' The record number must not exceed the stored count, except for the current-log request
        ' (UInt32.MaxValue). Otherwise the selector is reset to 0 and the display cleared.
        If recNum = UInt32.MaxValue OrElse stLogInfoData.numOfRec >= recNum Then

            ' query the spec log index
            If Not PRINTER_ERR_LOG_QueryStdLog(If(recNum = UInt32.MaxValue, REQ_CURRENT_LOG, CInt(recNum)), bytData, BUFFER_SIZE) Then
                MsgBox("Error in send log query command.")
                GoTo QueryError
            End If

            ' Sized to 17 elements before parsing, as in the save loop.
            ReDim RecBuff.fullCutterSetupPrm(16)

            If Not RecBuff.Parse(bytData, 1) Then
                MsgBox("Error in parse message.")
                GoTo QueryError
            End If

            DispLogRecord(RecBuff)     'Display

            ' Only numbered records move the selector; in current-state mode it is hidden and left
            ' unchanged.
            If Not recNum = UInt32.MaxValue Then
                RecSelecter.Value = CDec(recNum)
            End If
        Else
            MsgBoxString = "No log data."
            MsgBoxAuto(MsgBoxString, 1, 0)
            ' Resets the selector while the record display is cleared via QueryError.
            RecSelecter.Value = 0
            GoTo QueryError
        End If

        'Release memory
        Erase bytData

        Return (True)

QueryError:
        ' Both the send and parse failures and the out-of-range case end here.
        Erase bytData
        'Clear error log dislpay
        ClearLogRecord("---")
        Return (False)
    End Function

    ''' <summary>Display of log information</summary>
    Private Sub DispLogInfo(ByRef data As LogInfoStruct)
        ' model and version   
        Label_Model.Text = data.model
        Label_SerialNo.Text = data.serialNo
        Label_USBiSerialNumber.Text = data.usbserialNo
        Label_Version.Text = data.version

        ' CWD information
        With TmplCWD_RX
            .lbl300Ver.Text = data.cwdVersion300_RX
            .lbl600Ver.Text = data.cwdVersion600_RX
            .lblslowVer.Text = data.cwdVersionSlow_RX
            .lblreserveVer.Text = data.cwdVersionSlow2_RX
            ' Each checksum is formatted as 4 hex digits and then split into pairs, so 0x1A2B is
            ' shown as "1A 2B ".
            .lbl300Sum.Text = ConvertHexString(data.cwdCheckSum300_RX.ToString("X4"))
            .lbl600Sum.Text = ConvertHexString(data.cwdCheckSum600_RX.ToString("X4"))
            .lblslowSum.Text = ConvertHexString(data.cwdCheckSumSlow_RX.ToString("X4"))
            .lblreserveSum.Text = ConvertHexString(data.cwdCheckSumSlow2_RX.ToString("X4"))
        End With

        With TmplCWD_HDM
            .lbl300Ver.Text = data.cwdVersion300
            .lbl600Ver.Text = data.cwdVersion600
            .lblslowVer.Text = data.cwdVersionSlow
            .lblreserveVer.Text = data.cwdVersionSlow2
            .lbl300Sum.Text = ConvertHexString(data.cwdCheckSum300.ToString("X4"))
            .lbl600Sum.Text = ConvertHexString(data.cwdCheckSum600.ToString("X4"))
            .lblslowSum.Text = ConvertHexString(data.cwdCheckSumSlow.ToString("X4"))
            .lblreserveSum.Text = ConvertHexString(data.cwdCheckSumSlow2.ToString("X4"))
        End With
        Dim tmpDisp As Double

        ' Printer parameters
        Label_HeadReg.Text = data.headReg.ToString
        Label_HeatRank.Text = data.heatRank.ToString
        ' Offsets are stored in tenths and shown with one decimal, so 25 is shown as "2.5".
        tmpDisp = data.printPosOffset / 10
        Label_PrintPosOffset.Text = tmpDisp.ToString("0.0")
        tmpDisp = data.cutPosOffset / 10
        Label_CutPosOffset.Text = tmpDisp.ToString("0.0")

        ' Printer currentl record count
        Label_NumOfTotalRec.Text = data.numOfRec.ToString
    End Sub

    ''' <summary>Clear of log information display</summary>
    Private Sub ClearLogInfo(ByRef dispStr As String)
        ' model and version
        Label_Model.Text = dispStr
        ' Resets exactly the labels written by DispLogInfo.
        Label_SerialNo.Text = dispStr
        Label_USBiSerialNumber.Text = dispStr
        Label_Version.Text = dispStr

        ' CWD information
        With TmplCWD_RX
            .lbl300Ver.Text = dispStr
            .lbl600Ver.Text = dispStr
            .lblslowVer.Text = dispStr
            .lblreserveVer.Text = dispStr
            .lbl300Sum.Text = dispStr
            .lbl600Sum.Text = dispStr
            .lblslowSum.Text = dispStr
            .lblreserveSum.Text = dispStr
        End With

        With TmplCWD_HDM
            .lbl300Ver.Text = dispStr
            .lbl600Ver.Text = dispStr
            .lblslowVer.Text = dispStr
            .lblreserveVer.Text = dispStr
            .lbl300Sum.Text = dispStr
            .lbl600Sum.Text = dispStr
            .lblslowSum.Text = dispStr
            .lblreserveSum.Text = dispStr
        End With

        ' Printer parameters
        Label_HeadReg.Text = dispStr
        Label_HeatRank.Text = dispStr
        Label_PrintPosOffset.Text = dispStr
        Label_CutPosOffset.Text = dispStr

        ' Printer currentl record count
        Label_NumOfTotalRec.Text = dispStr
    End Sub

    ''' <summary>Display of log record</summary>
    Private Sub DispLogRecord(ByRef record As LogRecordStruct)
        ' Log record information
        If record.recNo >= 0 Then
            ' A negative record number leaves the label blank.
            Label_RecNo.Text = record.recNo.ToString
        Else
            Label_RecNo.Text = ""
        End If
        Label_ErrorStsStr.Text = CStr(record.errCode)
        Label_PrinterStsStr.Text = CX2WProtocol.Convert_FwStatusToStr(record.printerSts)
        ' The 64-bit tag serial becomes 16 hex digits shown as 8 space-separated pairs.
        Label_TagSerialNo.Text = ConvertHexString(record.tagSerialNo.ToString("X16"))
        Label_MediaCode.Text = record.mediaCode.ToString
        Label_MediaCodeStr.Text = Convert_MediaCodeToString(record.mediaCode)
        Label_MediaType.Text = record.mediaType
        Dim tmpMediaType As UInt32
        ' mediaType is a string that is shown as-is; it is decoded only when it parses as an
        ' unsigned integer, and otherwise "---" is shown.
        If UInt32.TryParse(record.mediaType, tmpMediaType) Then
            Label_MediaTypeStr.Text = Convert_MediaTypeToString(tmpMediaType)
        Else
            Label_MediaTypeStr.Text = "---"
        End If
        Label_RibonLotNo.Text = record.ribonLotNo
        Label_PageCapacity.Text = record.mediaCapacity.ToString
        Label_PageCount.Text = record.pageCount.ToString

        Label_HeadTemp.Text = ConvTemperature(record.headTemp).ToString("F2") & " C"
        Label_MediaTemp.Text = ConvTemperature(record.mediaTemp).ToString("F2") & " C"
        ' The humidity conversion also takes the media temperature reading.
        Label_HumidityTemp.Text = ConvHumidity(record.humidityTemp, record.mediaTemp).ToString & " %"
        Label_HeadVoltage.Text = ConvHeadVoltage(record.headVolt).ToString("F2") & " V"

        Label_PrintResolution.Text = record.printResolution.ToString
        Label_LifeCount.Text = record.lifeCount.ToString
        Label_HeadCountTotal.Text = record.headCountTotal.ToString
        Label_MulticutCode.Text = record.multicutCode.ToString
        Label_NumOfLine.Text = record.numOfLine.ToString

        Label_ErrorOccurredVersion.Text = record.errorOccurredVer
        Label_ErrorOccurredCWDVersion.Text = record.errorOccurredCWD
        Label_ErrorOccurredCWDChecksum.Text = ConvertHexString(record.cwdChwckSum.ToString("X4"))
    End Sub

    ''' <summary>Clear of log record display</summary>
    Private Sub ClearLogRecord(ByRef dispStr As String)
        ' Log record information
        Label_RecNo.Text = dispStr
        ' Resets exactly the labels written by DispLogRecord.
        Label_ErrorStsStr.Text = dispStr
        Label_PrinterStsStr.Text = dispStr
        Label_TagSerialNo.Text = dispStr
        Label_MediaCode.Text = dispStr
        Label_MediaCodeStr.Text = dispStr
        Label_MediaType.Text = dispStr
        Label_MediaTypeStr.Text = dispStr
        Label_RibonLotNo.Text = dispStr
        Label_PageCapacity.Text = dispStr
        Label_PageCount.Text = dispStr

        Label_HeadTemp.Text = dispStr
        Label_MediaTemp.Text = dispStr
        Label_HumidityTemp.Text = dispStr
        Label_HeadVoltage.Text = dispStr

        Label_PrintResolution.Text = dispStr
        Label_LifeCount.Text = dispStr
        Label_HeadCountTotal.Text = dispStr
        Label_MulticutCode.Text = dispStr
        Label_NumOfLine.Text = dispStr

        Label_ErrorOccurredVersion.Text = dispStr
        Label_ErrorOccurredCWDVersion.Text = dispStr
        Label_ErrorOccurredCWDChecksum.Text = dispStr
    End Sub

    'Format a hexadecimal string to add a space between each two characters.
    Private Function ConvertHexString(ByRef srcStr As String) As String
        ' Uses Mid, which is 1-based, to take two characters per step and adds a space after each
        ' pair, so "00FF" becomes "00 FF ". An odd length leaves a single-character last group,
        ' and an empty input returns "".
        Dim dstr As String = ""
        For idx As Integer = 1 To srcStr.Length Step 2
            dstr += Mid(srcStr, idx, 2) & " "
        Next
        Return dstr
    End Function

    Private Sub frmPrinterLogC_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form re-enables the main-menu item.
        frmMain.mnuDevToolDevloperLogCX2W.Enabled = True
    End Sub

    Private Sub SwDisplayMode(ByVal bErrLogMode As Boolean)
        ' True shows the selector and record-number labels for browsing stored records; False
        ' hides them for the current-state view.
        RecSelecter.Visible = bErrLogMode
        Label_RecSelectorUnit.Visible = bErrLogMode
        Label_RecSelectorPer.Visible = bErrLogMode
        Label_NumOfTotalRec.Visible = bErrLogMode
        Label_Record.Visible = bErrLogMode
        Label_RecNo.Visible = bErrLogMode
    End Sub

End Class
