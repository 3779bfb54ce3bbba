Imports System.IO
Imports Microsoft.Win32
Imports Xunit

''' <summary>
''' The colour sample tool from its start (in 006_PanoramaColorSampleTool/src/bin, where its
''' relative paths resolve): printer choice, settings in HKCU\Software\PanoramaColorSampleApp,
''' duties from the LUT, and printing the two samples.
''' </summary>
Public Class FormColorSampleToolTests
    Implements IDisposable

    ''' <summary>
    ''' StartIn deletes this settings key before each test, so each form starts from its default
    ''' settings.
    ''' </summary>
    Private Const RegKey As String = "Software\PanoramaColorSampleApp"
    ''' <summary>
    ''' The answerer's handler picks DP-DS820 whenever the port selecter dialog appears, including
    ''' at start.
    ''' </summary>
    Private ReadOnly answerer As New DialogAnswerer(AddressOf ChoosePrinter)
    Private form As FormColorSampleTool

    Public Sub New()
        ' The working directory and registry are prepared before the form is created, so relative
        ' paths and the settings read at load see the fresh state.
        StartIn("006_PanoramaColorSampleTool", RegKey)
        form = StartForm()
    End Sub

    Private Function StartForm() As FormColorSampleTool
        Dim f As New FormColorSampleTool()
        f.Show()
        ' The timer is disabled after Show, so status labels change only when a test raises
        ' Timer_Mon_Tick itself.
        f.Timer_Mon.Enabled = False
        Return f
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        answerer.Dispose()
    End Sub

    ''' <summary>
    ''' Invoke runs a private instance method of the form by name, always passing the single
    ''' argument False.
    ''' </summary>
    Private Sub Invoke(ByVal method As String)
        GetType(FormColorSampleTool).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, New Object() {False})
    End Sub

    <Fact>
    Public Sub StartShowsPrinterStatusAndFirmware()
        WaitPrinterIdle()
        Assert.Equal("DP-DS820", form.Label_PrinterName.Text)
        Assert.Equal(SimulatedPrinter.Firmware, form.Label_FirmVer.Text)
        ' Raising the tick handler directly reads the printer status once.
        RaiseHandler(form, "Timer_Mon_Tick")
        Assert.Equal("Idle", form.Label_PrinterSts.Text)
        Assert.NotNull(form.PictureBox_SrcImg.Image)
        Assert.True(form.Button_ProcAndPrint.Enabled)
    End Sub

    <Fact>
    Public Sub SettingsKeptInRegistry()
        ' Closing the form stores these values, and the new form created by StartForm reads them
        ' back from the registry.
        form.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
        form.ComboBox_Resolution.SelectedIndex = 1
        form.Numeric_Img2C.Value = 0.5D
        form.Close()
        form = StartForm()
        Assert.Equal("..\..\ParameterFiles\LUTData_0010.csv", form.TextBox_LUTFilename.Text)
        Assert.Equal(1, form.ComboBox_Resolution.SelectedIndex)
        Assert.Equal(0.5D, form.Numeric_Img2C.Value)
    End Sub

    <Fact>
    Public Sub DutiesReadFromLUTPosition()
        Dim lut As String = Path.Combine(Path.GetTempPath(), "duty-lut.csv")
        ' The file has a comment line and two rows. With scale 600 and position 300, the duties
        ' are expected midway between the rows: Img1Y is (0.8+1.0)/2 = 0.9, Img1C is (1.0+1.2)/2 =
        ' 1.1, Img2Y is 1.1 and Img2C is 0.9.
        File.WriteAllText(lut, "# lhsY,lhsM,lhsC,rhsY,rhsM,rhsC" & vbCrLf & "0.8,0.9,1.0,1.0,0.9,0.8" & vbCrLf & "1.0,1.1,1.2,1.2,1.1,1.0" & vbCrLf)
        form.TextBox_LUTFilename.Text = lut
        form.Numeric_Scale.Value = 600
        form.Numeric_LUTPos.Value = 300
        form.Button_SetDutyParam.PerformClick()
        Assert.Equal(0.9D, form.Numeric_Img1Y.Value)
        Assert.Equal(1.1D, form.Numeric_Img1C.Value)
        Assert.Equal(1.1D, form.Numeric_Img2Y.Value)
        Assert.Equal(0.9D, form.Numeric_Img2C.Value)
    End Sub

    <Fact>
    Public Sub SamplesTakeTheirDuties()
        form.Numeric_Img1Y.Value = 1D : form.Numeric_Img1M.Value = 1D : form.Numeric_Img1C.Value = 1D
        form.Numeric_Img2Y.Value = 0.5D : form.Numeric_Img2M.Value = 0.5D : form.Numeric_Img2C.Value = 0.5D
        Invoke("ProcSampleImage")
        Dim samples As Bitmap() = CType(GetField(form, "sBmpSampleTbl"), Bitmap())
        Dim full As Color = samples(0).GetPixel(5, 5), half As Color = samples(1).GetPixel(5, 5)
        ' The half-duty sample sits half as far from white as the full one. For example, a full
        ' red of 55 is 200 below white, so the half sample's red is 255 - 100 = 155.
        Assert.Equal(255 - Math.Round((255 - full.R) * 0.5), CDbl(half.R))
        Assert.Equal(255 - Math.Round((255 - full.B) * 0.5), CDbl(half.B))
    End Sub

    <Fact>
    Public Sub PrintsBothSamplesAndTheInvertedJob()
        ' With rotation on, one click must add two jobs. Each job has two pages on "576 432"
        ' media, Img1Y ends at 0.86, and no message is shown.
        form.CheckBox_RotatePrint.Checked = True
        Dim before As String() = SpoolJobs()
        form.Button_ProcAndPrint.PerformClick()
        Dim jobs As List(Of String) = NewJobs(before, 2)
        Assert.Equal(2, jobs.Count)
        Assert.All(jobs, Sub(j) Assert.Equal("576 432", JobMedia(j)))
        Assert.All(jobs, Sub(j) Assert.Contains("%%Pages: 2", j))
        Assert.Equal(0.86D, form.Numeric_Img1Y.Value)
        Assert.Empty(answerer.Messages)
    End Sub
End Class
