Imports System.Reflection
Imports Xunit

''' <summary>
''' Each job of the status sample, run through Form1 as the program starts it (Load opens the
''' port of the installed DP-DS820), clicking its buttons and reading TextBox_Result.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so every test gets its own Form1
    ''' and the DS820 value that its Load stored.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        ' Showing the form raises Load, so the printer port is open before any test clicks a
        ' button.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test, which releases the form that test created.
        form.Dispose()
    End Sub

    ''' <summary>
    ''' PerformClick runs the button's Click handler synchronously, so TextBox_Result already holds
    ''' that handler's output when it is read on the next line.
    ''' </summary>
    Private Function Click(ByVal button As Button) As String
        button.PerformClick()
        Return form.TextBox_Result.Text
    End Function

    <Fact>
    Public Sub ReadsPrinterInformation()
        ' Expected texts are matched exactly, including the double space some handlers put before
        ' numeric values, so any change in the form's formatting fails these asserts.
        Assert.Equal("GetFirmwVersion() value: " & SimulatedPrinter.Firmware, Click(form.btnGetFirmVersion))
        Assert.Equal("GetResolutionH() value:  300", Click(form.btnGetResolutionH))
        ' Only the prefix "510" is checked; the rest of the media text is not fixed by this test.
        Assert.StartsWith("GetMedia() value: 510", Click(form.btnGetMedia))
        Assert.Equal("GetSerialNo() value: " & SimulatedPrinter.SerialNo, Click(form.btnGetSerialNo))
        Assert.Equal("GetPanoramaPrintable() value:  1", Click(form.btnGetPanoramaPrintable))
        Assert.Equal("GetSensorInfo() value: " & SimulatedPrinter.SensorInfo, Click(form.btnGetSensorInfo))
    End Sub

    <Fact>
    Public Sub DecodesStatusGroups()
        ' Each status code maps to the text the status button should show. &H10003 expects an
        ' empty text after the prefix.
        Dim cases As New Dictionary(Of Integer, String) From {
            {&H10001, "Idle"}, {&H18000, "Standby Mode"}, {&H20002, "Paper Jam"}, {&H40008, "Cutter Error"},
            {&H80004, "SYSTEM ERROR"}, {&H100000, "FLSHPROG MODE"}, {&H10003, ""}}
        ' SimulatedPrinter.Status is shared state, so the Finally block puts it back to idle even
        ' when an assertion fails partway through the loop, and later tests start from an idle
        ' printer.
        Try
            For Each c In cases
                SimulatedPrinter.Status = c.Key
                Assert.Equal("GetStatus() value: " & c.Value, Click(form.btnGetStatus))
            Next
        Finally
            SimulatedPrinter.Status = SimulatedPrinter.IdleStatus
        End Try
    End Sub

    <Fact>
    Public Sub ClearsAndSetsCounters()
        ' Each counter is cleared before it is read, so 0 is expected. P is set from Text_CounterP
        ' and read back as 77. L and Matte are only compared with the simulator's own values.
        Assert.Equal("SetClearCounterA() result: True", Click(form.btnSetClearCounterA))
        Assert.Equal("GetCounterA() value:  0", Click(form.btnGetCounterA))
        Click(form.btnSetClearCounterB)
        Assert.Equal("GetCounterB() value:  0", Click(form.btnGetCounterB))
        Click(form.btnSetClearCounterM)
        Assert.Equal("GetCounterM() value:  0", Click(form.btnGetCounterM))
        form.Text_CounterP.Text = "77"
        Assert.Equal("SetCounterP() result: True", Click(form.btnSetCounterP))
        Assert.Equal("GetCounterP() value:  77", Click(form.btnGetCounterP))
        Assert.Equal("GetCounterL() value:  " & SimulatedPrinter.CounterL, Click(form.btnGetCounterL))
        Assert.Equal("GetCounterMatte() value:  " & SimulatedPrinter.CounterMatte, Click(form.btnGetCounterMatte))
    End Sub

    <Fact>
    Public Sub ReadsMediaInformation()
        Assert.Equal("GetMediaCounter() value:  " & SimulatedPrinter.MediaCounter, Click(form.btnGetMediaCounter))
        Assert.Equal("GetMediaCounterH() value:  " & SimulatedPrinter.MediaCounterH, Click(form.btnGetMediaCounterH))
        Assert.Equal("GetInitialMediaCount() value:  " & SimulatedPrinter.InitialMediaCount, Click(form.btnGetInitialMediaCount))
        Assert.Equal("GetMediaColorOffset() value: 0A0A0A0A", Click(form.btnGetMediaColorOffset))
        Assert.Equal("GetMediaLotNo() value: " & SimulatedPrinter.MediaLotNo, Click(form.btnGetMediaLotNo))
        ' The class reply is expected to be "(1)1" followed by a null character. Only that prefix
        ' is checked.
        Assert.StartsWith("GetRfidMediaClass() value: (1)1" & vbNullChar, Click(form.btnGetRfidMediaClass))
        Assert.StartsWith("GetRfidReserveData() value: (16)" & SimulatedPrinter.RfidReserve, Click(form.btnGetRfidReserveData))
    End Sub

    <Fact>
    Public Sub ReadsAndClearsColorData()
        Assert.Equal("GetColorDataVersion() value: " & SimulatedPrinter.Cwd("0,1")(0), Click(form.btnGetColorDataVersion))
        ' The checksum output spans several CRLF-separated lines. Empty entries are dropped, and
        ' the second line (index 1) is compared with entry 1 of Cwd("1,1").
        Dim perRes As String() = Click(form.btnGetColorDataChecksumRes).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal("GetColorDataChecksumRes() value: " & SimulatedPrinter.Cwd("1,1")(1), perRes(1))
        ' The same button is clicked twice, and each click's output is checked for a different
        ' media line.
        Assert.Contains("[Media = PP ] " & SimulatedPrinter.Cwd("2,3")(0), Click(form.btnGetColorDataVersionResEX))
        Assert.Contains("[Media = SD ] " & SimulatedPrinter.Cwd("2,1")(0), Click(form.btnGetColorDataVersionResEX))
        ' The clear has to come before the two reads that follow. They then expect checksum "0000"
        ' and an empty version.
        Assert.Equal("SetColorDataClear() result: True", Click(form.btnSetColorDataClear))
        Assert.Equal("GetColorDataChecksum() value: 0000", Click(form.btnGetColorDataChecksum))
        Assert.Equal("GetColorDataVersion() value: ", Click(form.btnGetColorDataVersion))
    End Sub

    <Fact>
    Public Sub SettingsReachThePrinter()
        Assert.Equal("SetUSBSerialEnable() result: True", Click(form.btnSetUSBSerialEnable))
        Assert.Equal("GetUSBSerialEnable() value: 1", Click(form.btnGetUSBSerialEnable))
        form.TextBox_Min.Text = "30"
        Click(form.btnSetStandbyTime)
        Assert.Equal("GetStandbyTime() value:  30", Click(form.btnGetStandbyTime))
        Click(form.btnSetEndKeepMode)
        Assert.Equal("GetEndKeepMode() value:  1", Click(form.btnGetEndKeepMode))
        Assert.Equal("SetCutterMode(CUTTER_MODE_NONSCRAP) result: True", Click(form.btnSetCutterMode))
        ' CutterMode, OvercoatFinish and PrintSpeed are checked by reading the simulator's fields
        ' directly, not through a Get button.
        Assert.Equal(1, SimulatedPrinter.CutterMode)
        Click(form.btnSetOvercoatFinish)
        Assert.Equal(1, SimulatedPrinter.OvercoatFinish)
        Click(form.btnSetPrintSpeed)
        Assert.Equal(3, SimulatedPrinter.PrintSpeed)
        Dim boxes() As TextBox = {form.TextBox_Cut1, form.TextBox_Cut2, form.TextBox_Cut3, form.TextBox_Cut4, form.TextBox_Cut5, form.TextBox_Cut6}
        ' The six cut boxes get 100 to 105, and the first six FullCutter entries must equal those
        ' numbers in the same order.
        For i As Integer = 0 To 5
            boxes(i).Text = CStr(100 + i)
        Next
        Assert.Equal("SetFullCutterSetup() result: True", Click(form.btnSetFullCutterSetup))
        Assert.Equal({100, 101, 102, 103, 104, 105}, SimulatedPrinter.FullCutter.Take(6).ToArray())
        form.TextBox_CutExDS.Text = "12"
        Assert.Equal("SetFullCutterSetupEx() result: True", Click(form.btnSetFullCutterSetupEX))
        ' The Ex setup writes 12 into FullCutter(6), the seventh entry, after the six from the
        ' previous step.
        Assert.Equal(12, SimulatedPrinter.FullCutter(6))
    End Sub

    <Fact>
    Public Sub FailingHandleShowsError()
        ' Reflection overwrites the private DS820 field with 99. Get handlers are then expected to
        ' show "ERROR!" and the Set handler "False". Because each test has its own form, this
        ' change does not reach other tests.
        GetType(Form1).GetField("DS820", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, 99)
        Assert.Equal("GetFirmwVersion() value: ERROR!", Click(form.btnGetFirmVersion))
        Assert.Equal("GetStatus() value: ERROR!", Click(form.btnGetStatus))
        Assert.Equal("GetCounterL() value: ERROR!", Click(form.btnGetCounterL))
        Assert.Equal("SetClearCounterA() result: False", Click(form.btnSetClearCounterA))
    End Sub
End Class
