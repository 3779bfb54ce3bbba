' Lets an operator read and write print-head settings on a printer: product name, lot and serial
' numbers, head resistance, resistance rank, heating element count, head information version, base
' and extended correction values, and bulk dot-resistance and correction data files. Every
' exchange goes through PRINTER_MNTW_* (write) and PRINTER_MNTR_* / PRINTER_INFO_* (read)
' routines; writes report success as a Boolean, and reads return a reply string or a byte count.
' Read replies are checked for a three-letter or four-character tag before the digits after it are
' taken as the value. File dialogs share the FilePath2 folder with the rest of the program. The
' specification SET handlers also copy the value they sent into the shared HeadRank variable.
' Option Strict Off lets numbers be assigned straight to Text properties.
Option Strict Off
Option Explicit On

Imports System.Text
Imports System.Windows.Forms

Public Class frmHeadCorrection

    ''' <summary>
    ''' Starts every field empty so that nothing is shown until a GET button fetches it from the
    ''' printer. Pressing a SET button right away sends Val("") = 0 for the Val-based fields. The
    ''' Convert.ToInt32-based SET buttons instead reject the empty text with a message.
    ''' </summary>
    Private Sub frmHeadCorrection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Form load process routine
        'Function name:     Private Sub frmHeadCorrection_Load()
        'Parameters:        None
        'Function value:    None
        'Outline:           Form load processing routine
        '*                   1. Set parameters to the text box.
        '-------------------------------------------------------------------------------
        'Set head correction setting page for initial display
        cmdSetUp.Enabled = True
        'INFORMATION
        'Product Name
        txtProductName.Text = ""
        'Lot no
        txtLotNo.Text = ""
        'Head Serial
        txtHeadSerial.Text = ""
        'Resistance
        txtResist.Text = ""
        '------------------------------------------------------------------------------
        'SPECIFICATION
        'Resistance Rank
        txtResRnk.Text = ""
        'Heating Element Number
        txtHeatElemNum.Text = ""
        '------------------------------------------------------------------------------
        'CORRECTION
        'Correction Base
        txtCorBas300.Text = ""
        txtCorBas600.Text = ""
        txtCorBas610.Text = ""
        'Extended correction
        txtExtCor300_1.Text = ""
        txtExtCor600_1.Text = ""
        txtExtCor610_1.Text = ""
        txtExtCor300_2.Text = ""
        txtExtCor600_2.Text = ""
        txtExtCor610_2.Text = ""
        'HEAD INFORMATION VERSION
        txtHeadVer.Text = ""
        '------------------------------------------------------------------------------
        'End of Form_Load process
        '------------------------------------------------------------------------------
    End Sub

    'Head Correction INFORMATION
    Private Sub cmdSetUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSetUp.Click
        ' The typed text is sent as it stands, with no length or character checks here, and only a
        ' False result is reported.
        If PRINTER_MNTW_ProductName(txtProductName.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        Dim StatString As String

        ' An empty reply is treated as no response. Otherwise each carriage return in the reply is
        ' replaced with a null character, not removed, before it is shown.
        StatString = PRINTER_INFO_ProductName()
        If StatString = "" Then
            MsgBox("Printer not responding")
            txtProductName.Text = ""
        Else
            txtProductName.Text = Replace(StatString, vbCr, vbNullChar)
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The lot number is sent unvalidated; as with the product name, a successful write gives
        ' no confirmation message.
        If PRINTER_MNTW_HeadLotNo(txtLotNo.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim StatString As String

        ' Same empty-reply rule as the product name GET: an empty string clears the box and shows
        ' the error.
        StatString = PRINTER_INFO_HeadLotNo()
        If StatString = "" Then
            MsgBox("Printer not responding")
            txtLotNo.Text = ""
        Else
            txtLotNo.Text = Replace(StatString, vbCr, vbNullChar)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The head serial is sent as typed; only a failed write is reported.
        If PRINTER_MNTW_HeadSerial(txtHeadSerial.Text) = False Then
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim StatString As String

        ' Same pattern as the other INFO reads, with carriage returns replaced by null characters
        ' before display.
        StatString = PRINTER_INFO_HeadSerialNo()
        If StatString = "" Then
            MsgBox("Printer not responding")
            txtHeadSerial.Text = ""
        Else
            txtHeadSerial.Text = Replace(StatString, vbCr, vbNullChar)
        End If
    End Sub

    'Head Correction SPECIFICATION
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Val reads the leading numeric part of the text, so "4000abc" sends 4000 and non-numeric
        ' text sends 0. On success the same number is stored in the shared HeadRank.
        If PRINTER_MNTW_HeadResistance(Val(txtResist.Text)) = True Then
            HeadRank = Val(txtResist.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim StatString As String

        StatString = PRINTER_MNTR_HeadResistance()
        ' The reply must begin with "RES"; anything else, including an empty string, counts as no
        ' response and clears the box.
        If Mid(StatString, 1, 3) = "RES" Then
            ' Mid is 1-based, so characters 5 to 8 are taken: a reply whose 5th to 8th characters
            ' are "4012" shows 4012. Val stops at the first non-digit, so "40AB" would show 40.
            txtResist.Text = Val(Mid(StatString, 5, 4))
        Else
            MsgBox("Printer not responding")
            txtResist.Text = ""
        End If
    End Sub

    Private Sub txtResist_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResist.Leave
        ' The value is clamped to 3600..4400 when focus leaves the box, e.g. 3500 becomes 3600 and
        ' 4500 becomes 4400. Empty or non-numeric text has Val 0 and so becomes 3600.
        If Val(txtResist.Text) < 3600 Then
            txtResist.Text = 3600
        ElseIf Val(txtResist.Text) > 4400 Then
            txtResist.Text = 4400
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' Val accepts a leading minus sign, so a rank such as -120 is sent as -120. On success it
        ' is also stored in HeadRank.
        If PRINTER_MNTW_HeadResistanceRank(Val(txtResRnk.Text)) = True Then
            HeadRank = Val(txtResRnk.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim StatString As String

        StatString = PRINTER_MNTR_HeadResistanceRank()
        If Mid(StatString, 1, 3) = "RER" Then
            ' This reply uses an "RER" tag and up to eight characters from position 5, which
            ' leaves room for a signed value such as "-999".
            txtResRnk.Text = Val(Mid(StatString, 5, 8))
        Else
            MsgBox("Printer not responding")
            txtResRnk.Text = ""
        End If
    End Sub

    Private Sub txtResRnk_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResRnk.Leave
        ' The rank is clamped to -999..0 on leaving the box, e.g. 5 becomes 0 and -1500 becomes
        ' -999. Empty text has Val 0, which triggers neither branch, so the box stays empty.
        If Val(txtResRnk.Text) < -999 Then
            txtResRnk.Text = -999
        ElseIf Val(txtResRnk.Text) > 0 Then
            txtResRnk.Text = 0
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The heating element count is sent through Val like the resistance, with no range clamp
        ' on this field. On success the count is also written to HeadRank.
        If PRINTER_MNTW_HElementNum(Val(txtHeatElemNum.Text)) = True Then
            HeadRank = Val(txtHeatElemNum.Text)
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim StatString As String

        StatString = PRINTER_MNTR_HElementNum()
        ' The reply must start with "HEN", and characters 5 to 8 give the count.
        If Mid(StatString, 1, 3) = "HEN" Then
            txtHeatElemNum.Text = Val(Mid(StatString, 5, 4))
        Else
            MsgBox("Printer not responding")
            txtHeatElemNum.Text = ""
        End If
    End Sub

    'Head Correction CORRECTION
    Private Sub cmdDRDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDRDWrite.Click
        Dim FileName As String
        Dim FileN1 As FNStructType

        ' Any runtime error in the dialog, the parsing or the send jumps to ErrorHandler. On that
        ' path the status strip text added below is not cleared.
        On Error GoTo ErrorHandler
        With OpenFileDialog1
            'OPEN A DRD FILE
            .Title = "Write data"
            ' The dialog opens in FilePath2, the folder shared by this program's file dialogs, and
            ' that folder is advanced only after a successful send.
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.drd|*.drd"
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
                If FileName = "" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With
        ' ParseFileName fills FileN1 from the chosen path; only its path part is used, and only to
        ' update FilePath2.
        ParseFileName(FileName, FileN1)

        ' Update forces the status strip and form to repaint now. The send runs on the UI thread
        ' and would otherwise block the "SENDING!" text from appearing until it finished.
        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()
        ' The file is handed over by name, so the send routine reads and sends the file's contents
        ' itself.
        If PRINTER_MNTW_DotResistanceData(FileName) = True Then
            FilePath2 = FileN1.path
        Else
            MsgBox("Printer not responding")
        End If
        frmMain.StatusStrip1.Items.Clear()

        Exit Sub
' Shows a generic error and closes file number 1 of the Visual Basic file I/O functions.
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    Private Sub cmdDRDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDRDLoad.Click
        Dim FileName As String
        ' A SaveFileDialog is used because this handler writes a new local file with data read
        ' from the printer.
        Dim FileDialog1 As New SaveFileDialog
        Dim sr As System.Text.Encoding
        Dim sw As System.IO.StreamWriter
        Dim Value As UInt16
        Dim DataLen As Integer
        Dim i As Integer
        Dim ReadDataBuff(8192) As Byte

        On Error GoTo ErrorHandler
        With FileDialog1
            'SELECT A DRD FILE
            .Title = "Select Dot Resistance Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.drd|*.drd"
            .RestoreDirectory = True
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
            .Dispose()
        End With

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()
        sr = System.Text.Encoding.GetEncoding("Shift_JIS")
        ' The output file is created, or truncated because append is False, before the printer is
        ' queried. A failed read therefore still leaves an empty file behind.
        sw = New System.IO.StreamWriter(FileName, False, sr)
        ' The buffer holds 8193 bytes, since VB arrays are declared by upper bound. The return
        ' value is the number of bytes read, and a negative value means failure.
        DataLen = PRINTER_MNTR_DotResistanceData(ReadDataBuff, ReadDataBuff.Length)
        If (DataLen >= 0) Then

            i = 0
            While (i < DataLen)
                ' Each pair of bytes forms one 16-bit little-endian value: bytes 0x34, 0x12 give
                ' 0x34 + 0x12*256 = 4660. Values are written in decimal.
                Value = ReadDataBuff(i) + ReadDataBuff(i + 1) * 256
                sw.Write(Value)
                i = i + 2
                ' The comma is written only when more data follows, so the file has no trailing
                ' comma: 4 bytes produce "v1,v2". A count of 0 produces an empty file.
                If (i < DataLen) Then
                    sw.Write(CChar(","))
                End If
            End While
        Else
            MsgBox("Printer not responding")
        End If
        sw.Close()
        frmMain.StatusStrip1.Items.Clear()

        Exit Sub
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Same flow as the dot-resistance write, using the .hcd filter and the head correction send
    ''' routine.
    ''' </summary>
    Private Sub cmdHCDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDWrite.Click
        Dim FileName As String
        Dim FileN1 As FNStructType

        On Error GoTo ErrorHandler
        With OpenFileDialog1
            'OPEN A HCD FILE
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.hcd|*.hcd"
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
                If FileName = "" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With
        ParseFileName(FileName, FileN1)

        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()

        ' FilePath2 moves to the chosen file's folder only when the printer accepts the data.
        If PRINTER_MNTW_HeadCorrectionData(FileName) = True Then
            FilePath2 = FileN1.path
        Else
            MsgBox("Printer not responding")
        End If
        frmMain.StatusStrip1.Items.Clear()

        Exit Sub
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Fetches head correction data block by block and saves it as text: one line per block, each
    ''' byte in decimal, separated by commas.
    ''' </summary>
    Private Sub cmdHCDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHCDLoad.Click
        Dim FileName As String
        Dim FileDialog1 As New SaveFileDialog
        Dim sr As System.Text.Encoding
        Dim sw As System.IO.StreamWriter
        Dim BlockNo As Integer
        Dim ReadDataLen As Integer
        Dim ReadDataBuff(8192) As Byte
        Dim i As Integer

        On Error GoTo ErrorHandler
        With FileDialog1
            'SELECT A HCD FILE
            .Title = "Select Head Correctin Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.hcd|*.hcd"
            .RestoreDirectory = True
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
            .Dispose()
        End With

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()
        sr = System.Text.Encoding.GetEncoding("Shift_JIS")
        sw = New System.IO.StreamWriter(FileName, False, sr)
        ' Blocks 0 to 5 are read in order into the same buffer. Each read overwrites the buffer,
        ' and only the first ReadDataLen bytes are written.
        For BlockNo = 0 To 5
            ReadDataLen = PRINTER_MNTR_HeadCorrectionData(BlockNo, ReadDataBuff, ReadDataBuff.Length)
            ' A failed block stops the loop after one message. Lines already written for earlier
            ' blocks stay in the file, since it is still closed below.
            If (ReadDataLen < 0) Then
                MsgBox("Printer not responding")
                Exit For
            End If

            For i = 0 To ReadDataLen - 1
                sw.Write(ReadDataBuff(i))
                If (i < ReadDataLen - 1) Then
                    sw.Write(CChar(","))
                End If
            Next i
            ' Every block ends with CRLF, so a block of zero bytes still produces an empty line
            ' and the line count matches the block number.
            sw.Write(vbCrLf)
        Next BlockNo
        sw.Close()
        frmMain.StatusStrip1.Items.Clear()

        Exit Sub
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    Private Sub cmdDCDWrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FileName As String
        Dim FileN1 As FNStructType

        On Error GoTo ErrorHandler

        With OpenFileDialog1
            'OPEN A DCD FILE
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.dcd|*.dcd"
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
                If FileName = "" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With

        ParseFileName(FileName, FileN1)
        frmMain.StatusStrip1.Items.Add("SENDING!")
        frmMain.StatusStrip1.Update()
        Me.Update()
        ' The send routine's result is not checked here, so no "not responding" message is shown
        ' and FilePath2 is updated regardless.
        Call PRINTER_MNTW_DistortedCorrectionData(FileName)

        frmMain.StatusStrip1.Items.Clear()

        FilePath2 = FileN1.path  'Auto Save File Path
        Exit Sub
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Saves distorted correction data in the same one-line-per-block, comma-separated decimal
    ''' format as the head correction data, but for blocks 0 to 2.
    ''' </summary>
    Private Sub cmdDCDLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim FileName As String
        Dim FileDialog1 As New SaveFileDialog
        Dim sr As System.Text.Encoding
        Dim sw As System.IO.StreamWriter
        Dim BlockNo As Integer
        Dim ReadDataLen As Integer
        Dim ReadDataBuff(8192) As Byte
        Dim i As Integer

        On Error GoTo ErrorHandler
        With FileDialog1
            'SELECT A DCD FILE
            .Title = "Select Distorted Correction Data File"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.dcd|*.dcd"
            .RestoreDirectory = True
            If (.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
                FileName = .FileName
            Else
                .Dispose()
                Exit Sub
            End If
            .Dispose()
        End With

        frmMain.StatusStrip1.Items.Add("LOADING...")
        frmMain.StatusStrip1.Update()
        Me.Update()
        sr = System.Text.Encoding.GetEncoding("Shift_JIS")
        sw = New System.IO.StreamWriter(FileName, False, sr)
        For BlockNo = 0 To 2
            ReadDataLen = PRINTER_MNTR_DistortedCorrectionData(BlockNo, ReadDataBuff, ReadDataBuff.Length)
            ' Unlike the head correction load, a failed block ends the loop silently, with no
            ' message box.
            If (ReadDataLen < 0) Then
                Exit For
            End If
            For i = 0 To ReadDataLen - 1
                sw.Write(ReadDataBuff(i))
                If (i < ReadDataLen - 1) Then
                    sw.Write(CChar(","))
                End If
            Next i
            sw.Write(vbCrLf)
        Next BlockNo
        sw.Close()
        frmMain.StatusStrip1.Items.Clear()

        Exit Sub
ErrorHandler:
        MsgBox("FileOpen Error", 0, "DS2-Tools")
        FileClose(1)
    End Sub

    '********************************************************************************
    'Set button click event routine
    'Function Name:             Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
    'Parameters:                By Val
    '*  sender as Object:       Event sender
    '*  e as EventArgs:         Event parameter

    'Function Value:            None
    'Outline:                   The event handler which will be executed when the SET button
    '*                          is clicked.
    '*                          1. Get each value from the text box and check if they are numeric
    '*                          2. Send each set command. End the process
    '*                             when the send failed
    '*********************************************************************************

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The three base correction values are kept as integers because Convert.ToInt32 rejects
        ' fractions, empty text and non-numeric text with an exception.
        Dim BasVal300 As Integer
        Dim BasVal600 As Integer
        Dim BasVal610 As Integer

        'Acquire each value from the text box.
        'Check if they are numeric. If not, error message is raised.

        Try
            ' An empty box, text such as "12.5" or a value beyond Int32 throws and is reported
            ' before anything is sent.
            BasVal300 = Convert.ToInt32(txtCorBas300.Text)
            BasVal600 = Convert.ToInt32(txtCorBas600.Text)
            BasVal610 = Convert.ToInt32(txtCorBas610.Text)
        Catch ex As Exception
            MsgBox("Values are empty, or invalid values.")
            Exit Sub

        End Try

        ' Negative values are refused; no upper limit is checked here.
        If ((BasVal300 < 0) Or (BasVal600 < 0) Or (BasVal610 < 0)) Then
            MsgBox("Invalid values.")
            Exit Sub
        End If

        'Send SET command for each read result 
        'If the result failed, end the process
        If PRINTER_MNTW_HeadRegistCor(300, BasVal300) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' Writes go in the order 300, 600, 610 and stop at the first failure. Values already
        ' accepted by the printer are not rolled back, so a failure at 600 leaves 300 already
        ' changed.
        If PRINTER_MNTW_HeadRegistCor(600, BasVal600) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        If PRINTER_MNTW_HeadRegistCor(610, BasVal610) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If
    End Sub

    '********************************************************************************
    'READ button click event routine
    'Function Name:             Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    'Parameters:                By Val
    '*  sender as Object:       Event sender
    '*  e as EventArgs:         Event parameter

    'Function Value:            None
    'Outline:                   The event handler which will be executed when the READ button
    '*                          is clicked.
    '*                          1. Clear the display of the information from the printer
    '*                          2. Send each read command and obtain each value from the printer
    '*********************************************************************************
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Fills the three base correction boxes in turn; a failure at any step leaves that box and
        ' all later boxes empty, because they were cleared first.
        Dim GetResponse As String
        Dim BasVal As Double

        'Clear the displayed information of the printer
        txtCorBas300.Text = ""
        txtCorBas600.Text = ""
        txtCorBas610.Text = ""

        'Send each read command and obtain each value from the printer

        GetResponse = PRINTER_MNTR_HeadRegistCor(300)
        If GetResponse <> "" Then
            Try
                ' IndexOf is 0-based and Mid is 1-based, so IndexOf + 5 points just past the
                ' 4-character "COR-" tag. For "COR-0123" this gives IndexOf 0, start 5, text
                ' "0123" and value 123; for "xxCOR-0456" it gives start 7 and value 456.
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("COR-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            ' BasVal is a Double that only ever holds an Int32 here; Option Strict Off turns it
            ' into the text shown, e.g. 123.
            txtCorBas300.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' Same parsing for the 600 setting; this line runs only if the 300 read succeeded.
        GetResponse = PRINTER_MNTR_HeadRegistCor(600)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("COR-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            txtCorBas600.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' The 610 read is the last one and runs only when both earlier reads succeeded.
        GetResponse = PRINTER_MNTR_HeadRegistCor(610)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("COR-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            txtCorBas610.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If
    End Sub
    ' Setup button for Head Version
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Val turns the typed version into a number, so empty or non-numeric text sends 0. Only a
        ' failure produces visible feedback.
        If PRINTER_MNTW_HeadInformationVersion(Val(txtHeadVer.Text)) = True Then
        Else
            MsgBox("Printer not responding")
        End If
    End Sub

    ' Get button for Head Version
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim StatString As String

        StatString = PRINTER_MNTR_HeadInformationVersion()
        ' The reply must start with "VER", and characters 5 to 8 give the version number.
        If Mid(StatString, 1, 3) = "VER" Then
            txtHeadVer.Text = Val(Mid(StatString, 5, 4))
        Else
            ' On failure the box keeps its previous text, whereas the other GET handlers on this
            ' form clear it.
            MsgBox("Printer not responding")
        End If
    End Sub

    '********************************************************************************
    'Get button click event routine
    'Function Name:             Private Sub Button_ExtGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtGet.Click
    'Parameters:                By Val
    '*  sender as Object:       Event sender
    '*  e as EventArgs:         Event parameter

    'Function Value:            None
    'Outline:                   The event handler which will be executed when the GET button for
    '*                          Extended correction is clicked.
    '*                          1. Clear the display of the information from the printer
    '*                          2. Send each read command and obtain each value from the printer
    '*********************************************************************************

    Private Sub Button_ExtGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtGet.Click
        ' Reads the PRM-1 ("CE1-") values and then the PRM-2 ("CE2-") values for 300, 600 and 610,
        ' clearing all six boxes first.
        Dim GetResponse As String
        Dim BasVal As Double

        'Clear the displayed information of the printer

        txtExtCor300_1.Text = ""
        txtExtCor300_2.Text = ""

        txtExtCor600_1.Text = ""
        txtExtCor600_2.Text = ""

        txtExtCor610_1.Text = ""
        txtExtCor610_2.Text = ""


        'Send each read command and obtain each value from the printer

        'PRM-1 SETTING
        GetResponse = PRINTER_MNTR_HeadRegistExt1Cor(300)
        If GetResponse <> "" Then
            Try
                ' Same offset arithmetic as the base read: IndexOf of "CE1-" plus 5 is the first
                ' digit after the tag, in 1-based terms. A parse failure in PRM-1 aborts the whole
                ' read.
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE1-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            txtExtCor300_1.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        GetResponse = PRINTER_MNTR_HeadRegistExt1Cor(600)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE1-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            txtExtCor600_1.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        GetResponse = PRINTER_MNTR_HeadRegistExt1Cor(610)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE1-") + 5, 4))
            Catch ex As Exception
                MsgBox("Printer not responding")
                Exit Sub
            End Try
            txtExtCor610_1.Text = BasVal
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' PRM-2 Settings
        GetResponse = PRINTER_MNTR_HeadRegistExt2Cor(300)
        If GetResponse <> "" Then
            Try
                ' For PRM-2 a reply that cannot be parsed does not abort. The box is set to 1000
                ' and the next setting is still read, for example when the reply has no digits
                ' after "CE2-".
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE2-") + 5, 4))
                txtExtCor300_2.Text = BasVal
            Catch ex As Exception
                ' 1000 is the value shown whenever the PRM-2 300 reply cannot be parsed.
                txtExtCor300_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        GetResponse = PRINTER_MNTR_HeadRegistExt2Cor(600)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE2-") + 5, 4))
                txtExtCor600_2.Text = BasVal
            Catch ex As Exception
                txtExtCor600_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' This is the final read, so on an empty reply the handler only shows the message, with
        ' nothing left to skip.
        GetResponse = PRINTER_MNTR_HeadRegistExt2Cor(610)
        If GetResponse <> "" Then
            Try
                BasVal = Convert.ToInt32(Mid(GetResponse, GetResponse.IndexOf("CE2-") + 5, 4))
                txtExtCor610_2.Text = BasVal
            Catch ex As Exception
                txtExtCor610_2.Text = 1000
            End Try
        Else
            MsgBox("Printer not responding")
        End If

    End Sub

    '********************************************************************************
    'SET button click event routine
    'Function Name:             Private Sub Button_ExtSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtSet.Click
    'Parameters:                By Val
    '*  sender as Object:       Event sender
    '*  e as EventArgs:         Event parameter

    'Function Value:            None
    'Outline:                   The event handler which will be executed when the SET button for
    '*                          Extended correction is clicked.
    '*                          1. Get each value from the text box and check if they are numeric
    '*                          2. SET command is sent. If the process failed, end the process
    '*********************************************************************************
    Private Sub Button_ExtSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ExtSet.Click
        Dim ExValPrm1_300 As Integer
        Dim ExValPrm1_600 As Integer
        Dim ExValPrm1_610 As Integer
        Dim ExValPrm2_300 As Integer
        Dim ExValPrm2_600 As Integer
        Dim ExValPrm2_610 As Integer

        ' All six values are checked before any write, so a bad PRM-2 entry prevents even the
        ' PRM-1 writes.
        Try
            ExValPrm1_300 = Convert.ToInt32(txtExtCor300_1.Text)
            ExValPrm1_600 = Convert.ToInt32(txtExtCor600_1.Text)
            ExValPrm1_610 = Convert.ToInt32(txtExtCor610_1.Text)

            ' Negative values are rejected with a PRM1-specific message; there is no upper bound
            ' here.
            If ((ExValPrm1_300 < 0) Or (ExValPrm1_600 < 0) Or (ExValPrm1_610 < 0)) Then
                MsgBox("Invalid values.(PRM1)")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Values are empty, or invalid values.(PRM1)")
            Exit Sub
        End Try

        ' PRM-2 values go through the same integer conversion and non-negative check, with
        ' messages tagged PRM2.
        Try
            ExValPrm2_300 = Convert.ToInt32(txtExtCor300_2.Text)
            ExValPrm2_600 = Convert.ToInt32(txtExtCor600_2.Text)
            ExValPrm2_610 = Convert.ToInt32(txtExtCor610_2.Text)
            If ((ExValPrm2_300 < 0) Or (ExValPrm2_600 < 0) Or (ExValPrm2_610 < 0)) Then
                MsgBox("Invalid values.(PRM2)")
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Values are empty, or invalid values.(PRM2)")
            Exit Sub
        End Try

        'PRM-1 - Send SET command and if it fails, then end the process
        If PRINTER_MNTW_HeadRegistExt1Cor(300, ExValPrm1_300) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' Each write here runs only after the earlier ones succeeded. A failure partway leaves the
        ' earlier settings on the printer already changed, in the order PRM-1 300, 600, 610 and
        ' then PRM-2 300, 600, 610.
        If PRINTER_MNTW_HeadRegistExt1Cor(600, ExValPrm1_600) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        If PRINTER_MNTW_HeadRegistExt1Cor(610, ExValPrm1_610) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        'PRM-2 - Send SET command and if it fails, then end the process
        If PRINTER_MNTW_HeadRegistExt2Cor(300, ExValPrm2_300) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        ' PRM-2 writes follow all three PRM-1 writes, so reaching this point means PRM-1 is fully
        ' applied.
        If PRINTER_MNTW_HeadRegistExt2Cor(600, ExValPrm2_600) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

        If PRINTER_MNTW_HeadRegistExt2Cor(610, ExValPrm2_610) = False Then
            MsgBox("Printer not responding")
            Exit Sub
        End If

    End Sub

End Class
