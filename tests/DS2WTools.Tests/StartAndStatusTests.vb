Imports System.IO
Imports Microsoft.Win32
Imports Xunit

''' <summary>The maintenance tool's start, printer choice, File and Window menus, Status menu and Help.</summary>
Public Class StartAndStatusTests
    Implements IDisposable

    ''' <summary>
    ''' Every test in the class uses the same main window. MainForm shows the program's default
    ''' instance only when it is not yet visible, so the port opened at start is shared across
    ''' tests.
    ''' </summary>
    Private ReadOnly main As frmMain = MainForm()
    ''' <summary>
    ''' Each test gets its own answerer, which is released in Dispose. Tests set Answer or OnForm on
    ''' it before the step that brings up a dialog, and read message texts back from Messages.
    ''' </summary>
    Private ReadOnly answerer As New DialogAnswerer()

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
    End Sub

    <Fact>
    Public Sub StartOpensAndRegistersTheUsbPrinter()
        ' After start, the tool is expected to have picked the queue on USB001 and opened a port
        ' handle that is not negative. The simulated printer must have registered that same
        ' handle.
        Assert.Equal("USB001", GetCvPort.PrinterPortName)
        Assert.True(GetCvPort.CvPort >= 0)
        Assert.Equal(GetCvPort.CvPort, SimulatedPrinter.Registered)
        ' For this printer, only the CX2W error log entry is offered, and the developer menu stays
        ' hidden.
        Assert.True(main.mnuOptionErrorLogCX2W.Available)
        Assert.False(main.mnuOptionErrorLogCX2.Available)
        Assert.False(main.mnuDevTool.Available)
    End Sub

    <Fact>
    Public Sub WithoutUsbPrinterAsksAbortRetryIgnore()
        ' The queue's registry key is opened writable and its port is set to FILE:, so a fresh
        ' window finds no USB printer. The Finally block puts USB001 back so later tests still
        ' find the printer.
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(PrintersKey & "DP-DS820", True)
        key.SetValue("Port", "FILE:")
        ' Ignore is the button pressed on the abort/retry/ignore message, so the new window
        ' carries on starting with printer number 0.
        answerer.Answer = "Ignore"
        Try
            Using other As New frmMain()
                other.Show()
                Assert.Equal("A usable printer is not connected or the power is not on.", answerer.Messages.Single())
                Assert.Equal(0, GetCvPort.PrinterNum)
            End Using
        Finally
            key.SetValue("Port", "USB001")
        End Try
    End Sub

    <Fact>
    Public Sub TwoPrintersAskWhichAndPortSettingSwitches()
        ' SecondPrinter adds DP-DS820-2 on USB002, both as a queue and in the registry. Disposing
        ' it at the end of the Using block removes both again.
        Using SecondPrinter()
            ' With two USB printers, start opens the port setting dialog. This handler returns
            ' early for any other form; for the dialog it records the title and picks the second
            ' queue.
            answerer.OnForm = Sub(f)
                                  Dim dialog As frmPortSetting = TryCast(f, frmPortSetting)
                                  If dialog Is Nothing Then Return
                                  answerer.Messages.Add(dialog.Text)
                                  dialog.lstPrinter.SelectedItem = "DP-DS820-2"
                                  dialog.cmdOK.PerformClick()
                              End Sub
            Using other As New frmMain()
                other.Show()
                Assert.Equal("Select printer", answerer.Messages.Single())
                ' Choosing DP-DS820-2 at start moves the tool's port name to USB002.
                Assert.Equal("USB002", GetCvPort.PrinterPortName)
            End Using
            ' The port setting menu opens the same dialog. Picking the first queue must switch
            ' back both the tool's port name and the port the simulated printer holds for the
            ' tool's handle.
            answerer.OnForm = Sub(f)
                                  Dim dialog As frmPortSetting = TryCast(f, frmPortSetting)
                                  If dialog Is Nothing Then Return
                                  dialog.lstPrinter.SelectedItem = "DP-DS820"
                                  dialog.cmdOK.PerformClick()
                              End Sub
            main.mnuPortSetting.PerformClick()
            Assert.Equal("USB001", GetCvPort.PrinterPortName)
            Assert.Equal("USB001", SimulatedPrinter.PortOf(GetCvPort.CvPort))
        End Using
    End Sub

    <Fact>
    Public Sub OpensAnImageAndPrintsIt()
        ' AnswerFile types this bitmap's path into the next open dialog and presses Open once.
        ' Later dialogs are ignored by that handler.
        Dim file As String = Path.Combine(Path.GetTempPath(), "ds2w-open.bmp")
        Using bmp As New Bitmap(120, 80)
            bmp.Save(file, Imaging.ImageFormat.Bmp)
        End Using
        answerer.OnForm = AnswerFile(file)
        main.mnuFileOpen.PerformClick()
        ' The newest MDI child is the frame for the file just opened. Its caption is the file name
        ' without extension, and FilePath1 keeps the folder without the trailing separator.
        Dim frame As frmImageFrame = main.MdiChildren.OfType(Of frmImageFrame)().Last()
        Assert.Equal("ds2w-open", frame.Text)
        Assert.Equal(120, frame.PictureBox1.Image.Width)
        Assert.Equal(Path.GetTempPath().TrimEnd("/"c), FilePath1)
        ' The first paint fits the inside of the window, not its outer size, to the picture.
        Assert.True(PumpUntil(Function() frame.ClientSize = frame.PictureBox1.Size))

        ' Print acts on the active frame, so the frame is activated first. The Print dialog is
        ' then accepted through its AcceptButton.
        frame.Activate()
        answerer.OnForm = Sub(f) If f.Text = "Print" AndAlso f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick()
        ' The spool folder is listed before printing so NewJobs can pick out the single job this
        ' print adds. That job must hold exactly one page.
        Dim before As String() = SpoolJobs()
        main.mnuFilePrint.PerformClick()
        Assert.Contains("%%Pages: 1", NewJobs(before, 1).Single())

        ' Another type, here an upper-case extension, opens a frame without a picture; printing it
        ' is cancelled.
        Dim upper As String = Path.Combine(Path.GetTempPath(), "ds2w-upper.BMP")
        IO.File.Copy(file, upper, True)
        answerer.OnForm = AnswerFile(upper)
        main.mnuFileOpen.PerformClick()
        ' The newest frame is activated so the second print acts on it and not on the first frame.
        main.MdiChildren.OfType(Of frmImageFrame)().Last().Activate()
        answerer.OnForm = Sub(f) If f.Text = "Print" AndAlso f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick()
        main.mnuFilePrint.PerformClick()
    End Sub

    <Fact>
    Public Sub StatusMenuShowsThePrinter()
        ' The test waits until the simulated printer is idle, because the status window is
        ' expected to read Idle.
        WaitPrinterIdle()
        main.mnuPrinterStatus.PerformClick()
        ' Get fills the text box on the default instance, which is the same form the menu opened.
        Forms.frmPrinterStatus.cmdGet.PerformClick()
        Assert.Equal("Idle", Forms.frmPrinterStatus.txtPrinterStatus.Text)

        main.mnuROMVersion.PerformClick()
        Assert.Equal(SimulatedPrinter.Firmware, Forms.frmROMVersion.Text1.Text)

        main.mnuRibbonStatus.PerformClick()
        Forms.frmRibbonStatus.cmdGet.PerformClick()
        ' Media size, counter, lot number and yellow offset all come from the simulated printer's
        ' state.
        Assert.Equal("8x12 [SD]", Forms.frmRibbonStatus.txtMediaSize.Text)
        Assert.Equal(CStr(SimulatedPrinter.MediaCounter), Forms.frmRibbonStatus.txtRibbonCounter.Text)
        Assert.Equal("202612", Forms.frmRibbonStatus.txtRibbonLotNo.Text)
        Assert.Equal("0", Forms.frmRibbonStatus.txtOffsetYellow.Text)
    End Sub

    <Fact>
    Public Sub PrintSheetsCounterReadsAndClears()
        main.mnuOptionPrintSheetsCounter.PerformClick()
        Forms.frmPrintSheetsCounter.cmdGet.PerformClick()
        Assert.Equal(CStr(SimulatedPrinter.CounterL), Forms.frmPrintSheetsCounter.labCounterL.Text)
        ' Counter A is set to 5 first, so clearing it visibly turns the label to 0. Clearing
        ' counter M is checked on the simulated printer itself rather than on the form.
        SimulatedPrinter.CounterA = 5
        Forms.frmPrintSheetsCounter.cmdClearA.PerformClick()
        Assert.Equal("0", Forms.frmPrintSheetsCounter.labCounterA.Text)
        Forms.frmPrintSheetsCounter.cmdClearM.PerformClick()
        Assert.Equal(0, SimulatedPrinter.CounterM)
        Forms.frmPrintSheetsCounter.cmdGetHeadCount.PerformClick()
        ' The head counter label shows the simulated maintenance value converted to an integer.
        Assert.Equal(CStr(CInt(SimulatedPrinter.Maintenance("HeadCounter"))), Forms.frmPrintSheetsCounter.labHeadCounter.Text)
    End Sub

    <Fact>
    Public Sub WindowCascadeAndAbout()
        ' About's title is the product name and it has an icon. Cascade must leave About among the
        ' MDI children, so About opens as a child of the main window.
        main.mnuHelpAbout.PerformClick()
        Assert.Equal(main.ProductName, Forms.frmAbout.lblTitle.Text)
        Assert.NotNull(Forms.frmAbout.picIcon.Image)
        main.mnuWindowCascade.PerformClick()
        Assert.Contains(Forms.frmAbout, main.MdiChildren)
    End Sub

    <Fact>
    Public Sub ParseFileNameSplitsPathNameAndType()
        ' ParseFileName fills the structure passed by reference: the folder without its trailing
        ' slash, the name without the dot, and the type after the dot.
        Dim fn As New FNStructType
        ParseFileName("/data/cwd/V0100.cwd", fn)
        Assert.Equal({"/data/cwd", "V0100", "cwd"}, {fn.path, fn.Name, fn.Type})
        ' An empty path clears all three fields of the same structure, so nothing from the
        ' previous call survives.
        ParseFileName("", fn)
        Assert.Equal({"", "", ""}, {fn.path, fn.Name, fn.Type})
    End Sub

    <Fact>
    Public Sub StatusDecodingByGroup()
        ' &H10003 has no text of its own and decodes to Unknown.
        Assert.Equal("Standby Mode", Convert_APIStatusToStr(&H18000))
        Assert.Equal("Paper Jam", Convert_APIStatusToStr(&H20002))
        Assert.Equal("Unknown", Convert_APIStatusToStr(&H10003))
        ' The simulated status is set before the window reads it, and Cover Open is then shown in
        ' red. The Finally block restores IdleStatus so later tests see an idle printer.
        SimulatedPrinter.Status = &H20001
        Try
            main.mnuPrinterStatus.PerformClick()
            Forms.frmPrinterStatus.cmdGet.PerformClick()
            Assert.Equal("Cover Open", Forms.frmPrinterStatus.txtPrinterStatus.Text)
            Assert.Equal(Color.Red.ToArgb(), Forms.frmPrinterStatus.txtPrinterStatus.ForeColor.ToArgb())
        Finally
            SimulatedPrinter.Status = SimulatedPrinter.IdleStatus
        End Try
    End Sub
End Class
