Imports System.Drawing.Printing

''' <summary>
''' The panorama samples' printer: its port and status through the printer API (Cx2APIWrapper),
''' and its print jobs through the spooler with the driver settings set here.
''' </summary>
Public Class PrinterControler
    Private PrintSet As New Devmode1.PRINT_SETTING With {.Orientation = 2, .PrintQuality = 300, .YResolution = 300, .ICMMethod = 1, .Sharpness = 2}
    Private ReadOnly PrintImages As New List(Of Bitmap)
    Private PageIndex As Integer

    ''' <summary>Opens the printer's port; sPortNo holds the handle (negative on failure).</summary>
    Public Function OpenPort(ByVal printerName As String, ByVal portName As String) As Boolean
        Devmode1.PrinterName = printerName
        PrinterGlobal.sPortNo = Cx2APIWrapper.PrgEnv.PortInitialize(portName)
        Return IsConnected()
    End Function

    Public Function IsConnected() As Boolean
        If Cx2APIWrapper.PrgEnv Is Nothing OrElse PrinterGlobal.sPortNo < 0 Then Return False
        Return Cx2APIWrapper.PrgEnv.GetStatus(PrinterGlobal.sPortNo) <> Integer.MinValue
    End Function

    Public Function GetStatusString() As String
        Return GetStateStr(PrinterGlobal.sPortNo)
    End Function

    ''' <summary>The loaded media's class by its RFID tag: PP is the high-density media.</summary>
    Public Function GetMediaClassString() As String
        Dim buffer As New String(Chr(0), 255)
        Dim len As Integer = Cx2APIWrapper.PrgEnv.GetRfidMediaClass(PrinterGlobal.sPortNo, buffer)
        If len <= 0 Then Return ""
        Select Case Val(Strings.Left(buffer, len))
            Case 3 : Return CommonDef.MEDIA_CLASS_NAME_HDM
            Case 2 : Return CommonDef.MEDIA_CLASS_NAME_HQL
            Case Else : Return "SD"
        End Select
    End Function

    Public Function GetSensorValue(ByRef temperature As Single, ByRef humidity As Single) As Boolean
        Return Cx2APIWrapper.PrgEnv.GetEnvironment(PrinterGlobal.sPortNo, temperature, humidity)
    End Function

    ''' <summary>Prints left on the loaded media.</summary>
    Public Function GetMediaRemainCount() As Integer
        Return Cx2APIWrapper.PrgEnv.GetMediaCounter(PrinterGlobal.sPortNo)
    End Function

    Public Function GetFirmwareVer() As String
        Dim buffer As New String(Chr(0), 255)
        Dim len As Integer = Cx2APIWrapper.PrgEnv.GetFirmwVersion(PrinterGlobal.sPortNo, buffer)
        If len < 0 Then Return "N/A"
        Return Strings.Left(buffer, len)
    End Function

    ''' <summary>Free receive buffers in the printer; a job needs one.</summary>
    Public Function CheckFreeBuffer() As Integer
        Return Cx2APIWrapper.PrgEnv.GetFreeBuffer(PrinterGlobal.sPortNo)
    End Function

    Public Sub SetPprSize(ByVal paperId As Integer)
        PrintSet.PaperSize = paperId
    End Sub

    Public Sub SetResolution(ByVal dpi As Integer)
        PrintSet.PrintQuality = dpi
        PrintSet.YResolution = dpi
    End Sub

    Public Sub SetHighDensityMode(ByVal mode As Integer)
        PrintSet.HighDensity = mode
    End Sub

    Public Sub SetOvercoat(ByVal finish As Integer)
        PrintSet.OvercoatFinish = finish
    End Sub

    ''' <summary>Tells the printer whether the next job starts the panorama print, and the overlap (inches).</summary>
    Public Function SetPanoramaSetting(ByVal start As Boolean, ByVal overlap As Single) As Boolean
        Return Cx2APIWrapper.PrgEnv.SetPanoramaSetting(PrinterGlobal.sPortNo, start, overlap)
    End Function

    Public Sub AddPrintImage(ByVal bmp As Bitmap)
        PrintImages.Add(bmp)
    End Sub

    ''' <summary>
    ''' Prints bmp, or when it is Nothing every image added since the last print (and empties that
    ''' list), one page each, as one job on the selected printer. moreJobs tells that another job
    ''' of the same print follows; the spooler takes each job on its own either way.
    ''' </summary>
    Public Sub DoPrint(ByVal bmp As Bitmap, ByVal moreJobs As Boolean)
        Dim pages As New List(Of Bitmap)
        If bmp IsNot Nothing Then pages.Add(bmp) Else pages.AddRange(PrintImages)
        If bmp Is Nothing Then PrintImages.Clear()
        If pages.Count = 0 Then Return

        Using pd As New PrintDocument()
            PrintSet.Orientation = If(pages(0).Width > pages(0).Height, 2, 1)
            Devmode1.PrintSetting(PrintSet, pd)
            PageIndex = 0
            AddHandler pd.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    e.Graphics.DrawImage(pages(PageIndex), e.PageBounds)
                    PageIndex += 1
                    e.HasMorePages = PageIndex < pages.Count
                End Sub
            pd.Print()
        End Using
    End Sub
End Class
