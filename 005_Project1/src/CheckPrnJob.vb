''' <summary>
''' Whether the spooler still holds jobs for a printer, through the spooler's job calls in Module1.
''' </summary>
Module PrnJob
    Public Function CheckPrnJob(ByVal printerName As String) As Boolean
        Dim hPrinter As IntPtr = IntPtr.Zero
        Dim needed As Integer = 0
        Dim returned As Integer = 0
        If Not OpenPrinter(printerName, hPrinter, IntPtr.Zero) Then Return False
        Try
            ' With no buffer the call only reports the bytes the queued jobs need: none, no job.
            EnumJobs(hPrinter, 0, 255, 1, IntPtr.Zero, 0, needed, returned)
        Finally
            ClosePrinter(hPrinter)
        End Try
        Return needed > 0
    End Function
End Module
