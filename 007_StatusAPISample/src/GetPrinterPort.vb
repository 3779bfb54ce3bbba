Imports Microsoft.Win32

''' <summary>
''' The port a printer is installed on, as the spooler records it in its registry entry.
''' </summary>
Module GetPrinterPort
    Private Const PRINTERS_KEY As String = "SYSTEM\CurrentControlSet\Control\Print\Printers\"

    ''' <summary>Returns the printer's port name (e.g. "USB001"), or "" when the printer is not installed.</summary>
    Public Function GetPortName(ByVal printerName As String) As String
        If printerName = "" Then Return ""
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(PRINTERS_KEY & printerName)
            If key Is Nothing Then Return ""
            Return CStr(key.GetValue("Port", ""))
        End Using
    End Function
End Module
