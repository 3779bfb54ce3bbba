Imports Xunit

''' <summary>The cutter setup sample from its start: the four Set groups and the test print.</summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new class instance for each Fact, so every test gets its own Form1, shown
    ''' here and disposed after the test.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub SetGroupsSendTheirCutSizes()
        form.cmdSet2.PerformClick()
        Dim second As String() = {form.txtImageSize2_1.Text, form.txtImageSize2_2.Text, form.txtImageSize2_3.Text, form.txtImageSize2_4.Text, form.txtImageSize2_5.Text, form.txtImageSize2_6.Text}
        ' Set 2 must copy its six size boxes, in order, into the first six of the printer's seven
        ' FullCutter slots.
        Assert.Equal(second.Select(Function(t) CInt(t)).ToArray(), SimulatedPrinter.FullCutter.Take(6).ToArray())
        form.txtImageSize4_scrap.Text = "7"
        form.cmdSet4.PerformClick()
        ' Set 4 writes the same slots again: slot 0 takes its first size, and the scrap box goes
        ' to the seventh slot, index 6.
        Assert.Equal(CInt(form.txtImageSize4_1.Text), SimulatedPrinter.FullCutter(0))
        Assert.Equal(7, SimulatedPrinter.FullCutter(6))
    End Sub

    <Fact>
    Public Sub RefusedSizesShowTheMessage()
        Using answerer As New DialogAnswerer()
            form.txtImageSize4_scrap.Text = "-1"
            form.cmdSet4.PerformClick()
            Assert.Equal("Set FullCutterSetupEX failed.", answerer.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub TestPrintLandsOn8x12()
        ' The spool folder is listed before the click so that only the job this click adds is
        ' checked.
        Dim before As String() = SpoolJobs()
        form.cmdPrint1.PerformClick()
        Dim job As String = NewJobs(before, 1).Single()
        ' A media box of 576 by 864 points at 72 points per inch is 8 by 12 inches.
        Assert.Equal("576 864", JobMedia(job))
        Assert.Contains("%%Pages: 1", job)
    End Sub
End Class
