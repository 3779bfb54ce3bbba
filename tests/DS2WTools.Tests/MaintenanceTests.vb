Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>The maintenance jobs of the Control Data and Option menus, and the rules under them.</summary>
Public Class MaintenanceTests
    Implements IDisposable

    Private ReadOnly main As frmMain = MainForm()
    Private ReadOnly answerer As New DialogAnswerer()
    ''' <summary>
    ''' Each test instance makes its own uniquely named folder under the temp path, so files written
    ''' by different tests never share a path.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "ds2w-" & Guid.NewGuid().ToString("N"))).FullName

    Public Sub Dispose() Implements IDisposable.Dispose
        answerer.Dispose()
    End Sub

    Private Function NewFile(ByVal name As String, ByVal bytes As Byte()) As String
        Dim file As String = Path.Combine(folder, name)
        IO.File.WriteAllBytes(file, bytes)
        Return file
    End Function

    <Fact>
    Public Sub WriteAllDataThenCheckVersions()
        ' The first two bytes match SimulatedPrinter.Cwd keys: 0,1 is the 300 dpi buffer with SD
        ' media and 1,3 is the 600 dpi buffer with PP media, which is where the checks below find
        ' them.
        Dim sd300 As String = NewFile("sd300new.cwd", {0, 1, 10, 20})
        Dim pp600 As String = NewFile("pp600new.cwd", {1, 3, 200, 200, 200})
        answerer.OnForm = AnswerFile(sd300, pp600)
        main.mnuCtlWriteData.PerformClick()
        Assert.Empty(answerer.Messages)
        ' An empty message list means both writes were accepted, and FilePath2 keeps the folder
        ' the files were picked from.
        Assert.Equal(folder, FilePath2)

        main.mnuVersionChk.PerformClick()
        Forms.frmChecksum.Button_Get.PerformClick()
        ' The version is the file name upper-cased without its extension. The checksum is the sum
        ' of every byte in the file, shown as two hex pairs: 0+1+10+20 = 31 = 00 1F, and 1+3+200*3
        ' = 604 = 02 5C.
        Assert.Equal("SD300NEW", Forms.frmChecksum.TmplCWD_RX.lbl300Ver.Text)
        Assert.Equal("00 1F ", Forms.frmChecksum.TmplCWD_RX.lbl300Sum.Text)
        Assert.Equal("PP600NEW", Forms.frmChecksum.TmplCWD_HDM.lbl600Ver.Text)
        Assert.Equal("02 5C ", Forms.frmChecksum.TmplCWD_HDM.lbl600Sum.Text)
        ' Nothing was written to the reserve buffer (3), so its version reads N/A.
        Assert.Equal("  N/A", Forms.frmChecksum.TmplCWD_RX.lblreserveVer.Text)
    End Sub

    <Fact>
    Public Sub RanksGetSetAndLimits()
        main.mnuOptionSetupHeadRank.PerformClick()
        Forms.frmSetupHeadRank.cmdGet.PerformClick()
        Assert.Equal(SimulatedPrinter.Maintenance("HeadRank"), Forms.frmSetupHeadRank.Text1.Text)
        Forms.frmSetupHeadRank.Text1.Text = "5000"
        Forms.frmSetupHeadRank.cmdSetup.PerformClick()
        ' Entering 5000 leaves 4400 in the printer, so the value sent is not always the one typed.
        Assert.Equal("4400", SimulatedPrinter.Maintenance("HeadRank"))

        main.mnuOptionSetupHeatRank.PerformClick()
        Forms.frmSetupHeatRank.Text1.Text = "-3"
        Forms.frmSetupHeatRank.cmdSetup.PerformClick()
        ' The box is cleared before Get, so the -3 can only have come back from the printer.
        Forms.frmSetupHeatRank.Text1.Text = ""
        Forms.frmSetupHeatRank.cmdGet.PerformClick()
        Assert.Equal("-3", Forms.frmSetupHeatRank.Text1.Text)
        Forms.frmSetupHeatRank.Text1.Text = "11"
        Forms.frmSetupHeatRank.cmdSetup.PerformClick()
        ' 11 is outside -10 to 10. It is refused with one message, and the stored -3 is kept.
        Assert.Equal("HeatRank is -10 to 10.", answerer.Messages.Single())
        Assert.Equal("-3", SimulatedPrinter.Maintenance("HeatRank"))
    End Sub

    <Fact>
    Public Sub SerialNumbersGetAndSet()
        main.mnuOptionSetupPSerial.PerformClick()
        Forms.frmSetupSerialNo.cmdGet.PerformClick()
        Assert.Equal(SimulatedPrinter.SerialNo, Forms.frmSetupSerialNo.Text1.Text)
        Forms.frmSetupSerialNo.Text1.Text = "DS820A99"
        Forms.frmSetupSerialNo.cmdSetup.PerformClick()
        Assert.Equal("DS820A99", SimulatedPrinter.SerialNo)
        ' The hyphen makes this entry fail the letters-or-digits rule, although its length is
        ' within 1 to 12.
        Forms.frmSetupSerialNo.Text1.Text = "DS-820"
        Forms.frmSetupSerialNo.cmdSetup.PerformClick()
        Assert.Equal("Serial No. is 1 to 12 letters or digits.", answerer.Messages.Single())

        main.mnuOptionSetupUSBiSerial.PerformClick()
        Dim usb As frmUseSerialNo = Forms.frmUseSerialNo
        ' These IDs come from the VID_1452&PID_9001 device path that WmiService reports for the
        ' registered port.
        Assert.Equal("1452", usb.Label_VenderID.Text)
        Assert.Equal("9001", usb.Label_ProductID.Text)
        usb.ComboBox_config.SelectedItem = "Enable"
        usb.Button_Set.PerformClick()
        ' The selection is cleared before Get, so Enable must be read back. With UsbSerialEnable
        ' at 1, the device path carries SerialNo, which the form shows as the iSerial.
        usb.ComboBox_config.SelectedIndex = -1
        usb.Button_Get.PerformClick()
        Assert.Equal("Enable", usb.ComboBox_config.Text)
        Assert.Equal(SimulatedPrinter.SerialNo, usb.Label_ISerial.Text)
    End Sub

    <Fact>
    Public Sub EndKeepAndStandbyModes()
        main.mnuOptionSetupEndKeepMode.PerformClick()
        Dim keep As frmSetupEndKeepMode = Forms.frmSetupEndKeepMode
        ' SimulatedPrinter fields are shared by every test in the process, so the start value is
        ' set here rather than left to earlier tests.
        SimulatedPrinter.EndKeepMode = 0
        keep.Button_Get.PerformClick()
        ' The combo lists its choices in reverse order of the stored value: 0 shows as index 1,
        ' and choosing index 0 stores 1.
        Assert.Equal(1, keep.ComboBox_SW.SelectedIndex)
        keep.ComboBox_SW.SelectedIndex = 0
        keep.Button_Setup.PerformClick()
        Assert.Equal(1, SimulatedPrinter.EndKeepMode)

        main.mnuOptionSetupStandbyTime.PerformClick()
        Dim standby As frmSetupStandbyMode = Forms.frmSetupStandbyMode
        standby.cmdGet.PerformClick()
        Assert.Equal(CStr(SimulatedPrinter.StandbyTime), standby.Text1.Text)
        standby.Text1.Text = "30"
        standby.cmdSetup.PerformClick()
        Assert.Equal(30, SimulatedPrinter.StandbyTime)
        standby.Text1.Text = "61"
        ' 61 is outside 0 to 60, so it is refused and the 30 set before stays.
        standby.cmdSetup.PerformClick()
        Assert.Equal("Standby mode transition time is 0 to 60 minutes.", answerer.Messages.Single())
        Assert.Equal(30, SimulatedPrinter.StandbyTime)
    End Sub

    <Fact>
    Public Sub MechanismOffsetsInMillimetres()
        main.mnuOptionMechanismAdjustment.PerformClick()
        Dim mech As frmMechanismAdjustment = Forms.frmMechanismAdjustment
        SimulatedPrinter.Maintenance("PrintPosAdj") = "40"
        SimulatedPrinter.Maintenance("CutPosAdj") = "-12"
        mech.cmdGet.PerformClick()
        ' Dots are converted to millimetres at 300 dpi: 40 / 300 * 25.4 = 3.39, shown as 3.4, and
        ' -12 gives -1.02, shown as -1.
        Assert.Equal(3.4D, mech.NumericUpDownPrintPos.Value)
        Assert.Equal(-1D, mech.NumericUpDownCuttingPos.Value)

        ' Leaving the cutting box keeps the print box as it stands.
        mech.NumericUpDownPrintPos.Value = 2D
        RaiseHandler(mech, "NumericUpDownPrintPos_Leave")
        mech.NumericUpDownCuttingPos.Value = 1.5D
        RaiseHandler(mech, "NumericUpDownCuttingPos_Leave")
        Assert.Equal(2D, mech.NumericUpDownPrintPos.Value)
        mech.cmdSetup.PerformClick()
        ' The conversion back rounds to whole dots: 2 mm * 300 / 25.4 = 23.6, stored as 24, and
        ' 1.5 mm gives 17.7, stored as 18.
        Assert.Equal("24", SimulatedPrinter.Maintenance("PrintPosAdj"))
        Assert.Equal("18", SimulatedPrinter.Maintenance("CutPosAdj"))

        Dim adj As String = Path.Combine(folder, "offsets.adj")
        answerer.OnForm = AnswerFile(adj)
        mech.cmdSave.PerformClick()
        ' Save writes the boxes to the file. The Get after it shows the printer still holds 2 mm.
        mech.cmdGet.PerformClick()
        Assert.Equal(2D, mech.NumericUpDownPrintPos.Value)
        SimulatedPrinter.Maintenance("PrintPosAdj") = "0"
        mech.cmdGet.PerformClick()
        answerer.OnForm = AnswerFile(adj)
        ' The printer value was reset to 0, so the 2 and 1.5 shown after Open can only come from
        ' the saved file.
        mech.cmdOpen.PerformClick()
        Assert.Equal(2D, mech.NumericUpDownPrintPos.Value)
        Assert.Equal(1.5D, mech.NumericUpDownCuttingPos.Value)
    End Sub

    <Fact>
    Public Sub MotorAdjustmentAndCorrectionData()
        main.mnuOptionMotorAdjustment.PerformClick()
        Dim motor As frmMotorAdjustment = Forms.frmMotorAdjustment
        motor.Button_AdjMotor.PerformClick()
        ' The adjustment result is not ready at once, so the test pumps messages until the status
        ' label reads OK.
        Assert.True(PumpUntil(Function() motor.Label_AdjMotorStatus.Text = "OK"))
        Assert.Equal(SimulatedPrinter.Maintenance("MotorCorrect"), motor.Label_CorrValue.Text)

        ' Nine lines of the form index,4660,65535 are written, then loaded back into a second file
        ' that must match line for line.
        Dim lines As String() = Enumerable.Range(0, 9).Select(Function(i) i & ",4660,65535").ToArray()
        Dim mcd As String = Path.Combine(folder, "motor.mcd")
        File.WriteAllLines(mcd, lines)
        answerer.OnForm = AnswerFile(mcd)
        motor.cmdHCDWrite.PerformClick()
        Dim back As String = Path.Combine(folder, "back.mcd")
        answerer.OnForm = AnswerFile(back)
        motor.cmdHCDLoad.PerformClick()
        Assert.Equal(lines, File.ReadAllLines(back))
    End Sub

    <Fact>
    Public Sub ColorSensorAdjustmentShowsGains()
        main.mnuOptionSetupColorSensor.PerformClick()
        Dim sensor As frmColorSensorAdjustmentC = Forms.frmColorSensorAdjustmentC
        sensor.Button_AdjColorSens.PerformClick()
        ' Right after the start the label reads WRK; only later reads turn it to OK.
        Assert.Equal("WRK", sensor.Label_AdjColorSensStatus.Text)
        Assert.True(PumpUntil(Function() sensor.Label_AdjColorSensStatus.Text = "OK"))
        ' Gain 1A3C: offset 0x1A, coefficient 0x3C.
        Assert.Equal("26", sensor.Label_GainOffsetR.Text)
        Assert.Equal("60", sensor.Label_GainCoefR.Text)
        Assert.Equal(SimulatedPrinter.Maintenance("GateTime"), sensor.Label_AdjColorSensGate.Text)
    End Sub

    <Fact>
    Public Sub ErrorLogLatestChosenAndSaved()
        main.mnuOptionErrorLogCX2W.PerformClick()
        Dim log As frmPrinterLogC_DS820 = Forms.frmPrinterLogC_DS820
        ' Known dot offsets are set so the log's offset labels have fixed inputs.
        SimulatedPrinter.Maintenance("PrintPosAdj") = "44"
        SimulatedPrinter.Maintenance("CutPosAdj") = "-12"
        log.Button_GetLatestLog.PerformClick()
        Assert.StartsWith("DS820", log.Label_Model.Text)
        ' The HDM template shows the PP (media 3) versions and the RX template the SD (media 1)
        ' versions.
        Assert.StartsWith(SimulatedPrinter.Cwd("0,3")(0), log.TmplCWD_HDM.lbl300Ver.Text)
        Assert.StartsWith(SimulatedPrinter.Cwd("0,1")(0), log.TmplCWD_RX.lbl300Ver.Text)
        ' 44 and -12 dots at 300 dpi.
        Assert.Equal("3.7", log.Label_PrintPosOffset.Text)
        Assert.Equal("-1.0", log.Label_CutPosOffset.Text)
        Assert.Equal("1", log.Label_RecNo.Text)
        ' The latest log opens at record 1, whose status reads Paper Jam; record 2 reads Ribbon
        ' Error.
        Assert.Equal("Paper Jam", log.Label_PrinterStsStr.Text)
        log.RecSelecter.Value = 2
        Assert.Equal("2", log.Label_RecNo.Text)
        Assert.Equal("Ribbon Error", log.Label_PrinterStsStr.Text)
        log.RecSelecter.Value = 9
        ' Asking for record 9, past the last record, leaves the selector at 3, the record count.
        Assert.Equal(3D, log.RecSelecter.Value)
        Assert.Equal("Paper End", log.Label_PrinterStsStr.Text)

        Dim csv As String = Path.Combine(folder, "errlog.csv")
        answerer.OnForm = AnswerFile(csv)
        log.Button_SaveLogFile.PerformClick()
        Dim text As String = File.ReadAllText(csv)
        Assert.Contains(SimulatedPrinter.SerialNo, text)
        ' The saved CSV must carry the serial number and exactly three lines with a record status
        ' code, one per record.
        Assert.Equal(3, text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Count(Function(l) l.Contains("0x514") OrElse l.Contains("1300") OrElse l.Contains("1400") OrElse l.Contains("1100")))
    End Sub

    <Fact>
    Public Sub DeveloperLogShowsPaperRollAndWindingMotor()
        main.mnuDevToolDevloperLogCX2W.PerformClick()
        Dim log As frmPrinterLog_DS820 = Forms.frmPrinterLog_DS820
        log.Button_GetLatestLog.PerformClick()
        Assert.Equal("2", log.Label_PaperDiameterLevel.Text)
        Assert.Equal("1", log.Label_CtrlStatusPaperWindingMotor.Text)
    End Sub

    <Fact>
    Public Sub PageCountLogClosedWithTheWindowAndFullDiskShown()
        Dim startLog As Func(Of String, frmPageCountMonitor) =
            Function(file As String)
                main.mnuDevToolPageCountMonitor.PerformClick()
                Dim monitor As frmPageCountMonitor = Forms.frmPageCountMonitor
                monitor.CheckBox_SaveCSV.Checked = True
                monitor.TextBox_Filename.Text = file
                ' The helper turns on CSV logging to the given file at the lowest sampling rate,
                ' then starts the monitor.
                monitor.TrackBar_SamplingHz.Value = 1
                monitor.Button_Start.PerformClick()
                Return monitor
            End Function
        Dim pageCsv As String = Path.Combine(folder, "pages.csv")
        Dim pages As frmPageCountMonitor = startLog(pageCsv)
        Assert.True(PumpUntil(Function() pages.TextBox_Filename.Text.EndsWith("\pages.csv")))
        pages.Close()
        ' Closing the window must leave the CSV complete, starting with its header row.
        Assert.StartsWith("LapTime[msec],Status,", File.ReadAllText(pageCsv))

        ' A full disk: the failed write is shown once, and Stop closes the log.
        pages = startLog("/dev/full")
        ' /dev/full can be opened, but every write to it fails for lack of space, which the form
        ' must report.
        Assert.True(PumpUntil(Function() answerer.Messages.Count > 0))
        pages.Button_Stop.PerformClick()
        Assert.StartsWith("Disk full.", answerer.Messages.Single())
        pages.Close()
    End Sub

    <Fact>
    Public Sub SensorMonitorShowsReadings()
        main.mnuOptionSensorMonitor.PerformClick()
        Dim monitor As frmSensorMonitorC = Forms.frmSensorMonitorC
        monitor.Button_Start.PerformClick()
        ' The readings come from SensorInfo: HUMI481 gives 50 %, HTMP512 24.95 C, HVOL818 23.99 V
        ' and RBNC512 2.50 V, matching the converter test below.
        Assert.True(PumpUntil(Function() monitor.labHumid.Text = "50 %"))
        Assert.Equal("24.95 C", monitor.labHeadTmperature.Text)
        Assert.Equal("23.99 V", monitor.labHeadVoltage.Text)
        Assert.Equal("2.50 V", monitor.labRibbonC.Text)
        monitor.Button_Stop.PerformClick()
    End Sub

    <Fact>
    Public Sub FlashRomWriterSendsSRecords()
        Dim data As Byte() = {&H12, &H34, &H56}
        ' The S1 body is a count of 6 (two address bytes, three data bytes, one checksum), address
        ' 0000, then the data.
        Dim body As New List(Of Byte) From {6, 0, 0}
        body.AddRange(data)
        ' The checksum is 255 minus the low byte of the body sum: 6+0x12+0x34+0x56 = 162, and
        ' 255-162 = 93, which is 5D.
        Dim record As String = "S1" & String.Concat(body.Select(Function(b) b.ToString("X2"))) & (255 - (body.Sum(Function(b) CInt(b)) And 255)).ToString("X2")
        Dim rom As String = Path.Combine(folder, "rom.s")
        File.WriteAllLines(rom, {"S00600004844521B", record, "S9030000FC"})
        answerer.OnForm = AnswerFile(rom)
        main.mnuOptionFlashProgram.PerformClick()
        Assert.Empty(answerer.Messages)
        ' The image holds only the data bytes, without count, address or checksum.
        Assert.Equal(data, SimulatedPrinter.FirmwareImage)

        ' The same record with its checksum replaced by 00, and no S0 or S9 lines, must be
        ' refused.
        File.WriteAllLines(rom, {record.Substring(0, record.Length - 2) & "00"})
        answerer.OnForm = AnswerFile(rom)
        main.mnuOptionFlashProgram.PerformClick()
        Assert.Equal("Error!", answerer.Messages.Single())
    End Sub

    <Fact>
    Public Sub LogBlocksParseAndCheckTheirSum()
        ' block(512) declares 513 bytes (indexes 0 to 512), while 512 is passed as the length.
        Dim block(512) As Byte
        ' Index 0 returns the header block, which holds the record count and the serial number.
        Assert.True(PRINTER_ERR_LOG_QueryStdLog(0, block, 512))
        Dim info As New CX2WProtocol.LogInfoStruct
        Assert.True(info.Parse(block, CX2WProtocol.LOGTYPE_DS820))
        Assert.Equal(3UI, info.numOfRec)
        Assert.StartsWith(SimulatedPrinter.SerialNo, info.serialNo)
        ' Flipping one byte must make Parse fail, so the header is checked over its bytes.
        block(100) = CByte(block(100) Xor &HFF)
        Assert.False(info.Parse(block, CX2WProtocol.LOGTYPE_DS820))

        Assert.True(PRINTER_ERR_LOG_QueryStdLog(2, block, 512))
        Dim record As New CX2WProtocol.LogRecordStruct
        ' fullCutterSetupPrm is given 17 entries (0 to 16) before Parse.
        ReDim record.fullCutterSetupPrm(16)
        Assert.True(record.Parse(block, CX2WProtocol.LOGTYPE_DS820))
        Assert.Equal(2UI, record.recNo)
        Assert.Equal(510UI, record.mediaCode)
        ' Records are at indexes 1 to 3, so index 4 returns False.
        Assert.False(PRINTER_ERR_LOG_QueryStdLog(4, block, 512))
    End Sub

    <Fact>
    Public Sub TimedMessageClosesItself()
        Dim watch As Stopwatch = Stopwatch.StartNew()
        MsgBoxAuto("No log data.", 1, 0)
        ' The box must close by itself; the call has to return between 0.5 and 5 seconds.
        Assert.InRange(watch.Elapsed.TotalSeconds, 0.5, 5)
    End Sub

    <Fact>
    Public Sub ConvertersFromADCounts()
        Assert.Equal(24.95F, ConvTemperature(512), 2)
        ' A higher AD count means a lower temperature: 300 reads above 40 C, and 800 below 10 C.
        Assert.True(ConvTemperature(300) > 40 AndAlso ConvTemperature(800) < 10)
        Assert.Equal(2.5F, ConvVoltage50(512), 2)
        Assert.Equal(1.0F, ConvVoltage33(310), 2)
        Assert.Equal(ConvHeadVoltage(818), ConvHeadVoltageCV("818"))
        Assert.Equal(50.0F, ConvHumidity(481, 512))
        ' With 512 as the second argument, counts 481, 0 and 1023 give 50, 0 and 100 percent.
        Assert.Equal(0.0F, CW_ConvHumidity(0, 512))
        Assert.Equal(100.0F, ConvHumidity(1023, 512))
    End Sub

    <Fact>
    Public Sub RepliesThatDoNotParse()
        Dim motor As New CX2WProtocol.AdjustMotorResultRec
        ' The field with no ? (XX) and the unknown key (FOO) do not stop parsing; COR still yields
        ' -7.
        Assert.True(motor.Parse("STS?0;XX;FOO?1;COR?-7"))
        Assert.Equal(-7, motor.m_correctVal)
        Assert.Equal(1, motor.m_unknown)
        ' A non-numeric STS value throws FormatException rather than returning False.
        Assert.Throws(Of FormatException)(Function() motor.Parse("STS?busy"))

        ' Without a registered printer the head rank reply is empty: the form says so.
        Dim registered As Integer = SimulatedPrinter.Registered
        ' With no registered handle, WmiService returns no devices and PortOf gives an empty port.
        SimulatedPrinter.Registered = -1
        Try
            main.mnuOptionSetupHeadRank.PerformClick()
            Forms.frmSetupHeadRank.cmdGet.PerformClick()
            Assert.Equal("Printer not responding", answerer.Messages.Single())
            Assert.Equal("", Forms.frmSetupHeadRank.Text1.Text)
        Finally
            ' Registered is shared, so it is restored even when an assertion fails, leaving a
            ' printer for the other tests.
            SimulatedPrinter.Registered = registered
        End Try
    End Sub
End Class
