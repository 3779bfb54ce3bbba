' Lets the user read a DS820 printer's error log record by record, fetch the record the printer is
' building now, and save the whole log to CSV. Each action first refreshes the shared
' stLogInfoData header through Log_QueryInfo (detail index 0), then reads records through
' Log_QueryRec or directly, and sends the parsed results to the display helpers. sCurRecPos tracks
' the record on screen and must be set before RecSelecter changes, because ValueChanged skips a
' reload only when the two match. Buttons are disabled while the printer is queried and re-enabled
' on every exit path.
Partial Public Class frmPrinterLog_DS820
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label_CutterMode As System.Windows.Forms.Label
    Friend WithEvents Label_OvercoatSetting As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label_FullCutterSetup1 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label_PanoramaOverlapSetting As System.Windows.Forms.Label
    Friend WithEvents Label_LatestPrintDate As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_FullCutterSetup2 As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusMainMotor As System.Windows.Forms.Label
    Friend WithEvents Label_MotorDutyPaperWinding As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusRibbonForwardMotor As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusPaperWindingMotor As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusRibbonRewindMotor As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label_HeadCountTotal As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusCutterMotor As System.Windows.Forms.Label
    Friend WithEvents Label_CtrlStatusHeadMotor As System.Windows.Forms.Label
    Friend WithEvents Label_HeadCountMatte As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label_MainMotorCurrent As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label_CWDChecksum As System.Windows.Forms.Label
    Friend WithEvents Label_CWDInternalNo As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_ErrorOccurredVer As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label_MotorVoltage As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label_SystemClock As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_ErrorOccurredCWD As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label_MediaTypeStr As System.Windows.Forms.Label
    Friend WithEvents Label_LogVer As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label_RibbonDutyCorrection As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label_MulticutCode As System.Windows.Forms.Label
    Friend WithEvents Label_NumOfLine As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label_MatteCount As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label

    ''' <summary>
    ''' Resets the display and the shared record state, then seeds the monitor settings before
    ''' showing them: 250 interval, endless repetition, 100 repeat time, and output in the working
    ''' directory with a $DATE placeholder in the file name.
    ''' </summary>
    Private Sub frmPrinterLog_DS820_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TmplCWD_HDM.lblreserve.Text = CWD_RESERVE_NAME
        TmplCWD_RX.lblreserve.Text = CWD_RESERVE_NAME

        Call Me.ClearLogInfo("")
        Call Me.ClearLogRecord("")
        ' With numOfRec at 0 the selector stays disabled until a log header has been read.
        stLogInfoData.numOfRec = 0
        sCurRecPos = 0

        sMonPrmInterval = 250
        sMonPrmRepeatType = DlgMonitorConfig.MonRepeatType.Forever
        sMonPrmRepeatTime = 100
        sMonPrmFilepath = "."
        sMonPrmFilename = "DP-DS820MonitorLog_$DATE.csv"
        Call SwDisplayMode(sbErrLogMode)
        Call MonitorPram_Disp()

        sMonStopWatch = New Stopwatch
    End Sub

    ''' <summary>
    ''' Shared gate for the action buttons. The record selector is enabled only when enabling and
    ''' the header reports at least two records, since zero or one record gives nothing to step
    ''' through.
    ''' </summary>
    Private Sub SetEnableButtons(ByVal bEnable As Boolean)
        Button_GetLatestLog.Enabled = bEnable
        Button_GetCurrentLog.Enabled = bEnable
        Button_SaveLogFile.Enabled = bEnable

        If (stLogInfoData.numOfRec > 1) And bEnable = True Then
            RecSelecter.Enabled = bEnable
        Else
            RecSelecter.Enabled = False
        End If
    End Sub

#Region "Get Latest LOG Button"
    Private Sub Button_GetLatestLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetLatestLog.Click
        Call SetEnableButtons(False)
        Call SwDisplayMode(True)

        Call Log_QueryInfo(stLogInfoData)

        ' Set before the query so that Log_QueryRec's write to RecSelecter.Value matches
        ' sCurRecPos and the ValueChanged handler returns without loading the record a second
        ' time.
        sCurRecPos = 1

        ' If the header reports no records, 1 exceeds numOfRec and Log_QueryRec shows "No log
        ' data." instead.
        Call Log_QueryRec(sCurRecPos)

        Call SetEnableButtons(True)
    End Sub
#End Region

#Region "Get Current Log Button"
    Private Sub Button_GetCurrentLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_GetCurrentLog.Click
        Call SetEnableButtons(False)
        Call SwDisplayMode(False)

        ' The result is not checked: a failure clears the info display, and the current-record
        ' request still goes ahead.
        Call Log_QueryInfo(stLogInfoData)

        Call DisplayNowTime()
        ' The printer is asked to produce the current record before it is read back as index -1.
        If PRINTER_ERR_LOG_RequetRecord() = False Then
            MsgBox(" Error occurred in sending the log request.")
            Call SetEnableButtons(True)
            Exit Sub
        End If

        ' -1 passes Log_QueryRec's numOfRec >= recNum check whenever numOfRec is not negative, and
        ' it leaves the selector unchanged.
        sCurRecPos = -1  'Current recode

        Call Log_QueryRec(sCurRecPos)

        Call SetEnableButtons(True)
    End Sub
#End Region

#Region "Save LOG File Button"
    Private Sub Button_SaveLogFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SaveLogFile.Click
        Dim csvOut As New CSVFileIO
        Dim logRec As CX2WProtocol.LogRecordStruct
        Dim i As Integer, j As Integer
        Dim readData() As Byte
        Dim Progress As New frmProgress
        Dim endMsg As String

        Call SetEnableButtons(False)
        Call SwDisplayMode(True)

        ' Refreshes numOfRec so the loop count matches what the printer holds now; on failure
        ' nothing is written.
        If Log_QueryInfo(stLogInfoData) = False Then
            Call SetEnableButtons(True)
            Exit Sub
        End If

        ' 513 bytes, indices 0 to 512, the same size the query helpers use.
        ReDim readData(512)

        '----- Write Header Info -----
        If csvOut.OpenWithDialog(LOGFILE_HEADER) = False Then
            Call SetEnableButtons(True)
            Exit Sub
        Else
            ' The main form stays disabled until each exit below, and each of those exits
            ' re-enables it and closes the progress window.
            frmMain.Enabled = False
            Progress.Show()
        End If
        Call csvOut.WriteLogInfo(stLogInfoData, 1)

        '----- Records -----
        If stLogInfoData.numOfRec > 0 Then
            j = 0
            ' Walks from the highest index down, so with 12 records the file holds 12, 11, ... 1
            ' in that order. j counts the records written.
            For i = stLogInfoData.numOfRec To 1 Step -1
                If PRINTER_ERR_LOG_QueryDetailLog(i, readData, BUFFER_SIZE) = False Then
                    frmMain.Activate()
                    Progress.Close()
                    frmMain.Enabled = True
                    MsgBox("Error occurred in sending the query command.")
                    csvOut.Close()
                    Call SetEnableButtons(True)
                    Exit Sub
                End If

                ' Gives the cutter parameter array 17 fresh elements (0 to 16) for each record
                ' before Parse fills it.
                ReDim logRec.fullCutterSetupPrm(16)
                If logRec.Parse(readData, 1) = False Then
                    frmMain.Activate()
                    Progress.Close()
                    frmMain.Enabled = True
                    MsgBox("Error occurred in parse message.")
                    csvOut.Close()
                    Call SetEnableButtons(True)
                    Exit Sub
                End If

                ' Setting the selector raises ValueChanged, which loads and shows record 1 unless
                ' it is already on screen.
                If i = 1 Then
                    RecSelecter.Value = i
                End If

                j = j + 1
                Progress.ProgressMsg = j.ToString & "/" & stLogInfoData.numOfRec.ToString & " records"
                ' Percentage done: with 12 records, after the third one j is 3 and the bar shows
                ' 25.
                Progress.ProgressValue = j / stLogInfoData.numOfRec * 100
                Progress.Update()
                ' Lets the progress window process its abort request between records.
                System.Windows.Forms.Application.DoEvents()

                Call csvOut.WriteLogRecord(logRec, 1)

                ' On abort the selector moves to the last record written, and ValueChanged reloads
                ' that record on screen.
                If Progress.IsAborting = True Then
                    RecSelecter.Value = i

                    Exit For
                End If
            Next i
        End If

        frmMain.Activate()
        Progress.Close()
        frmMain.Enabled = True

        csvOut.Close()

        ' j falls short of numOfRec only after an abort. An abort on the final record, or an empty
        ' log, still reports "Finish!". With 10 records aborted after 4, the message reads
        ' "Abort...   Wrote 4 record(s)".
        If j = stLogInfoData.numOfRec Then
            endMsg = "Finish!"
        Else
            endMsg = "Abort... "
        End If
        endMsg = endMsg + "   Wrote " + j.ToString() + " record(s)"

        Call MsgBoxAuto(endMsg, 1, 0)
        Call SetEnableButtons(True)

    End Sub
#End Region

#Region "Change Record Number"
    ''' <summary>
    ''' Loads the record the user picks. The value is clamped into 1..numOfRec, and the previous
    ''' record is reloaded if the query fails.
    ''' </summary>
    Private Sub RecSelecter_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecSelecter.ValueChanged
        Dim retVal As Boolean
        Dim actrMBSave As Integer

        ' Programmatic writes that match sCurRecPos, such as those the buttons make, end here
        ' without a second query.
        If sCurRecPos = RecSelecter.Value Then
            Exit Sub
        End If

        Call SetEnableButtons(False)
        ' Detached so that the clamping below and Log_QueryRec's own writes to RecSelecter.Value
        ' do not re-enter this handler. Every exit path reattaches it.
        RemoveHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged

        If stLogInfoData.numOfRec = 0 Then
            RecSelecter.Value = 0
            AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
            Call SetEnableButtons(True)
            Exit Sub
        End If

        ' With 5 records, for example, a typed 9 becomes 5 and a 0 becomes 1.
        If RecSelecter.Value < 1 Then
            RecSelecter.Value = 1
        ElseIf RecSelecter.Value > stLogInfoData.numOfRec Then
            RecSelecter.Value = stLogInfoData.numOfRec
        End If

        ' Keeps the previous position so a failed query can restore it. The retry's result is not
        ' checked, and a second failure leaves the record display cleared.
        actrMBSave = sCurRecPos
        sCurRecPos = RecSelecter.Value
        retVal = Log_QueryRec(sCurRecPos)
        If retVal = False Then
            sCurRecPos = actrMBSave
            retVal = Log_QueryRec(sCurRecPos)
        End If

        AddHandler RecSelecter.ValueChanged, AddressOf RecSelecter_ValueChanged
        Call SetEnableButtons(True)
    End Sub
#End Region


#Region "Function"
    ''' <summary>
    ''' Detail index 0 returns the log header. On success it is parsed into logInfo and displayed;
    ''' on a send or parse failure the info display shows "---" and False is returned. Callers pass
    ''' stLogInfoData by reference, so a successful call updates the shared record count.
    ''' </summary>
    Private Function Log_QueryInfo(ByRef logInfo As CX2WProtocol.LogInfoStruct) As Boolean
        Dim ret As Boolean
        Dim readData() As Byte

        ReDim readData(512)

        '----- Send command -----
        If PRINTER_ERR_LOG_QueryDetailLog(0, readData, BUFFER_SIZE) = False Then
            MsgBox("Error in send log query command.")
            ret = False
            GoTo EndOfFunc
        End If

        '----- Parse data -----
        If logInfo.Parse(readData, 1) = False Then
            MsgBox("Error in parse message.")
            ret = False
            GoTo EndOfFunc
        Else
            Call DispLogInfo(logInfo)
            Erase readData
            ret = True

            Return (ret)
        End If

' Reached only from the failure branches; the success path returns earlier.
EndOfFunc:
        Erase readData
        Me.ClearLogInfo("---")
        Return (ret)
    End Function

    ''' <summary>
    ''' Reads one record: indices 1 to numOfRec are stored records and -1 is the current one. Any
    ''' recNum above numOfRec is treated as no log data.
    ''' </summary>
    Private Function Log_QueryRec(ByVal recNum As Integer) As Boolean
        Dim ret As Boolean
        Dim logRec As CX2WProtocol.LogRecordStruct
        Dim readData() As Byte
        Dim tmpstr As String

        ReDim readData(512)

        '----- Query Log -----
        If stLogInfoData.numOfRec >= recNum Then
            '----- Send command -----
            If PRINTER_ERR_LOG_QueryDetailLog(recNum, readData, BUFFER_SIZE) = False Then
                MsgBox("Error in send log query command.")
                ret = False
                GoTo Quit
            End If

            '----- Parse data -----
            ReDim logRec.fullCutterSetupPrm(16)
            If logRec.Parse(readData, 1) = False Then
                MsgBox("Error in parse message.")
                ret = False
                GoTo Quit
            Else
                Call DispLogRecord(logRec)
                ' The selector follows the shown index, except for -1, which has no selector
                ' position.
                If recNum <> -1 Then
                    RecSelecter.Value = recNum
                End If
                ret = True
            End If
        Else
            tmpstr = "No log data."
            Call MsgBoxAuto(tmpstr, 1, 0)
            ' Writing 0 raises ValueChanged unless the caller has detached it. With an empty log,
            ' that handler just holds the value at 0.
            RecSelecter.Value = 0
            ret = False
            GoTo Quit
        End If

' The success path falls through to this label; failures jump past it to Quit.
EndOfFunc:
        Erase readData
        Return (ret)

' Failure exit: besides freeing the buffer, it resets the record display to "---".
Quit:
        Erase readData
        Me.ClearLogRecord("---")
        Return (ret)
    End Function
#End Region

End Class
