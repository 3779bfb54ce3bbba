' Drives the gray-balance screen. checkVersion gates on the printer firmware version, and
' PrintSettingIni finds the (8x5) paper number and fills the shared PrnSet settings that
' printTestChart reuses. Clicking a chart button focuses it, and changeBackColor turns the focused
' button's name into the text in txtSelectedValue. Sending the table maps that text to a CSV file
' name and packs the file into a big-endian byte table with a header and a 16-bit checksum. It
' then sends the table and compares the checksum the printer reports. Printing clears the
' printer's data table, loads the test chart bitmap into the PrintImage field and lets
' pd_PrintPage scale it to fill the page.
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' COMBO BOX INDEX VALUE

    ' (8x5)

    ' ***************** *****************
    ' VERSION CHECK
    ' This sample corresponds to the
    ' firmware version 00.50
    ' ***************** *****************
    Private Sub checkVersion()
        ' GetFirmwVersion fills this 256-character buffer and returns the number of characters
        ' written, so only that prefix is kept below.
        Dim Ver As String = New String(Chr(0), 256)
        Dim result As Integer

        result = DS820Stat.GetFirmwVersion(PortNo, Ver)
        If result < 0 Then
            ' End terminates the whole application, not just this method, when the version can't
            ' be read.
            MsgBox("Printer is not responding. ")
            End
        End If

        Dim printerVer As String = Ver.Substring(0, result)
        ' Firmware strings for other models skip the check and are accepted as they are, as are
        ' strings whose first dot has fewer than two characters before it.
        If Not (printerVer.Contains("DS820 ") Or printerVer.Contains("DS820A ")) Then
            Return
        End If

        result = printerVer.IndexOf(".")
        If result < 2 Then
            Return
        End If

        ' The two characters before and after the first dot give major and minor; e.g. "... 00.50"
        ' gives verNum 0 and updNum 50, which passes when 50 is at least VER_NUM_LOWER, while any
        ' major above 0 passes outright. Val reads non-digits as 0 rather than throwing.
        Dim verNum As Integer = Val(printerVer.Substring(result - 2, 2))    ' major
        Dim updNum As Integer = Val(printerVer.Substring(result + 1, 2))    ' minor
        If verNum > 0 Or (verNum = 0 And updNum >= VER_NUM_LOWER) Then      ' version 00.50 or later
            Return
        End If

        ' Reached only when major is 0 and minor is below VER_NUM_LOWER; the application then
        ' exits.
        MsgBox("Printer does not support this feature. Supported by firmware version 00.50 or later.")
        End
    End Sub


    Private Sub PrintSettingIni()
        Paper.GetPaperSizeInfo()

        ' Paper Size = (8x5)in. 
        For i As Integer = 0 To Paper.PaperSize.Length - 1
            ' The paper number is looked up by name at run time; if no "(8x5)" entry exists,
            ' PAPER_SIZE_8x5 keeps its earlier value.
            If Paper.PaperSize(i).Name = "(8x5)" Then
                PAPER_SIZE_8x5 = Paper.PaperSize(i).Number
                Exit For
            End If
        Next

        ' Obtains PrinterName which set at the OS.
        Devmode1.ExDevModeTopSearch()
        ' Must run after the loop, since it copies PAPER_SIZE_8x5 into PrnSet.
        SetPrintSettingInfo()           ' Set of print setting
    End Sub


    ''' <summary>
    ''' Fills the shared PrnSet with fixed values; printTestChart sets PaperSize again and hands
    ''' this same object to Devmode1.PrintSetting, so a change here alters every test chart print.
    ''' </summary>
    Private Sub SetPrintSettingInfo()
        PrnSet.PaperSize = PAPER_SIZE_8x5                       ' Paper Size (ex. (8x5)in.)
        PrnSet.Orientation = 1                                  ' Orientation
        PrnSet.PrintQuality = 300                               ' Print Quality 300dpi
        PrnSet.YResolution = 300
        PrnSet.ICMMethod = 2                                    ' ICM Method
        PrnSet.Border = 0                                       ' Border
        PrnSet.Sharpness = 2                                    ' Sharpness
        PrnSet.ColorAdjustment = 0                              ' Color Adjustment

        ' All twelve per-channel gamma, brightness, contrast and chroma adjustments are zero,
        ' together with ColorAdjustment = 0 above.
        PrnSet.AdjGammaR = 0                                    ' Gamma R: 0
        PrnSet.AdjGammaG = 0                                    ' Gamma G: 0
        PrnSet.AdjGammaB = 0                                    ' Gamma B: 0
        PrnSet.AdjBrightnessR = 0                               ' Brightness R: 0
        PrnSet.AdjBrightnessG = 0                               ' Brightness G: 0
        PrnSet.AdjBrightnessB = 0                               ' Brightness B: 0
        PrnSet.AdjContrastR = 0                                 ' Contrast R: 0
        PrnSet.AdjContrastG = 0                                 ' Contrast G: 0
        PrnSet.AdjContrastB = 0                                 ' Contrast B: 0
        PrnSet.AdjChromaR = 0                                   ' Chroma R: 0
        PrnSet.AdjChromaG = 0                                   ' Chroma G: 0
        PrnSet.AdjChromaB = 0                                   ' Chroma B: 0

        PrnSet.OvercoatFinish = 0                               ' Overcoat Finish
        PrnSet.PrintRetry = 0                                   ' Print Retry
        PrnSet.Cut2inch = 0                                     ' Cut 2inch
        PrnSet.HighDensity = 0                                  ' HighDensity

    End Sub


    ' ***************** *****************
    ' PRINT TestChart8x5.bmp
    ' ***************** *****************
    Private Sub btnPrintTestChart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintTestChart.Click
        ' Print test chart
        changeControlState(False)
        ' Printing runs synchronously inside this handler; the controls come back only when
        ' printTestChart returns without throwing.
        printTestChart()
        changeControlState(True)
    End Sub


    Private Sub btnSendDataTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendDataTable.Click
        ' Disables the two buttons, the text box and the chart panel while the table is built,
        ' sent and checked.
        changeControlState(False)
        ' Set Data Table
        CMD_SetGummaTable()
        changeControlState(True)
    End Sub


    Private Sub grayBalanceButton_Click( _
                    ByVal sender As System.Object, _
                    ByVal e As System.EventArgs _
                    ) _
                Handles btnA1.Click, _
                        btnA2.Click, _
                        btnA3.Click, _
                        btnA4.Click, _
                        btnA5.Click, _
                        btnA6.Click, _
                        btnB1.Click, _
                        btnB2.Click, _
                        btnB3.Click, _
                        btnB4.Click, _
                        btnB5.Click, _
                        btnB6.Click, _
                        btnB7.Click, _
                        btnC1.Click, _
                        btnC2.Click, _
                        btnC3.Click, _
                        btnC4.Click, _
                        btnC5.Click, _
                        btnC6.Click, _
                        btnC7.Click, _
                        btnC8.Click, _
                        btnD1.Click, _
                        btnD2.Click, _
                        btnD3.Click, _
                        btnD4.Click, _
                        btnD5.Click, _
                        btnD6.Click, _
                        btnD7.Click, _
                        btnD8.Click, _
                        btnD9.Click, _
                        btnE1.Click, _
                        btnE2.Click, _
                        btnE3.Click, _
                        btnE4.Click, _
                        btnE5.Click, _
                        btnE6.Click, _
                        btnE7.Click, _
                        btnE8.Click, _
                        btnE9.Click, _
                        btnE10.Click, _
                        btnF1.Click, _
                        btnF2.Click, _
                        btnF3.Click, _
                        btnF4.Click, _
                        btnF5.Click, _
                        btnF6.Click, _
                        btnF7.Click, _
                        btnF8.Click, _
                        btnF9.Click, _
                        btnF10.Click, _
                        btnF11.Click, _
                        btnG1.Click, _
                        btnG2.Click, _
                        btnG3.Click, _
                        btnG4.Click, _
                        btnG5.Click, _
                        btnG6.Click, _
                        btnG7.Click, _
                        btnG8.Click, _
                        btnG9.Click, _
                        btnG10.Click, _
                        btnH1.Click, _
                        btnH2.Click, _
                        btnH3.Click, _
                        btnH4.Click, _
                        btnH5.Click, _
                        btnH6.Click, _
                        btnH7.Click, _
                        btnH8.Click, _
                        btnH9.Click, _
                        btnI1.Click, _
                        btnI2.Click, _
                        btnI3.Click, _
                        btnI4.Click, _
                        btnI5.Click, _
                        btnI6.Click, _
                        btnI7.Click, _
                        btnI8.Click, _
                        btnJ1.Click, _
                        btnJ2.Click, _
                        btnJ3.Click, _
                        btnJ4.Click, _
                        btnJ5.Click, _
                        btnJ6.Click, _
                        btnJ7.Click, _
                        btnK1.Click, _
                        btnK2.Click, _
                        btnK3.Click, _
                        btnK4.Click, _
                        btnK5.Click, _
                        btnK6.Click

        ' Focus must be set first, because changeBackColor finds the selected button by its
        ' Focused state, not by sender.
        CType(sender, Control).Focus()
        changeSelectedValue()
    End Sub

    ''' <summary>
    ''' Scales PrintImage uniformly, first to the page height and then, if that leaves it narrower
    ''' than the page, to the page width, so the image always covers the whole page, and centres it.
    ''' </summary>
    Private Sub pd_PrintPage( _
                    ByVal sender As Object, _
                    ByVal e As System.Drawing.Printing.PrintPageEventArgs _
                    ) _
                Handles pd.PrintPage

        Dim x As Single
        Dim y As Single
        Dim width As Single
        Dim height As Single
        Dim amp As Single

        ' Get length of PageBounds.
        amp = e.PageBounds.Height / PrintImage.Height
        ' Change length of the image to match the length of PageBounds.
        width = PrintImage.Width * amp
        height = PrintImage.Height * amp

        ' The image does not fit on the PageBounds.Width if the if statement runs.
        If (width < e.PageBounds.Width) Then
            'Adjust the image to the Width of the PageBounds
            amp = e.PageBounds.Width / PrintImage.Width
            ' E.g. on an 800x500 page, a 2400x1800 image first gets amp 500/1800 ≈ 0.278 and width
            ' ≈ 667, too narrow, so amp becomes 800/2400 ≈ 0.333, giving 800x600.
            width = PrintImage.Width * amp
            height = PrintImage.Height * amp
        End If

        'Center the image
        x = e.PageBounds.Width - width
        ' The offset is negative when the scaled image is larger than the page; with the 800x600
        ' example y is -50, so 50 units are cut off at both top and bottom.
        y = e.PageBounds.Height - height
        x = x / 2
        y = y / 2

        e.Graphics.DrawImage(PrintImage, x, y, width, height)
        ' One image per job, so printing ends after this page.
        e.HasMorePages = False

    End Sub

    ''' <summary>
    ''' Clears the printer's data table first, then applies PrnSet to pd and prints the bitmap;
    ''' PrintImage must be assigned before pd.Print, because pd_PrintPage reads that field.
    ''' </summary>
    Private Sub printTestChart()
        Dim fileName As String = String.Empty
        Dim bStat As Boolean

        ' Clear DataTable
        bStat = DS820Stat.SetDataTableClear(PortNo)
        If Not bStat Then
            ' Nothing is printed if the clear fails.
            MsgBox("Failed to SetDataTableClear().", MsgBoxStyle.SystemModal)
            Return
        End If

        ' Prepare for Printing
        pd.PrinterSettings.PrinterName = Devmode1.PrinterName
        ' (8x5)in.
        PrnSet.PaperSize = PAPER_SIZE_8x5
        ' Devmode1.PrinterName comes from the ExDevModeTopSearch call in PrintSettingIni, so that
        ' must have run first.
        Devmode1.PrintSetting(PrnSet, pd)

        ' Search bmp file
        bStat = getFilePath(FILE_TEST_CHART, DATA_DIR, fileName)
        If Not bStat Then
            MsgBox("TestChart8x5.bmp file not found.", MsgBoxStyle.SystemModal)
            Return
        End If

        ' Image.FromFile keeps the file locked until the image is disposed, which the Finally
        ' block does after printing.
        PrintImage = Image.FromFile(fileName)

        Try
            ' print the test chart.
            pd.Print()
        Catch ex As Exception
            ' display the exception to the user.
            MessageBox.Show(ex.Message)
        Finally
            If PrintImage IsNot Nothing Then
                ' Dispose runs whether or not Print threw.
                PrintImage.Dispose()
            End If
        End Try
    End Sub

    ' ***************** *****************
    ' Set Command GammaTable
    ' ***************** *****************
    Private Sub CMD_SetGummaTable()
        Dim fileName As String = String.Empty
        ' The 8001-byte size is only a starting value; convertCsvToBin re-dimensions the array to
        ' 8 + 8 × line count bytes.
        Dim RecvDat() As Byte = New Byte(8000) {}
        Dim dataLen As Integer
        Dim bStat As Boolean

        Dim ss As String
        Dim ret As Integer

        Dim Status As New String(Chr(0), 256)

        fileName = getDataFileName()
        If fileName = String.Empty Then
            MsgBox("Data file not found.", MsgBoxStyle.SystemModal)
        End If
        ' bStat is not checked; on an early failure dataLen stays 0, which the length test below
        ' catches.
        bStat = convertCsvToBin(fileName, True, RecvDat, dataLen)
        ' Lengths match only if the values written total four per CSV line: e.g. 17 lines give a
        ' 144-byte array, filled when the header has 4 fields and each of the 16 data rows has at
        ' least 4.
        If dataLen <> RecvDat.Length Then
            MsgBox("Failed to read data file.", MsgBoxStyle.SystemModal)
            Return
        End If

        ' The whole packed table is sent, 8-byte header included.
        bStat = DS820Stat.SetGammaTable(PortNo, RecvDat, RecvDat.Length)         ' Set Gamma Table (Rev. 50 and later)
        If Not bStat Then
            MsgBox("Failed to SetGammaTable()", MsgBoxStyle.SystemModal)
            Return
        End If

        'GetGammaTableChecksum
        ret = DS820Stat.GetGammaTableChecksum(PortNo, Status)         ' Get Sum
        ' A negative return is an error; otherwise it is the length of the text written into
        ' Status.
        If ret < 0 Then
            MsgBox("Failed to GetGammaTableChecksum()", MsgBoxStyle.SystemModal)
        Else
            ' GammaTable 0xFFFF & (File Check SUM)
            Dim dataGamma As UShort = Convert_byteToUint16(RecvDat, 6, 2, True)        ' Check Sum
            ss = Status.Substring(0, ret)
            ' The printer's answer is compared as text with the 4-digit uppercase hex form, e.g.
            ' checksum 0x2345 must come back as "2345"; a mismatch is only reported, and the table
            ' stays sent.
            If ss <> dataGamma.ToString("X4") Then
                MsgBox("Checksum value did not match.", MsgBoxStyle.SystemModal)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps the selection to a CSV name: the default selection uses F6.csv, and anything else gets
    ''' ".csv" appended, e.g. "B3" gives "B3.csv". The name is relative, so getFilePath resolves it
    ''' under DATA_DIR.
    ''' </summary>
    Private Function getDataFileName() As String
        Dim fileName As String

        If txtSelectedValue.Text = GRAY_BALANCE_DEFAULT Then
            fileName = "F6.csv"
        Else
            fileName = txtSelectedValue.Text + ".csv"
        End If

        Return fileName
    End Function

    ''' <summary>
    ''' Packs a CSV into the table sent to the printer: an 8-byte header (command 2, data line
    ''' count, color type 4, 16-bit checksum), then the first line's values, then the remaining
    ''' lines column by column for the first four columns. Every value is two bytes in the order
    ''' bBigEndian picks; dataLength returns the bytes actually written.
    ''' </summary>
    Private Function convertCsvToBin(ByVal cweFileName As String, ByVal bBigEndian As Boolean, ByRef byteArray() As Byte, ByRef dataLength As Integer) As Boolean
        Dim iAryNum As Integer
        Dim iAry As Integer
        Dim fileName As String = ""
        Dim bStat As Boolean

        bStat = getFilePath(cweFileName, DATA_DIR, fileName)
        If Not bStat Then         ' File does not exist.
            Return False
        End If

        ' read csv file
        Dim aryCsv As New ArrayList()
        bStat = readCSVFile(fileName, iAryNum, aryCsv)
        If Not bStat Then           ' Failled to read a file
            Return False
        End If

        ' convert to binary
        If iAryNum > 0 Then
            ' Sized for 8 header bytes plus four 2-byte values per line, e.g. 17 lines give
            ' indices 0..143. ReDim on the ByRef array replaces the caller's array, which is how
            ' the caller sees the new length.
            ReDim byteArray(7 + ((iAryNum * 4) * 2))
        End If
        Array.Clear(byteArray, 0, byteArray.Length)

        ' Values start after the 8-byte header, which is filled last because it needs the line
        ' count and the checksum.
        Dim offset As Integer = 8
        Dim val As UShort    ' 2-byte value
        Dim byf() As Byte

        ' assign 1st line (header)
        Dim data() As String = aryCsv(0)
        Dim k As Integer
        For k = 0 To data.Length - 1
            ' Each field is converted implicitly to UShort, so it must be a number from 0 to
            ' 65535; anything else throws.
            val = data(k)
            byf = BitConverter.GetBytes(val)
            assignData(byteArray, offset, byf, bBigEndian)
        Next

        For k = 0 To 3
            ' except for 1st line
            For iAry = 1 To iAryNum - 1
                data = aryCsv(iAry)
                If data.Length > k Then
                    val = data(k)
                    byf = BitConverter.GetBytes(val)
                    assignData(byteArray, offset, byf, bBigEndian)
                End If
            Next
        Next

        dataLength = offset          ' data length
        ' PID Number of the Gray Balance
        offset = 0
        byf = BitConverter.GetBytes(CUShort(2))      ' command value
        assignData(byteArray, offset, byf, bBigEndian)
        ' The count excludes the first line, e.g. 17 lines give 16.
        byf = BitConverter.GetBytes(CUShort(iAryNum - 1))
        assignData(byteArray, offset, byf, bBigEndian)
        byf = BitConverter.GetBytes(CUShort(4))   ' ColorType = 4
        assignData(byteArray, offset, byf, bBigEndian)

        ' Get Check sum
        Dim cSum As UInteger = 0UI
        Dim j As Integer
        ' Sums only the value bytes, not the header; e.g. a byte sum of 0x12345 is masked to
        ' 0x2345 below.
        For j = 8 To dataLength - 1
            cSum += byteArray(j)
        Next
        byf = BitConverter.GetBytes(CUShort(&HFFFFUI And cSum))   ' Check Sum
        assignData(byteArray, offset, byf, bBigEndian)

        Return True
    End Function

    Private Sub changeSelectedValue()
        ' change background color of button selected
        changeBackColor()
        ' Update and Refresh repaint the form at once, so the new colors show before the handler
        ' returns.
        Me.Update()
        Me.Refresh()
    End Sub

    Private Sub changeBackColor()
        ' turn off all the background color (clear background color).
        For Each ctlObject As Control In Me.pnlChartImage.Controls
            ' Only the focused control is marked; if none has focus, all are cleared and the text
            ' stays unchanged.
            If ctlObject.Focused = True Then
                ctlObject.BackColor = Color.FromArgb(COLOR_SELECTED)
                ' Other controls give the text after their first three characters, e.g. btnC4
                ' gives "C4"; the control named GRAY_BALANCE_CENTER gives GRAY_BALANCE_DEFAULT
                ' instead.
                If ctlObject.Name = GRAY_BALANCE_CENTER Then
                    Me.txtSelectedValue.Text = GRAY_BALANCE_DEFAULT
                Else
                    Me.txtSelectedValue.Text = ctlObject.Name.Substring(3, ctlObject.Name.Length - 3)
                End If
            Else
                ' Color.FromArgb(0) has alpha 0, so every other control gets a fully transparent
                ' background.
                ctlObject.BackColor = Color.FromArgb(0)
            End If
        Next
    End Sub

    Private Sub changeControlState(ByVal bEnable As Boolean)
        Me.btnPrintTestChart.Enabled = bEnable
        Me.btnSendDataTable.Enabled = bEnable
        Me.txtSelectedValue.Enabled = bEnable
        ' Disabling the panel also keeps its chart buttons from being clicked.
        Me.pnlChartImage.Enabled = bEnable
    End Sub

End Class
