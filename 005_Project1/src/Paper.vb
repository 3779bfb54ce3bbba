Imports System.Drawing.Printing

''' <summary>
''' The papers the printer's driver offers, each with its driver paper ID. A paper the spooler
''' reports without its own kind (custom sizes) gets DMPAPER_USER plus its place in the list, so
''' every paper keeps a distinct ID.
''' </summary>
Module Paper
    Public Structure PAPER_INFO
        Public Name As String
        Public Number As Integer
    End Structure

    Private Const DMPAPER_USER As Integer = 256
    Public PaperSize(63) As PAPER_INFO

    Private Function DriverPaperID(ByVal size As PaperSize, ByVal index As Integer) As Integer
        If size.RawKind <> 0 Then Return size.RawKind
        Return DMPAPER_USER + index
    End Function

    ''' <summary>Reads Devmode1.PrinterName's paper list into PaperSize(); unused entries have Name "".</summary>
    Public Sub GetPaperSizeInfo()
        Dim settings As New PrinterSettings()
        Array.Clear(PaperSize, 0, PaperSize.Length)
        Dim i As Integer = 0
        If PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(Devmode1.PrinterName) Then
            settings.PrinterName = Devmode1.PrinterName
            For Each size As PaperSize In settings.PaperSizes
                If i >= PaperSize.Length Then Exit For
                PaperSize(i).Name = size.PaperName
                PaperSize(i).Number = DriverPaperID(size, i)
                i += 1
            Next
        End If
        For j As Integer = i To PaperSize.Length - 1
            PaperSize(j).Name = ""
        Next
    End Sub

    ''' <summary>The driver paper ID of the named paper; 0 when the printer lacks it, which PrintSetting prints on (8x12).</summary>
    Public Function getPaperID(ByVal name As String) As Integer
        GetPaperSizeInfo()
        For Each info As PAPER_INFO In PaperSize
            If info.Name = name Then Return info.Number
        Next
        Return 0
    End Function

    ''' <summary>The driver paper ID of the named paper, or -1 where the printer lacks it.</summary>
    Private Function PaperOrNone(ByVal name As String) As Integer
        Dim id As Integer = getPaperID(name)
        Return If(id = 0, -1, id)
    End Function

    ''' <summary>The driver files 6x8 prints under its A5 ID.</summary>
    Public ReadOnly Property PAPER_A5 As Integer
        Get
            Return PaperOrNone("(6x8)")
        End Get
    End Property

    Public ReadOnly Property PAPER_8x10 As Integer
        Get
            Return PaperOrNone("(8x10)")
        End Get
    End Property

    Public ReadOnly Property PAPER_8x12 As Integer
        Get
            Return PaperOrNone("(8x12)")
        End Get
    End Property

    Public ReadOnly Property PAPER_A4 As Integer
        Get
            Return PaperOrNone("(A4)")
        End Get
    End Property

    ''' <summary>The printer's PaperSize whose driver paper ID is paperId, or Nothing.</summary>
    Public Function FindPaperSize(ByVal settings As PrinterSettings, ByVal paperId As Integer) As PaperSize
        Dim i As Integer = 0
        For Each size As PaperSize In settings.PaperSizes
            If DriverPaperID(size, i) = paperId Then Return size
            i += 1
        Next
        Return Nothing
    End Function
End Module
