' Polls a device's page, media, buffer and status counters on a timer, shows each reading in
' labels and can append each one to a CSV log. Start takes a baseline reading, restarts the
' stopwatch and enables the timer. Each tick reads a record, and if saving is checked, SaveCsvFile
' opens the log on first use, writes the header and then one row per tick with differences from
' the baseline. Stop and form closing close the log through one open flag, and the slider sets the
' sampling interval in 50 ms steps.
Imports System.IO
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic.FileIO
Imports System.IO.Ports

Public Class frmPageCountMonitor

    Dim sMonStopWatch As Stopwatch          '解析の経過時間[msec]
    ''' <summary>
    ''' Baseline captured at Start; CsvFile_Record subtracts it from every reading, e.g. baseline
    ''' PageL 120 and current 135 gives Diff-PageL 15.
    ''' </summary>
    Dim sFirstRec As PageInfoRec            '最初の記録
    Dim sLogFile As New CSVFileIO           '保存するファイル
    ''' <summary>
    ''' True from the first saved row until CloseCsvFile, so the header is written once per opened
    ''' file.
    ''' </summary>
    Dim sbLogFileOpned As Boolean = False   'ファイルオープン済フラグ
    Public sFilePath As String
    Public sFileName As String

    Private Sub frmPageCountMonitor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CSVファイル出力の初期設定
        CheckBox_SaveCSV.Checked = False
        sFilePath = "."
        ' Passed unchanged to CSVFileIO; after opening, the textbox shows sLogFile.Filename, and
        ' Stop puts this path and name back.
        sFileName = "CX2PageLog_$DATE.csv"
        TextBox_Filename.Text = sFilePath & "\" & sFileName

        ' 経過時間計測オブジェクトを作成
        sMonStopWatch = New Stopwatch

    End Sub

    Private Sub Button_Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Start.Click
        Button_Start.Enabled = False
        Button_Stop.Enabled = True
        CheckBox_SaveCSV.Enabled = False
        ' Slider value times 50 ms, e.g. value 4 gives a 200 ms interval; the Scroll handler uses
        ' the same formula.
        Timer_Monitor.Interval = TrackBar_SamplingHz.Value * 50
        Timer_Monitor.Enabled = True             'スタート

        ' 最内部カーソルをStopにリセット
        Button_Stop.Focus()

        '現在のカウンタ値を記録する
        Call ReadCounterInfo(sFirstRec)

        'ファイル名を解析
        sFileName = System.IO.Path.GetFileName(TextBox_Filename.Text)
        ' Path and name are taken from the textbox at each Start, so edits made while stopped
        ' apply to this run's log; SaveCsvFile joins them again with a backslash.
        sFilePath = System.IO.Path.GetDirectoryName(TextBox_Filename.Text)

        ' 経過時間測定をスタート
        sMonStopWatch.Reset()
        ' Reset before Start so elapsed time in each row counts from this Start rather than
        ' accumulating over runs.
        sMonStopWatch.Start()

    End Sub

    Private Sub Button_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Stop.Click
        Label_LED.BackColor = Color.DarkGray    '緑色消灯
        ' Disabling the timer stops new rows; the CSV file stays open until the close call below,
        ' and the next Start with saving on opens a file again and writes a new header.
        Timer_Monitor.Enabled = False           'ストップ
        Button_Start.Enabled = True
        Button_Stop.Enabled = False
        CheckBox_SaveCSV.Enabled = True

        ' 最内部カーソルをStartにリセット
        Button_Start.Focus()

        ' CSVファイルをクローズ
        Call CloseCsvFile()

        ' 経過時間測定を終了
        sMonStopWatch.Stop()

        ' ファイル名に復元
        TextBox_Filename.Text = sFilePath & "\" & sFileName

    End Sub

    Private Sub frmPageCountMonitor_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' A run's CSV file is closed with the window, as Stop closes it.
        Call CloseCsvFile()
    End Sub

    ' カウンタ情報の取込
    Private Sub Timer_Monitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Monitor.Tick
        Dim rec As PageInfoRec

        ' 測定中LED点灯 
        Label_LED.BackColor = Color.Chartreuse
        ' Timer_LED is one-shot: its tick greys the LED and disables itself, so the LED flashes
        ' once per sample.
        Timer_LED.Enabled = True

        ' カウンタ値を読む
        Call ReadCounterInfo(rec)

        ' 内容をラベル表示 
        Label_Status.Text = CX2WProtocol.Convert_APIStatusToStr(rec.m_status)
        Label_PageL.Text = rec.m_pageL.ToString()
        Label_PageA.Text = rec.m_pageA.ToString()
        Label_PageB.Text = rec.m_pageB.ToString()
        Label_PageP.Text = rec.m_pageP.ToString()
        Label_PageM.Text = rec.m_pageM.ToString()
        Label_MediaFull.Text = rec.m_media.ToString()
        Label_MediaHalf.Text = rec.m_mediaH.ToString()

        ' CSVファイルに書込み
        If CheckBox_SaveCSV.Checked Then
            ' Runs only while the box is checked; the checkbox is locked during a run, but
            ' SaveCsvFile may uncheck it on an open failure.
            Call SaveCsvFile(rec)
        End If

    End Sub

    Private Sub Timer_LED_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_LED.Tick

        ' 測定中LED消灯 
        Label_LED.BackColor = Color.DarkGray
        Timer_LED.Enabled = False

    End Sub

    ' CSV保存のCheckBoxが変化した時に、FileNameを操作禁止にする
    Private Sub CheckBox_SaveCSV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_SaveCSV.CheckedChanged
        ' The file name can be edited only when saving is enabled.
        TextBox_Filename.Enabled = CheckBox_SaveCSV.Checked
    End Sub

    ' レート設定のスクロール動作
    Private Sub TrackBar_SamplingHz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_SamplingHz.Scroll
        'ラベルを更新
        Dim ivalue As Integer = TrackBar_SamplingHz.Value * 50
        TextBox_SamplingRate.Text = ivalue.ToString() & "ms"


        ' The interval is changed here only while monitoring; Start applies the slider value
        ' otherwise. Stopping and restarting makes the new interval count from now.
        If Button_Start.Enabled = False Then
            '実行中の場合のみの処理
            'タイマーの一旦停止
            Timer_Monitor.Stop()
            'インターバルの変更
            Timer_Monitor.Interval = ivalue
            ' 再スタート
            Timer_Monitor.Start()
        End If
    End Sub

    ' カウンタ情報の取得処理
    Private Sub ReadCounterInfo(ByRef rec As PageInfoRec)

        ' Each field comes from its own DS820Stat call on the same port, so the values are read
        ' one after another rather than at one instant; ByRef fills the caller's record in place.
        rec.m_elapseMsec = sMonStopWatch.ElapsedMilliseconds
        rec.m_pageL = DS820Stat.GetCounterL(GetCvPort.CvPort)
        rec.m_pageA = DS820Stat.GetCounterA(GetCvPort.CvPort)
        rec.m_pageB = DS820Stat.GetCounterB(GetCvPort.CvPort)
        rec.m_pageP = DS820Stat.GetCounterP(GetCvPort.CvPort)
        rec.m_pageM = DS820Stat.GetCounterM(GetCvPort.CvPort)
        rec.m_media = DS820Stat.GetMediaCounter(GetCvPort.CvPort)
        rec.m_mediaH = DS820Stat.GetMediaCounterH(GetCvPort.CvPort)
        rec.m_freeBuffCnt = DS820Stat.GetFreeBuffer(GetCvPort.CvPort)
        rec.m_status = DS820Stat.GetStatus(GetCvPort.CvPort)

    End Sub

    ''' <summary>
    ''' On open failure the box is unchecked, which also disables the textbox through
    ''' CheckedChanged, and nothing is written; the flag stays False, so checking again retries the
    ''' open.
    ''' </summary>
    Private Sub SaveCsvFile(ByRef rec As PageInfoRec)
        ' ファイルがオープンされていない場合はオープンする
        If sbLogFileOpned = False Then

            ' ファイル名の設定 
            sLogFile.Filename = sFilePath & "\" & sFileName

            ' ファイルをオープン
            If sLogFile.Open() = False Then
                CheckBox_SaveCSV.Checked = False
                Return
            End If
            ' ファイル名変更を確認 
            TextBox_Filename.Text = sLogFile.Filename
            ' ヘッダーを記録　sFirstRec　は初期設定済の必要あり
            sLogFile.WriteOneLine(CsvFile_Header())

            ' Set only after a successful open and header write.
            sbLogFileOpned = True
        End If

        ' CSVファイルに書込み
        sLogFile.WriteOneLine(CsvFile_Record(rec))
    End Sub

    Private Sub CloseCsvFile()

        ' The flag check makes repeated calls from Stop and FormClosing do nothing once the file
        ' is closed.
        If sbLogFileOpned <> False Then
            sLogFile.Close()
            sbLogFileOpned = False
        End If

    End Sub

    ' CSVファイルのヘッダ部
    Private Function CsvFile_Header() As String
        Dim resurt As String
        ' Seventeen column names ending with a comma, matching the row layout; FreeBuff has no
        ' Diff column.
        resurt = "LapTime[msec],Status,PageL,PageA,PageB,PageP,PageM,Media,MediaHalf,FreeBuff," + _
                "Diff-PageL,Diff-PageA,Diff-PageB,Diff-PageP,Diff-PageM,Diff-Media,Diff-MediaHalf,"
        Return resurt
    End Function

    ' CSVファイルのデータ部
    Private Function CsvFile_Record(ByRef rec As PageInfoRec) As String
        Dim dataString As String
        ' Thirty-four slots: seventeen values, each followed by a comma, so every row ends with a
        ' trailing comma like the header.
        Dim diffStr(0 To 33) As String
        Dim diffPageL, diffPageA, diffPageB, diffPageP, diffPageM As Integer
        Dim diffMedia, diffMediaH As Integer

        diffStr(0) = rec.m_elapseMsec.ToString()
        diffStr(1) = ","
        diffStr(2) = CX2WProtocol.Convert_APIStatusToStr(rec.m_status)
        diffStr(3) = ","
        diffStr(4) = rec.m_pageL.ToString()
        diffStr(5) = ","
        diffStr(6) = rec.m_pageA.ToString()
        diffStr(7) = ","
        diffStr(8) = rec.m_pageB.ToString()
        diffStr(9) = ","
        diffStr(10) = rec.m_pageP.ToString()
        diffStr(11) = ","
        diffStr(12) = rec.m_pageM.ToString()
        diffStr(13) = ","
        diffStr(14) = rec.m_media.ToString()
        diffStr(15) = ","
        diffStr(16) = rec.m_mediaH.ToString()
        diffStr(17) = ","
        diffStr(18) = rec.m_freeBuffCnt.ToString()
        diffStr(19) = ","

        ' Each difference is the current counter minus the baseline from Start, stored as Integer.
        diffPageL = rec.m_pageL - sFirstRec.m_pageL
        diffStr(20) = diffPageL.ToString()
        diffStr(21) = ","
        diffPageA = rec.m_pageA - sFirstRec.m_pageA
        diffStr(22) = diffPageA.ToString()
        diffStr(23) = ","
        diffPageB = rec.m_pageB - sFirstRec.m_pageB
        diffStr(24) = diffPageB.ToString()
        diffStr(25) = ","
        diffPageP = rec.m_pageP - sFirstRec.m_pageP
        diffStr(26) = diffPageP.ToString()
        diffStr(27) = ","
        diffPageM = rec.m_pageM - sFirstRec.m_pageM
        diffStr(28) = diffPageM.ToString()
        diffStr(29) = ","
        diffMedia = rec.m_media - sFirstRec.m_media
        diffStr(30) = diffMedia.ToString()
        diffStr(31) = ","
        diffMediaH = rec.m_mediaH - sFirstRec.m_mediaH
        diffStr(32) = diffMediaH.ToString()
        diffStr(33) = ","

        dataString = diffStr(0) & diffStr(1) & _
                     diffStr(2) & diffStr(3) & _
                     diffStr(4) & diffStr(5) & _
                     diffStr(6) & diffStr(7) & _
                     diffStr(8) & diffStr(9) & _
                     diffStr(10) & diffStr(11) & _
                     diffStr(12) & diffStr(13) & _
                     diffStr(14) & diffStr(15) & _
                     diffStr(16) & diffStr(17) & _
                     diffStr(18) & diffStr(19) & _
                     diffStr(20) & diffStr(21) & _
                     diffStr(22) & diffStr(23) & _
                     diffStr(24) & diffStr(25) & _
                     diffStr(26) & diffStr(27) & _
                     diffStr(28) & diffStr(29) & _
                     diffStr(30) & diffStr(31) & _
                     diffStr(32) & diffStr(33)

        Return dataString
    End Function

    Private Sub Button_FileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FileDialog.Click

        ' ファイル名の入力
        Dim saveFileDialog As New SaveFileDialog
        Try
            saveFileDialog.InitialDirectory = sFilePath
            saveFileDialog.FileName = sFileName
            saveFileDialog.Filter = "CSVファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"
            saveFileDialog.Title = "Save File Name"
            saveFileDialog.FilterIndex = 1
            If saveFileDialog.ShowDialog() = DialogResult.OK Then
                ' Mid is 1-based while LastIndexOf is 0-based: for "C:\logs\a.csv" the last
                ' backslash is at index 7, so the name starts at position 9, giving "a.csv".
                sFileName = Mid(saveFileDialog.FileName, 2 + saveFileDialog.FileName.LastIndexOf("\"),
                                                  saveFileDialog.FileName.Length)
                ' Takes the characters before the last backslash, e.g. Mid(..., 1, 7) gives
                ' "C:\logs".
                sFilePath = Mid(saveFileDialog.FileName, 1, saveFileDialog.FileName.LastIndexOf("\"))
                TextBox_Filename.Text = sFilePath & "\" & sFileName
            End If
        Catch ex As Exception
            ' Any exception while the dialog is set up or shown is reported here, and the stored
            ' path and name stay as they were.
            MessageBox.Show("[Error Message]" & vbCrLf & ex.Message, _
                             "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
        Finally
            ' ファイルが選択された後、saveFileDlg.Filename よりファイルにアクセス可能になる
            saveFileDialog.Dispose()
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs whether or not monitoring is active.
        Module2.PRINTER_MNTW_InitShipping()
    End Sub

End Class
