' STAND-IN: the DP-DS820 printer itself (a device this host lacks). One simulated printer whose
' state lives in this process's memory; the status library faces (DS820Stat, Module2,
' Cx2APIWrapper) read and write it. A port the printer install registered (USB001) opens.
Imports Microsoft.Win32

Public NotInheritable Class SimulatedPrinter
    Public Const IdleStatus As Integer = &H10001
    Public Const PrintingStatus As Integer = &H10002
    Public Const SpoolFolder As String = "/var/spool/dp-ds820"
    ''' <summary>How long the printer reports Printing after a job has reached it.</summary>
    Public Shared PrintSeconds As Double = 3

    Public Shared Firmware As String = "DS820 01.20"
    Public Shared ProductName As String = "DP-DS820"
    Public Shared SerialNo As String = "DS8200012345"
    Public Shared Status As Integer = IdleStatus
    Public Shared ResolutionH As Integer = 300
    Public Shared ResolutionV As Integer = 300
    Public Shared MediaCode As Integer = 510
    Public Shared MediaClass As Integer = 1
    Public Shared MediaCounter As Integer = 120
    Public Shared MediaCounterH As Integer = 60
    Public Shared InitialMediaCount As Integer = 200
    Public Shared MediaColorOffset As Integer = &HA0A0A0A
    Public Shared MediaLotNo As String = "ML20261201"
    Public Shared RfidReserve As String = "0000000000000000"
    Public Shared CounterL As Integer = 5230, CounterA As Integer = 310, CounterB As Integer = 42
    Public Shared CounterP As Integer = 0, CounterM As Integer = 17, CounterMatte As Integer = 8
    Public Shared FreeBuffer As Integer = 2, PQTY As Integer = 0, PanoramaPrintable As Integer = 1
    Public Shared UsbSerialEnable As Integer = 0, CutterMode As Integer = 0, StandbyTime As Integer = 5
    Public Shared EndKeepMode As Integer = 0, OvercoatFinish As Integer = 0, PrintSpeed As Integer = 0
    Public Shared FullCutter() As Integer = {0, 0, 0, 0, 0, 0, 0}
    Public Shared PanoramaStart As Boolean = False, PanoramaOverlap As Single = 0
    Public Shared Temperature As Single = 25, Humidity As Single = 50
    ''' <summary>The handle the maintenance commands (Module2) talk through, set by RegisterPrinterName.</summary>
    Public Shared Registered As Integer = -1
    ''' <summary>Maintenance values by command name (head data, adjustments, ranks, modes).</summary>
    Public Shared ReadOnly Maintenance As New Dictionary(Of String, String) From {
        {"HeadRank", "4000"}, {"HeatRank", "0"}, {"HeadLotNo", "HL2026A"}, {"HeadSerial", "HS0001234"},
        {"HeadResistance", "3250"}, {"HeadResistanceRank", "12"}, {"HElementNum", "2560"}, {"HeadInfoVersion", "1"},
        {"PrintPosAdj", "0"}, {"CutPosAdj", "0"}, {"PanelPos", "0"}, {"HeadCounter", "4120"}, {"SystemTime", ""},
        {"MotorCorrect", "-12"}, {"GateTime", "100"}, {"GainR", "1A3C"}, {"GainG", "1B40"}, {"GainB", "1C44"}}
    ''' <summary>Data tables written from files (motor, dot resistance, head and distortion correction), in blocks.</summary>
    Public Shared ReadOnly Tables As New Dictionary(Of String, List(Of Byte()))
    ''' <summary>Colour (CWD) data by buffer (0 300 dpi, 1 600 dpi, 2 slow, 3 reserve) and media (1 SD, 2 HQL, 3 PP): version and checksum.</summary>
    Public Shared ReadOnly Cwd As New Dictionary(Of String, String()) From {
        {"0,1", {"CD820SD300-0100", "5A3C"}}, {"1,1", {"CD820SD600-0100", "6B4D"}}, {"2,1", {"CD820SDSLOW-0100", "7C5E"}},
        {"0,3", {"CD820PP300-0100", "4A2B"}}, {"1,3", {"CD820PP600-0100", "3B1C"}}, {"2,3", {"CD820PPSLOW-0100", "2C0D"}}}
    ''' <summary>Firmware written through the flash-rewrite step, and whether that step is open.</summary>
    Public Shared FirmwareImage() As Byte = Nothing, FlashMode As Boolean = False
    ''' <summary>Result reads left that still answer "busy" after an adjustment was started.</summary>
    Public Shared AdjustBusyReads As Integer = 0
    Public Shared GammaTable() As Byte = Nothing
    ''' <summary>
    ''' Sixteen 9-character fields, a 4-letter tag, the 3-digit AD count and ", ": head and media
    ''' temperature (25 C), paper mark, ribbon L/C/R, paper size, notch, jam, end, empty, head
    ''' voltage (24 V), humidity (50 %) and the colour sensor's R, G, B levels.
    ''' </summary>
    Public Shared SensorInfo As String = "HTMP512, MTMP512, MARK310, RBNL512, RBNC512, RBNR512, PSIZ400, NOTC400, JAM 100, PEND700, EMPT700, HVOL818, HUMI481, COLR512, COLG498, COLB505, "
    Public Shared Function PortOf(ByVal handle As Integer) As String
        Return If(Valid(handle), Ports(handle), "")
    End Function

    Private Shared ReadOnly Ports As New List(Of String)
    Private Shared OpenedAt As DateTime = DateTime.MaxValue

    ''' <summary>Ports the printer install recorded in the spooler's registry entries.</summary>
    Private Shared Function InstalledPort(ByVal port As String) As Boolean
        Dim printers As RegistryKey = Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Print\Printers")
        If printers Is Nothing OrElse port = "" Then Return False
        For Each name As String In printers.GetSubKeyNames()
            Dim key As RegistryKey = printers.OpenSubKey(name)
            If key IsNot Nothing AndAlso String.Equals(CStr(key.GetValue("Port", "")), port, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    ''' <summary>A handle (0 or more) for an installed port, -1 for any other name.</summary>
    Public Shared Function Open(ByVal port As String) As Integer
        If port Is Nothing OrElse Not InstalledPort(port) Then Return -1
        If Not Ports.Contains(port) Then Ports.Add(port)
        If OpenedAt = DateTime.MaxValue Then OpenedAt = DateTime.Now
        Return Ports.IndexOf(port)
    End Function

    Public Shared Function Valid(ByVal handle As Integer) As Boolean
        Return handle >= 0 AndAlso handle < Ports.Count
    End Function

    ''' <summary>
    ''' The status as the printer reports it: Printing for PrintSeconds after a job sent since the
    ''' first port was opened has landed in the queues' output folder, else Status.
    ''' </summary>
    Public Shared Function CurrentStatus() As Integer
        If Status = IdleStatus AndAlso IO.Directory.Exists(SpoolFolder) Then
            Dim jobs As String() = IO.Directory.GetFiles(SpoolFolder, "*.ps")
            If jobs.Length > 0 Then
                Dim last As DateTime = jobs.Max(Function(f) IO.File.GetLastWriteTime(f))
                If last >= OpenedAt AndAlso DateTime.Now < last.AddSeconds(PrintSeconds) Then Return PrintingStatus
            End If
        End If
        Return Status
    End Function

    ''' <summary>Writes a reply into the head of the caller's buffer and returns its length.</summary>
    Public Shared Function Reply(ByRef buffer As String, ByVal text As String) As Integer
        If buffer Is Nothing OrElse buffer.Length < text.Length Then
            buffer = text
        Else
            buffer = text & buffer.Substring(text.Length)
        End If
        Return text.Length
    End Function

    ''' <summary>The 16-bit sum of the gamma table's data bytes (after its 8-byte header).</summary>
    Public Shared Function GammaChecksum() As Integer
        Dim sum As Integer = 0
        If GammaTable IsNot Nothing Then
            For i As Integer = 8 To GammaTable.Length - 1
                sum = (sum + GammaTable(i)) And &HFFFF
            Next
        End If
        Return sum
    End Function
End Class
