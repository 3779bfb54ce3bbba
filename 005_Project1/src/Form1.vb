' Drives a printer test form: on load it looks up the port for a fixed printer name and exits if
' none is found, then fills the setting combo boxes, where each item pairs a shown label with the
' numeric code that is sent on. Clicking Print copies the selected codes into PrnSet, passes them
' with the PrintDocument pd to PrintSetting, and prints NumericQuantity pages. Before each page,
' QueryPageSettings loads the next of the three JPEG files into Image1, and PrintPage draws a
' clone of it, so these handlers share Image1, PrnCount and HasMore. A timer polls printer status
' and counters, and it is paused while Print runs.
Option Strict Off
Option Explicit On

Friend Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Length of the image rotation. File_Open is fed FileName(PrnCount Mod NUM_OF_IMAGES), so only
	''' indexes 0 to 2 are used.
	''' </summary>
	Const NUM_OF_IMAGES As Integer = 3

    ''' <summary>
    ''' ToString returns Text, so the combo boxes show the label while Number carries the code. For
    ''' example, ComboSharpness shows "0 (Default)" but yields 2.
    ''' </summary>
    Structure ComboItem
        Public Text As String
        Public Number As Integer
        Public Overrides Function ToString() As String
            Return (Text)
        End Function
        Public Sub New(ByVal S As String, ByVal I As Integer)
            Text = S
            Number = I
        End Sub
    End Structure

    Private PortName As String
    Private PortNo As Integer

    Dim FileName(3) As String

    ''' <summary>
    ''' Pages still to print. It is set from NumericQuantity before pd.Print and counted down in
    ''' pd_PrintPage.
    ''' </summary>
    Dim HasMore As Integer
    ''' <summary>
    ''' Pages printed so far in the current job. It selects the file for the next page.
    ''' </summary>
    Dim PrnCount As Integer

    Dim PrnSet As PRINT_SETTING

	Private MediaCode As Integer

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        FileName(0) = "01.jpg"
        FileName(1) = "02.jpg"
        FileName(2) = "03.jpg"

        PrinterName = "DP-DS820"
        PortName = GetPortName(PrinterName)
        ' An empty port name ends the whole application here, before any control is filled.
        If PortName = "" Then
            MsgBox("Printer(" & PrinterName & ") is not connected. ")
            End
        End If

        PortNo = PortInitialize(PortName)

        txtPrinterName.Text = PrinterName
        txtPortName.Text = PortName

        GetPaperSizeInfo()

        Dim I As Integer

        ' Takes at most 33 PaperSize entries and stops at the first one with an empty name, so
        ' entries after a gap are never listed.
        For I = 0 To 32
            If PaperSize(I).Name <> "" Then
                ComboPaperSize.Items.Add(New ComboItem(PaperSize(I).Name, PaperSize(I).Number))
            Else
                Exit For
            End If
        Next
        ComboPaperSize.SelectedIndex = 0

        With ComboOrientation
            .Items.Add(New ComboItem("PORTRAIT", 1))
            .Items.Add(New ComboItem("LANDSCAPE", 2))
            .SelectedIndex = 0
        End With

        With ComboBorder
            .Items.Add(New ComboItem("OFF", 0))
            .Items.Add(New ComboItem("ON", 1))
            .SelectedIndex = 0
        End With

        With ComboSharpness
            .Items.Add(New ComboItem("-2 (Blur)", 0))
            .Items.Add(New ComboItem("-1", 1))
            .Items.Add(New ComboItem("0 (Default)", 2))
            .Items.Add(New ComboItem("1", 3))
            .Items.Add(New ComboItem("2", 4))
            .Items.Add(New ComboItem("3", 5))
            .Items.Add(New ComboItem("4", 6))
            .Items.Add(New ComboItem("5", 7))
            .Items.Add(New ComboItem("6", 8))
            .Items.Add(New ComboItem("7", 9))
            .Items.Add(New ComboItem("8 (Hard)", 10))
            .SelectedIndex = 2
        End With

        With ComboHighDensityPrint
            .Items.Add(New ComboItem("OFF", 0))
            .Items.Add(New ComboItem("ON", 1))
            .SelectedIndex = 0
        End With

        With ComboPrintQuality
            .Items.Add(New ComboItem("300x300dpi", 0))
            .Items.Add(New ComboItem("300x600dpi", 1))
            .Items.Add(New ComboItem("600x600dpi", 2))
            .SelectedIndex = 0
        End With

        With ComboOvercoatFinish
            .Items.Add(New ComboItem("Glossy", 0))
            .Items.Add(New ComboItem("Matte", 1))
            .Items.Add(New ComboItem("Fine-matte", 2))
            .Items.Add(New ComboItem("Luster", 3))
            .SelectedIndex = 0
        End With

        With ComboPrintRetry
            .Items.Add(New ComboItem("OFF", 0))
            .Items.Add(New ComboItem("ON", 1))
            .SelectedIndex = 0
        End With

        NumericQuantity.Value = 1

        With ComboICM
            ' ICM uses codes 1 and 2, while the other ON/OFF boxes use 0 and 1.
            .Items.Add(New ComboItem("OFF", 1))
            .Items.Add(New ComboItem("ON", 2))
            .SelectedIndex = 0
        End With

        With ComboColorAdjustment
            .Items.Add(New ComboItem("OFF", 0))
            .Items.Add(New ComboItem("ON", 1))
            .SelectedIndex = 0
        End With

        TextBoxGamma.Text = 0
        TextBoxBrightness.Text = 0
        TextBoxContrast.Text = 0
        TextBoxChroma.Text = 0

		ExDevModeTopSearch()
		Timer1.Enabled = True

    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Image1.Image IsNot Nothing Then
            Image1.Image.Dispose()
        End If
    End Sub

    Private Sub ButtonPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonPrint.Click
        ' Stops status polling for the whole synchronous pd.Print call.
        Timer1.Enabled = False

        pd.PrinterSettings.PrinterName = PrinterName

        ButtonPrint.Enabled = False

        PrnSet.PaperSize = CType(ComboPaperSize.SelectedItem, ComboItem).Number
        PrnSet.Orientation = CType(ComboOrientation.SelectedItem, ComboItem).Number
        ' Maps the quality index to X and Y resolution: 0 gives 300x300, 1 gives 300x600, and any
        ' other value gives 600x600.
        Select Case CType(ComboPrintQuality.SelectedItem, ComboItem).Number
            Case 0
                PrnSet.PrintQuality = 300
                PrnSet.YResolution = 300
            Case 1
                PrnSet.PrintQuality = 300
                PrnSet.YResolution = 600
            Case Else
                PrnSet.PrintQuality = 600
                PrnSet.YResolution = 600
        End Select
        PrnSet.Border = CType(ComboBorder.SelectedItem, ComboItem).Number
        PrnSet.Sharpness = CType(ComboSharpness.SelectedItem, ComboItem).Number
        PrnSet.ICMMethod = CType(ComboICM.SelectedItem, ComboItem).Number
        PrnSet.ColorAdjustment = CType(ComboColorAdjustment.SelectedItem, ComboItem).Number
        ' A single gamma value is written to all three channels, and the same holds for
        ' brightness, contrast and chroma. These text boxes are read even while they are disabled.
        PrnSet.AdjGammaR = Val(TextBoxGamma.Text)
        PrnSet.AdjGammaG = Val(TextBoxGamma.Text)
        PrnSet.AdjGammaB = Val(TextBoxGamma.Text)
        PrnSet.AdjBrightnessR = Val(TextBoxBrightness.Text)
        PrnSet.AdjBrightnessG = Val(TextBoxBrightness.Text)
        PrnSet.AdjBrightnessB = Val(TextBoxBrightness.Text)
        PrnSet.AdjContrastR = Val(TextBoxContrast.Text)
        PrnSet.AdjContrastG = Val(TextBoxContrast.Text)
        PrnSet.AdjContrastB = Val(TextBoxContrast.Text)
        PrnSet.AdjChromaR = Val(TextBoxChroma.Text)
        PrnSet.AdjChromaG = Val(TextBoxChroma.Text)
        PrnSet.AdjChromaB = Val(TextBoxChroma.Text)
        PrnSet.OvercoatFinish = CType(ComboOvercoatFinish.SelectedItem, ComboItem).Number
        PrnSet.PrintRetry = CType(ComboPrintRetry.SelectedItem, ComboItem).Number
        PrnSet.Cut2inch = 0
		PrnSet.HighDensity = CType(ComboHighDensityPrint.SelectedItem, ComboItem).Number

        PrintSetting(PrnSet, pd)

        ' With a quantity of 3, HasMore counts down 2, 1, 0 over three pages. A quantity of 0
        ' still prints one page, because the count is only tested after drawing.
        HasMore = NumericQuantity.Value
        PrnCount = 0
        Try
            pd.Print()
        Catch ex As Exception
            ' On failure the button is re-enabled here. Otherwise only pd_PrintPage re-enables it,
            ' after the last page.
            ButtonPrint.Enabled = True
            MessageBox.Show(ex.Message)
        End Try

        Timer1.Enabled = True

    End Sub

    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles pd.PrintPage

        ' Draws a clone, so the image shown in Image1 stays untouched.
        Dim tmp_img As Image = Image1.Image.Clone()

        Dim lmargin, tmargin, w, h, i As Single
        ' Scales to fill the page, not to fit it. For a 600x400 page and an 800x1200 image, the
        ' height ratio of 0.333 gives a width of 267, which is below 600. The width ratio of 0.75
        ' is then used, giving 600x900 and tmargin (400-900)/2 = -250, so the overflow is cropped
        ' evenly.
        i = e.PageBounds.Height / tmp_img.Height
        w = tmp_img.Width * i
        h = tmp_img.Height * i

        If w < e.PageBounds.Width Then
            i = e.PageBounds.Width / tmp_img.Width
            w = tmp_img.Width * i
            h = tmp_img.Height * i
        End If
        '印刷可能領域の幅と画像の幅との差
        lmargin = e.PageBounds.Width - w
        '印刷可能領域の高さと画像の高さとの差
        tmargin = e.PageBounds.Height - h
        '真ん中に表示されるように、差の半分を座標にする
        lmargin /= 2
        tmargin /= 2
        '印刷する
        e.Graphics.DrawImage(tmp_img, lmargin, tmargin, w, h)

        '印刷の継続判断
        HasMore = HasMore - 1
        ' Setting HasMorePages true makes the PrintDocument raise QueryPageSettings and PrintPage
        ' again for the next page.
        e.HasMorePages = (HasMore > 0)

        PrnCount = PrnCount + 1

        If HasMore <= 0 Then
            ButtonPrint.Enabled = True
        End If

        tmp_img.Dispose()

    End Sub

    Protected Sub pd_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles pd.QueryPageSettings
        ' Raised before each PrintPage, so this loads the image that page will draw. With PrnCount
        ' 0, 1, 2, 3, the files are 01, 02, 03 and then 01 again.
        File_Open(FileName(PrnCount Mod NUM_OF_IMAGES))
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Skips a poll entirely whenever CheckPrnJob returns true.
        If CheckPrnJob(PrinterName) Then Exit Sub

        Dim MediaCounter As Integer
        txtPrinterStatus.Text = GetStateStr(PortNo)
        MediaCounter = GetMediaCounter(PortNo)
        ' Negative counter values are shown as 0. The life counter below is shown without this
        ' clamp.
        If MediaCounter < 0 Then MediaCounter = 0
        ' Str adds a leading space to non-negative numbers.
        txtMediaCounter.Text = Str(MediaCounter)
        MediaCounter = GetMediaCounterH(PortNo)
        If MediaCounter < 0 Then MediaCounter = 0
        txtMediaCounterH.Text = Str(MediaCounter)
        txtLifeCounter.Text = Str(GetCounterL(PortNo))
    End Sub

    Private Sub File_Open(ByVal FileName As String)

        ' Any error in this method, not only a missing file, jumps to L0 and ends the application.
        On Error GoTo L0
        If Image1.Image IsNot Nothing Then
            ' Disposing the previous image releases the file that Image.FromFile kept open.
            Image1.Image.Dispose()
        End If

        Image1.Image = System.Drawing.Image.FromFile(FileName)
        Image1.Width = Panel1.Width

        Dim Top, Left, Ratio As Single
        ' Fits the image inside Panel1. For a 400x300 panel and an 800x800 image, matching the
        ' width gives 400x400, which is too tall. Matching the height gives 300x300, which is then
        ' centered with Left 50 and Top 0.
        Ratio = Panel1.Width / Image1.Image.Width
        Image1.Height = Image1.Image.Height * Ratio

        If Image1.Height > Panel1.Height Then
            Image1.Height = Panel1.Height
            Ratio = Panel1.Height / Image1.Image.Height
            Image1.Width = Image1.Image.Width * Ratio
        End If

        Top = (Panel1.Height - Image1.Height)
        Left = (Panel1.Width - Image1.Width)

        Image1.Top = Top / 2
        Image1.Left = Left / 2

        ' Shows and repaints the preview while printing is in progress inside the print handlers.
        Me.Show()
        System.Windows.Forms.Application.DoEvents()
        Exit Sub
L0:
        MsgBox("File not found : " & FileName)
        End
    End Sub

    Private Sub ComboColorAdjustment_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboColorAdjustment.SelectedIndexChanged
        ' The four adjustment boxes can be edited only while color adjustment is ON (code 1).
        If CType(ComboColorAdjustment.SelectedItem, ComboItem).Number = 1 Then
            TextBoxGamma.Enabled = True
            TextBoxBrightness.Enabled = True
            TextBoxContrast.Enabled = True
            TextBoxChroma.Enabled = True
        Else
            TextBoxGamma.Enabled = False
            TextBoxBrightness.Enabled = False
            TextBoxContrast.Enabled = False
            TextBoxChroma.Enabled = False
        End If
    End Sub

    Private Sub TextBoxGamma_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxGamma.LostFocus
        ' Val turns the text into a number, so "abc" becomes 0 and "12x" becomes 12. The result is
        ' then clamped to -100..100, so "150" becomes 100. The other three LostFocus handlers
        ' follow the same rule.
        TextBoxGamma.Text = Val(TextBoxGamma.Text)

        If Val(TextBoxGamma.Text) > 100 Then
            TextBoxGamma.Text = 100
        ElseIf Val(TextBoxGamma.Text) < -100 Then
            TextBoxGamma.Text = -100
        End If
    End Sub

    Private Sub TextBoxBrightness_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBrightness.LostFocus
        TextBoxBrightness.Text = Val(TextBoxBrightness.Text)

        If Val(TextBoxBrightness.Text) > 100 Then
            TextBoxBrightness.Text = 100
        ElseIf Val(TextBoxBrightness.Text) < -100 Then
            TextBoxBrightness.Text = -100
        End If
    End Sub

    Private Sub TextBoxContrast_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxContrast.LostFocus
        TextBoxContrast.Text = Val(TextBoxContrast.Text)

        If Val(TextBoxContrast.Text) > 100 Then
            TextBoxContrast.Text = 100
        ElseIf Val(TextBoxContrast.Text) < -100 Then
            TextBoxContrast.Text = -100
        End If
    End Sub

    Private Sub TextBoxChroma_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxChroma.LostFocus
        TextBoxChroma.Text = Val(TextBoxChroma.Text)

        If Val(TextBoxChroma.Text) > 100 Then
            TextBoxChroma.Text = 100
        ElseIf Val(TextBoxChroma.Text) < -100 Then
            TextBoxChroma.Text = -100
        End If
    End Sub

    Private Sub ComboPaperSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboPrintQuality.SelectedIndexChanged
        ' Despite its name, this handler reacts to ComboPrintQuality. High density can be chosen
        ' only at 600x600 (code 2); otherwise it is disabled and forced back to OFF.
        If CType(ComboPrintQuality.SelectedItem, ComboItem).Number = 2 Then
            ComboHighDensityPrint.Enabled = True
        Else
            ComboHighDensityPrint.Enabled = False
            ComboHighDensityPrint.SelectedIndex = 0
        End If
    End Sub

End Class
