' STAND-IN: the printer's Windows status library (DS820Stat DLL), over SimulatedPrinter.
' String replies fill the caller's ByRef buffer and return their length; a handle that
' PortInitialize did not give makes each call fail as its callers check (negative count,
' False, Integer.MinValue from GetStatus).
Public Module DS820Stat
    Private Function Num(ByVal h As Integer, ByVal value As Integer) As Integer
        If SimulatedPrinter.Valid(h) Then Return value
        Return -1
    End Function

    Private Function Text(ByVal h As Integer, ByRef buffer As String, ByVal value As String) As Integer
        If Not SimulatedPrinter.Valid(h) Then Return -1
        Return SimulatedPrinter.Reply(buffer, value)
    End Function

    Public Function PortInitialize(ByVal portName As String) As Integer
        Return SimulatedPrinter.Open(portName)
    End Function

    Public Function GetStatus(ByVal h As Integer) As Integer
        If SimulatedPrinter.Valid(h) Then Return SimulatedPrinter.CurrentStatus()
        Return Integer.MinValue
    End Function

    Public Function GetFirmwVersion(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.Firmware)
    End Function

    Public Function GetSensorInfo(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.SensorInfo)
    End Function

    Public Function GetMedia(ByVal h As Integer, ByRef buffer As String) As Integer
        ' The media code is followed by its terminator, which the count includes.
        Return Text(h, buffer, SimulatedPrinter.MediaCode.ToString() & vbNullChar)
    End Function

    Public Function GetSerialNo(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.SerialNo)
    End Function

    Public Function GetMediaLotNo(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.MediaLotNo)
    End Function

    Public Function GetRfidMediaClass(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.MediaClass.ToString())
    End Function

    Public Function GetRfidReserveData(ByVal h As Integer, ByRef buffer As String, ByVal page As Integer) As Integer
        Return Text(h, buffer, SimulatedPrinter.RfidReserve)
    End Function

    Public Function GetResolutionH(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.ResolutionH)
    End Function

    Public Function GetResolutionV(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.ResolutionV)
    End Function

    Public Function GetCounterL(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterL)
    End Function

    Public Function GetCounterA(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterA)
    End Function

    Public Function GetCounterB(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterB)
    End Function

    Public Function GetCounterP(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterP)
    End Function

    Public Function GetCounterM(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterM)
    End Function

    Public Function GetCounterMatte(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.CounterMatte)
    End Function

    Public Function SetClearCounterA(ByVal h As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.CounterA = 0
        Return True
    End Function

    Public Function SetClearCounterB(ByVal h As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.CounterB = 0
        Return True
    End Function

    Public Function SetClearCounterM(ByVal h As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.CounterM = 0
        Return True
    End Function

    Public Function SetCounterP(ByVal h As Integer, ByVal count As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) OrElse count < 0 Then Return False
        SimulatedPrinter.CounterP = count
        Return True
    End Function

    Public Function GetFreeBuffer(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.FreeBuffer)
    End Function

    Public Function GetPQTY(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.PQTY)
    End Function

    Public Function GetPanoramaPrintable(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.PanoramaPrintable)
    End Function

    Public Function GetMediaCounter(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.MediaCounter)
    End Function

    Public Function GetMediaCounterH(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.MediaCounterH)
    End Function

    Public Function GetInitialMediaCount(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.InitialMediaCount)
    End Function

    Public Function GetMediaColorOffset(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.MediaColorOffset)
    End Function

    Public Function SetUSBSerialEnable(ByVal h As Integer, ByVal enable As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.UsbSerialEnable = enable
        Return True
    End Function

    Public Function GetUSBSerialEnable(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.UsbSerialEnable)
    End Function

    Public Function SetColorDataClear(ByVal h As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.Cwd.Clear()
        Return True
    End Function

    Public Function SetColorDataVersion(ByVal h As Integer, ByVal version As String, ByVal length As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.Cwd("0,1") = {Strings.Left(version, length), CwdSlot(0, 1)(1)}
        Return True
    End Function

    ''' <summary>The colour (CWD) data of a buffer and media: version and checksum, empty and 0000 when cleared.</summary>
    Private Function CwdSlot(ByVal index As Integer, ByVal media As Integer) As String()
        Dim slot As String() = Nothing
        If SimulatedPrinter.Cwd.TryGetValue(index & "," & media, slot) Then Return slot
        Return {"", "0000"}
    End Function

    Public Function GetColorDataVersion(ByVal h As Integer, ByRef buffer As String) As Integer
        Return GetColorDataVersionResEX(h, buffer, 0, 1)
    End Function

    Public Function GetColorDataChecksum(ByVal h As Integer, ByRef buffer As String) As Integer
        Return GetColorDataChecksumResEX(h, buffer, 0, 1)
    End Function

    ''' <summary>The colour data of one resolution (index 0 to 3) on SD media; other indexes fail.</summary>
    Public Function GetColorDataVersionRes(ByVal h As Integer, ByRef buffer As String, ByVal index As Integer) As Integer
        Return GetColorDataVersionResEX(h, buffer, index, 1)
    End Function

    Public Function GetColorDataChecksumRes(ByVal h As Integer, ByRef buffer As String, ByVal index As Integer) As Integer
        Return GetColorDataChecksumResEX(h, buffer, index, 1)
    End Function

    ''' <summary>Per resolution (0 to 3) and media (1 SD, 2 HQL, 3 PP).</summary>
    Public Function GetColorDataVersionResEX(ByVal h As Integer, ByRef buffer As String, ByVal index As Integer, ByVal media As Integer) As Integer
        If index < 0 OrElse index > 3 Then Return -1
        Return Text(h, buffer, CwdSlot(index, media)(0))
    End Function

    Public Function GetColorDataChecksumResEX(ByVal h As Integer, ByRef buffer As String, ByVal index As Integer, ByVal media As Integer) As Integer
        If index < 0 OrElse index > 3 Then Return -1
        Return Text(h, buffer, CwdSlot(index, media)(1))
    End Function

    Public Function SetCutterMode(ByVal h As Integer, ByVal mode As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.CutterMode = mode
        Return True
    End Function

    Public Function SetFullCutterSetup(ByVal h As Integer, ByVal cut1 As Integer, ByVal cut2 As Integer, ByVal cut3 As Integer, ByVal cut4 As Integer, ByVal cut5 As Integer, ByVal cut6 As Integer) As Boolean
        Return SetFullCutterSetupEX(h, cut1, cut2, cut3, cut4, cut5, cut6, SimulatedPrinter.FullCutter(6))
    End Function

    ''' <summary>Six cut sizes and the scrap size; negative sizes are refused.</summary>
    Public Function SetFullCutterSetupEX(ByVal h As Integer, ByVal cut1 As Integer, ByVal cut2 As Integer, ByVal cut3 As Integer, ByVal cut4 As Integer, ByVal cut5 As Integer, ByVal cut6 As Integer, ByVal scrap As Integer) As Boolean
        Dim sizes() As Integer = {cut1, cut2, cut3, cut4, cut5, cut6, scrap}
        If Not SimulatedPrinter.Valid(h) OrElse Array.Exists(sizes, Function(v) v < 0) Then Return False
        SimulatedPrinter.FullCutter = sizes
        Return True
    End Function

    Public Function SetStandbyTime(ByVal h As Integer, ByVal minutes As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) OrElse minutes < 0 Then Return False
        SimulatedPrinter.StandbyTime = minutes
        Return True
    End Function

    Public Function GetStandbyTime(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.StandbyTime)
    End Function

    Public Function SetEndKeepMode(ByVal h As Integer, ByVal mode As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.EndKeepMode = mode
        Return True
    End Function

    Public Function GetEndKeepMode(ByVal h As Integer) As Integer
        Return Num(h, SimulatedPrinter.EndKeepMode)
    End Function

    Public Function SetOvercoatFinish(ByVal h As Integer, ByVal finish As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.OvercoatFinish = finish
        Return True
    End Function

    Public Function SetPrintSpeed(ByVal h As Integer, ByVal speed As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.PrintSpeed = speed
        Return True
    End Function

    Public Function SetDataTableClear(ByVal h As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) Then Return False
        SimulatedPrinter.GammaTable = Nothing
        Return True
    End Function

    ''' <summary>Keeps the table as received (8-byte header, then the data).</summary>
    Public Function SetGammaTable(ByVal h As Integer, ByVal table() As Byte, ByVal length As Integer) As Boolean
        If Not SimulatedPrinter.Valid(h) OrElse table Is Nothing OrElse length < 8 OrElse length > table.Length Then Return False
        SimulatedPrinter.GammaTable = table.Take(length).ToArray()
        Return True
    End Function

    Public Function GetGammaTableChecksum(ByVal h As Integer, ByRef buffer As String) As Integer
        Return Text(h, buffer, SimulatedPrinter.GammaChecksum().ToString("X4"))
    End Function
    ' The Cv-named calls of the maintenance tool: the same calls under the names it uses.
    Public Function CvInitialize(ByVal portName As String) As Integer
        Return PortInitialize(portName)
    End Function

    ''' <summary>Ties the printer name to the opened handle; 1 on success, 0 for a handle not given.</summary>
    Public Function RegisterPrinterName(ByVal h As Integer, ByVal printerName As String) As Integer
        If Not SimulatedPrinter.Valid(h) OrElse String.IsNullOrEmpty(printerName) Then Return 0
        SimulatedPrinter.Registered = h
        Return 1
    End Function

    Public Function CvGetStatus(ByVal h As Integer) As Integer
        Return GetStatus(h)
    End Function

    Public Function CvGetResolutionH(ByVal h As Integer) As Integer
        Return GetResolutionH(h)
    End Function

    Public Function CvGetResolutionV(ByVal h As Integer) As Integer
        Return GetResolutionV(h)
    End Function

    Public Function CvGetCounterL(ByVal h As Integer) As Integer
        Return GetCounterL(h)
    End Function

    Public Function CvGetCounterA(ByVal h As Integer) As Integer
        Return GetCounterA(h)
    End Function

    Public Function CvGetCounterB(ByVal h As Integer) As Integer
        Return GetCounterB(h)
    End Function

    Public Function CvSetClearCounterA(ByVal h As Integer) As Boolean
        Return SetClearCounterA(h)
    End Function

    Public Function CvSetClearCounterB(ByVal h As Integer) As Boolean
        Return SetClearCounterB(h)
    End Function

    Public Function CvGetMedia(ByVal h As Integer, ByRef buffer As String) As Integer
        Return GetMedia(h, buffer)
    End Function

    Public Function CvGetMediaCounter(ByVal h As Integer) As Integer
        Return GetMediaCounter(h)
    End Function

    Public Function CvGetMediaLotNo(ByVal h As Integer, ByRef buffer As String) As Integer
        Return GetMediaLotNo(h, buffer)
    End Function

    Public Function CvGetMediaColorOffset(ByVal h As Integer) As Integer
        Return GetMediaColorOffset(h)
    End Function
End Module
