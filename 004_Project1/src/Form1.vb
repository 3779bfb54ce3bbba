' Drives one named photo printer from a form: Load finds the printer's port, opens it and fills
' the print-setting structure. The cutter buttons read six values from their text boxes, or seven
' for the extended call, and send them through the port number kept from Load. The print button
' applies PrnSet to the PrintDocument pd and prints, and pd_PrintPage draws the page. Load must
' run first, since PortNo, PrnSet and PAPER_SIZE_8x12 are set there and shared by every handler.
Imports System.Drawing.Printing
Friend Class Form1
    Inherits System.Windows.Forms.Form

    Const ESC As Short = 27
    ''' <summary>
    ''' Filled from the printer name in Load; an empty result means the printer was not found.
    ''' </summary>
    Dim PortName As String
    ''' <summary>
    ''' Result of PortInitialize, passed unchanged to every cutter setup call.
    ''' </summary>
    Dim PortNo As Integer
    ''' <summary>
    ''' Filled once by SetPrintSettingInfo and handed to Devmode1.PrintSetting before each print.
    ''' </summary>
    Public PrnSet As Devmode1.PRINT_SETTING
    ''' <summary>
    ''' Paper id found by the "(8x12)" lookup; copied into PrnSet.PaperSize at setup and again on
    ''' every print.
    ''' </summary>
    Public PAPER_SIZE_8x12 As Integer

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Printer名を設定する
        Devmode1.PrinterName = "DP-DS820"    ' Printer name
        PortName = GetPrinterPort.GetPortName(Devmode1.PrinterName)

        'ポート名が取得できない時は終了
        If PortName = "" Then
            ' End stops the whole application at once, so no handler ever runs with an empty port
            ' name.
            MsgBox("Printer(" & Devmode1.PrinterName & ") is not connected. ")
            End
        End If
        PortNo = DS820Stat.PortInitialize(PortName)
        'PRINT_SETTING構造体を初期化する
        PrintSettingIni()
    End Sub

    Public Sub PrintSettingIni()
        ' 用紙設定の取得またはデフォルト値の設定
        PAPER_SIZE_8x12 = getPaperID("(8x12)")

        Call Devmode1.ExDevModeTopSearch()

        '印刷設定の値をを設定する
        SetPrintSettingInfo()
    End Sub

    ''' <summary>
    ''' Every field gets a fixed constant, so calling this again resets any earlier change to
    ''' PrnSet; of these values, only PaperSize is assigned again later, in cmdPrint1_Click.
    ''' </summary>
    Public Sub SetPrintSettingInfo()
        PrnSet.PaperSize = PAPER_SIZE_8x12
        PrnSet.Orientation = 1              ' 1 = 縦向き, 2 = 横向き
        PrnSet.PrintQuality = 300           ' 印刷解像度300dpi
        PrnSet.YResolution = 300            ' Y解像度の300dpi
        PrnSet.ICMMethod = 2                ' ICMメソッド=ICM_ON                      
        PrnSet.Border = 0                   ' ボーダレスOFF
        PrnSet.Sharpness = 2                ' Sharpness
        PrnSet.ColorAdjustment = 0          ' 色調整 
        PrnSet.AdjGammaR = 0                ' R切り替えガンマ
        PrnSet.AdjGammaG = 0                ' G切り替えガンマ
        PrnSet.AdjGammaB = 0                ' B切り替えガンマ
        PrnSet.AdjBrightnessR = 0           ' R切り替え明度
        PrnSet.AdjBrightnessG = 0           ' G切り替え明度
        PrnSet.AdjBrightnessB = 0           ' B切り替え明度 
        PrnSet.AdjContrastR = 0             ' R切り替えコントラスト
        PrnSet.AdjContrastG = 0             ' G切り替えコントラスト
        PrnSet.AdjContrastB = 0             ' B切り替えコントラスト 
        PrnSet.AdjChromaR = 0               ' R切り替えクロマ
        PrnSet.AdjChromaG = 0               ' G切り替えクロマ
        PrnSet.AdjChromaB = 0               ' B切り替えクロマ
        PrnSet.OvercoatFinish = 0           ' 光沢仕上げ
        PrnSet.PrintRetry = 0               ' リトライ
        PrnSet.Cut2inch = 0                 ' 2インチカット
        PrnSet.HighDensity = 0              ' 高速モード

    End Sub
    ''' <summary>
    ''' Text box contents go through as typed, with no checks here; a False result only shows a
    ''' message, and nothing is retried.
    ''' </summary>
    Private Sub cmdSet1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSet1.Click
        'カットサイズ設定 data1 〜data6
        'DPDS-820H,DP-DS620H(6インチ、8インチ、8"X10",8"X12",8"X16",8"X19")
        If DS820Stat.SetFullCutterSetup(PortNo, txtImageSize1_1.Text, _
                                  txtImageSize1_2.Text, _
                                  txtImageSize1_3.Text, _
                                  txtImageSize1_4.Text, _
                                  txtImageSize1_5.Text, _
                                  txtImageSize1_6.Text) = False Then
            MsgBox("Set FullCutterSetup failed.")
        End If

    End Sub
    Private Sub cmdSet2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSet2.Click
        'カットサイズ設定 data1 〜data6
        'DPDS-820H,DP-DS620H(6インチ、8インチ、8"X10",8"X12",8"X16",8"X19")
        If DS820Stat.SetFullCutterSetup(PortNo, txtImageSize2_1.Text, _
                                  txtImageSize2_2.Text, _
                                  txtImageSize2_3.Text, _
                                  txtImageSize2_4.Text, _
                                  txtImageSize2_5.Text, _
                                  txtImageSize2_6.Text) = False Then
            MsgBox("Set FullCutterSetup failed.")
        End If
    End Sub
    Private Sub cmdSet3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSet3.Click
        'カットサイズ設定 data1 〜data6
        'DPDS-820H,DP-DS620H(6インチ、8インチ、8"X10",8"X12",8"X16",8"X19")
        If DS820Stat.SetFullCutterSetup(PortNo, txtImageSize3_1.Text, _
                                  txtImageSize3_2.Text, _
                                  txtImageSize3_3.Text, _
                                  txtImageSize3_4.Text, _
                                  txtImageSize3_5.Text, _
                                  txtImageSize3_6.Text) = False Then
            MsgBox("Set FullCutterSetup failed.")
        End If
    End Sub
    ''' <summary>
    ''' Same as the other cutter buttons, but uses the extended call with a seventh value taken from
    ''' the scrap text box.
    ''' </summary>
    Private Sub cmdSet4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSet4.Click
        'カットサイズ設定 data1 〜data7
        'DPDS-820H,DP-DS620H(6インチ、8インチ、8"X10",8"X12",8"X16",8"X19")
        If DS820Stat.SetFullCutterSetupEX(PortNo, txtImageSize4_1.Text, _
                                  txtImageSize4_2.Text, _
                                  txtImageSize4_3.Text, _
                                  txtImageSize4_4.Text, _
                                  txtImageSize4_5.Text, _
                                  txtImageSize4_6.Text, _
                                  txtImageSize4_scrap.Text) = False Then
            MsgBox("Set FullCutterSetupEX failed.")
        End If
    End Sub
    Private Sub cmdPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint1.Click

        ' Points pd at the same printer whose port was opened in Load, so the settings and the job
        ' reach one device.
        pd.PrinterSettings.PrinterName = Devmode1.PrinterName

        'PaperSizeに値が設定されていない時は、ボーダレス8x12が設定されます
        PrnSet.PaperSize = PAPER_SIZE_8x12

        '印刷設定をする
        ' 印刷する
        Call Devmode1.PrintSetting(PrnSet, pd)
        ' A failure in Print is shown as a message instead of ending the application.
        Try
            pd.Print()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' HasMorePages is never set and stays False, so each job prints this single page; the text
    ''' starts 150 by 80 page units from the top-left margin origin.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage
        '印刷処理のイベントハンドラ
        '印刷するテキストを設定
        Dim fnt As New Font("Arial", 36)
        '印刷するテキストを描画
        e.Graphics.DrawString("TEST PRINT", fnt, Brushes.Black, 150, 80)
        ' The font is created anew for each page, so it is disposed here once drawing is done.
        fnt.Dispose()
    End Sub

End Class
