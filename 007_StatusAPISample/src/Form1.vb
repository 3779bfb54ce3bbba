''' <summary>
''' Lets a user query and configure a connected printer through the status API, one button per call,
''' with each result written to TextBox_Result. On load, the form resolves a port name for the
''' printer "DP-DS820" and opens it. The handle it gets back is kept in a single field that every
''' button handler passes to its API call. Handlers that read text give the API a preallocated
''' 255-character string and trim it using the returned length. Several setters keep Static state
''' between clicks so that repeated presses step through a fixed list of values.
''' </summary>
Friend Class Form1
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handle returned by PortInitialize. Form1_Load stores it once, and only when it is not
    ''' negative, so every handler can assume it is valid. Each API call in this form takes it as
    ''' the first argument.
    ''' </summary>
    Dim DS820 As Integer

	''' <summary>
	''' Runs before any button can be clicked. On either failure it shows a message and calls End,
	''' which stops the whole application, so no handler ever runs with an unset handle.
	''' </summary>
	Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim strPort As String, strPrinter As String

        'Open the printer port
        strPrinter = "DP-DS820"
        ' An empty result is the only case treated as "not connected". Any non-empty string is
        ' handed to PortInitialize unchanged.
        strPort = GetPortName(strPrinter)
        If strPort = "" Then
            MsgBox("Printer(" & strPrinter & ") is not connected. ")
            End
        End If
        ' A negative return means the port could not be opened. Zero and positive values are kept
        ' as the handle.
        DS820 = PortInitialize(strPort)
        If (DS820 < 0) Then
            MsgBox("Error!")
            End
        End If
    End Sub

    ''' <summary>
    ''' This is the pattern for every string getter in this form. A 255-character buffer of Chr(0)
    ''' is passed in, and the return value is read as a character count, with a negative value
    ''' meaning failure.
    ''' </summary>
    Private Sub btnGetFirmVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFirmVersion.Click
        Dim res As Integer, strFirmVersion As String

        ' Preallocates room for the reply. The code reads the reply back from this same string
        ' after the call.
        strFirmVersion = New String(Chr(0), 255)
        TextBox_Result.Text = "GetFirmwVersion() value: "
        res = GetFirmwVersion(DS820, strFirmVersion)
        If (res >= 0) Then
            ' Only the first res characters are shown, so trailing Chr(0) padding is dropped. For
            ' example, res = 6 takes characters 1 to 6 of the buffer. With res = 0 the prefix is
            ' shown with nothing after it.
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strFirmVersion, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same buffer-and-length pattern as the firmware version handler, with the reply trimmed to
    ''' res characters.
    ''' </summary>
    Private Sub btnGetSensorInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSensorInfo.Click
        Dim res As Integer, str As String

        str = New String(Chr(0), 255)
        TextBox_Result.Text = "GetSensorInfo() value: "
        res = GetSensorInfo(DS820, str)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(str, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Numeric getter pattern: a non-negative return is the value itself, and any negative return
    ''' is shown as "ERROR!".
    ''' </summary>
    Private Sub btnGetResolutionH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetResolutionH.Click
        Dim res As Integer
        TextBox_Result.Text = "GetResolutionH() value: "
        res = GetResolutionH(DS820)
        If (res >= 0) Then
            ' Str puts a leading space before non-negative numbers, so a value of 300 appears as "
            ' 300" after the prefix.
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same numeric pattern as the horizontal resolution handler.
    ''' </summary>
    Private Sub btnGetResolutionV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetResolutionV.Click
        Dim res As Integer
        TextBox_Result.Text = "GetResolutionV() value: "
        res = GetResolutionV(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Buffer-and-length pattern. Strings.Left cuts the 255-character buffer down to the returned
    ''' count.
    ''' </summary>
    Private Sub btnGetMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMedia.Click
        Dim res As Integer, strMedia As String

        strMedia = New String(Chr(0), 255)
        TextBox_Result.Text = "GetMedia() value: "
        res = GetMedia(DS820, strMedia)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strMedia, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Decodes the status word into one text label. The high bits pick a group and the exact value
    ''' picks the label within that group.
    ''' </summary>
    Private Sub btnGetStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStatus.Click
        Dim res As Integer
        TextBox_Result.Text = "GetStatus() value: "
        res = GetStatus(DS820)
        ' Integer.MinValue is the only failure value checked here. Any other value, including
        ' other negatives, goes on to the mask tests.
        If res = Integer.MinValue Then
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
            Exit Sub
        End If

        ' Each group constant is a single bit above the low 16 bits. The detail codes in the
        ' Select Case blocks combine one of these bits with a low-order value.
        Const MainStatus As Integer = &H10000  '0b 0000 0000 0001 0000 0000 0000 0000
        Const ErrorStatus As Integer = &H20000  '0b 0000 0000 0010 0000 0000 0000 0000
        Const EmergncyErrorStatus As Integer = &H40000  '0b 0000 0000 0100 0000 0000 0000 0000
        Const SystemErrorStatus As Integer = &H80000  '0b 0000 0000 1000 0000 0000 0000 0000
        Const FlashProgramStatus As Integer = &H100000  '0b 0000 0001 0000 0000 0000 0000 0000

        ' Groups are tested in the order Main, Error, Emergency, System, Flash, and the first
        ' match wins. For example, &H20002 And &H10000 is 0, so the Main test fails; &H20002 And
        ' &H20000 is nonzero, so the Error branch runs and "Paper Jam" is shown. Under Visual
        ' Basic's rules, a nonzero And result counts as True here.
        If res And MainStatus Then
            ' Cases compare the whole value, not single bits. A value that is not listed exactly,
            ' such as &H10003, matches no case, and only the prefix stays in the box.
            Select Case res
            Case &H10001
                TextBox_Result.Text = TextBox_Result.Text & "Idle"
            Case &H10002
                TextBox_Result.Text = TextBox_Result.Text & "Printing"
            Case &H10004
                TextBox_Result.Text = TextBox_Result.Text & "STANDSTILL"
            Case &H10008
                TextBox_Result.Text = TextBox_Result.Text & "Paper End"
            Case &H10010
                TextBox_Result.Text = TextBox_Result.Text & "Ribbon End"
            Case &H10020
                TextBox_Result.Text = TextBox_Result.Text & "Head Cooling Down"
            Case &H10040
                TextBox_Result.Text = TextBox_Result.Text & "Motor Cooling Down"
            ' Matched as an exact value like the other cases in this group, even though its low
            ' part is not one of the single-bit patterns used above.
            Case &H18000
                TextBox_Result.Text = TextBox_Result.Text & "Standby Mode"
            End Select
        ElseIf res And ErrorStatus Then
            Select Case res
            Case &H20001
                TextBox_Result.Text = TextBox_Result.Text & "Cover Open"
            Case &H20002
                TextBox_Result.Text = TextBox_Result.Text & "Paper Jam"
            Case &H20004
                TextBox_Result.Text = TextBox_Result.Text & "Ribbon Error"
            Case &H20008
                TextBox_Result.Text = TextBox_Result.Text & "Paper definition Error"
            Case &H20010
                TextBox_Result.Text = TextBox_Result.Text & "Data Error"
            Case &H20020
                TextBox_Result.Text = TextBox_Result.Text & "Scrap Box Error"
            End Select
        ElseIf res And EmergncyErrorStatus Then
            Select Case res
            Case &H40001
                TextBox_Result.Text = TextBox_Result.Text & "Head Voltage Error"
            Case &H40002
                TextBox_Result.Text = TextBox_Result.Text & "Head Position Error"
            Case &H40004
                TextBox_Result.Text = TextBox_Result.Text & "Fan Stop Error"
            Case &H40008
                TextBox_Result.Text = TextBox_Result.Text & "Cutter Error"
            Case &H40010
                TextBox_Result.Text = TextBox_Result.Text & "Pinch Roller Error"
            Case &H40020
                TextBox_Result.Text = TextBox_Result.Text & "Illegal Head Temperature"
            Case &H40040
                TextBox_Result.Text = TextBox_Result.Text & "Illegal Media Temperature"
            Case &H40080
                TextBox_Result.Text = TextBox_Result.Text & "Ribbon Tension Error"
            Case &H40100
                TextBox_Result.Text = TextBox_Result.Text & "RFID Module Error"
            Case &H40200
                TextBox_Result.Text = TextBox_Result.Text & "Illegal Motor Temperature"
            End Select
        ElseIf res And SystemErrorStatus Then
            ' No detail code is decoded for this group. Any value with this bit, and none of the
            ' earlier group bits, shows the same text.
            TextBox_Result.Text = TextBox_Result.Text & "SYSTEM ERROR"
        ElseIf res And FlashProgramStatus Then
            ' Reached only when none of the four earlier group bits is set. A value with none of
            ' the five bits leaves just the prefix.
            TextBox_Result.Text = TextBox_Result.Text & "FLSHPROG MODE"
        End If
    End Sub

    ''' <summary>
    ''' Counter getter pattern: a non-negative return is shown with Str, and a negative return is
    ''' shown as "ERROR!".
    ''' </summary>
    Private Sub btnGetCounterL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterL.Click
        Dim res As Integer
        TextBox_Result.Text = "GetCounterL() value: "
        res = GetCounterL(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same counter pattern as GetCounterL.
    ''' </summary>
    Private Sub btnGetCounterA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterA.Click
        Dim res As Integer
        TextBox_Result.Text = "GetCounterA() value: "
        res = GetCounterA(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same counter pattern as GetCounterL.
    ''' </summary>
    Private Sub btnGetCounterB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterB.Click
        Dim res As Integer
        TextBox_Result.Text = "GetCounterB() value: "
        res = GetCounterB(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetCounterP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterP.Click
        ' Held in a Long rather than an Integer. The check is still only for a negative result.
        Dim res As Long
        TextBox_Result.Text = "GetCounterP() value: "
        res = GetCounterP(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same counter pattern as GetCounterL.
    ''' </summary>
    Private Sub btnGetCounterMatte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterMatte.Click
        Dim res As Integer
        TextBox_Result.Text = "GetCounterMatte() value: "
        res = GetCounterMatte(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Same counter pattern as GetCounterL.
    ''' </summary>
    Private Sub btnGetCounterM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetCounterM.Click
        Dim res As Integer
        TextBox_Result.Text = "GetCounterM() value: "
        res = GetCounterM(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnSetClearCounterA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetClearCounterA.Click
        Dim res As Integer
        TextBox_Result.Text = "SetClearCounterA() result: "
        res = SetClearCounterA(DS820)
        ' The Integer result is tested as a Boolean: 0 shows "False" and any nonzero value shows
        ' "True". The setters below report their results the same way.
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    ''' <summary>
    ''' Same setter pattern as SetClearCounterA, with the nonzero result shown as "True".
    ''' </summary>
    Private Sub btnSetClearCounterB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetClearCounterB.Click
        Dim res As Integer
        TextBox_Result.Text = "SetClearCounterB() result: "
        res = SetClearCounterB(DS820)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    ''' <summary>
    ''' Same setter pattern as SetClearCounterA.
    ''' </summary>
    Private Sub btnSetClearCounterM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetClearCounterM.Click
        Dim res As Integer
        TextBox_Result.Text = "SetClearCounterM() result: "
        res = SetClearCounterM(DS820)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    Private Sub btnSetCounterP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCounterP.Click
        Dim res As Integer
        TextBox_Result.Text = "SetCounterP() result: "
        ' CInt converts the typed text and rounds decimals, so "12.5" becomes 12. Empty or
        ' non-numeric text throws here before the API is called, and nothing in this handler
        ' catches the exception.
        res = SetCounterP(DS820, CInt(Text_CounterP.Text))
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    ''' <summary>
    ''' Numeric getter: a negative return is shown as "ERROR!", and any other value is shown with
    ''' Str.
    ''' </summary>
    Private Sub btnGetFreeBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetFreeBuffer.Click
        Dim res As Integer
        TextBox_Result.Text = "GetFreeBuffer() value: "
        res = GetFreeBuffer(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Numeric getter with the same negative-means-error rule.
    ''' </summary>
    Private Sub btnGetPQTY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPQTY.Click
        Dim res As Integer
        TextBox_Result.Text = "GetPQTY() value: "
        res = GetPQTY(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Numeric getter with the same negative-means-error rule.
    ''' </summary>
    Private Sub btnGetMediaCounter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMediaCounter.Click
        Dim res As Integer
        TextBox_Result.Text = "GetMediaCounter() value: "
        res = GetMediaCounter(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Numeric getter with the same negative-means-error rule.
    ''' </summary>
    Private Sub btnGetMediaCounterH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMediaCounterH.Click
        Dim res As Integer
        TextBox_Result.Text = "GetMediaCounterH() value: "
        res = GetMediaCounterH(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetInitialMediaCount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetInitialMediaCount.Click
        ' Result is held in a Long. Negative is treated as an error.
        Dim res As Long
        TextBox_Result.Text = "GetInitialMediaCount() value: "
        res = GetInitialMediaCount(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetMediaColorOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMediaColorOffset.Click
        Dim res As Integer, strColorOffset As String

        ' This buffer is never passed to the API. It is overwritten below with the formatted hex
        ' text.
        strColorOffset = New String(Chr(0), 255)
        TextBox_Result.Text = "GetMediaColorOffset() value: "
        res = GetMediaColorOffset(DS820)
        If (res >= 0) Then
            ' Hex gives uppercase digits without leading zeros, and one "0" is prefixed before
            ' taking at most 8 characters from the right. For example, &H1A2B becomes "1A2B", then
            ' "01A2B", then stays "01A2B". &H7FFFFFFF becomes "07FFFFFFF", then "7FFFFFFF".
            strColorOffset = Strings.Right("0" & Hex(res), 8)
            TextBox_Result.Text = TextBox_Result.Text & strColorOffset
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Buffer-and-length pattern, with the reply trimmed to res characters.
    ''' </summary>
    Private Sub btnGetMediaLotNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetMediaLotNo.Click
        Dim res As Integer, strMediaLotNo As String

        strMediaLotNo = New String(Chr(0), 255)
        TextBox_Result.Text = "GetMediaLotNo() value: "
        res = GetMediaLotNo(DS820, strMediaLotNo)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strMediaLotNo, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetRfidMediaClass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRfidMediaClass.Click
        Dim res As Long, strMediaClass As String

        strMediaClass = New String(Chr(0), 255)
        TextBox_Result.Text = "GetRfidMediaClass() value: "
        res = GetRfidMediaClass(DS820, strMediaClass)
        If (res >= 0) Then
            ' Unlike the other string getters, the whole 255-character buffer is appended without
            ' trimming, and the return value is shown in parentheses in front of it.
            TextBox_Result.Text = TextBox_Result.Text & "(" & res.ToString & ")" & strMediaClass
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetRfidReserveData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetRfidReserveData.Click
        Dim res As Long, strReserveData As String

        strReserveData = New String(Chr(0), 255)
        TextBox_Result.Text = "GetRfidReserveData() value: "
        ' The third argument is always the constant 1 here. As in the media class handler, the
        ' untrimmed buffer is shown after the return value in parentheses.
        res = GetRfidReserveData(DS820, strReserveData, 1)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & "(" & res.ToString & ")" & strReserveData
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Buffer-and-length pattern, with the reply trimmed to res characters.
    ''' </summary>
    Private Sub btnGetSerialNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetSerialNo.Click
        Dim res As Integer, strSerialNumber As String

        strSerialNumber = New String(Chr(0), 255)
        TextBox_Result.Text = "GetSerialNo() value: "
        res = GetSerialNo(DS820, strSerialNumber)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strSerialNumber, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnSetUSBSerialEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetUSBSerialEnable.Click
        ' Static keeps the value between clicks. The first click sends 1, the next sends 0, and so
        ' on alternately.
        Static flg As Integer = 1
        Dim res As Integer
        TextBox_Result.Text = "SetUSBSerialEnable() result: "
        res = SetUSBSerialEnable(DS820, flg)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If

        ' The flag flips after every call, whether the call succeeded or not. A failed click still
        ' moves on to the other value.
        If flg = 1 Then flg = 0 Else flg = 1
    End Sub

    Private Sub btnGetUSBSerialEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetUSBSerialEnable.Click
        Dim res As Long

        TextBox_Result.Text = "GetUSBSerialEnable() value: "
        ' Negative means error. Any other value is shown with ToString, so there is no leading
        ' space as Str would add.
        res = GetUSBSerialEnable(DS820)
        If res >= 0 Then
            TextBox_Result.Text = TextBox_Result.Text & res.ToString
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Setter pattern: a nonzero return shows "True".
    ''' </summary>
    Private Sub btnSetColorDataClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetColorDataClear.Click
        Dim res As Integer
        TextBox_Result.Text = "SetColorDataClear() result: "
        res = SetColorDataClear(DS820)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    Private Sub btnSetColorDataVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim res As Integer, strVersion As String

        strVersion = "TestColor"
        TextBox_Result.Text = "SetColorDataVersion() result: "
        ' Sends the fixed text "TestColor" together with its length, Len = 9.
        res = SetColorDataVersion(DS820, strVersion, Len(strVersion))
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If

    End Sub

    ''' <summary>
    ''' Buffer-and-length pattern, with the reply trimmed to res characters.
    ''' </summary>
    Private Sub btnGetColorDataVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataVersion.Click
        Dim res As Integer, strVersion As String

        strVersion = New String(Chr(0), 255)
        TextBox_Result.Text = "GetColorDataVersion() value: "
        res = GetColorDataVersion(DS820, strVersion)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strVersion, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    ''' <summary>
    ''' Buffer-and-length pattern, with the reply trimmed to res characters.
    ''' </summary>
    Private Sub btnGetColorDataChecksum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataChecksum.Click
        Dim res As Integer, strChecksum As String

        strChecksum = New String(Chr(0), 255)

        TextBox_Result.Text = "GetColorDataChecksum() value: "
        res = GetColorDataChecksum(DS820, strChecksum)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Strings.Left(strChecksum, res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If

    End Sub

    Private Sub btnGetColorDataVersionRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataVersionRes.Click
        Dim res As Integer, strVersion As String, strRes As String
        strVersion = New String(Chr(0), 255)
        Dim nIndex As Integer
        TextBox_Result.Text = ""
        ' Queries indexes 0 to 3 and writes four lines. The box is cleared first so that each
        ' click shows only the current run.
        For nIndex = 0 To 3
            TextBox_Result.Text = TextBox_Result.Text & "GetColorDataVersionRes() value: "
            res = GetColorDataVersionRes(DS820, strVersion, nIndex)
            If (res >= 0) Then
                ' The same buffer is reused for every index. Trimming to res means leftover
                ' characters from a longer earlier reply are not shown.
                strRes = Strings.Left(strVersion, res)
            Else
                strRes = "ERROR!"
            End If
            TextBox_Result.Text = TextBox_Result.Text & strRes & vbCrLf
        Next
    End Sub

    Private Sub btnGetColorDataChecksumRes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataChecksumRes.Click
        Dim res As Integer, strChecksum As String, strRes As String
        strChecksum = New String(Chr(0), 255)
        Dim nIndex As Integer
        TextBox_Result.Text = ""
        For nIndex = 0 To 3
            TextBox_Result.Text = TextBox_Result.Text & "GetColorDataChecksumRes() value: "
            ' Same four-index loop and trimming as the version handler above.
            res = GetColorDataChecksumRes(DS820, strChecksum, nIndex)
            If (res >= 0) Then
                strRes = Strings.Left(strChecksum, res)
            Else
                strRes = "ERROR!"
            End If
            TextBox_Result.Text = TextBox_Result.Text & strRes & vbCrLf
        Next
    End Sub

    Private Sub btnSetCutterMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetCutterMode.Click
        ' The mode changes before the call, so the first click sends 1. Later clicks send 120,
        ' 1000 and 0, then repeat from 1, following the labels written beside each step.
        Static nMode As Integer = 0
        Dim res As Integer

        If nMode = 0 Then
            nMode = 1
            TextBox_Result.Text = "SetCutterMode(CUTTER_MODE_NONSCRAP)"
            'Set Cutter Mode Non-scrap
        ElseIf nMode = 1 Then
            nMode = 120
            TextBox_Result.Text = "SetCutterMode(CUTTER_MODE_2INCHCUT)"
            'Set Cutter Mode 2inch cut
        ElseIf nMode = 120 Then
            nMode = 1000
            TextBox_Result.Text = "SetCutterMode(CUTTER_MODE_PANORAMA)"
            'Set Cutter Mode Panorama printing
        Else
            nMode = 0
            TextBox_Result.Text = "SetCutterMode(CUTTER_MODE_STANDARD)"
            'Set Cutter Mode Standard printing
        End If

        ' Sends the mode chosen above. The label already in the box is kept and the result is
        ' appended to it.
        res = SetCutterMode(DS820, nMode)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & " result: True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & " result: False"
        End If

    End Sub

    Private Sub btnSetFullCutterSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetFullCutterSetup.Click
        Dim nCut1 As Integer, nCut2 As Integer, nCut3 As Integer, nCut4 As Integer, nCut5 As Integer, nCut6 As Integer
        Dim strWaste As String, bRet As Integer

        strWaste = New String(Chr(0), 255)
        TextBox_Result.Text = "SetFullCutterSetup() result: "
        ' All six fields are converted before the call. Any empty or non-numeric field throws in
        ' CInt, and the API is not called.
        nCut1 = CInt(TextBox_Cut1.Text)
        nCut2 = CInt(TextBox_Cut2.Text)
        nCut3 = CInt(TextBox_Cut3.Text)
        nCut4 = CInt(TextBox_Cut4.Text)
        nCut5 = CInt(TextBox_Cut5.Text)
        nCut6 = CInt(TextBox_Cut6.Text)
        ' The Integer return is read as a Boolean: zero shows "False" and any nonzero value shows
        ' "True".
        bRet = SetFullCutterSetup(DS820, nCut1, nCut2, nCut3, nCut4, nCut5, nCut6)
        If bRet Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    Private Sub btnSetFullCutterSetupEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetFullCutterSetupEX.Click
        Dim nCutE1 As Integer, nCutE2 As Integer, nCutE3 As Integer, nCutE4 As Integer, nCutE5 As Integer, nCutE6 As Integer, nCutEDS As Integer
        Dim strWaste As String, bRet As Integer

        strWaste = New String(Chr(0), 255)
        TextBox_Result.Text = "SetFullCutterSetupEx() result: "
        ' Seven fields are converted, with TextBox_CutExDS passed as the last argument. Any field
        ' that fails to convert stops the handler before the call.
        nCutE1 = CInt(TextBox_CutEx1.Text)
        nCutE2 = CInt(TextBox_CutEx2.Text)
        nCutE3 = CInt(TextBox_CutEx3.Text)
        nCutE4 = CInt(TextBox_CutEx4.Text)
        nCutE5 = CInt(TextBox_CutEx5.Text)
        nCutE6 = CInt(TextBox_CutEx6.Text)
        nCutEDS = CInt(TextBox_CutExDS.Text)
        bRet = SetFullCutterSetupEX(DS820, nCutE1, nCutE2, nCutE3, nCutE4, nCutE5, nCutE6, nCutEDS)
        If bRet Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    Private Sub btnSetStandbyTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetStandbyTime.Click
        Dim nMin As Integer
        TextBox_Result.Text = "SetStandbyTime() result: "
        ' Typed minutes go through CInt. Text that does not convert throws before SetStandbyTime
        ' is called.
        nMin = CInt(TextBox_Min.Text)
        ' The return value is tested directly as a Boolean, without being stored first.
        If SetStandbyTime(DS820, nMin) Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
    End Sub

    Private Sub btnGetStandbyTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetStandbyTime.Click
        Dim nMin As Long
        TextBox_Result.Text = "GetStandbyTime() value: "
        ' Held in a Long. A negative result is shown as "ERROR!".
        nMin = GetStandbyTime(DS820)
        If nMin >= 0 Then
            TextBox_Result.Text = TextBox_Result.Text & Str(nMin)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If

    End Sub

    Private Sub btnSetEndKeepMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetEndKeepMode.Click
        ' Starts at 1 and alternates between 1 and 0 with each click.
        Static nKeepMode As Integer = 1
        Dim res As Integer
        TextBox_Result.Text = "SetEndKeepMode() result: "
        res = SetEndKeepMode(DS820, nKeepMode)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & "True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & "False"
        End If
        ' The toggle runs after the call, whatever the result, so the next click always sends the
        ' other value.
        If nKeepMode = 1 Then nKeepMode = 0 Else nKeepMode = 1

    End Sub

    Private Sub btnGetEndKeepMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetEndKeepMode.Click
        Dim nKeepMode As Integer
        TextBox_Result.Text = "GetEndKeepMode() value: "
        ' A negative return means error. Zero and positive values are shown with Str.
        nKeepMode = GetEndKeepMode(DS820)
        If nKeepMode >= 0 Then
            TextBox_Result.Text = TextBox_Result.Text & Str(nKeepMode)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnGetPanoramaPrintable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetPanoramaPrintable.Click
        Dim res As Integer
        TextBox_Result.Text = "GetPanoramaPrintable() value: "
        ' Numeric getter with the same negative-means-error rule.
        res = GetPanoramaPrintable(DS820)
        If (res >= 0) Then
            TextBox_Result.Text = TextBox_Result.Text & Str(res)
        Else
            TextBox_Result.Text = TextBox_Result.Text & "ERROR!"
        End If
    End Sub

    Private Sub btnSetOvercoatFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetOvercoatFinish.Click
        ' Steps through 1, 21, 22, 31, 101, 121, 122 and 0, then repeats. The value moves forward
        ' before the call, so the first click sends 1.
        Static finish As Integer = 0
        Dim res As Integer
        If finish = 0 Then
            finish = 1
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_MATTE1)"
        ElseIf finish = 1 Then
            finish = 21
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_FINEMATTE)"
        ElseIf finish = 21 Then
            finish = 22
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_LUSTER)"
        ElseIf finish = 22 Then
            finish = 31
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_HSMATTE)"
        ElseIf finish = 31 Then
            finish = 101
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_PMATTE11)"
        ElseIf finish = 101 Then
            finish = 121
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_PMATTE12)"
        ElseIf finish = 121 Then
            finish = 122
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_PMATTE13)"
        Else
            finish = 0
            TextBox_Result.Text = "SetOvercoatFinish(OVERCOAT_FINISH_GLOSSY)"
        End If

        res = SetOvercoatFinish(DS820, finish)

        If res Then
            TextBox_Result.Text = TextBox_Result.Text & " result: True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & " result: False"
        End If

    End Sub

    Private Sub btnSetPrintSpeed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetPrintSpeed.Click
        ' Alternates between 3 and 0. The first click sends 3.
        Static speed As Integer = 0
        Dim res As Integer
        If speed = 0 Then
            speed = 3
            TextBox_Result.Text = "SetPrintSpeed(High density printing)"
        Else
            speed = 0
            TextBox_Result.Text = "SetPrintSpeed(Normal printing)"
        End If

        ' Sends the speed just chosen. A nonzero result is reported as True.
        res = SetPrintSpeed(DS820, speed)
        If res Then
            TextBox_Result.Text = TextBox_Result.Text & " result: True"
        Else
            TextBox_Result.Text = TextBox_Result.Text & " result: False"
        End If

    End Sub


    Private Sub btnGetColorDataVersionResEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataVersionResEx.Click
        ' Static media number that alternates between 3 and 1, one step per click. The first click
        ' moves it from 1 to 3 before the loop, so it queries with 3 and the "PP" label.
        Static nMediaNo As Integer = 1
        Dim res As Integer, strVersion As String, strRes As String, strSuffix As String
        strVersion = New String(Chr(0), 255)
        Dim nIndex As Integer
        If nMediaNo = 1 Then
            nMediaNo = 3
            strSuffix = "[Media = PP ] "
        Else
            nMediaNo = 1
            strSuffix = "[Media = SD ] "
        End If

        TextBox_Result.Text = ""
        ' Four indexes are queried with the same media number. Each line is labelled with the
        ' suffix picked for this click.
        For nIndex = 0 To 3
            TextBox_Result.Text = TextBox_Result.Text & "GetColorDataVersionResEX() value: " & strSuffix
            ' Same reused buffer as the non-EX loop. Trimming to res keeps only the current reply.
            res = GetColorDataVersionResEX(DS820, strVersion, nIndex, nMediaNo)
            If (res >= 0) Then
                strRes = Strings.Left(strVersion, res)
            Else
                strRes = "ERROR!"
            End If
            TextBox_Result.Text = TextBox_Result.Text & strRes & vbCrLf
        Next
    End Sub

    Private Sub btnGetColorDataChecksumResEX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetColorDataChecksumResEx.Click
        ' Separate Static from the version EX handler, so the two buttons alternate media numbers
        ' independently of each other.
        Static nMediaNo As Integer = 1
        Dim res As Integer, strChecksum As String, strRes As String, strSuffix As String
        strChecksum = New String(Chr(0), 255)
        Dim nIndex As Integer
        If nMediaNo = 1 Then
            nMediaNo = 3
            strSuffix = "[Media = PP ] "
        Else
            nMediaNo = 1
            strSuffix = "[Media = SD ] "
        End If

        TextBox_Result.Text = ""
        For nIndex = 0 To 3
            TextBox_Result.Text = TextBox_Result.Text & "GetColorDataChecksumResEX() value: " & strSuffix
            ' Each index from 0 to 3 uses the media number chosen for this click. A failure at one
            ' index shows "ERROR!" on that line and the loop carries on.
            res = GetColorDataChecksumResEX(DS820, strChecksum, nIndex, nMediaNo)
            If (res >= 0) Then
                strRes = Strings.Left(strChecksum, res)
            Else
                strRes = "ERROR!"
            End If
            TextBox_Result.Text = TextBox_Result.Text & strRes & vbCrLf
        Next
    End Sub

End Class
