''' <summary>
''' The printers the tool can use (installed printers on a USB port), the one chosen, and the
''' handle of its opened port.
''' </summary>
Module GetCvPort
    Public Const MAX_PRINTER As Integer = 32

    Public PrinterNum As Short = 0
    Public PrinterName(MAX_PRINTER - 1) As String
    ''' <summary>Index into PrinterName of the chosen printer.</summary>
    Public Printeridx As Integer = 0
    ''' <summary>Handle of the opened port; negative while none is open.</summary>
    Public CvPort As Integer = -1
    Public PrinterPortName As String = ""

    ''' <summary>The printer's port as the spooler records it, "" when it is not installed.</summary>
    Public Function GetPortName(ByVal printer As String) As String
        Return GetPrinterPort.GetPortName(printer)
    End Function
End Module
