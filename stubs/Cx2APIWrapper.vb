' STAND-IN: the printer API library of the panorama samples (its 32/64-bit DLLs per printer
' model), over SimulatedPrinter through the DS820Stat stand-in. One common base holds the calls;
' the per-model, per-bitness classes only name which DLL they stand for.
Public MustInherit Class ClassForPrinterCommon
    Implements IDisposable

    Public Function PortInitialize(ByVal portName As String) As Integer
        Return DS820Stat.PortInitialize(portName)
    End Function

    Public Function GetStatus(ByVal h As Integer) As Integer
        Return DS820Stat.GetStatus(h)
    End Function

    Public Function GetFirmwVersion(ByVal h As Integer, ByRef buffer As String) As Integer
        Return DS820Stat.GetFirmwVersion(h, buffer)
    End Function

    Public Function GetRfidMediaClass(ByVal h As Integer, ByRef buffer As String) As Integer
        Return DS820Stat.GetRfidMediaClass(h, buffer)
    End Function

    Public Function GetMediaCounter(ByVal h As Integer) As Integer
        Return DS820Stat.GetMediaCounter(h)
    End Function

    Public Function GetFreeBuffer(ByVal h As Integer) As Integer
        Return DS820Stat.GetFreeBuffer(h)
    End Function

    ''' <summary>The printer's temperature (°C) and humidity (%RH) sensors; False on a bad handle or with no reading (NaN).</summary>
    Public Function GetEnvironment(ByVal h As Integer, ByRef temperature As Single, ByRef humidity As Single) As Boolean
        If Not SimulatedPrinter.Valid(h) OrElse Single.IsNaN(SimulatedPrinter.Temperature) Then Return False
        temperature = SimulatedPrinter.Temperature
        humidity = SimulatedPrinter.Humidity
        Return True
    End Function

    ''' <summary>Records the panorama settings of the next job: whether it starts the print, and the overlap.</summary>
    Public Function SetPanoramaSetting(ByVal h As Integer, ByVal start As Boolean, ByVal overlap As Single) As Boolean
        If Not SimulatedPrinter.Valid(h) OrElse overlap < 0 Then Return False
        SimulatedPrinter.PanoramaStart = start
        SimulatedPrinter.PanoramaOverlap = overlap
        Return True
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ClassForDS820_x86
    Inherits ClassForPrinterCommon
End Class

Public Class ClassForDS820_x64
    Inherits ClassForPrinterCommon
End Class

Public Class ClassForDS620_x86
    Inherits ClassForPrinterCommon
End Class

Public Class ClassForDS620_x64
    Inherits ClassForPrinterCommon
End Class

Public Module Cx2APIWrapper
    Public PrgEnv As ClassForPrinterCommon

    Public Sub Sleep(ByVal milliseconds As Integer)
        Threading.Thread.Sleep(milliseconds)
    End Sub

    ''' <summary>True while the printer can take a panorama job; msg says why not.</summary>
    Public Function PRINTER_INFO_PanoramaPrint(ByRef msg As String) As Boolean
        If SimulatedPrinter.PanoramaPrintable = 1 Then
            msg = ""
            Return True
        End If
        msg = "Panorama printing is not available."
        Return False
    End Function
End Module
