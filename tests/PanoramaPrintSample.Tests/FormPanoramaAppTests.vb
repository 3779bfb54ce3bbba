Imports System.IO
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The panorama print sample from its start: the printer chosen in the port dialog, settings in
''' HKCU\Software\PanoramaSampleApp, parameter files and image, and the panorama print itself.
''' The program is started from 003_PanoramaPrintSample/src/bin, where its relative paths resolve.
''' </summary>
Public Class FormPanoramaAppTests
    Implements IDisposable

    ''' <summary>
    ''' StartIn deletes this key before each test, so the defaults checked below are the ones the
    ''' form loads without saved settings.
    ''' </summary>
    Private Const RegKey As String = "Software\PanoramaSampleApp"
    ''' <summary>
    ''' ChoosePrinter answers the port selecter with DP-DS820 whenever it appears, both at start and
    ''' from the menu.
    ''' </summary>
    Private ReadOnly answerer As New DialogAnswerer(AddressOf ChoosePrinter)
    Private form As FormPanoramaApp

    Public Sub New()
        StartIn("003_PanoramaPrintSample", RegKey)
        form = StartForm()
    End Sub

    Private Function StartForm() As FormPanoramaApp
        Dim f As New FormPanoramaApp()
        f.Show()
        f.Timer_Mon.Enabled = False
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        answerer.Dispose()
    End Sub

    ''' <summary>
    ''' Print waits for one job per division per copy. For example, 2 divisions and 1 copy give 2
    ''' jobs.
    ''' </summary>
    Private Function Print() As List(Of String)
        Dim before As String() = SpoolJobs()
        form.Button_ProcAndPrint.PerformClick()
        Return NewJobs(before, CInt(form.Numeric_NumOfDiv.Value) * CInt(form.CopyUpDown.Value))
    End Function

    <Fact>
    Public Sub StartChoosesPrinterAndTimerShowsStatus()
        WaitPrinterIdle()
        Assert.Equal("DP-DS820", form.Label_PrinterName.Text)
        ' One tick fills status, media class, temperature 25 and humidity 50 from the simulated
        ' printer. Reopening the port dialog keeps the same printer.
        RaiseHandler(form, "Timer_Mon_Tick")
        Assert.Equal("Idle", form.Label_PrinterSts.Text)
        Assert.Equal("SD", form.Label_MediaClass.Text)
        Assert.Equal("25", form.Label_CorrSensTempVal.Text)
        Assert.Equal("50", form.Label_CorrSensHumidVal.Text)
        form.PortSettingRToolStripMenuItem.PerformClick()
        Assert.Equal("DP-DS820", form.Label_PrinterName.Text)
        Assert.Equal({"6x8", "8x10", "8x12", "A4"}, form.ComboBox1.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub SettingsKeptInRegistryAndReset()
        Assert.Equal("..\..\ParameterFiles\LUTData820_0010.csv", form.TextBox_LUTFilename.Text)
        Assert.Equal("..\..\ParameterFiles\ICCTblData_0021_SD.csv", form.TextBox_ICCTblFilename.Text)
        form.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
        form.ComboBox_Resolution.SelectedIndex = 1
        form.Numeric_NumOfDiv.Value = 3
        ' StoreReg is called directly to write the settings before the form is disposed. The new
        ' form reads them back, and Initialize Settings then restores the defaults: the 820 LUT
        ' path, resolution index 0 and 2 divisions.
        GetType(FormPanoramaApp).GetMethod("StoreReg", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, Nothing)
        form.Dispose()
        form = StartForm()
        Assert.Equal("..\..\ParameterFiles\LUTData_0010.csv", form.TextBox_LUTFilename.Text)
        Assert.Equal(1, form.ComboBox_Resolution.SelectedIndex)
        Assert.Equal(3D, form.Numeric_NumOfDiv.Value)
        form.InitializeSettingsToolStripMenuItem.PerformClick()
        Assert.Equal("..\..\ParameterFiles\LUTData820_0010.csv", form.TextBox_LUTFilename.Text)
        Assert.Equal(0, form.ComboBox_Resolution.SelectedIndex)
        Assert.Equal(2D, form.Numeric_NumOfDiv.Value)
    End Sub

    <Fact>
    Public Sub TypedImagePathIsLoadedAndShown()
        Assert.NotNull(form.PictureBox_SrcImg.Image)
        Dim file As String = Path.Combine(Path.GetTempPath(), "panorama-typed.bmp")
        Using bmp As New Bitmap(802, 200)
            bmp.Save(file)
        End Using
        ' Typing a path loads the image at once. An image 802 wide becomes 800 wide, the largest
        ' multiple of 4 not above 802.
        form.TextBox_SrcImgFilename.Text = file
        ' The width is trimmed to a multiple of 4.
        Assert.Equal(800, CType(GetField(form, "sBmpSrc"), Bitmap).Width)
        Assert.True(form.Button_ProcAndPrint.Enabled)
    End Sub

    <Fact>
    Public Sub PanelsOverlapByTheOverlapWidth()
        Dim file As String = Path.Combine(Path.GetTempPath(), "panorama-gradient.bmp")
        ' A red-to-blue gradient gives every column a different colour, so overlapping columns can
        ' be matched.
        Using bmp As New Bitmap(1600, 400), g As Graphics = Graphics.FromImage(bmp),
              brush As New Drawing2D.LinearGradientBrush(New Point(0, 0), New Point(1600, 0), Color.Red, Color.Blue)
            g.FillRectangle(brush, 0, 0, 1600, 400)
            bmp.Save(file)
        End Using
        form.TextBox_SrcImgFilename.Text = file
        ' DevidePanoramaImage fills sBmpPanoramaTbl. The 1600 x 400 picture must split into two
        ' panels of 2436 x 1844.
        GetType(FormPanoramaApp).GetMethod("DevidePanoramaImage", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, Nothing)
        Dim panels As Bitmap() = CType(GetField(form, "sBmpPanoramaTbl"), Bitmap())
        Assert.Equal(2, panels.Length)
        Assert.Equal(New Size(2436, 1844), panels(0).Size)
        ' Overlap 2.0 x 300 dots: the last 600 columns of panel 0 are the first 600 of panel 1.
        For Each x As Integer In {0, 299, 599}
            ' 2436 - 600 = 1836, so x = 599 compares column 2435 of panel 0 with column 599 of
            ' panel 1.
            Assert.Equal(panels(0).GetPixel(2436 - 600 + x, 896), panels(1).GetPixel(x, 896))
        Next
        ' Panel 0's first column differs from panel 1's last column, so the two panels are not the
        ' same picture.
        Assert.NotEqual(panels(0).GetPixel(0, 896), panels(1).GetPixel(2435, 896))
    End Sub

    <Fact>
    Public Sub PanoramaPrintsEachPanelOnChosenPaper()
        ' With the default 2 divisions and 1 copy, two jobs arrive on "576 432" media and panorama
        ' mode is started. The print button is shown again afterwards.
        Dim jobs As List(Of String) = Print()
        Assert.Equal(2, jobs.Count)
        Assert.All(jobs, Sub(j) Assert.Equal("576 432", JobMedia(j)))
        Assert.True(SimulatedPrinter.PanoramaStart)
        Assert.Empty(answerer.Messages)
        Assert.True(form.Button_ProcAndPrint.Visible)
    End Sub

    <Fact>
    Public Sub CancelStopsBeforeTheNextCopy()
        ' Two copies make the expected count 4. The handler presses Button2 when it is passed the
        ' form while the print button is hidden, and only the first copy's 2 jobs arrive.
        form.CopyUpDown.Value = 2
        answerer.OnForm = Sub(f) If f Is form AndAlso Not form.Button_ProcAndPrint.Visible Then form.Button2.PerformClick()
        Dim before As String() = SpoolJobs()
        form.Button_ProcAndPrint.PerformClick()
        Assert.Equal(2, NewJobs(before, 4).Count)
    End Sub

    <Fact>
    Public Sub MissingParameterFileOrSensorGivesItsMessage()
        ' The LUT path is saved here so the second part of the test can put it back.
        Dim lut As String = form.TextBox_LUTFilename.Text
        form.TextBox_LUTFilename.Text = "..\..\ParameterFiles\NoSuchLUT.csv"
        Dim before As String() = SpoolJobs()
        form.Button_ProcAndPrint.PerformClick()
        ' A LUT path that does not exist stops the process with its message, and no job reaches
        ' the spool folder.
        Assert.Equal("Failed in panorama image process. " & vbCrLf & "<< Invalid Look-Up Table file name or path. >>", answerer.Messages.Single())
        Assert.Empty(SpoolJobs().Except(before))

        ' No sensor reading: the correction is not made, and nothing is printed.
        form.TextBox_LUTFilename.Text = lut
        answerer.Messages.Clear()
        ' Temperature is restored in the Finally block before the assertions, so a failed
        ' assertion still leaves later tests with a reading.
        SimulatedPrinter.Temperature = Single.NaN
        Try
            form.Button_ProcAndPrint.PerformClick()
        Finally
            SimulatedPrinter.Temperature = 25
        End Try
        Assert.Equal("Failed in panorama image process. " & vbCrLf & "<< Internal error. >>", answerer.Messages.Single())
        Assert.Empty(SpoolJobs().Except(before))
    End Sub
End Class
