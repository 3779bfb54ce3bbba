' Polls a printer for a sensor reply string on a Windows Forms timer and splits it into
' fixed-width fields. The raw readings are converted through CX2WConvertAD and shown as labels, on
' two rolling charts and, if chosen, in a CSV log. Start enables the timer and restarts a
' stopwatch. Each tick pauses the timer, fetches and parses one reply (DataSubstitution), shows
' and graphs it (DataIndication, GraphAddData, updateGraph), appends a CSV row, then re-arms the
' timer. The parsed values sit in form fields shared by the display, graph and CSV routines, so
' parsing must run before them on each tick, and Stop or closing the form turns the timer off and
' closes any open log.
Option Strict Off
Option Explicit On

Imports System
Imports System.IO
Imports System.Data
Imports System.Drawing.Printing
Imports System.Windows.Forms.DataVisualization.Charting

Friend Class frmSensorMonitor
	Inherits System.Windows.Forms.Form
	
	Private Const Title As String = "Sensor Monitor"
	
	''' <summary>
	''' Converted readings from the latest reply; DataSubstitution writes them and DataIndication
	''' and CsvFile_Record read them.
	''' </summary>
	Private numHeadTmperature As Single
	Private numMediaTmperature As Single
	Private numHeadVoltage As Single
	Private numPaperEnd As Single
	Private numPaperEmpty As Single
	Private numPaperSize As Single
	Private numPaperJam As Single
	Private numPaperNotch As Single
	Private numPaperMark As Single
	Private numRibbonL As Single
	Private numRibbonC As Single
	Private numRibbonR As Single
	''' <summary>
	''' LED blink phase; it flips on each successful tick so the label alternates between two
	''' colours.
	''' </summary>
	Private ff As Boolean
	'INTENSITY
	Private numColorRedLevel As Single
	Private numColorGreenLevel As Single
	Private numColorBuleLevel As Single
	''' <summary>
	''' Panel code set by DataSubstitution: "OP ", "BLK", "C", "M", "Y" or "---".
	''' </summary>
	Private RibonPanel As String
	''' <summary>
	''' Ratio of the highest to the lowest of the three colour levels, or 0 when either of them is
	''' zero.
	''' </summary>
	Private munRibonMaxMin As Single
	
	'HUMIDITY/TEMPERATURE
	Private numHumid As Byte
	Private numHumid_AD As Byte
	Private numMediaTmperature_AD As Byte
	
	''' <summary>
	''' Serves both as the initial timer interval in milliseconds and as the number of rows kept in
	''' each graph table and shown on each chart's x axis.
	''' </summary>
	Private Const NumOfGraphData = 100
	
	''' <summary>
	''' Rolling table behind ChartSensorVal: a sample-number key column named " " plus one column
	''' per colour level.
	''' </summary>
	Public stDt As New System.Data.DataTable
	Public stRow As System.Data.DataRow
	''' <summary>
	''' Rolling table behind ChartMinMax, keyed the same way, holding the max/min ratio in column M.
	''' </summary>
	Public stDtRatio As New System.Data.DataTable
	Public stRowRatio As System.Data.DataRow
	''' <summary>
	''' Sample counter used as the x value; neither Reset nor Start clears it, so x values keep
	''' rising across runs.
	''' </summary>
	Public stDataCount As Integer = 0
	''' <summary>
	''' Highest values seen since load or the last Reset; they start at 0, so only positive readings
	''' ever register as peaks.
	''' </summary>
	Public stPeakR As Single = 0
	Public stPeakG As Single = 0
	Public stPeakB As Single = 0
	Public stPeakMaxMin As Single = 0
	
	Public sFilePath As String
	Public sFileName As String
	''' <summary>
	''' Log writer, opened on the first saved sample of a run and closed by CloseCsvFile.
	''' </summary>
	Dim sLogFile As CSVFileIO = New CSVFileIO
	''' <summary>
	''' True while sLogFile is open; it keeps the file from being opened twice or closed when not
	''' open.
	''' </summary>
	Dim sbLogFileOpned As Boolean = False
	Dim sPageCounter As Integer
	''' <summary>
	''' Times the current run; reset at Start and read for the CSV lap-time column.
	''' </summary>
	Dim sStopWatch As Stopwatch
	
	''' <summary>
	''' [サブルーチン]フォームロード時のスタートアップ
	''' </summary>
	''' <param name="eventSender"></param>
	''' <param name="eventArgs"></param>
	''' <remarks></remarks>
	Private Sub frmSensorMonitor_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Re-enabled in FormClosed, so the menu item stays unavailable while this monitor is
		' shown.
		frmMain.mnuOptionSensorMonitor.Enabled = False
		
		Me.Text = Title
		
		' Starts at 100 ms; the track bar changes the interval only while a run is active.
		Timer_Sampling.Interval = NumOfGraphData
		Timer_Sampling.Enabled = False
		
		numHeadTmperature = 0
		numMediaTmperature = 0
		numHeadVoltage = 0
		numPaperEnd = 0
		numPaperEmpty = 0
		numPaperSize = 0
		numPaperJam = 0
		numPaperNotch = 0
		numPaperMark = 0
		numRibbonL = 0
		numRibbonC = 0
		numRibbonR = 0
		numColorRedLevel = 0
		numColorGreenLevel = 0
		numColorBuleLevel = 0
		numHumid = 0
		
		' Gives both tables their columns before GraphAddData can add rows.
		frmSensorGraph_init()
		
		DataInitialize("")
		
		Label_LED.BackColor = Color.DarkGray
		
		cmdStart.Enabled = True
		cmdStop.Enabled = False
		CheckBox_SaveCSV.Checked = False
		
		sFilePath = "."
		' The $DATE token is passed on unchanged here and reaches CSVFileIO as part of the file
		' name.
		sFileName = "CX2SenserLog_$DATE.csv"
		TextBox_Filename.Text = sFilePath & "\" & sFileName
		
		sStopWatch = New Stopwatch
		
	End Sub
	
	''' <summary>
	''' [サブルーチン]スタートボタン押下時
	''' </summary>
	''' <param name="eventSender"></param>
	''' <param name="eventArgs"></param>
	''' <remarks></remarks>
	Private Sub cmdStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStart.Click
		cmdStart.Enabled = False
		cmdStop.Enabled = True
		
		Timer_Sampling.Enabled = True
		
		ButtonReset.Enabled = True
		
		' Locked during a run so the user cannot switch logging on or off mid-run; Stop unlocks
		' it.
		CheckBox_SaveCSV.Enabled = False
		
		cmdStop.Focus()
		
		DataInitialize("")
		
		' The path is re-read from the text box at each start so typed edits take effect;
		' "logs\run.csv" yields path "logs" and name "run.csv".
		sFileName = Path.GetFileName(TextBox_Filename.Text)
		sFilePath = Path.GetDirectoryName(TextBox_Filename.Text)
		
		' The CSV lap time counts from here.
		sStopWatch.Reset()
		sStopWatch.Start()
		
	End Sub
	
	''' <summary>
	''' [サブルーチン]ストップボタン押下時
	''' </summary>
	''' <param name="eventSender"></param>
	''' <param name="eventArgs"></param>
	''' <remarks></remarks>
	Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdStop.Click
		
		Label_LED.BackColor = Color.DarkGray
		Timer_Sampling.Enabled = False
		
		cmdStart.Enabled = True
		cmdStop.Enabled = False
		
		ButtonReset.Enabled = False
		
		CheckBox_SaveCSV.Enabled = True
		
		cmdStart.Focus()
		
		' Closing here means the next run's first saved sample opens the file again and writes a
		' fresh header.
		CloseCsvFile()
		
		sStopWatch.Stop()
		
		' Rebuilds the box from the stored parts, replacing the name CSVFileIO reported after
		' opening.
		TextBox_Filename.Text = sFilePath & "\" & sFileName
		
	End Sub
	
	
	''' <summary>
	''' [シンサブルーチン]フォームクロージング時(MDI)
	''' </summary>
	''' <param name="eventSender"></param>
	''' <param name="eventArgs"></param>
	''' <remarks></remarks>
	Private Sub frmSensorMonitor_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		' The timer is stopped and a run's CSV file closed; Cancel is written back unchanged, so
		' closing proceeds.
		Dim Cancel As Boolean = eventArgs.Cancel
		Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason
		'キャンセルビットを立てると、終了操作が中断されます。
		Timer_Sampling.Enabled = False
		' A run ended by closing the form still releases its log file.
		CloseCsvFile()
		eventArgs.Cancel = Cancel
	End Sub
	
	''' <summary>
	''' [シンサブルーチン]タイマーサンプリング処理
	''' </summary>
	''' <param name="eventSender"></param>
	''' <param name="eventArgs"></param>
	''' <remarks></remarks>
	Private Sub Timer_Sampling_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer_Sampling.Tick
		' The timer is paused while the printer is queried so a slow reply cannot trigger
		' overlapping ticks; it is re-armed only on success.
		Timer_Sampling.Enabled = False
		
		Dim Info As String = PRINTER_INFO_Sensor()
		' An empty reply counts as a failed read: labels show "Error" and the timer stays off, so
		' sampling halts until Stop and then Start are pressed.
		If Info = "" Then
			Label_LED.BackColor = Color.OrangeRed
			DataInitialize("Error")
		Else
			'頭・媒体温度,紙センサー
			DataSubstitution(Info)
			DataIndication()
			
			' Logging follows parsing and display, so each CSV row holds the values just shown.
			If CheckBox_SaveCSV.Checked = True Then
				SaveCsvFile()
			End If
			
			'LEDのチカチカ
			If ff Then
				Label_LED.BackColor = Color.OrangeRed
				ff = False
			Else
				Label_LED.BackColor = Color.Chartreuse
				ff = True
			End If
			Timer_Sampling.Enabled = True
		End If
		
	End Sub
	
	''' <summary>
	''' [サブルーチン]データをモニタリング表示
	''' </summary>
	''' <remarks></remarks>
	Private Sub DataIndication()
		
		labHeadTmperature.Text = Format(numHeadTmperature, "0.00") & " C"
		labMediaTmperature.Text = Format(numMediaTmperature, "0.00") & " C"
		labHeadVoltage.Text = Format(numHeadVoltage, "0.00") & " V"
		
		labPaperEnd.Text = Format(numPaperEnd, "0.00") & " V"
		labPaperMark.Text = Format(numPaperMark, "0.00") & " V"
		
		labRibbonC.Text = Format(numRibbonC, "0.00") & " V"
		labRibbonR.Text = Format(numRibbonR, "0.00") & " V"
		
		' numHumid is a Byte, so humidity appears as a whole number.
		labHumid.Text = Format(numHumid, "0") & " %"
		
		' Zero-padded to three digits, e.g. 45 shows as "045"; a ratio of 3.333 shows as "03.3".
		labColorRedLevel.Text = Format(numColorRedLevel, "000")
		labColorGreenLevel.Text = Format(numColorGreenLevel, "000")
		labColorBuleLevel.Text = Format(numColorBuleLevel, "000")
		labRibonMaxMin.Text = Format(munRibonMaxMin, "00.0")
		labRibonPanel.Text = RibonPanel
		
		' Each displayed sample is also appended to the rolling charts.
		GraphAddData(numColorRedLevel, numColorGreenLevel, numColorBuleLevel, munRibonMaxMin)
		
	End Sub
	
	
	''' <summary>
	''' [サブルーチン]データ米値を初期設定
	''' </summary>
	''' <param name="str"></param>
	''' <remarks></remarks>
	Private Sub DataInitialize(ByRef str As String)
		
		' Only the labels change; the numeric fields keep their previous values.
		labHeadTmperature.Text = str
		labMediaTmperature.Text = str
		labHeadVoltage.Text = str
		
		labPaperEnd.Text = str
		labPaperMark.Text = str
		
		labRibbonC.Text = str
		labRibbonR.Text = str
		
		labHumid.Text = str
		
		labColorRedLevel.Text = str
		labColorGreenLevel.Text = str
		labColorBuleLevel.Text = str
		labRibonMaxMin.Text = str
		labRibonPanel.Text = str
	End Sub
	
    ''' <summary>
    ''' Fields are 9 characters wide and each value is the 3 characters starting at n*9-4, so field
    ''' 1 starts at character 5 and field 14 at 122.
    ''' </summary>
    Private Sub DataSubstitution(ByRef SInfo As String)
        Dim C As String
        Dim d As String
        Dim ColorMax As Integer = 0
        Dim ColorMin As Integer = 9999

        '各種温度センサー：get NC5180 Body value 変換後：S[ao C] ex. S+25 [25 C]
        numHeadTmperature = ExtractionTMP(SInfo, 1)
        numMediaTmperature = ExtractionTMP(SInfo, 2)

        '各種センサー電圧：get NC1955,1560 Body value 変換後： S[of V] ex. S 2.50 [2.50 V]

        '紙関連
        numPaperMark = ExtractionVD33(SInfo, 3)
        'リボンセンサー pin 4,5,6
        numRibbonL = ExtractionVD50(SInfo, 4)
        numRibbonC = ExtractionVD50(SInfo, 5)
        numRibbonR = ExtractionVD50(SInfo, 6)

        '紙関連
        numPaperSize = ExtractionVD50(SInfo, 7)
        numPaperNotch = ExtractionVD50(SInfo, 8)
        numPaperJam = ExtractionVD50(SInfo, 9)
        numPaperEnd = ExtractionVD50(SInfo, 10)
        numPaperEmpty = ExtractionVD50(SInfo, 11)


        'ヘッド電圧センサー変換後: ex. S0.9[0.9V] 
        numHeadVoltage = ExtractionHVD(SInfo, 12)

        '湿度センサー変換後: SNST[26 %] 
        numHumid = CalcHumid(SInfo)
        '濃度巻き替えデータ  14,15,16 -> +390[000] ～ +732[732]
        numColorRedLevel = ExtractionNomal(SInfo, 14)
        numColorGreenLevel = ExtractionNomal(SInfo, 15)
        numColorBuleLevel = ExtractionNomal(SInfo, 16)

        ' The minimum search starts at 9999 and the maximum at 0, so any level up to 9999 replaces
        ' them; <= and >= let the later colour win a tie, e.g. R=50, G=20, B=20 gives d = "BUL".
        ColorMax = 0
        ColorMin = 9999
        d = ""
        C = ""
        RibonPanel = "---" 'NULL
        If numColorRedLevel <= ColorMin Then
            ColorMin = numColorRedLevel
            d = "RED"
        End If
        If numColorGreenLevel <= ColorMin Then
            ColorMin = numColorGreenLevel
            d = "GRE"
        End If
        If numColorBuleLevel <= ColorMin Then
            ColorMin = numColorBuleLevel
            d = "BUL"
        End If


        If numColorRedLevel >= ColorMax Then
            ColorMax = numColorRedLevel
        End If
        If numColorGreenLevel >= ColorMax Then
            ColorMax = numColorGreenLevel
        End If
        If numColorBuleLevel >= ColorMax Then
            ColorMax = numColorBuleLevel
        End If

        ' ColorMax and ColorMin are Integers, so the levels are rounded when stored, while /
        ' divides in floating point, e.g. max 100 and min 30 give 3.333.
        If ColorMax <> 0 And ColorMin <> 0 Then
            munRibonMaxMin = ColorMax / ColorMin
        Else
            munRibonMaxMin = 0
        End If

        ' Tests run in order: all three at least 70 gives "OP ", all at most 10 gives "BLK",
        ' otherwise a max/min ratio of at least 3 names the panel by the weakest colour; e.g.
        ' R=30, G=100, B=95 gives ratio 3.33 and "C".
        If numColorRedLevel >= 70 And numColorGreenLevel >= 70 And numColorBuleLevel >= 70 Then
            RibonPanel = "OP "
        ElseIf numColorRedLevel <= 10 And numColorGreenLevel <= 10 And numColorBuleLevel <= 10 Then
            RibonPanel = "BLK"
        ElseIf ColorMax / ColorMin >= 3 Then
            ' Weakest red maps to "C", weakest green to "M" and weakest blue to "Y".
            If d = "RED" Then
                RibonPanel = "C"
            ElseIf d = "GRE" Then
                RibonPanel = "M"
            ElseIf d = "BUL" Then
                RibonPanel = "Y"
            ElseIf d = "" Then
                RibonPanel = "---"
            End If
        End If

    End Sub
	
	''' <summary>
	''' [サブルーチン]VDセンサー(33V)変換関数
	''' </summary>
	''' <param name="SInfo"></param>
	''' <param name="n"></param>
	''' <returns></returns>
	''' <remarks></remarks>
	Private Function ExtractionVD33(ByRef SInfo As String, ByRef n As Short) As Single
		Dim Vdata As Single
		
		' Val reads the leading number in the 3-character slice and gives 0 when it starts with
		' non-numeric text; ConvVoltage33 then turns it into volts.
		Vdata = CX2WConvertAD.ConvVoltage33(CInt(Val(Mid(SInfo, ((n * 9) - 4), 3))))
		ExtractionVD33 = Vdata
	End Function
	
	''' <summary>
	''' [サブルーチン]VDセンサー(50V)変換関数
	''' </summary>
	''' <param name="SInfo"></param>
	''' <param name="n"></param>
	''' <returns></returns>
	''' <remarks></remarks>
    Private Function ExtractionVD50(ByRef SInfo As String, ByRef n As Short) As Single
        Dim Vdata As Single

        ' Same slice rule as ExtractionVD33, but converted with ConvVoltage50.
        Vdata = CX2WConvertAD.ConvVoltage50(CInt(Val(Mid(SInfo, ((n * 9) - 4), 3))))
        ExtractionVD50 = Vdata
    End Function

    ''' <summary>
    ''' VDセンサー(Head)変換関数
    ''' </summary>
    ''' <param name="SInfo">センサーのデータ</param>
    ''' <param name="n">抽出対象の位置</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ExtractionHVD(ByRef SInfo As String, ByRef n As Short) As Single
        Dim Vdata As Single

        ' Unlike the other extractors, the slice goes straight to CInt without Val, so non-numeric
        ' text raises an exception instead of becoming 0.
        Vdata = CX2WConvertAD.ConvHeadVoltageCV(CInt(Mid(SInfo, ((n * 9) - 4), 3)))
        ExtractionHVD = Vdata
    End Function

    ''' <summary>
    ''' TMPセンサー(右上ヘッド,媒体温度)
    ''' </summary>
    ''' <param name="SInfo"></param>
    ''' <param name="n"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ExtractionTMP(ByRef SInfo As String, ByRef n As Short) As Single
        Dim Vdata As Single

        ' Fields 1 and 2 pass through here, for head and media temperature.
        Vdata = CX2WConvertAD.ConvTemperature(CInt(Val(Mid(SInfo, ((n * 9) - 4), 3))))
        ExtractionTMP = Vdata
    End Function

    ''' <summary>
    ''' 湿度計算処理
    ''' </summary>
    ''' <param name="SInfo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcHumid(ByRef SInfo As String) As Single
        Dim Vdata As Single
        Dim AdT As Integer
        Dim AdH As Integer

        ' Takes field 13 (start 113 = 13*9-4) as AdT and field 1 (start 5), the same raw value
        ' used for head temperature, as AdH.
        AdT = CInt(Val(Mid(SInfo, 113, 3)))
        AdH = CInt(Val(Mid(SInfo, 5, 3)))

        Vdata = CX2WConvertAD.ConvHumidity(AdT, AdH)
        CalcHumid = Vdata
    End Function

    ''' <summary>
    ''' [サブルーチン]2桁数値のみ
    ''' </summary>
    ''' <param name="SInfo"></param>
    ''' <param name="n"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ExtractionNomal(ByRef SInfo As String, ByRef n As Short) As Single
		Dim Vdata As Single
		
		' No conversion: the raw field value is returned, as used for the colour levels.
		Vdata = Val(Mid(SInfo, ((n * 9) - 4), 3))
		ExtractionNomal = Vdata
	End Function

#Region "グラフ処理"
	
	''' <summary>
	''' [サブルーチン]
	''' </summary>
	''' <remarks>テーブルの初期設定</remarks>
	Private Sub frmSensorGraph_init()
		'テーブル列の設定
		stDt.Columns.Add(" ")
		' Called once from Load; a second call would fail on column names that already exist.
		stDt.Columns.Add("R")
		stDt.Columns.Add("G")
		stDt.Columns.Add("B")
		
		stDtRatio.Columns.Add(" ")
		stDtRatio.Columns.Add("M")
	End Sub
	
	''' <summary>
	''' サンプル保存
	''' </summary>
	''' <param name="valR">R色濃度</param>
	''' <param name="valG">G色濃度</param>
	''' <param name="valB">B色濃度</param>
	''' <param name="valMaxMin">Ribbon Max/Min濃度:99.900</param>
	''' <returns>サンプル数</returns>
	''' <remarks></remarks>
	Public Function GraphAddData(ByRef valR As Single, ByRef valG As Single, ByRef valB As Single, ByRef valMaxMin As Single) As Integer
		Dim i As Integer
		
		' stRow is a shared field reused for both tables; each row is added before the field is
		' replaced.
		stRow = stDt.NewRow
		stRow.Item(" ") = stDataCount
		stRow.Item("R") = valR
		stRow.Item("G") = valG
		stRow.Item("B") = valB
		stDt.Rows.Add(stRow)
		
		' Peaks only rise; only ButtonReset returns them to 0.
		If valR > stPeakR Then
			stPeakR = valR
			LabelPeakR.Text = stPeakR.ToString()
		End If
		If valG > stPeakG Then
			stPeakG = valG
			LabelPeakG.Text = stPeakG.ToString()
		End If
		If valB > stPeakB Then
			stPeakB = valB
			LabelPeakB.Text = stPeakB.ToString()
		End If
		
		stRow = stDtRatio.NewRow
		stRow.Item(" ") = stDataCount
		stRow.Item("M") = valMaxMin
		stDtRatio.Rows.Add(stRow)
		
		' Zero ratios, which mean a zero colour level, are stored in the table but never taken as
		' a peak.
		If valMaxMin > 0 Then
			If valMaxMin > stPeakMaxMin Then
				stPeakMaxMin = valMaxMin
				LabelPeakMinMax.Text = Format(stPeakMaxMin.ToString(), "0.000")
			End If
		End If
		
		stDataCount = stDataCount + 1
		
		' Keeps the newest 100 rows: with 101 rows the loop runs for i = 0 only and removes the
		' oldest row from both tables, which stay aligned because they grow together.
		If stDt.Rows.Count > NumOfGraphData Then
			For i = 0 To stDt.Rows.Count - (NumOfGraphData) - 1
				stDt.Rows(i).Delete()
				stDtRatio.Rows(i).Delete()
			Next 
			
			' AcceptChanges drops rows that Delete only marked, so the row count really falls back
			' to 100.
			stDt.AcceptChanges()
			stDtRatio.AcceptChanges()
		End If
		
		updateGraph()
		
		' Returns the count after this sample, e.g. 1 for the first sample after load.
		GraphAddData = stDataCount
	End Function
	
	
	Private Sub updateGraph()
		Dim i As Integer
		Dim j As Integer
		Dim ColumnName As String
		Dim ColumName2 As String
		
		With Me.ChartSensorVal
			' Series are rebuilt from the table columns on every call, so the R, G, B and M
			' lookups below depend on those column names.
			.Series.Clear()
			.DataSource = stDt
			
			'Y軸レイアウト
			With Me.ChartSensorVal.ChartAreas(0).AxisY
				.Maximum = 300
				.Minimum = 0
				.Interval = 50
				.MajorGrid.Interval = 50
				.LabelStyle.Interval = 50
			End With
			
			'グラフ化する項目を設定する（キー項目を除く）
			For i = 1 To stDt.Columns.Count - 1
				ColumnName = stDt.Columns(i).ColumnName
				
				.Series.Add(ColumnName) 'データ列名を追加
				.Series(ColumnName).ChartType = DataVisualization.Charting.SeriesChartType.Line
				.Series(ColumnName).XValueMember = stDt.Columns(0).ColumnName
				.Series(ColumnName).YValueMembers = ColumnName
			Next i
			
			'カラー
			.Series("R").Color = Color.Red
			.Series("G").Color = Color.Green
			.Series("B").Color = Color.Blue
			
			With .ChartAreas(0).AxisX.ScaleView
				' A 100-point view matches the row limit kept by GraphAddData.
				.Size = NumOfGraphData
			End With
			
		End With
		
		'ミニマムマックス比
		With Me.ChartMinMax
			.Series.Clear()
			.DataSource = stDtRatio
			
			'Y軸レイアウト
			With Me.ChartMinMax.ChartAreas(0).AxisY
				.Maximum = 30
				.Minimum = 0
				.Interval = 5
				.MajorGrid.Interval = 5
				.LabelStyle.Interval = 10
				.LabelStyle.Format = "#0.0"
			End With
			
			'グラフ化する項目を設定する（キー項目を除く）
			For j = 1 To stDtRatio.Columns.Count - 1
				ColumName2 = stDtRatio.Columns(j).ColumnName
				
				.Series.Add(ColumName2) 'データ列名を追加
				.Series(ColumName2).ChartType = DataVisualization.Charting.SeriesChartType.Line
				.Series(ColumName2).XValueMember = stDtRatio.Columns(0).ColumnName
				.Series(ColumName2).YValueMembers = ColumName2
			Next j
			
			'カラー
			.Series("M").Color = Color.Black
			
			With .ChartAreas(0).AxisX.ScaleView
				.Size = NumOfGraphData
			End With
			
		End With
		
	End Sub
	
	Private Sub TrackBarSamplingHz_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarSamplingHz.Scroll
		'トラックバーでサンプリング間隔変更
		Dim val As Integer = TrackBarSamplingHz.Value * 50
		
		' Each step is 50 ms, e.g. position 4 gives 200 ms.
		TextBoxSamplingRate.Text = val.ToString & "ms"
		
		' cmdStart is disabled only during a run, so the new interval applies live then; while
		' stopped only the text changes and the timer keeps its last interval.
		If cmdStart.Enabled = False Then
			Timer_Sampling.Stop()
			Timer_Sampling.Interval = val
			Timer_Sampling.Start()
		End If
		
	End Sub
	
	Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
		' Clears rows and peaks but not stDataCount, so new samples continue the x numbering.
		stDt.Clear()
		stDtRatio.Clear()
		stPeakR = 0
		stPeakG = 0
		stPeakB = 0
		stPeakMaxMin = 0
		
		LabelPeakR.Text = ""
		LabelPeakG.Text = ""
		LabelPeakB.Text = ""
		LabelPeakMinMax.Text = ""
		
		' Redrawing against the emptied tables blanks both charts.
		updateGraph()
		
		DataInitialize("")
		
	End Sub
	
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		ChartSensorVal.Printing.PageSetup()
		ChartSensorVal.Printing.PrintPreview()
		ChartSensorVal.Printing.Print(True) 'プレビュー中にクリックした場合のみ。印刷ダイアログが出てくる。
	End Sub
#End Region
	
	''' <summary>
	''' 保存するファイル名を設定する。
	''' </summary>
	''' <param name="sender"></param>
	''' <param name="e"></param>
	''' <remarks></remarks>
	Private Sub Button_FileDialog_Click(sender As System.Object, e As System.EventArgs) Handles Button_FileDialog.Click
		Dim fd As SaveFileDialog = New SaveFileDialog
		
		Try	
			fd.InitialDirectory = sFilePath	'カレントフォルダー
			fd.FileName = sFileName			'初期ファイル名
			fd.Filter = "CSVファイル (*.csv)|*.csv|すべてのファイル (*.*)|*.*"	'フィルター
			fd.Title = "Save File Name"		'ダイアログタイトル
			fd.FilterIndex = 1				'最初に表示するフィルター
			
			If fd.ShowDialog() = Windows.Forms.DialogResult.OK Then
				' LastIndexOf is 0-based and Mid is 1-based: for "C:\logs\a.csv" the last
				' backslash is at 7, so the name starts at 9 ("a.csv") and the path is the first 7
				' characters ("C:\logs").
				sFileName = Mid(fd.FileName, 2 + fd.FileName.LastIndexOf("\"), fd.FileName.Length)
				sFilePath = Mid(fd.FileName, 1, fd.FileName.LastIndexOf("\"))
				
				TextBox_Filename.Text = sFilePath & "\" & sFileName
			End If
		Catch ex As Exception
			MessageBox.Show("[Error Message]" & vbNewLine & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
		Finally
			' Dispose sits in Finally so the dialog is released even when showing it fails.
			fd.Dispose()
		End Try
	End Sub
	
	''' <summary>
	''' CSVファイル書き出し
	''' </summary>
	''' <remarks></remarks>
	Private Sub SaveCsvFile()
		' The file opens on the first saved sample of a run, and the header is written once per
		' open.
		If sbLogFileOpned = False Then
			sLogFile.Filename = sFilePath & "\" & sFileName
			' On failure the checkbox is cleared, so later ticks in the run do not retry.
			If sLogFile.Open = False Then
				CheckBox_SaveCSV.Checked = False
				Exit Sub
			End If
			
			' Shows the file name as CSVFileIO holds it after opening.
			TextBox_Filename.Text = sLogFile.Filename
			sLogFile.WriteOneLine(CsvFile_Header)
			sbLogFileOpned = True
		End If
		
		' The page count is read fresh for each row.
		sPageCounter = PRINTER_GetPageCount
		
		sLogFile.WriteOneLine(CsvFile_Record)
	End Sub
	
	Private Sub CloseCsvFile()
		' Does nothing when no file is open, so Stop and form closing can both call it.
		If sbLogFileOpned Then
			sLogFile.Close()
			sbLogFileOpned = False
		End If
	End Sub
	
	Private Function CsvFile_Header() As String
        ' The header and CsvFile_Record must list the same 18 columns in the same order, each
        ' ending with a trailing comma.
        CsvFile_Header = "LapTime,Page,PaperEnd,PCMark,HeadTemp,MediaTemp,HeadVoltage,Humidity,Ribon-C,Ribon-R,Ribon-Panel,Color-R,Color-G,Color-B,Color-R(Max),Color-G(Max),Color-B(Max),Max/Min,"
	End Function
	
	Private Function CsvFile_Record() As String
		Dim LapTime As Double
		
		' Whole milliseconds over 1000, e.g. 1234 ms gives "1.234".
		LapTime = sStopWatch.ElapsedMilliseconds / 1000
		
		CsvFile_Record = LapTime.ToString("F3") & "," & _
                         sPageCounter.ToString & "," & _
                         numPaperEnd.ToString("F2") & "," & _
                         numPaperMark.ToString("F2") & "," & _
                         numHeadTmperature.ToString("F2") & "," & _
                         numMediaTmperature.ToString("F2") & "," & _
                         numHeadVoltage.ToString("F2") & "," & _
                         numHumid.ToString("F2") & "," & _
                         numRibbonC.ToString("F2") & "," & _
                         numRibbonR.ToString("F2") & "," & _
                         RibonPanel & "," & _
                         numColorRedLevel.ToString & "," & _
                         numColorGreenLevel.ToString & "," & _
                         numColorBuleLevel.ToString("F2") & "," & _
                         stPeakR.ToString & "," & _
                         stPeakG.ToString & "," & _
                         stPeakB.ToString & "," & _
                         munRibonMaxMin.ToString & ","
		
	End Function
	
	Private Sub CheckBox_SaveCSV_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox_SaveCSV.CheckedChanged
		' The path box can be edited only while logging is ticked.
		TextBox_Filename.Enabled = CheckBox_SaveCSV.Checked
	End Sub
	
	Private Sub frmSensorMonitor_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
		' Restores the menu item disabled in Load.
		frmMain.mnuOptionSensorMonitor.Enabled = True
	End Sub
End Class
