' Polls the printer's sensor status every 100 ms while monitoring is started and shows the
' readings as formatted label text. Each tick fetches one status string and cuts fixed-width
' numeric fields out of it. The temperature, voltage and humidity helpers convert those fields
' into the form's fields, which are then written to the labels. A failed read puts "Error" in the
' labels and turns the LED orange-red, while a good read makes the LED blink. The main form's menu
' entry for this tool is off from load until the form closes.
Option Strict Off
Option Explicit On
Friend Class frmSensorMonitorC
    Inherits System.Windows.Forms.Form
    Const BUFFER_SIZE As Integer = 256
    Const Title As String = "Sensor Monitor"

    Dim numHeadTmperature As Single '找頭溫度
    Dim numMediaTmperature As Single
    Dim numHeadVoltage As Single '找頭電壓
    Dim numPaperEnd As Single
    Dim numPaperEmpty As Single
    Dim numPaperSize As Single
    Dim numPaperJam As Single
    Dim numPaperNotch As Single
    Dim numPaperMark As Single
    Dim numRibbonL As Single '色帶張力
    Dim numRibbonC As Single
    Dim numRibbonR As Single
    ''' <summary>
    ''' Blink phase for the status LED, flipped on every successful tick.
    ''' </summary>
    Dim ff As Boolean '閃爍
    ''' <summary>
    ''' Stored as a Byte, so the converted humidity is rounded to a whole number when assigned.
    ''' </summary>
    Dim numHumid As Byte '5A濕度

    Dim numHumid_AD As Byte
    Dim numMediaTmperature_AD As Byte


    Dim numColorRedLevel As Single
    Dim numColorGreenLevel As Single
    Dim numColorBuleLevel As Single
    Dim sPollCount As Integer
    Dim sPollState As Integer

    Private Sub frmSensorMonitor_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Turned back on in FormClosed, so the menu entry is unavailable for as long as this form
        ' is open.
        frmMain.mnuDevToolSensorMonitor.Enabled = False
        Me.Text = Title
        Frame3.Visible = False

        Timer_Monitor.Interval = 100
        ' Polling waits for Start; at 100 ms per tick, one full on/off blink of the LED takes 200
        ' ms.
        Timer_Monitor.Enabled = False

        numHeadTmperature = 0 '找頭溫度
        numMediaTmperature = 0
        numHeadVoltage = 0 '找頭電壓
        numPaperEnd = 0
        numPaperEmpty = 0
        numPaperSize = 0
        numPaperJam = 0
        numPaperNotch = 0
        numPaperMark = 0
        numRibbonL = 0 '色帶張力
        numRibbonC = 0
        numRibbonR = 0
        numHumid = 0

        ' Blanks the eight readout labels until the first good read.
        DataInitialize("")

        Label_LED.BackColor = Color.DarkGray
        Button_Start.Enabled = True
        Button_Stop.Enabled = False

    End Sub

    Private Sub cmdStart_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Start.Click

        Button_Start.Enabled = False
        Button_Stop.Enabled = True
        Timer_Monitor.Enabled = True
        Button_Stop.Focus()

    End Sub

    Private Sub cmdStop_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Stop.Click

        Label_LED.BackColor = Color.DarkGray
        Timer_Monitor.Enabled = False
        Button_Start.Enabled = True
        Button_Stop.Enabled = False
        Button_Start.Focus()

    End Sub

    Private Sub frmSensorMonitor_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

        ' Stops polling before the form goes away, so no tick reads the sensor during or after
        ' closing.
        Timer_Monitor.Enabled = False

        ' Cancel is written back unchanged, so this handler never blocks closing.
        eventArgs.Cancel = Cancel

    End Sub

    Private Sub Timer_Monitor_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Monitor.Tick
        Dim SInfo As String
        SInfo = PRINTER_INFO_Sensor() '取得狀態
        ' An empty reply counts as a failed read; the timer keeps running, so the next tick
        ' retries and the LED stays orange-red until one succeeds.
        If SInfo = "" Then
            Label_LED.BackColor = Color.OrangeRed
            DataInitialize("Error")
            Exit Sub
        End If
        DataSubstitution(SInfo) '取得環境資訊
        DataIndication() '資料顯示

        If ff = True Then
            Label_LED.BackColor = Color.DarkGray
            ff = False
        Else
            Label_LED.BackColor = Color.Chartreuse
            ff = True
        End If

    End Sub

    ''' <summary>
    ''' Writes only these eight readings; the other parsed values stay in their fields without being
    ''' shown.
    ''' </summary>
    Private Sub DataIndication()
        labHeadTmperature.Text = Format(numHeadTmperature, "0.00") & " C"
        labMediaTmperature.Text = Format(numMediaTmperature, "0.00") & " C"
        labHeadVoltage.Text = Format(numHeadVoltage, "0.00") & " V"
        labPaperEnd.Text = Format(numPaperEnd, "0.00") & " V"
        labPaperMark.Text = Format(numPaperMark, "0.00") & " V"
        labRibbonC.Text = Format(numRibbonC, "0.00") & " V"
        labRibbonR.Text = Format(numRibbonR, "0.00") & " V"
        labHumid.Text = Format(numHumid, "0") & " %"


    End Sub

    Private Sub DataInitialize(ByRef str As String)

        labHeadTmperature.Text = str
        labMediaTmperature.Text = str
        labHeadVoltage.Text = str
        labPaperEnd.Text = str
        labPaperMark.Text = str
        labRibbonC.Text = str
        labRibbonR.Text = str
        labHumid.Text = str

    End Sub

    ''' <summary>
    ''' Field numbers index 9-character slots of the status string. Slot 13 is read only inside
    ''' CalcHumid, and slot 2 is used twice.
    ''' </summary>
    Private Sub DataSubstitution(ByRef SInfo As String)


        numHeadTmperature = ExtractionTMP(SInfo, 1) '找頭溫度-CX2W
        numMediaTmperature = ExtractionTMP(SInfo, 2)

        numPaperMark = ExtractionVD33(SInfo, 3)
        numRibbonL = ExtractionVD50(SInfo, 4)
        numRibbonC = ExtractionVD50(SInfo, 5)
        numRibbonR = ExtractionVD50(SInfo, 6)

        numPaperJam = ExtractionVD50(SInfo, 9)
        numPaperEnd = ExtractionVD50(SInfo, 10)
        numPaperEmpty = ExtractionVD50(SInfo, 11)
        numHeadVoltage = ExtractionHVD(SInfo, 12)

        numHumid = CalcHumid(SInfo)

        numColorRedLevel = ExtractionNomal(SInfo, 14)
        numColorGreenLevel = ExtractionNomal(SInfo, 15)
        numColorBuleLevel = ExtractionNomal(SInfo, 16)

    End Sub

    Private Function ExtractionVD33(ByRef SInfo As String, ByRef n As Short) As Single
        ' Field n starts at character n*9-4 and is 3 characters long: n=3 gives characters 23 to
        ' 25. Val yields 0 for text that is not a number or lies past the end of the string.
        ExtractionVD33 = ConvVoltage33(Val(Mid(SInfo, (n * 9) - 4, 3)))
    End Function

    Private Function ExtractionVD50(ByRef SInfo As String, ByRef n As Short) As Single
        ExtractionVD50 = ConvVoltage50(Val(Mid(SInfo, (n * 9) - 4, 3)))
    End Function

    Private Function ExtractionHVD(ByRef SInfo As String, ByRef n As Short) As Single
        ' Unlike its neighbours, it hands over the raw 3-character text rather than a Val number.
        ExtractionHVD = ConvHeadVoltageCV(Mid(SInfo, (n * 9) - 4, 3))
    End Function


    Private Function ExtractionTMP(ByRef SInfo As String, ByRef n As Short) As Single
        ExtractionTMP = ConvTemperature(Val(Mid(SInfo, (n * 9) - 4, 3)))
    End Function

    Private Function CalcHumid(ByRef SInfo As String) As Single
        ' Position 113 is slot 13 (13*9-4), and position 14 is slot 2, the same text the media
        ' temperature is read from.
        CalcHumid = CW_ConvHumidity(Val(Mid(SInfo, 113, 3)), Val(Mid(SInfo, 14, 3)))
    End Function

    Private Function ExtractionNomal(ByRef SInfo As String, ByRef n As Short) As Single
        ' Returns the raw slot number with no unit conversion.
        ExtractionNomal = Val(Mid(SInfo, (n * 9) - 4, 3))
    End Function

    Private Sub frmSensorMonitorC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Pairs with the disable in Load.
        frmMain.mnuDevToolSensorMonitor.Enabled = True
    End Sub
End Class
