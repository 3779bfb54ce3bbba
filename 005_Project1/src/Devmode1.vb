Imports System.Drawing.Printing

''' <summary>
''' Print settings of the DP-DS820 driver: the values the samples pick (PRINT_SETTING), the printer
''' they print on, and PrintSetting, which applies them to a PrintDocument before it prints.
''' </summary>
Module Devmode1
    Public Structure PRINT_SETTING
        Public PaperSize As Integer          ' driver paper ID (Paper.PaperSize().Number); 0 = the printer's (8x12)
        Public Orientation As Integer        ' 1 = portrait, 2 = landscape
        Public PrintQuality As Integer       ' X resolution in dpi
        Public YResolution As Integer        ' Y resolution in dpi
        Public ICMMethod As Integer          ' 1 = off, 2 = on
        Public Border As Integer
        Public Sharpness As Integer
        Public ColorAdjustment As Integer
        Public AdjGammaR As Integer
        Public AdjGammaG As Integer
        Public AdjGammaB As Integer
        Public AdjBrightnessR As Integer
        Public AdjBrightnessG As Integer
        Public AdjBrightnessB As Integer
        Public AdjContrastR As Integer
        Public AdjContrastG As Integer
        Public AdjContrastB As Integer
        Public AdjChromaR As Integer
        Public AdjChromaG As Integer
        Public AdjChromaB As Integer
        Public OvercoatFinish As Integer
        Public PrintRetry As Integer
        Public Cut2inch As Integer
        Public HighDensity As Integer
    End Structure

    Public PrinterName As String = ""
    ''' <summary>The printer's settings as the spooler holds them, read by ExDevModeTopSearch.</summary>
    Private TopSettings As PrinterSettings

    Public Sub ExDevModeTopSearch()
        TopSettings = New PrinterSettings()
        TopSettings.PrinterName = PrinterName
    End Sub

    ''' <summary>
    ''' Paper, orientation and resolution go to the document's page settings; the values only the
    ''' driver knows are handed to the driver for this printer's next job.
    ''' </summary>
    Public Sub PrintSetting(ByVal ps As PRINT_SETTING, ByVal pd As PrintDocument)
        ' The settings start from the printer's own, as ExDevModeTopSearch read them.
        If TopSettings IsNot Nothing AndAlso TopSettings.PrinterName = PrinterName Then
            pd.PrinterSettings = CType(TopSettings.Clone(), PrinterSettings)
        Else
            pd.PrinterSettings.PrinterName = PrinterName
        End If
        Dim page As PageSettings = pd.DefaultPageSettings
        Dim paperId As Integer = ps.PaperSize
        If paperId = 0 Then paperId = getPaperID("(8x12)")
        Dim size As PaperSize = Paper.FindPaperSize(pd.PrinterSettings, paperId)
        If size IsNot Nothing Then page.PaperSize = size
        page.Landscape = (ps.Orientation = 2)
        For Each res As PrinterResolution In pd.PrinterSettings.PrinterResolutions
            If res.X = ps.PrintQuality AndAlso res.Y = ps.YResolution Then page.PrinterResolution = res
        Next

        Dim driver As New Dictionary(Of String, Integer)
        driver("PrintQuality") = ps.PrintQuality
        driver("YResolution") = ps.YResolution
        driver("ICMMethod") = ps.ICMMethod
        driver("Border") = ps.Border
        driver("Sharpness") = ps.Sharpness
        driver("ColorAdjustment") = ps.ColorAdjustment
        driver("AdjGammaR") = ps.AdjGammaR
        driver("AdjGammaG") = ps.AdjGammaG
        driver("AdjGammaB") = ps.AdjGammaB
        driver("AdjBrightnessR") = ps.AdjBrightnessR
        driver("AdjBrightnessG") = ps.AdjBrightnessG
        driver("AdjBrightnessB") = ps.AdjBrightnessB
        driver("AdjContrastR") = ps.AdjContrastR
        driver("AdjContrastG") = ps.AdjContrastG
        driver("AdjContrastB") = ps.AdjContrastB
        driver("AdjChromaR") = ps.AdjChromaR
        driver("AdjChromaG") = ps.AdjChromaG
        driver("AdjChromaB") = ps.AdjChromaB
        driver("OvercoatFinish") = ps.OvercoatFinish
        driver("PrintRetry") = ps.PrintRetry
        driver("Cut2inch") = ps.Cut2inch
        driver("HighDensity") = ps.HighDensity
        PrinterDriver.SetPrivateSettings(PrinterName, driver)
    End Sub
End Module
