' Shared helpers for the printer screens. GetStateStr turns a code from DS820Stat.GetStatus into
' text. getFilePath and readCSVFile find a file under the application folder and load it as an
' ArrayList of string arrays. assignData and Convert_byteToUint16 write and read 16-bit values in
' a chosen byte order, and SetCommandStr builds a fixed-layout ESC P command string. The winspool
' declarations expose the Windows spooler calls for opening a printer, listing its jobs and
' closing it.
Imports System
Imports System.IO
Imports System.Text
Imports System.Collections
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Module Module1
    ''' <summary>
    ''' Unicode with the W alias binds the wide-character spooler entry points, so .NET strings are
    ''' passed as UTF-16.
    ''' </summary>
    Public Declare Unicode Function OpenPrinter Lib "winspool.Drv" Alias "OpenPrinterW" (ByVal src As String, ByRef hPrinter As IntPtr, ByVal pd As IntPtr) As Boolean

    Public Declare Unicode Function EnumJobs Lib "winspool.Drv" Alias "EnumJobsW" (ByVal hPrinter As IntPtr, ByVal FirstJob As Integer, ByVal NoJobs As Integer, ByVal Level As Integer, ByVal pJob As IntPtr, ByVal cdBuf As Integer, ByRef pcbNeeded As Integer, ByRef pcReturned As Integer) As Integer

    Public Declare Unicode Function ClosePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean

    Public Const MediaNumMax = 64

    ' Color Code
    Public Const COLOR_RED As Short = &HFF
    Public Const COLOR_WHITE As Integer = &HFFFFFF     ' White
    Public Const COLOR_BLUE As Integer = &HFFFFC0      ' Blue
    Public Const COLOR_GRAY As Integer = &HC0C0C0      ' Gray

    Public Structure PRINTER_DEFAULTS

        Public pDatatype As Integer

        Public pDevMode As Integer

        Public DesiredAccess As Integer

    End Structure
    ''' <summary>
    ''' The group bits are tested in order and the first one set picks the group; inside a group
    ''' only an exact code matches, so a code carrying two flags, e.g. &amp;H10003, yields an empty
    ''' string.
    ''' </summary>
    Public Function GetStateStr(ByVal UsbPort As Integer) As String
        Dim result As Integer
        Dim StateStr As String = ""

        ' Reading of Status
        result = DS820Stat.GetStatus(UsbPort)
        If (result And &H10000) Then                    ' 0x00010000
            ' printer status
            Select Case result
                Case &H10001          ' 0x10001
                    ' Appending vbNullString adds nothing; the result is just the literal.
                    StateStr = "Idle" + vbNullString
                Case &H10002          ' 0x10002
                    StateStr = "Printing" + vbNullString
                Case &H10004          ' 0x10004
                    StateStr = "STANDSTILL" + vbNullString
                Case &H10008          ' 0x10008
                    StateStr = "Paper End" + vbNullString
                Case &H10010          ' 0x10010
                    StateStr = "Ribbon End" + vbNullString
                Case &H10020          ' 0x10020
                    StateStr = "Head Cooling Down" + vbNullString
                Case &H10040          ' 0x10040
                    StateStr = "Motor Cooling Down" + vbNullString
            End Select
        ElseIf (result And &H20000) Then        ' 0x00020000
            ' mechanical stopperage
            Select Case result
                Case &H20001         ' 0x20001
                    StateStr = "Cover Open" + vbNullString
                Case &H20002         ' 0x20002
                    StateStr = "Paper Jam" + vbNullString
                Case &H20004         ' 0x20004
                    StateStr = "Ribbon Error" + vbNullString
                Case &H20008         ' 0x20008
                    StateStr = "Paper definition Error" + vbNullString
                Case &H20010         ' 0x20010
                    StateStr = "Data Error" + vbNullString
                Case &H20020         ' 0x20020
                    StateStr = "Scrap Box Error" + vbNullString
            End Select
        ElseIf (result And &H40000) Then             ' 0x00040000
            ' fatal errors
            Select Case result
                Case &H40001       ' 0x40001
                    StateStr = "Head Voltage Error" + vbNullString
                Case &H40002       ' 0x40002
                    StateStr = "Head Position Error" + vbNullString
                Case &H40004       ' 0x40004
                    StateStr = "Fan Stop Error" + vbNullString
                Case &H40008       ' 0x40008
                    StateStr = "Cutter Error" + vbNullString
                Case &H40010       ' 0x40010
                    StateStr = "Pinch Roller Error" + vbNullString
                Case &H40020       ' 0x40020
                    StateStr = "Illegal Head Temperature" + vbNullString
                Case &H40040       ' 0x40040
                    StateStr = "Illegal Media Temperature" + vbNullString
                Case &H40080       ' 0x40080
                    StateStr = "Ribbon Tension Error" + vbNullString
                Case &H40100       ' 0x40100
                    StateStr = "RFID Module Error" + vbNullString
                Case &H40200       ' 0x40200
                    StateStr = "Illegal Motor Temperature" + vbNullString
            End Select
        ElseIf (result And &H80000) Then               ' 0x00080000
            ' busy
            StateStr = "SYSTEM ERROR" & vbNullString
        ElseIf (result And &H100000) Then           ' 0x00100000
            StateStr = "FLSHPROG MODE" & vbNullString
        ElseIf (result < 0) Then                                        ' error
            StateStr = " ---" & vbNullString
        End If
        GetStateStr = StateStr
    End Function


    ' *****************************************************************
    'ATTENTION
    ' if strOrg is absolute path, strOrg is set on strFilePath
    ' if strOrg is relative path, 
    ' first search file in defaultDir. if file does not exist,
    ' search file under Application.StartupPath
    ' *****************************************************************
    Public Function getFilePath(ByVal strOrg As String, _
                                ByVal defaultDir As String, _
                                ByRef strFilePath As String) As Boolean
        ' strFilePath must be non-Nothing on entry even though it is only an output; callers pass
        ' an empty string.
        If strOrg Is Nothing Then
            Return False
        End If
        If strOrg.Length <= 0 Then
            Return False
        End If
        If strFilePath Is Nothing Then
            Return False
        End If

        strFilePath = ""
        ' Any colon counts as absolute, e.g. "C:\charts\x.bmp" is used as given.
        If strOrg.IndexOf(":") <> -1 Then       ' absolute path
            strFilePath = strOrg
        ElseIf defaultDir.Length = 0 Then       ' relative path
            strFilePath = My.Application.Info.DirectoryPath & Path.DirectorySeparatorChar & strOrg
        Else
            ' E.g. strOrg "F6.csv" with defaultDir "Data" gives the application folder, then Data,
            ' then F6.csv.
            strFilePath = Path.Combine(My.Application.Info.DirectoryPath, defaultDir, strOrg)
        End If

        ' Only the single path built above is tested; False means that file doesn't exist.
        Return File.Exists(strFilePath)
    End Function


    ' read CSV file and set data on arraylist object
    Public Function readCSVFile(ByVal strFilePath As String, _
                                ByRef NumOfLine As Integer, _
                                ByRef csvData As Object) As Boolean
        Dim bStat As Boolean = False
        Dim aryList As New ArrayList()
        Dim fields As String()
        Dim parser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing

        Try
            ' Encoding.Default is the system's current ANSI code page.
            parser = New Microsoft.VisualBasic.FileIO.TextFieldParser( _
                            strFilePath, _
                            System.Text.Encoding.Default _
                            )
            ' 読み込み時の設定
            parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            parser.Delimiters = New String() {","}          ' 読み込み区切り文字の指定
            parser.CommentTokens = New String() {"#"}       ' コメントとして見なす文字の指定
            ' Quoted fields may contain commas, and surrounding whitespace is trimmed from every
            ' field.
            parser.HasFieldsEnclosedInQuotes = True
            parser.TrimWhiteSpace = True

            ' 末端まで読み込み
            While Not parser.EndOfData
                ' A malformed line throws. The message is shown, and no lines are returned.
                fields = parser.ReadFields()
                ' add field value to arraylist class
                aryList.Add(fields)
            End While

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "readCSVFile()")
            ' On any error the lines read so far are dropped, so the function returns False with
            ' NumOfLine 0.
            aryList.Clear()
        Finally
            If Not parser Is Nothing Then
                parser.Close()
                parser.Dispose()
            End If
        End Try

        ' line number
        NumOfLine = aryList.Count
        If NumOfLine > 0 Then
            bStat = True
            ' csvData gets a shallow copy of the list, sharing the same string arrays; when no
            ' line was read, csvData is left untouched.
            csvData = aryList.Clone()
        End If

        Return bStat
    End Function

    ' Assign byte data to byte array 
    Public Sub assignData(ByRef byteArray() As Byte, _
                         ByRef offset As Integer, _
                         ByVal srcData() As Byte, _
                         ByVal isBigEndian As Boolean)
        ' byteArray      : Storage destination
        ' offset         : Storage destination position
        ' srcData        : Storaged data
        ' isBigEndian    : Endian
        If isBigEndian Then       ' big endian
            ' Only two bytes are written and offset advances by 2. BitConverter.GetBytes gives
            ' host order, little-endian on Windows, so element 1 is the high byte; e.g. 0x1234
            ' arrives as {34,12} and is written 12 34 here.
            byteArray(offset) = srcData(1)
            offset += 1
            byteArray(offset) = srcData(0)
            offset += 1
        Else        ' little endian
            byteArray(offset) = srcData(0)
            offset += 1
            byteArray(offset) = srcData(1)
            offset += 1
        End If
    End Sub


    Public Function Convert_byteToUint16(ByRef srcData() As Byte, ByVal pos As Integer, ByVal size As Integer, ByVal isBigEndian As Boolean) As UInt16
        Dim ret16 As UInt16
        ' Copies size bytes from pos, reverses them for big-endian input, then reads the first two
        ' as little-endian; e.g. bytes 23 45 with isBigEndian give 0x2345. size must be at least
        ' 2.
        Dim desData(size - 1) As Byte

        Array.Copy(srcData, pos, desData, 0, size)
        If isBigEndian Then
            Array.Reverse(desData)
        End If
        ret16 = BitConverter.ToUInt16(desData, 0)
        Return ret16
    End Function

    ' Set command
    Private Const FIXED_LENGTH As Integer = 32
    ''' <summary>
    ''' Builds ESC, "P" and cmdStr, pads with spaces to 32 characters, then, only while still
    ''' shorter than cmdLen, adds a carriage return and NULs up to cmdLen. E.g. cmdStr "ABC" with
    ''' cmdLen 40: 5 characters, 27 spaces to 32, CR to 33, 7 NULs to 40.
    ''' </summary>
    Public Function SetCommandStr(ByVal cmdStr As String, ByVal cmdLen As Integer) As String
        Dim rtnString As String
        Dim blankLen, i, j, lackLen As Integer

        ' ESC + "P"
        rtnString = String.Format("{0}P{1}", Chr(&H1B), cmdStr)

        ' fill with spaces
        If rtnString.Length < FIXED_LENGTH Then
            ' A cmdStr longer than 30 characters gets no padding.
            blankLen = FIXED_LENGTH - rtnString.Length
            For i = 1 To blankLen
                rtnString &= " "        ' add space
            Next
        End If

        ' End of Command
        If rtnString.Length < cmdLen Then
            ' With cmdLen of 32 or less no CR is added, and the string keeps its padded length.
            rtnString &= vbCr

            If rtnString.Length < cmdLen Then
                lackLen = cmdLen - rtnString.Length
                For j = 1 To lackLen
                    rtnString &= vbNullChar           ' add Null
                Next
            End If
        End If

        SetCommandStr = rtnString
    End Function

End Module
