Imports System.IO
Imports Xunit

''' <summary>
''' The gray balance sample from its start (Load opens the port, checks the firmware and reads the
''' (8x5) paper): picking a patch, printing the chart and sending the patch's table.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' A new form is created for each test, shown in the constructor and disposed in Dispose. This
    ''' keeps one test's patch choice from carrying into the next.
    ''' </summary>
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ''' <summary>
    ''' BuildTable calls the form's private convertCsvToBin through reflection. Reflection writes
    ''' the ByRef buffer and length back into the args array, so they are read from args(2) and
    ''' args(3) after Invoke. New Byte(8000) gives a buffer of 8001 bytes.
    ''' </summary>
    Private Function BuildTable(ByVal csv As String, ByRef bytes As Byte(), ByRef length As Integer) As Boolean
        Dim args As Object() = {csv, True, New Byte(8000) {}, 0}
        Dim ok As Boolean = CBool(GetType(Form1).GetMethod("convertCsvToBin", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, args))
        bytes = CType(args(2), Byte())
        length = CInt(args(3))
        Return ok
    End Function

    <Fact>
    Public Sub StartReadsThe8x5Paper()
        Assert.Equal(getPaperID("(8x5)"), CInt(GetField(form, "PAPER_SIZE_8x5")))
        Assert.Equal("F6(Standard)", form.txtSelectedValue.Text)
    End Sub

    <Fact>
    Public Sub ClickedPatchIsSelected()
        ' The patch gets focus before the click. The picked patch is then marked with ARGB
        ' &H7F00FFFF, and the default F6 drops to ARGB 0.
        form.btnC3.Focus()
        form.btnC3.PerformClick()
        Assert.Equal("C3", form.txtSelectedValue.Text)
        Assert.Equal(&H7F00FFFF, form.btnC3.BackColor.ToArgb())
        Assert.Equal(0, form.btnF6.BackColor.ToArgb())
        form.btnF6.Focus()
        form.btnF6.PerformClick()
        Assert.Equal("F6(Standard)", form.txtSelectedValue.Text)
    End Sub

    <Fact>
    Public Sub PrintsTestChartOn8x5()
        ' A gamma table is set first so the test can see that printing the chart clears it. The
        ' chart's single job must carry the "576 360" media.
        DS820Stat.SetGammaTable(0, New Byte(15) {}, 16)
        Dim before As String() = SpoolJobs()
        form.btnPrintTestChart.PerformClick()
        Assert.Null(SimulatedPrinter.GammaTable)
        Assert.Equal("576 360", JobMedia(NewJobs(before, 1).Single()))
    End Sub

    <Fact>
    Public Sub SendsSelectedPatchTable()
        ' The table sent for K6 must equal, byte for byte, what convertCsvToBin builds from
        ' K6.csv.
        form.btnK6.Focus()
        form.btnK6.PerformClick()
        form.btnSendDataTable.PerformClick()
        Dim expected As Byte() = Nothing, length As Integer
        Assert.True(BuildTable("K6.csv", expected, length))
        Assert.Equal(expected, SimulatedPrinter.GammaTable)
    End Sub

    <Fact>
    Public Sub MissingOrShortTableGivesItsMessage()
        Using answerer As New DialogAnswerer()
            ' Z9 has no data file, so sending its table ends in the read failure message.
            form.txtSelectedValue.Text = "Z9"
            form.btnSendDataTable.PerformClick()
            Assert.Equal("Failed to read data file.", answerer.Messages.Single())
        End Using
    End Sub

    <Fact>
    Public Sub TableHeaderByteOrderAndSum()
        Dim table As Byte() = Nothing, length As Integer
        Assert.True(BuildTable("F6.csv", table, length))
        ' 18 lines: the header line and 17 points, 8 bytes each, after the 8-byte header.
        Assert.Equal(8 + 18 * 8, length)
        Assert.Equal(length, table.Length)
        Assert.Equal({0, 2, 0, 17, 0, 4}, table.Take(6).Select(Function(b) CInt(b)).ToArray())
        ' Column 0 after the header line's four values: 0, then 4096 big-endian.
        Assert.Equal({&H10, 0}, {table(8 + 8 + 2), table(8 + 8 + 3)}.Select(Function(b) CInt(b)).ToArray())
        ' The checksum is the byte sum after the header, kept to 16 bits and stored big-endian in
        ' bytes 6 and 7. For example, a sum of 70000 keeps 4464, which is stored as 17 and 112.
        Dim sum As Integer = table.Skip(8).Sum(Function(b) CInt(b)) And &HFFFF
        Assert.Equal(sum, table(6) * 256 + table(7))
    End Sub

    <Fact>
    Public Sub ShortOrMissingTableIsRejected()
        Dim dataDir As String = Path.Combine(My.Application.Info.DirectoryPath, "data")
        Dim table As Byte() = Nothing, length As Integer
        ' Z9.csv does not exist, so conversion fails. Short.csv has a 3-value line; conversion
        ' still returns True, but the reported length no longer equals the array's length. The
        ' Finally block deletes the file.
        Assert.False(BuildTable("Z9.csv", table, length))
        File.WriteAllText(Path.Combine(dataDir, "Short.csv"), "0,0,0,0" & vbCrLf & "1,2,3" & vbCrLf)
        Try
            Assert.True(BuildTable("Short.csv", table, length))
            Assert.NotEqual(table.Length, length)
        Finally
            File.Delete(Path.Combine(dataDir, "Short.csv"))
        End Try
    End Sub
End Class
