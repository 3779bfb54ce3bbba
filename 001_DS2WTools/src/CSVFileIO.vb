Imports System.IO

Public Class CSVFileIO
    Private sCsvFilename As String = ""
    Private csvWriter As System.IO.StreamWriter
    Private bOpend As Boolean = False
    '   header write flag
    Private bWriteHeader1 As Boolean
    Private bWriteHeader2 As Boolean

    Const PREFIX1 As String = "INFO,"
    Const PREFIX2 As String = "REC,"
    Const LOGTITLE_DEFAULTS As String = "CX2Log_"

    ''' <value>csv file name (support $DATE)</value>
    Public Property Filename As String
        Get
            Return Me.sCsvFilename
        End Get

        Set(ByVal value As String)
            ' The search is case-insensitive, and so is the Replace below.
            Dim upper As String = value.ToUpper
            Dim idx As Integer = upper.IndexOf("$DATE")
            Dim work As String = value
            If idx >= 0 Then
                ' The placeholder gets the current time to the minute, so two files named
                ' within the same minute get the same name.
                work = Replace(work, "$DATE", Format(Now(), "yyyyMMdd-HHmm"), 1, -1, CompareMethod.Text)
            Else
                work = value
            End If
            Me.sCsvFilename = work
        End Set
    End Property

    ''' <summary>
    ''' open new csv file (it clear exist csv file data)
    ''' </summary>
    Public Function Open() As Boolean
        Return Me._OpenCsvFile()
    End Function

    ''' <summary>
    ''' open common save file dialog to specify csv file name
    ''' </summary>
    ''' <param name="logTitle">default title = "CX2Log_"</param>
    Public Function OpenWithDialog(Optional ByVal logTitle As String = LOGTITLE_DEFAULTS) As Boolean

        Dim dialog As New SaveFileDialog
        dialog.Title = "Save log data to csv file"

        Dim datestr As String = Format(Now(), "yyyyMMdd-HHmm")
        dialog.FileName = logTitle & datestr & ".csv"
        dialog.Filter = "CSV File|*.csv|All|*.*"
        dialog.RestoreDirectory = True

        ' On Cancel the current file and its writer stay as they were.
        Dim ret As Boolean = False
        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.sCsvFilename = dialog.FileName
            ret = Me._OpenCsvFile()
        Else
            ret = False
        End If

        dialog.Dispose()
        Return ret
    End Function

    ''' <summary>
    ''' After this, writes are silently dropped (length -1) until a file is opened again.
    ''' </summary>
    Public Sub Close()
        On Error GoTo L0

        If Me.csvWriter IsNot Nothing Then
            Me.csvWriter.Close()
        End If
        Me.bOpend = False
        Return
L0:
        ' The last lines could not be written; the file is closed all the same. A write that
        ' failed before has shown the error already.
        If Me.bOpend Then ShowErrorInifo()
        Me.bOpend = False
    End Sub

    ''' <summary>
    ''' write 1 line "INFO, log information"
    ''' </summary>
    ''' <param name="logData">log information data</param>
    Public Function WriteLogInfo(ByRef logData As CX2WProtocol.LogInfoStruct, Optional ByVal dwLogType As UInt32 = 0) As Integer
        On Error GoTo L0

        Dim text As String
        ' The INFO header is written only once per opened file.
        If bWriteHeader1 = False Then
            text = PREFIX1 + logData.HeaderString(dwLogType)
            Me._Write(text)
            bWriteHeader1 = True
        End If

        text = PREFIX1 + logData.ContentsString(dwLogType)
        If Not Me._Write(text) Then Return -1

        ' The count covers only the data line, without the header or the line ending.
        Return text.Length

L0:
        ShowErrorInifo()
        Return -1
    End Function

    ''' <summary>
    ''' write 1 line "REC, log record"
    ''' </summary>
    ''' <param name="recData">log record data</param>
    Public Function WriteLogRecord(ByRef recData As CX2WProtocol.LogRecordStruct, Optional ByVal dwLogType As UInt32 = 0) As Integer

        Dim text As String
        ' bWriteHeader2 is shared by all three record writers, so use only one record form per
        ' file, or the header will not match the columns.
        If bWriteHeader2 = False Then
            text = PREFIX2 + recData.HeaderString(dwLogType)
            Me._Write(text)
            bWriteHeader2 = True
        End If

        text = PREFIX2 + recData.ContentsString(dwLogType)
        If Not Me._Write(text) Then Return -1

        Return text.Length
    End Function


    ''' <summary>
    ''' write 1 line "REC, log record"
    ''' </summary>
    ''' <param name="recData">log record data</param>
    Public Function WriteLogRecordWithTimeStamp(ByRef recData As CX2WProtocol.LogRecordStruct, ByVal elapseMsec As Integer, Optional ByVal dwLogType As UInt32 = 0) As Integer

        Dim text As String
        If bWriteHeader2 = False Then
            ' The extra "sec" column keeps the header aligned with the time value added to
            ' every record line.
            text = "REC,sec," + recData.HeaderString(dwLogType)
            Me._Write(text)
            bWriteHeader2 = True
        End If

        ' For example, 1500 ms is written as "1.500".
        Dim sec As Double = elapseMsec / 1000.0
        text = PREFIX2 + sec.ToString("0.000") + "," + recData.ContentsString(dwLogType)
        If Not Me._Write(text) Then Return -1

        Return text.Length
    End Function

    ''' <summary>
    ''' write 1 line "REC, log record"
    ''' </summary>
    ''' <param name="recData">log record data</param>
    Public Function WriteLogRecordShrink(ByRef recData As CX2WProtocol.LogRecordStruct, _
                        Optional ByVal dwLogType As UInt32 = 0) As Integer

        Dim text As String
        If bWriteHeader2 = False Then
            text = PREFIX2 + recData.HeaderStringShrink(dwLogType)
            Me._Write(text)
            bWriteHeader2 = True
        End If

        text = PREFIX2 + recData.ContentsStringShrink(dwLogType)
        If Not Me._Write(text) Then Return -1

        Return text.Length
    End Function

    ''' <summary>
    ''' write string 1 line to csv file
    ''' </summary>
    Public Sub WriteOneLine(ByRef strData As String)
        Me._Write(strData)
    End Sub

    Private Function _OpenCsvFile() As Boolean
        On Error GoTo L0

        ' Closing first keeps the old writer from being left open when a new file replaces it.
        If Me.bOpend = True Then
            Me.Close()
        End If

        ' Append is False, so an existing file is overwritten.
        Me.csvWriter = New StreamWriter(Me.sCsvFilename, False)
        Me.bOpend = True
        ' Clearing the flags makes each new file start with its own header lines.
        Me.bWriteHeader1 = False
        Me.bWriteHeader2 = False
        Return True
L0:
        ' On failure the function falls through and returns False.
        ShowErrorInifo()
    End Function

    Private Function _Write(ByRef strData As String) As Boolean
        On Error GoTo L0

        If Me.bOpend = False Then
            Return False
        End If

        Me.csvWriter.WriteLine(strData)
        Return True
L0:
        ' A failed write leaves the file as closed, so its error is shown once and the lines
        ' after it are dropped.
        Me.bOpend = False
        ShowErrorInifo()
    End Function

    Private Sub ShowErrorInifo()
        MsgBox(Err.Description)
    End Sub

End Class
