Imports Xunit

''' <summary>
''' The print setting sample from its start (Load opens the DP-DS820 port and fills the combos):
''' live status, printing through the spooler, and the option rules of the form.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A new form is created for each test and disposed in Dispose.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
        ' The timer is stopped, so status fields change only when a test raises Timer1_Tick
        ' itself.
        form.Timer1.Enabled = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub TimerShowsPrinterStatus()
        WaitPrinterIdle()
        RaiseHandler(form, "Timer1_Tick")
        Assert.Equal("Idle", form.txtPrinterStatus.Text)
        ' Str puts a leading space before non-negative numbers, so the expected values are
        ' formatted the same way the form formats them.
        Assert.Equal(Str(SimulatedPrinter.MediaCounter), form.txtMediaCounter.Text)
        Assert.Equal(Str(SimulatedPrinter.MediaCounterH), form.txtMediaCounterH.Text)
        Assert.Equal(Str(SimulatedPrinter.CounterL), form.txtLifeCounter.Text)
    End Sub

    <Fact>
    Public Sub TimerSkipsTickWhileSpoolerHoldsJob()
        ' A held job keeps the queue busy, so CheckPrnJob reports a job and the tick leaves the
        ' status text unchanged. The Finally block cancels every job on the queue. Afterwards the
        ' check is False, and it is also False for an unknown printer.
        form.txtPrinterStatus.Text = "before"
        Dim job As String = Run("lp", "-d DP-DS820 -H hold /etc/hostname")
        Try
            Assert.True(CheckPrnJob("DP-DS820"))
            RaiseHandler(form, "Timer1_Tick")
            Assert.Equal("before", form.txtPrinterStatus.Text)
        Finally
            Run("cancel", "-a DP-DS820")
        End Try
        Assert.False(CheckPrnJob("DP-DS820"))
        Assert.False(CheckPrnJob("NoSuchPrinter"))
    End Sub

    <Fact>
    Public Sub PrintsQuantityWithPickedSettings()
        ' The paper is chosen by its text "(8x5)". A quantity of 4 must give one job with four
        ' pages, not four jobs, and the print button must be enabled again after printing.
        form.ComboPaperSize.SelectedIndex = form.ComboPaperSize.Items.Cast(Of Object).ToList().FindIndex(Function(i) i.ToString() = "(8x5)")
        form.ComboOrientation.SelectedIndex = 1
        form.ComboPrintQuality.SelectedIndex = 2
        form.ComboHighDensityPrint.SelectedIndex = 1
        form.ComboSharpness.SelectedIndex = 5
        form.NumericQuantity.Value = 4
        Dim before As String() = SpoolJobs()
        form.ButtonPrint.PerformClick()
        Dim job As String = NewJobs(before, 1).Single()
        Assert.Equal("360 576", JobMedia(job))   ' (8x5) turned to landscape
        Assert.Contains(" landscape ", job)
        Assert.Equal(4, job.Split({"%%Page: "}, StringSplitOptions.None).Length - 1)
        Assert.Contains("PrintQuality=600 YResolution=600", job)
        Assert.Contains("Sharpness=5", job)
        Assert.Contains("HighDensity=1", job)
        Assert.True(form.ButtonPrint.Enabled)
    End Sub

    <Fact>
    Public Sub ColorAdjustmentEnablesItsBoxes()
        ' Index 1 enables the adjustment boxes and index 0 disables them.
        form.ComboColorAdjustment.SelectedIndex = 1
        Assert.True(form.TextBoxGamma.Enabled And form.TextBoxChroma.Enabled)
        form.ComboColorAdjustment.SelectedIndex = 0
        Assert.False(form.TextBoxGamma.Enabled Or form.TextBoxBrightness.Enabled)
    End Sub

    <Fact>
    Public Sub AdjustmentsClampToHundred()
        ' LostFocus keeps the leading number and clamps it to the range -100 to 100. So "250"
        ' becomes 100, "-300x" becomes -100 and "12abc" becomes 12.
        form.TextBoxGamma.Text = "250"
        RaiseHandler(form, "TextBoxGamma_LostFocus")
        Assert.Equal("100", form.TextBoxGamma.Text)
        form.TextBoxContrast.Text = "-300x"
        RaiseHandler(form, "TextBoxContrast_LostFocus")
        Assert.Equal("-100", form.TextBoxContrast.Text)
        form.TextBoxBrightness.Text = "12abc"
        RaiseHandler(form, "TextBoxBrightness_LostFocus")
        Assert.Equal("12", form.TextBoxBrightness.Text)
    End Sub

    <Fact>
    Public Sub HighDensityOnlyAt600()
        ' High density stays enabled only at quality index 2. Moving to index 1 disables it and
        ' resets its choice to index 0.
        form.ComboPrintQuality.SelectedIndex = 2
        form.ComboHighDensityPrint.SelectedIndex = 1
        Assert.True(form.ComboHighDensityPrint.Enabled)
        form.ComboPrintQuality.SelectedIndex = 1
        Assert.False(form.ComboHighDensityPrint.Enabled)
        Assert.Equal(0, form.ComboHighDensityPrint.SelectedIndex)
    End Sub
End Class

''' <summary>The print-setting rules shared with 002 and 004: paper IDs and PrintSetting's mapping.</summary>
Public Class PrintSettingTests
    Public Sub New()
        ' Paper lookups go through Devmode1.PrinterName, so every test starts with DP-DS820
        ' selected.
        Devmode1.PrinterName = "DP-DS820"
    End Sub

    <Fact>
    Public Sub PaperIdsTellPapersApart()
        ' Known papers get distinct non-zero IDs, and an unknown paper gets 0. An unknown printer
        ' makes PAPER_A4 -1, and paper slot 32 has an empty name.
        Dim id5 As Integer = getPaperID("(8x5)")
        Dim id12 As Integer = getPaperID("(8x12)")
        Assert.NotEqual(0, id5)
        Assert.NotEqual(id5, id12)
        Assert.Equal(0, getPaperID("(9x9)"))
        Assert.Equal(id12, Paper.PAPER_8x12)
        Devmode1.PrinterName = "NoSuchPrinter"
        Assert.Equal(-1, Paper.PAPER_A4)
        Devmode1.PrinterName = "DP-DS820"
        Assert.Equal("", Paper.PaperSize(32).Name)
    End Sub

    <Fact>
    Public Sub PrintSettingMapsPageAndDriverFields()
        ' Orientation 1 leaves the page in portrait, and YResolution 600 becomes the page's Y
        ' resolution. OvercoatFinish is passed to the driver's settings for DP-DS820, and a paper
        ' size of 0 falls back to (8x12).
        Dim ps As New Devmode1.PRINT_SETTING With {.PaperSize = getPaperID("(6x8)"), .Orientation = 1, .PrintQuality = 300, .YResolution = 600, .OvercoatFinish = 3}
        Dim pd As New PrintDocument()
        Devmode1.PrintSetting(ps, pd)
        Assert.Equal("(6x8)", pd.DefaultPageSettings.PaperSize.PaperName)
        Assert.False(pd.DefaultPageSettings.Landscape)
        Assert.Equal(600, pd.DefaultPageSettings.PrinterResolution.Y)
        Assert.Equal(3, PrinterDriver.Settings("DP-DS820")("OvercoatFinish"))
        ps.PaperSize = 0
        Devmode1.PrintSetting(ps, pd)
        Assert.Equal("(8x12)", pd.DefaultPageSettings.PaperSize.PaperName)
    End Sub
End Class
