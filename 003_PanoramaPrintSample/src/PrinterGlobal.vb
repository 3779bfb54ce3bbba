''' <summary>The handle of the printer port the panorama samples opened; negative before any.</summary>
Public Module PrinterGlobal
    Public sPortNo As Integer = -1
End Module
