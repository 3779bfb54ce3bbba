' STAND-IN: the printer command calls (PRINTER_*) of the maintenance tool's Windows DLL, over
' SimulatedPrinter, through the handle that DS820Stat.RegisterPrinterName tied to the printer.
' Replies come in the printer's formats: tagged strings ("HR4000", "RES:3250", "PPA+040",
' "COR-0012"), "KEY?value;" lists for adjustment results (STS 2 while busy, then 0), and the
' 512-byte log blocks of the DS820 layout (big-endian, 16-bit byte sum in the last two bytes).
Imports System.IO
Imports System.Text

Public Module Module2
    Private Const LOG_BLOCK As Integer = 512
    Private Const RECORDS As Integer = 3

    Private ReadOnly Property Ready As Boolean
        Get
            Return SimulatedPrinter.Valid(SimulatedPrinter.Registered)
        End Get
    End Property

    Private Function Value(ByVal key As String) As String
        Return If(Ready, SimulatedPrinter.Maintenance(key), "")
    End Function

    Private Function Store(ByVal key As String, ByVal v As Object) As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.Maintenance(key) = CStr(v)
        Return True
    End Function

    Private Function Signed(ByVal v As Integer) As String
        Return v.ToString("+000;-000")
    End Function

    '--- information
    Public Function PRINTER_INFO_ProductName() As String
        Return If(Ready, SimulatedPrinter.ProductName & vbCr, "")
    End Function

    Public Function PRINTER_INFO_HeadLotNo() As String
        Return If(Ready, Value("HeadLotNo") & vbCr, "")
    End Function

    Public Function PRINTER_INFO_HeadSerialNo() As String
        Return If(Ready, Value("HeadSerial") & vbCr, "")
    End Function

    Public Function PRINTER_INFO_SerialNo() As String
        Return If(Ready, SimulatedPrinter.SerialNo, "")
    End Function

    ''' <summary>Sixteen 9-character fields: a 4-letter tag, the 3-digit AD count, ", ".</summary>
    Public Function PRINTER_INFO_Sensor() As String
        Return If(Ready, SimulatedPrinter.SensorInfo, "")
    End Function

    Public Function PRINTER_GetPageCount() As Integer
        Return If(Ready, SimulatedPrinter.CounterL, -1)
    End Function

    '--- head data and ranks
    Public Function PRINTER_MNTW_ProductName(ByVal name As String) As Boolean
        If Not Ready OrElse name = "" Then Return False
        SimulatedPrinter.ProductName = name
        Return True
    End Function

    Public Function PRINTER_MNTW_HeadLotNo(ByVal lotNo As String) As Boolean
        Return lotNo <> "" AndAlso Store("HeadLotNo", lotNo)
    End Function

    Public Function PRINTER_MNTW_HeadSerial(ByVal serial As String) As Boolean
        Return serial <> "" AndAlso Store("HeadSerial", serial)
    End Function

    Public Function PRINTER_MNTW_SerialNo(ByVal serial As String) As Boolean
        If Not Ready OrElse serial = "" Then Return False
        SimulatedPrinter.SerialNo = serial
        Return True
    End Function

    Public Function PRINTER_MNTR_HeadRank() As String
        Return If(Ready, "HR" & CInt(Value("HeadRank")).ToString("0000"), "")
    End Function

    Public Function PRINTER_MNTW_HeadRank(ByVal rank As Integer) As Boolean
        Return Store("HeadRank", rank)
    End Function

    Public Function PRINTER_MNTR_HeatRank() As String
        Return If(Ready, "HT" & Signed(CInt(Value("HeatRank"))), "")
    End Function

    Public Function PRINTER_MNTW_HeatRank(ByVal rank As Integer) As Boolean
        Return Store("HeatRank", rank)
    End Function

    Public Function PRINTER_MNTR_HeadResistance() As String
        Return If(Ready, "RES:" & CInt(Value("HeadResistance")).ToString("0000"), "")
    End Function

    Public Function PRINTER_MNTW_HeadResistance(ByVal ohm As Integer) As Boolean
        Return Store("HeadResistance", ohm)
    End Function

    Public Function PRINTER_MNTR_HeadResistanceRank() As String
        Return If(Ready, "RER:" & Value("HeadResistanceRank"), "")
    End Function

    Public Function PRINTER_MNTW_HeadResistanceRank(ByVal rank As Integer) As Boolean
        Return Store("HeadResistanceRank", rank)
    End Function

    Public Function PRINTER_MNTR_HElementNum() As String
        Return If(Ready, "HEN:" & CInt(Value("HElementNum")).ToString("0000"), "")
    End Function

    Public Function PRINTER_MNTW_HElementNum(ByVal count As Integer) As Boolean
        Return Store("HElementNum", count)
    End Function

    Public Function PRINTER_MNTR_HeadInformationVersion() As String
        Return If(Ready, "VER:" & CInt(Value("HeadInfoVersion")).ToString("0000"), "")
    End Function

    Public Function PRINTER_MNTW_HeadInformationVersion(ByVal version As Integer) As Boolean
        Return Store("HeadInfoVersion", version)
    End Function

    ''' <summary>Registration corrections per resolution (300, 600, 610): "COR-", "CE1-", "CE2-" and four digits.</summary>
    Private Function Regist(ByVal tag As String, ByVal resolution As Integer) As String
        Dim key As String = tag & resolution
        If Not Ready Then Return ""
        If Not SimulatedPrinter.Maintenance.ContainsKey(key) Then SimulatedPrinter.Maintenance(key) = "0"
        Return tag & "-" & CInt(SimulatedPrinter.Maintenance(key)).ToString("0000")
    End Function

    Private Function StoreRegist(ByVal tag As String, ByVal resolution As Integer, ByVal v As Integer) As Boolean
        Return v >= 0 AndAlso v <= 9999 AndAlso Store(tag & resolution, v)
    End Function

    Public Function PRINTER_MNTR_HeadRegistCor(ByVal resolution As Integer) As String
        Return Regist("COR", resolution)
    End Function

    Public Function PRINTER_MNTW_HeadRegistCor(ByVal resolution As Integer, ByVal v As Integer) As Boolean
        Return StoreRegist("COR", resolution, v)
    End Function

    Public Function PRINTER_MNTR_HeadRegistExt1Cor(ByVal resolution As Integer) As String
        Return Regist("CE1", resolution)
    End Function

    Public Function PRINTER_MNTW_HeadRegistExt1Cor(ByVal resolution As Integer, ByVal v As Integer) As Boolean
        Return StoreRegist("CE1", resolution, v)
    End Function

    Public Function PRINTER_MNTR_HeadRegistExt2Cor(ByVal resolution As Integer) As String
        Return Regist("CE2", resolution)
    End Function

    Public Function PRINTER_MNTW_HeadRegistExt2Cor(ByVal resolution As Integer, ByVal v As Integer) As Boolean
        Return StoreRegist("CE2", resolution, v)
    End Function

    Public Function PRINTER_MNTR_HeadCounter() As String
        Return If(Ready, CInt(Value("HeadCounter")).ToString("000000"), "")
    End Function

    '--- mechanism and modes
    Public Function PRINTER_MNTR_PrintPosAdj() As String
        Return If(Ready, "PPA" & Signed(CInt(Value("PrintPosAdj"))), "")
    End Function

    Public Function PRINTER_MNTW_PrintPosAdj(ByVal dots As Short) As Boolean
        Return Store("PrintPosAdj", dots)
    End Function

    Public Function PRINTER_MNTR_CutPosAdj() As String
        Return If(Ready, "CPA" & Signed(CInt(Value("CutPosAdj"))), "")
    End Function

    Public Function PRINTER_MNTW_CutPosAdj(ByVal dots As Short) As Boolean
        Return Store("CutPosAdj", dots)
    End Function

    Public Function PRINTER_MNTR_PanelPos() As String
        Return If(Ready, "PPS?" & Value("PanelPos") & ";", "")
    End Function

    Public Function PRINTER_MNTW_PanelPos(ByVal dots As Integer) As Boolean
        Return Store("PanelPos", dots)
    End Function

    ''' <summary>"01" while the end keep mode is on, "00" while it is off.</summary>
    Public Function PRINTER_MNTR_MNT_RD_EndKeepMode() As String
        Return If(Ready, SimulatedPrinter.EndKeepMode.ToString("00"), "")
    End Function

    Public Function PRINTER_MNT_WT_EndKeepMode(ByVal keep As Boolean) As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.EndKeepMode = If(keep, 1, 0)
        Return True
    End Function

    ''' <summary>"01" while the USB iSerialNumber is used, "00" while not; the count of characters.</summary>
    Public Function PRINTER_MNT_RD_GetUSBiSerial(ByRef buffer As String, ByVal size As Integer) As Integer
        If Not Ready Then Return -1
        Return SimulatedPrinter.Reply(buffer, SimulatedPrinter.UsbSerialEnable.ToString("00"))
    End Function

    Public Function PRINTER_MNT_WT_SetUSBiSerial(ByVal use As Boolean) As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.UsbSerialEnable = If(use, 1, 0)
        Return True
    End Function

    ''' <summary>Takes the time as yyyyMMddHHmmss.</summary>
    Public Function PRINTER_CNTRL_SET_SYS_TIME(ByVal time As String) As Boolean
        Dim parsed As DateTime
        If Not DateTime.TryParseExact(time, "yyyyMMddHHmmss", Nothing, Globalization.DateTimeStyles.None, parsed) Then Return False
        Return Store("SystemTime", time)
    End Function

    ''' <summary>Back to shipping state: the user counters and the head counter start again.</summary>
    Public Function PRINTER_MNTW_InitShipping() As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.CounterA = 0
        SimulatedPrinter.CounterB = 0
        SimulatedPrinter.CounterM = 0
        SimulatedPrinter.Maintenance("HeadCounter") = "0"
        Return True
    End Function

    '--- adjustments: the first result read after a start answers busy (STS 2)
    Private Function StartAdjust() As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.AdjustBusyReads = 1
        Return True
    End Function

    Private Function AdjustReply(ByRef buffer As String, ByVal result As String) As Integer
        If Not Ready Then Return -1
        If SimulatedPrinter.AdjustBusyReads > 0 Then
            SimulatedPrinter.AdjustBusyReads -= 1
            Return SimulatedPrinter.Reply(buffer, "STS?2;")
        End If
        Return SimulatedPrinter.Reply(buffer, "STS?0;" & result)
    End Function

    Public Function PRINTER_CNTRL_AdjustMotor() As Boolean
        Return StartAdjust()
    End Function

    Public Function PRINTER_MNT_RD_AdjustMotorResult(ByRef buffer As String, ByVal size As Integer) As Integer
        Return AdjustReply(buffer, "COR?" & Value("MotorCorrect") & ";")
    End Function

    Public Function PRINTER_CNTRL_AjustColorSensor() As Boolean
        Return StartAdjust()
    End Function

    Public Function PRINTER_CNTRL_MeasDiameter() As Boolean
        Return StartAdjust()
    End Function

    Private Function Gains() As String
        Return "TIM?" & Value("GateTime") & ";GAR?" & Value("GainR") & ";GAG?" & Value("GainG") & ";GAB?" & Value("GainB") & ";"
    End Function

    Public Function PRINTER_MNT_RD_ColorSensGain(ByRef buffer As String, ByVal size As Integer) As Integer
        Return AdjustReply(buffer, "ISR?498;ISG?512;ISB?505;ASR?800;ASG?800;ASB?800;" & Gains())
    End Function

    Public Function PRINTER_MNT_RD_ColorRibonStatus(ByRef buffer As String, ByVal size As Integer) As Integer
        Return AdjustReply(buffer, Gains())
    End Function

    '--- colour (CWD) data
    Private PendingVersion As String = ""

    ''' <summary>Names the CWD data that the next PRINTER_TBLW_AllData sends.</summary>
    Public Function PRINTER_TBLW_Version(ByVal version As String) As Boolean
        If Not Ready OrElse version = "" Then Return False
        PendingVersion = version
        Return True
    End Function

    ''' <summary>
    ''' Sends a .cwd file: its first two bytes name the buffer (0 to 3) and the media (1 to 3) it
    ''' fills; the printer keeps the version named before and the 16-bit sum of the file.
    ''' </summary>
    Public Function PRINTER_TBLW_AllData(ByVal fileName As String) As Boolean
        If Not Ready OrElse PendingVersion = "" OrElse Not File.Exists(fileName) Then Return False
        Dim data As Byte() = File.ReadAllBytes(fileName)
        If data.Length < 2 OrElse data(0) > 3 OrElse data(1) < 1 OrElse data(1) > 3 Then Return False
        Dim sum As Integer = data.Sum(Function(b) CInt(b)) And &HFFFF
        SimulatedPrinter.Cwd(data(0) & "," & data(1)) = {PendingVersion, sum.ToString("X4")}
        PendingVersion = ""
        Return True
    End Function

    Public Function PRINTER_MNTR_VersionEX(ByVal buffer As UInteger, ByVal media As UInteger) As String
        Dim slot As String() = Nothing
        If Not Ready OrElse Not SimulatedPrinter.Cwd.TryGetValue(buffer & "," & media, slot) Then Return ""
        Return slot(0)
    End Function

    Public Function PRINTER_MNTR_ChecksumEX(ByVal buffer As UInteger, ByVal media As UInteger) As String
        Dim slot As String() = Nothing
        If Not Ready OrElse Not SimulatedPrinter.Cwd.TryGetValue(buffer & "," & media, slot) Then Return ""
        Return slot(1)
    End Function

    ''' <summary>Clears all CWD data; negative when the printer does not answer.</summary>
    Public Function PRINTER_MNTR_Clear() As Integer
        If Not Ready Then Return -1
        SimulatedPrinter.Cwd.Clear()
        Return 0
    End Function

    '--- firmware
    Public Function PRINTER_FWUPD_FLASH_REWRITE() As Boolean
        If Not Ready Then Return False
        SimulatedPrinter.FlashMode = True
        Return True
    End Function

    ''' <summary>
    ''' Writes a Motorola S-record (.s) file after the flash-rewrite step: every record's hex and
    ''' checksum must hold; the data records' bytes become the firmware image.
    ''' </summary>
    Public Function PRINTER_FW(ByVal fileName As String) As Boolean
        If Not Ready OrElse Not SimulatedPrinter.FlashMode OrElse Not File.Exists(fileName) Then Return False
        Dim image As New List(Of Byte)
        For Each line As String In File.ReadAllLines(fileName)
            line = line.Trim()
            If line = "" Then Continue For
            If line.Length < 4 OrElse line(0) <> "S"c OrElse (line.Length - 2) Mod 2 <> 0 Then Return False
            Dim bytes As New List(Of Byte)
            For i As Integer = 2 To line.Length - 2 Step 2
                Dim b As Integer
                If Not Integer.TryParse(line.Substring(i, 2), Globalization.NumberStyles.HexNumber, Nothing, b) Then Return False
                bytes.Add(CByte(b))
            Next
            If bytes(0) <> bytes.Count - 1 OrElse (bytes.Take(bytes.Count - 1).Sum(Function(b) CInt(b)) + bytes.Last()) Mod 256 <> 255 Then Return False
            Dim addressBytes As Integer = If("123".Contains(line(1)), AscW(line(1)) - AscW("0"c) + 1, 0)
            If addressBytes > 0 Then image.AddRange(bytes.Skip(1 + addressBytes).Take(bytes.Count - 2 - addressBytes))
        Next
        SimulatedPrinter.FirmwareImage = image.ToArray()
        SimulatedPrinter.FlashMode = False
        Return True
    End Function

    '--- data tables written from files, read back in blocks
    ''' <summary>Reads a table file: one block a line of comma-separated values, each width bytes (low byte first).</summary>
    Private Function WriteTable(ByVal key As String, ByVal fileName As String, ByVal width As Integer) As Boolean
        If Not Ready OrElse Not File.Exists(fileName) Then Return False
        Dim blocks As New List(Of Byte())
        For Each line As String In File.ReadAllLines(fileName)
            If line.Trim() = "" Then Continue For
            Dim block As New List(Of Byte)
            For Each field As String In line.Split(","c)
                Dim v As Integer
                If Not Integer.TryParse(field.Trim(), v) OrElse v < 0 OrElse v >= (1 << (8 * width)) Then Return False
                block.Add(CByte(v And &HFF))
                If width = 2 Then block.Add(CByte(v >> 8))
            Next
            blocks.Add(block.ToArray())
        Next
        If blocks.Count = 0 Then Return False
        SimulatedPrinter.Tables(key) = blocks
        Return True
    End Function

    Private Function ReadTable(ByVal key As String, ByVal block As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Integer
        Dim blocks As List(Of Byte()) = Nothing
        If Not Ready Then Return -1
        If Not SimulatedPrinter.Tables.TryGetValue(key, blocks) OrElse block >= blocks.Count Then Return 0
        Dim length As Integer = Math.Min(blocks(block).Length, size)
        Array.Copy(blocks(block), buffer, length)
        Return length
    End Function

    Public Function PRINTER_MNTW_MotorCorrectionData(ByVal fileName As String) As Boolean
        Return WriteTable("mcd", fileName, 2)
    End Function

    Public Function PRINTER_MNTR_MotorCorrectionData(ByVal block As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Integer
        Return ReadTable("mcd", block, buffer, size)
    End Function

    Public Function PRINTER_MNTW_DotResistanceData(ByVal fileName As String) As Boolean
        Return WriteTable("drd", fileName, 2)
    End Function

    Public Function PRINTER_MNTR_DotResistanceData(ByRef buffer() As Byte, ByVal size As Integer) As Integer
        Return ReadTable("drd", 0, buffer, size)
    End Function

    Public Function PRINTER_MNTW_HeadCorrectionData(ByVal fileName As String) As Boolean
        Return WriteTable("hcd", fileName, 1)
    End Function

    Public Function PRINTER_MNTR_HeadCorrectionData(ByVal block As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Integer
        Return ReadTable("hcd", block, buffer, size)
    End Function

    Public Function PRINTER_MNTW_DistortedCorrectionData(ByVal fileName As String) As Boolean
        Return WriteTable("dcd", fileName, 1)
    End Function

    Public Function PRINTER_MNTR_DistortedCorrectionData(ByVal block As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Integer
        Return ReadTable("dcd", block, buffer, size)
    End Function

    '--- error log: 0 the information block, 1 to RECORDS a stored record, -1 the current state
    Private LogEnabled As Boolean = True

    Public Function PRINTER_ERR_LOG_Enable() As Boolean
        If Not Ready Then Return False
        LogEnabled = True
        Return True
    End Function

    Public Function PRINTER_ERR_LOG_RequetRecord() As Boolean
        Return Ready AndAlso LogEnabled
    End Function

    Public Function PRINTER_ERR_LOG_QueryStdLog(ByVal recordNo As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Boolean
        Return QueryLog(recordNo, buffer, size)
    End Function

    Public Function PRINTER_ERR_LOG_QueryDetailLog(ByVal recordNo As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Boolean
        Return QueryLog(recordNo, buffer, size)
    End Function

    Private Function QueryLog(ByVal recordNo As Integer, ByRef buffer() As Byte, ByVal size As Integer) As Boolean
        If Not Ready OrElse recordNo < -1 OrElse recordNo > RECORDS OrElse size < LOG_BLOCK Then Return False
        Dim block As Byte() = If(recordNo = 0, InfoBlock(), RecordBlock(recordNo))
        If buffer Is Nothing OrElse buffer.Length < LOG_BLOCK Then ReDim buffer(LOG_BLOCK - 1)
        Array.Copy(block, buffer, LOG_BLOCK)
        Return True
    End Function

    ''' <summary>Big-endian writer of a log block, with the byte sum in its last two bytes.</summary>
    Private Class LogWriter
        Public ReadOnly Data(LOG_BLOCK - 1) As Byte
        Public Pos As Integer

        Public Sub Skip(ByVal n As Integer)
            Pos += n
        End Sub

        Public Sub Put(ByVal v As Long, ByVal n As Integer)
            For i As Integer = n - 1 To 0 Step -1
                Data(Pos + i) = CByte(v And &HFF)
                v >>= 8
            Next
            Pos += n
        End Sub

        Public Sub Text(ByVal s As String, ByVal n As Integer)
            Dim bytes As Byte() = Encoding.UTF8.GetBytes(s)
            Array.Copy(bytes, 0, Data, Pos, Math.Min(bytes.Length, n))
            Pos += n
        End Sub

        Public Function Finish() As Byte()
            Dim sum As Integer = 0
            For i As Integer = 0 To LOG_BLOCK - 3
                sum += Data(i)
            Next
            Pos = LOG_BLOCK - 2
            Put(sum And &HFFFF, 2)
            Return Data
        End Function
    End Class

    Private Function InfoBlock() As Byte()
        Dim w As New LogWriter()
        w.Skip(16)
        w.Put(0, 4)
        w.Text("DS820", 8)
        w.Text(SimulatedPrinter.SerialNo, 32)
        w.Text(If(SimulatedPrinter.UsbSerialEnable = 1, SimulatedPrinter.SerialNo, ""), 32)
        w.Text(SimulatedPrinter.Firmware, 16)
        w.Skip(40)
        For Each slot As String In {"0,3", "1,3", "2,3", "3,3", "0,1", "1,1", "2,1", "3,1"}
            Dim cwd As String() = Nothing
            SimulatedPrinter.Cwd.TryGetValue(slot, cwd)
            w.Text(If(cwd Is Nothing, "", cwd(0)), 32)
            w.Put(If(cwd Is Nothing, 0, Convert.ToInt32(cwd(1), 16)), 2)
            w.Skip(2)
        Next
        w.Put(0, 2)
        w.Put(CInt(SimulatedPrinter.Maintenance("HeatRank")) + 10, 2)
        w.Put(TenthsOfMm("PrintPosAdj"), 2)
        w.Put(TenthsOfMm("CutPosAdj"), 2)
        w.Put(CInt(SimulatedPrinter.Maintenance("GateTime")), 2)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainR"), 16), 2)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainG"), 16), 2)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainB"), 16), 2)
        w.Skip(48)
        w.Put(RECORDS, 4)
        Return w.Finish()
    End Function

    ''' <summary>A position adjustment kept in dots, as the log gives it: in 0.1 mm.</summary>
    Private Function TenthsOfMm(ByVal key As String) As Integer
        Return CInt(Math.Round(CInt(SimulatedPrinter.Maintenance(key)) * 254 / SimulatedPrinter.ResolutionV))
    End Function

    ''' <summary>A stored error record (record 1 the latest), or the printer's current state (-1).</summary>
    Private Function RecordBlock(ByVal recordNo As Integer) As Byte()
        Dim w As New LogWriter()
        Dim current As Boolean = recordNo = -1
        w.Skip(2)
        w.Put(1, 2)
        w.Skip(12)
        w.Put(If(current, 0, recordNo), 4)
        ' Error and printer status in the firmware's codes: the stored records are a paper jam
        ' (1300), a ribbon error (1400) and a paper end (1100); now the printer is idle (0) or printing (1).
        Dim fwStatus As Integer = If(current, If(SimulatedPrinter.CurrentStatus() = SimulatedPrinter.PrintingStatus, 1, 0), {1300, 1400, 1100}(recordNo - 1))
        w.Put(If(current, 0, fwStatus), 4)
        w.Put(fwStatus, 4)
        w.Put(recordNo And &HFF, 4)
        w.Put(3600L * (RECORDS + 1 - recordNo), 4)
        w.Put(&H123456789ABCL, 8)
        w.Put(SimulatedPrinter.MediaCode, 4)
        w.Text(SimulatedPrinter.MediaClass.ToString(), 4)
        w.Text(SimulatedPrinter.MediaLotNo, 16)
        w.Put(SimulatedPrinter.InitialMediaCount, 4)
        w.Put(SimulatedPrinter.CounterL - If(current, 0, recordNo * 10), 4)
        ' Ribbon diameter and levels, then the paper roll's diameter level (2).
        w.Skip(4 + 1 + 1)
        w.Put(2, 2)
        w.Skip(12)
        ' Sensor counts: head and media temperature, humidity, head voltage.
        w.Put(512, 2) : w.Put(512, 2) : w.Put(481, 2) : w.Put(818, 2)
        w.Skip(2 * 12 + 6)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainR"), 16), 2)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainG"), 16), 2)
        w.Put(Convert.ToInt32(SimulatedPrinter.Maintenance("GainB"), 16), 2)
        w.Skip(2 + 82)
        w.Put(SimulatedPrinter.ResolutionV, 4)
        w.Put(SimulatedPrinter.CounterL, 4)
        w.Skip(4 * 3 + 2 * 2)
        w.Put(SimulatedPrinter.CutterMode, 4)
        ' Cutter values, overcoat, panorama, print time and the main and ribbon motors, then the
        ' paper winding motor's control status (1).
        w.Skip(2 * 16 + 4 + 2 * 2 + 6 + 2 + 2 * 4)
        w.Put(1, 2)
        Return w.Finish()
    End Function
End Module
