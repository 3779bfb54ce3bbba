' STAND-IN: the DP-DS820 printer driver's private settings (the DEVMODE fields only the Windows
' driver knows: sharpness, ICM, colour adjustment, overcoat, retry, cut, high density, and the
' resolution it prints at). It keeps them for the printer's next job and writes them to
' /var/spool/dp-ds820/<printer>.driver, which the dpfile backend adds to that job's output.
Imports System.IO

Public NotInheritable Class PrinterDriver
    Public Const SpoolFolder As String = SimulatedPrinter.SpoolFolder
    Public Shared ReadOnly Settings As New Dictionary(Of String, Dictionary(Of String, Integer))

    Public Shared Sub SetPrivateSettings(ByVal printerName As String, ByVal values As Dictionary(Of String, Integer))
        Settings(printerName) = New Dictionary(Of String, Integer)(values)
        Try
            File.WriteAllText(Path.Combine(SpoolFolder, printerName & ".driver"),
                              String.Join(" ", values.Select(Function(v) v.Key & "=" & v.Value)) & vbLf)
        Catch ex As IOException
        Catch ex As UnauthorizedAccessException
        End Try
    End Sub
End Class
