''' <summary>
''' Decodes printer diagnostics in two forms and renders them as text. Semicolon-separated "KEY
''' value" replies fill the sensor, motor and panel result structures. Fixed-layout byte blocks,
''' read most-significant byte first, fill LogInfoStruct (one log header) and LogRecordStruct (one
''' log record). Their HeaderString and ContentsString methods, plus the Shrink variants, then emit
''' matching CSV header and row text. The dwLogType argument, LOGTYPE_DS620 or LOGTYPE_DS820, picks
''' both the byte layout and the column set, so the same value must reach Parse and the string
''' methods for one record. The remaining functions turn firmware status numbers, grouped status bit
''' values, media codes and media types into display strings.
''' </summary>
Public Module CX2WProtocol

    ''' <summary>
    ''' One colour channel of a sensor adjustment reply. m_rawValue and m_adjValue take the decimal
    ''' ISx and ASx values. m_gain takes the hexadecimal GAx value, and Parse derives m_gainOffset
    ''' (gain shifted right by 8) and m_gainCoef (low 8 bits) from it in the same step, so the three
    ''' gain fields only agree when Parse writes them together.
    ''' </summary>
    Public Structure AdjustColoSensorRec
        Dim m_rawValue As UInt32
        Dim m_adjValue As UInt32
        Dim m_gain As UInt32
        Dim m_gainOffset As UInt32
        Dim m_gainCoef As UInt32
    End Structure

    ''' <summary>
    ''' Holds the same gain split as AdjustColoSensorRec but without raw or adjusted readings. Only
    ''' ColorRibonStatus.Parse fills it, from the GAR, GAG and GAB keys.
    ''' </summary>
    Public Structure ColorRibonStatusRec
        Dim m_gain As UInt32
        Dim m_gainOffset As UInt32
        Dim m_gainCoef As UInt32
    End Structure

    ''' <summary>
    ''' Result of a motor adjustment reply. The STS and COR keys fill m_status and m_correctVal, and
    ''' m_unknown counts tokens whose three-letter key is not recognised.
    ''' </summary>
    Public Structure AdjustMotorResultRec
        Dim m_status As Int32
        Dim m_correctVal As Int32
        Dim m_unknown As Int32

        ''' <summary>
        ''' Walks every semicolon-separated token and treats its first three characters as the key.
        ''' Everything after the fourth character is the value, and a matching key overwrites the
        ''' corresponding field. The same token scheme is repeated by every text Parse in this
        ''' module; only the key table differs.
        ''' </summary>
        Public Function Parse(strResult As String) As Boolean
            Dim tokens() As String
            Dim i As Integer
            Dim key As String
            Dim value As String
            ' Only the unknown-key counter is reset here. m_status and m_correctVal keep whatever
            ' an earlier Parse stored whenever their key is missing from this reply.
            m_unknown = 0

            ' An empty reply still yields one empty token. The length test below skips it, so
            ' Parse returns True with nothing changed except m_unknown = 0.
            tokens = Split(strResult, ";")
            For i = 0 To tokens.Length - 1
                tokens(i) = Trim(tokens(i))
                key = ""
                ' Tokens shorter than four characters after trimming are ignored and not counted
                ' as unknown. A token of exactly four characters, such as "STS:", passes but
                ' leaves an empty value, which Int32.Parse rejects with a FormatException.
                If (tokens(i).Length >= 4) Then
                    key = Left(tokens(i), 3)
                    ' The fourth character is taken as a separator and never checked, so "STS:12",
                    ' "STS=12" and "STS 12" all give key "STS" and value "12". For example,
                    ' "COR=-15" sets m_correctVal to -15.
                    value = Right(tokens(i), tokens(i).Length - 4)
                    Select Case key
                        Case "STS"
                            m_status = Int32.Parse(value)

                        Case "COR"
                            m_correctVal = Int32.Parse(value)

                        ' Any key not listed is counted. The reply "STS:0;XYZ:1;COR:3" sets status
                        ' 0 and correction 3, and leaves m_unknown at 1.
                        Case Else
                            m_unknown += 1
                    End Select
                End If
            Next
            ' Returns True whenever no exception is raised. A malformed number shows up as an
            ' exception from Int32.Parse, not as a False result, and callers must inspect
            ' m_unknown themselves to notice unexpected keys.
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Panel position reply holding the single PPS value. It uses the same token rules as
    ''' AdjustMotorResultRec.
    ''' </summary>
    Public Structure PanelPosRec
        Dim m_pps As Int32
        Dim m_unknown As Int32

        ''' <summary>
        ''' Same token loop as AdjustMotorResultRec.Parse with PPS as the only known key. For
        ''' example, "PPS:120;STS:0" sets m_pps to 120 and counts STS as unknown, giving m_unknown =
        ''' 1, because STS is not handled in this structure.
        ''' </summary>
        Public Function Parse(strResult As String) As Boolean
            Dim tokens() As String
            Dim i As Integer
            Dim key As String
            Dim value As String
            m_unknown = 0

            tokens = Split(strResult, ";")
            For i = 0 To tokens.Length - 1
                tokens(i) = Trim(tokens(i))
                key = ""
                If (tokens(i).Length >= 4) Then
                    key = Left(tokens(i), 3)
                    value = Right(tokens(i), tokens(i).Length - 4)
                    Select Case key
                        Case "PPS"
                            m_pps = Int32.Parse(value)

                        Case Else
                            m_unknown += 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Full colour sensor adjustment reply: overall status, gate time, and one AdjustColoSensorRec
    ''' per colour channel. Parse fills the three channels independently, so a reply may update any
    ''' subset of them.
    ''' </summary>
    Public Structure AdjustColoSensorResult
        Dim m_status As UInt32
        Dim m_gateTime As UInt32
        Dim m_colorSensR As AdjustColoSensorRec
        Dim m_colorSensG As AdjustColoSensorRec
        Dim m_colorSensB As AdjustColoSensorRec
        Dim m_unknown As Integer

        ''' <summary>
        ''' Routes each key to a field by its letters. The final letter R, G or B picks the channel,
        ''' and the prefix picks the reading: IS is raw, AS is adjusted, GA is gain. STS and TIM
        ''' fill the shared status and gate time.
        ''' </summary>
        Public Function Parse(strResult As String) As Boolean
            Dim tokens() As String
            Dim i As Integer
            Dim key As String
            Dim value As String
            ' As in the other parsers, only m_unknown is cleared. Channel values from a previous
            ' reply survive when their keys are absent.
            m_unknown = 0

            tokens = Split(strResult, ";")
            For i = 0 To tokens.Length - 1
                tokens(i) = Trim(tokens(i))
                key = ""
                If (tokens(i).Length >= 4) Then
                    key = Left(tokens(i), 3)
                    value = Right(tokens(i), tokens(i).Length - 4)
                    Select Case key
                        Case "STS"
                            m_status = Int32.Parse(value)

                        Case "ISR"
                            ' Assigning through m_colorSensR.m_rawValue writes into this
                            ' structure's own field, because the channel records are fields and
                            ' not properties. No copy is made that would lose the update.
                            m_colorSensR.m_rawValue = Int32.Parse(value)

                        Case "ISG"
                            m_colorSensG.m_rawValue = Int32.Parse(value)

                        Case "ISB"
                            m_colorSensB.m_rawValue = Int32.Parse(value)

                        Case "ASR"
                            m_colorSensR.m_adjValue = Int32.Parse(value)

                        Case "ASG"
                            m_colorSensG.m_adjValue = Int32.Parse(value)

                        Case "ASB"
                            m_colorSensB.m_adjValue = Int32.Parse(value)

                        Case "TIM"
                            m_gateTime = Int32.Parse(value)

                        ' Gain values are read as hexadecimal by Convert.ToUInt32 with base 16,
                        ' which also accepts a leading "0x". Example: "1A2B" gives gain 6699,
                        ' offset 6699 >> 8 = 26 (0x1A) and coefficient 6699 And &HFF = 43 (0x2B).
                        Case "GAR"
                            m_colorSensR.m_gain = Convert.ToUInt32(value, 16)
                            m_colorSensR.m_gainOffset = (m_colorSensR.m_gain >> 8)
                            m_colorSensR.m_gainCoef = (m_colorSensR.m_gain And &HFF)

                        Case "GAG"
                            m_colorSensG.m_gain = Convert.ToUInt32(value, 16)
                            m_colorSensG.m_gainOffset = (m_colorSensG.m_gain >> 8)
                            m_colorSensG.m_gainCoef = (m_colorSensG.m_gain And &HFF)

                        Case "GAB"
                            m_colorSensB.m_gain = Convert.ToUInt32(value, 16)
                            m_colorSensB.m_gainOffset = (m_colorSensB.m_gain >> 8)
                            m_colorSensB.m_gainCoef = (m_colorSensB.m_gain And &HFF)

                        Case Else
                            m_unknown += 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Ribbon colour status reply carrying status, gate time and a gain per colour. Unlike
    ''' AdjustColoSensorResult it has no raw or adjusted readings, so ISx and ASx keys are counted
    ''' as unknown here.
    ''' </summary>
    Public Structure ColorRibonStatus
        Dim m_status As UInt32
        Dim m_gateTime As UInt32
        Dim m_colorR As ColorRibonStatusRec
        Dim m_colorG As ColorRibonStatusRec
        Dim m_colorB As ColorRibonStatusRec
        Dim m_unknown As Integer

        ''' <summary>
        ''' Same token rules as the other text parsers. Keys recognised: STS, TIM, GAR, GAG, GAB.
        ''' Each gain is split into offset and coefficient exactly as in
        ''' AdjustColoSensorResult.Parse.
        ''' </summary>
        Public Function Parse(strResult As String) As Boolean
            Dim tokens() As String
            Dim i As Integer
            Dim key As String
            Dim value As String
            m_unknown = 0

            tokens = Split(strResult, ";")
            For i = 0 To tokens.Length - 1
                tokens(i) = Trim(tokens(i))
                key = ""
                If (tokens(i).Length >= 4) Then
                    key = Left(tokens(i), 3)
                    value = Right(tokens(i), tokens(i).Length - 4)

                    Select Case key
                        Case "STS"
                            m_status = Int32.Parse(value)

                        Case "TIM"
                            m_gateTime = Int32.Parse(value)

                        ' Example: "GAR 0105" gives m_gain 261, m_gainOffset 1 and m_gainCoef 5.
                        Case "GAR"
                            m_colorR.m_gain = Convert.ToUInt32(value, 16)
                            m_colorR.m_gainOffset = (m_colorR.m_gain >> 8)
                            m_colorR.m_gainCoef = (m_colorR.m_gain And &HFF)

                        Case "GAG"
                            m_colorG.m_gain = Convert.ToUInt32(value, 16)
                            m_colorG.m_gainOffset = (m_colorG.m_gain >> 8)
                            m_colorG.m_gainCoef = (m_colorG.m_gain And &HFF)

                        Case "GAB"
                            m_colorB.m_gain = Convert.ToUInt32(value, 16)
                            m_colorB.m_gainOffset = (m_colorB.m_gain >> 8)
                            m_colorB.m_gainCoef = (m_colorB.m_gain And &HFF)

                        Case Else
                            m_unknown += 1
                    End Select
                End If
            Next
            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Decoded log header block. Parse reads it from bytes according to dwLogType, and HeaderString
    ''' and ContentsString print it as one CSV header line and one data line. The usbserialNo and
    ''' the second set of cwd fields (the Slow2 and _RX ones) are only read and printed for
    ''' LOGTYPE_DS820.
    ''' </summary>
    Public Structure LogInfoStruct
        ''' <summary>
        ''' Parse requires this to be zero. A non-zero value makes Parse return False before any
        ''' other field or the checksum is read.
        ''' </summary>
        Dim recNo As UInt32
        Dim model As String 'as string * 8
        Dim serialNo As String 'as string * 32
        Dim usbserialNo As String
        Dim version As String 'as string * 16
        Dim cwdVersion300 As String 'As String * 32
        Dim cwdCheckSum300 As UInt16
        Dim cwdVersion600 As String 'As String * 32
        Dim cwdCheckSum600 As UInt16
        Dim cwdVersionSlow As String 'As String * 32
        Dim cwdCheckSumSlow As UInt16
        Dim cwdVersionSlow2 As String 'As String * 32
        Dim cwdCheckSumSlow2 As UInt16
        Dim cwdVersion300_RX As String 'As String * 32
        Dim cwdCheckSum300_RX As UInt16
        Dim cwdVersion600_RX As String 'As String * 32
        Dim cwdCheckSum600_RX As UInt16
        Dim cwdVersionSlow_RX As String 'As String * 32
        Dim cwdCheckSumSlow_RX As UInt16
        Dim cwdVersionSlow2_RX As String 'As String * 32
        Dim cwdCheckSumSlow2_RX As UInt16
        Dim headReg As UInt16
        Dim heatRank As Int16
        Dim printPosOffset As Int16
        Dim cutPosOffset As Int16
        Dim gateTime As UInt16
        Dim factoryGainR As UInt16
        Dim factoryGainG As UInt16
        Dim factoryGainB As UInt16

        ''' <summary>
        ''' Count printed as the last column, read from a 4-byte field just before the tail that
        ''' precedes the checksum.
        ''' </summary>
        Dim numOfRec As UInt32
        ''' <summary>
        ''' Checksum stored in the block. Parse compares it with the low 16 bits of the byte sum of
        ''' everything before it.
        ''' </summary>
        Dim checkSum As UInt16

        ''' <summary>
        ''' Column names for ContentsString. The DS820 list has 35 columns and the other list 24, in
        ''' the same order as ContentsString writes them. These headers end without a trailing
        ''' comma, while the content lines end with one.
        ''' </summary>
        Public Function HeaderString(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            If (dwLogType = LOGTYPE_DS820) Then
                Return "Model, SerialNo, USBiSerialNo, Version, CWDVersion300(PP), CWDCheckSum300(PP), CWDVersion600(PP), CWDCheckSum600(PP), CWDVersionSlow(PP), CWDCheckSumSlow(PP), CWDVersionReserve(PP), CWDCheckSumReserve(PP), CWDVersion300(SD), CWDCheckSum300(SD), CWDVersion600(SD), CWDCheckSum600(SD), CWDVersionSlow(SD), CWDCheckSumSlow(SD), CWDVersionReserve(SD), CWDCheckSumReserve(SD), HeadReg, HeatRank, PrintPosOffset[mm], CutPosOffset[mm], GateTime, GainRed, GainRed-offset, GainRed-coef, GainGreen, GainGreen-offset, GainGreen-coef, GainBlue, GainBlue-offset, GainBlue-coef, NumberOfRecord"
            Else
                Return "Model, SerialNo, Version, CWDVersion300, CWDCheckSum300, CWDVersion600, CWDCheckSum600, CWDVersionSlow, CWDCheckSumSlow, HeadReg, HeatRank, PrintPosOffset[mm], CutPosOffset[mm], GateTime, GainRed, GainRed-offset, GainRed-coef, GainGreen, GainGreen-offset, GainGreen-coef, GainBlue, GainBlue-offset, GainBlue-coef, NumberOfRecord"

            End If
        End Function

        ''' <summary>
        ''' Builds the line in an array that alternates values and separators, then joins it with no
        ''' delimiter. A gain such as 0x1A2B therefore appears as three cells: "0x1A2B,26,43". Any
        ''' dwLogType other than LOGTYPE_DS820 produces the shorter layout.
        ''' </summary>
        Public Function ContentsString(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            Dim ret As String


            If (dwLogType = LOGTYPE_DS820) Then
                Dim strlist(69) As String

                strlist(0) = model
                strlist(1) = ","
                strlist(2) = serialNo
                strlist(3) = ","
                strlist(4) = usbserialNo
                strlist(5) = ","
                strlist(6) = version
                strlist(7) = ","
                strlist(8) = cwdVersion300
                strlist(9) = ","
                strlist(10) = cwdCheckSum300.ToString
                strlist(11) = ","
                strlist(12) = cwdVersion600
                strlist(13) = ","
                strlist(14) = cwdCheckSum600.ToString
                strlist(15) = ","
                strlist(16) = cwdVersionSlow
                strlist(17) = ","
                strlist(18) = cwdCheckSumSlow.ToString
                strlist(19) = ","
                strlist(20) = cwdVersionSlow2
                strlist(21) = ","
                strlist(22) = cwdCheckSumSlow2.ToString
                strlist(23) = ","
                strlist(24) = cwdVersion300_RX
                strlist(25) = ","
                strlist(26) = cwdCheckSum300_RX.ToString
                strlist(27) = ","
                strlist(28) = cwdVersion600_RX
                strlist(29) = ","
                strlist(30) = cwdCheckSum600_RX.ToString
                strlist(31) = ","
                strlist(32) = cwdVersionSlow_RX
                strlist(33) = ","
                strlist(34) = cwdCheckSumSlow_RX.ToString
                strlist(35) = ","
                strlist(36) = cwdVersionSlow2_RX
                strlist(37) = ","
                strlist(38) = cwdCheckSumSlow2_RX.ToString
                strlist(39) = ","
                strlist(40) = headReg.ToString
                strlist(41) = ","
                strlist(42) = heatRank.ToString
                strlist(43) = ","
                ' Dividing by 10 gives a Double printed with one decimal. A stored -25 becomes
                ' "-2.5", which matches the [mm] unit in the header.
                strlist(44) = (printPosOffset / 10).ToString("0.0")
                strlist(45) = ","
                strlist(46) = (cutPosOffset / 10).ToString("0.0")
                strlist(47) = ","
                strlist(48) = gateTime.ToString
                ' The separator itself carries the "0x" prefix, so the following X4 value reads as
                ' one hexadecimal cell, e.g. ",0x" followed by "00FF".
                strlist(49) = ",0x"
                strlist(50) = factoryGainR.ToString("X4")
                strlist(51) = ","
                ' The high byte of the factory gain becomes the offset column and the low byte the
                ' coefficient column. Val turns each into a Double, so 0x1A2B prints "26" and
                ' "43".
                strlist(52) = (Val(factoryGainR >> 8)).ToString
                strlist(53) = ","
                strlist(54) = (Val(factoryGainR And &HFF)).ToString
                strlist(55) = ",0x"
                strlist(56) = factoryGainG.ToString("X4")
                strlist(57) = ","
                strlist(58) = (Val(factoryGainG >> 8)).ToString
                strlist(59) = ","
                strlist(60) = (Val(factoryGainG And &HFF)).ToString
                strlist(61) = ",0x"
                strlist(62) = factoryGainB.ToString("X4")
                strlist(63) = ","
                strlist(64) = (Val(factoryGainB >> 8)).ToString
                strlist(65) = ","
                strlist(66) = (Val(factoryGainB And &HFF)).ToString
                strlist(67) = ","
                strlist(68) = numOfRec.ToString
                strlist(69) = ","

                ' Join with an empty delimiter is used because every comma already sits in the odd
                ' array slots.
                ret = Join(strlist, "")

            Else
                Dim strlist(47) As String

                strlist(0) = model
                strlist(1) = ","
                strlist(2) = serialNo
                strlist(3) = ","
                strlist(4) = version
                strlist(5) = ","
                strlist(6) = cwdVersion300
                strlist(7) = ","
                strlist(8) = cwdCheckSum300.ToString
                strlist(9) = ","
                strlist(10) = cwdVersion600
                strlist(11) = ","
                strlist(12) = cwdCheckSum600.ToString
                strlist(13) = ","
                strlist(14) = cwdVersionSlow
                strlist(15) = ","
                strlist(16) = cwdCheckSumSlow.ToString
                strlist(17) = ","
                strlist(18) = headReg.ToString
                strlist(19) = ","
                strlist(20) = heatRank.ToString
                strlist(21) = ","
                strlist(22) = (printPosOffset / 10).ToString("0.0")
                strlist(23) = ","
                strlist(24) = (cutPosOffset / 10).ToString("0.0")
                strlist(25) = ","
                strlist(26) = gateTime.ToString
                strlist(27) = ",0x"
                strlist(28) = factoryGainR.ToString("X4")
                strlist(29) = ","
                strlist(30) = (Val(factoryGainR >> 8)).ToString
                strlist(31) = ","
                strlist(32) = (Val(factoryGainR And &HFF)).ToString
                strlist(33) = ",0x"
                strlist(34) = factoryGainG.ToString("X4")
                strlist(35) = ","
                strlist(36) = (Val(factoryGainG >> 8)).ToString
                strlist(37) = ","
                strlist(38) = (Val(factoryGainG And &HFF)).ToString
                strlist(39) = ",0x"
                strlist(40) = factoryGainB.ToString("X4")
                strlist(41) = ","
                strlist(42) = (Val(factoryGainB >> 8)).ToString
                strlist(43) = ","
                strlist(44) = (Val(factoryGainB And &HFF)).ToString
                strlist(45) = ","
                strlist(46) = numOfRec.ToString
                strlist(47) = ","

                ret = Join(strlist, "")
            End If

            Return ret
        End Function

        ''' <summary>
        ''' Reads fields in a fixed order by advancing p_pos through msgData, skipping reserved gaps
        ''' whose sizes depend on dwLogType. The DS620 block needs 240 bytes, with the checksum at
        ''' offsets 238–239. The DS820 block needs 512 bytes, with the checksum at 510–511. A
        ''' shorter array makes Array.Copy in the converters throw. Returns False on a non-zero
        ''' recNo or a checksum mismatch.
        ''' </summary>
        Public Function Parse(ByRef msgData() As Byte, Optional dwLogType As UInt32 = LOGTYPE_DS620) As Boolean
            Dim p_pos As Integer = 0
            Dim p_size As Integer = 0

            ' DS820 blocks start with 16 bytes that are not decoded, so recNo sits at offset 16.
            ' DS620 blocks start recNo at offset 0.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 16
                Case Else
                    p_pos += 0
            End Select

            p_size = 4
            ' All multi-byte fields go through the Convert_byteTo helpers, which read the most
            ' significant byte first.
            Me.recNo = Convert_byteToUint32(msgData, p_pos, p_size)
            If (recNo <> 0) Then
                Parse = False
                Exit Function
            End If
            p_pos += p_size

            p_size = 8
            ' Text fields are fixed-width. Convert_byteToString decodes the whole width, so
            ' padding bytes stay in the string.
            Me.model = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 32
            Me.serialNo = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            ' Only DS820 carries the 32-byte USB serial here, which shifts every later DS820
            ' offset by 32.
            If (dwLogType = LOGTYPE_DS820) Then
                p_size = 32
                Me.usbserialNo = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size
            End If

            p_size = 16
            Me.version = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            ' Reserved bytes after the version: 8 for DS620, 40 for DS820. cwdVersion300 therefore
            ' starts at offset 68 (DS620) or 148 (DS820).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 8
                Case LOGTYPE_DS820
                    p_pos += 40
                Case Else
                    p_pos += 8
            End Select

            p_size = 32
            Me.cwdVersion300 = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.cwdCheckSum300 = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' In the DS820 layout each 32-byte version plus 2-byte checksum is followed by 2 pad
            ' bytes, giving 36-byte entries. DS620 entries are packed at 34 bytes.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 2
                Case Else
                    p_pos += 0
            End Select

            p_size = 32
            Me.cwdVersion600 = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.cwdCheckSum600 = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 2
                Case Else
                    p_pos += 0
            End Select

            p_size = 32
            Me.cwdVersionSlow = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.cwdCheckSumSlow = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 2
                Case Else
                    p_pos += 0
            End Select

            ' The DS820-only block holds five more version/checksum entries of 36 bytes each. It
            ' runs from offset 256 to 436, where headReg starts.
            If (dwLogType = LOGTYPE_DS820) Then
                p_size = 32
                Me.cwdVersionSlow2 = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.cwdCheckSumSlow2 = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_pos += 2

                p_size = 32
                Me.cwdVersion300_RX = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.cwdCheckSum300_RX = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_pos += 2

                p_size = 32
                Me.cwdVersion600_RX = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.cwdCheckSum600_RX = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_pos += 2

                p_size = 32
                Me.cwdVersionSlow_RX = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.cwdCheckSumSlow_RX = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_pos += 2

                p_size = 32
                Me.cwdVersionSlow2_RX = Convert_byteToString(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.cwdCheckSumSlow2_RX = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_pos += 2
            End If

            ' DS620 skips 34 bytes here, which is the size of one unused version/checksum entry.
            ' headReg then lands at 204 in DS620 and 436 in DS820.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 34
                Case LOGTYPE_DS820
                    p_pos += 0
                Case Else
                    p_pos += 34
            End Select

            p_size = 2
            Me.headReg = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            ' Stored heat rank is offset by 10, so a raw value of 12 is kept as 2 and a raw 7 as
            ' -3. The signed field lets ContentsString print negative ranks.
            Me.heatRank = Convert_byteToUint16(msgData, p_pos, p_size)
            Me.heatRank -= 10
            p_pos += p_size

            p_size = 2
            ' Read as signed 16-bit. ContentsString later divides it by 10 to print millimetres.
            Me.printPosOffset = Convert_byteToInt16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.cutPosOffset = Convert_byteToInt16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.gateTime = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.factoryGainR = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.factoryGainG = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.factoryGainB = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' DS820 has 48 reserved bytes after the gains, so numOfRec is at 500 in DS820 and at
            ' 220 in DS620.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 48
                Case Else
                    p_pos += 0
            End Select

            p_size = 4
            Me.numOfRec = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            ' Tail padding before the checksum: 14 bytes for DS620 (224 to 238) and 6 for DS820
            ' (504 to 510).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 14
                Case LOGTYPE_DS820
                    p_pos += 6
                Case Else
                    p_pos += 14
            End Select

            ' The checksum covers every byte before the checksum field, including the undecoded
            ' DS820 preamble and all reserved gaps. Each byte is added into a UInt32 and the total
            ' is masked to 16 bits. 510 bytes of 0xFF sum to 130050, which masks to 64514.
            Dim sum As UInt32 = 0
            Dim i As Integer
            For i = 0 To p_pos - 1
                sum += msgData(i)
            Next
            sum = sum And &HFFFF

            p_size = 2
            ' The stored checksum is read only after the sum has been taken, so the sum never
            ' includes its own two bytes.
            Me.checkSum = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' On a mismatch, every field parsed above stays filled even though Parse returns
            ' False.
            If (checkSum <> sum) Then
                Return False
            End If

            Return True
        End Function
    End Structure

    ''' <summary>
    ''' One decoded log record. Parse reads its bytes by dwLogType, and four methods print it:
    ''' HeaderString/ContentsString give every column, HeaderStringShrink/ContentsStringShrink give
    ''' a shorter selection. Fields listed only in the DS820 branches keep their earlier or default
    ''' values when a DS620 record is parsed.
    ''' </summary>
    Public Structure LogRecordStruct
        ''' <summary>
        ''' Read only for DS820 records, from offsets 2–3. It is not printed by any string method.
        ''' </summary>
        Dim formatVer As UInt16

        Dim recNo As UInt32
        Dim errCode As UInt32
        Dim printerSts As UInt32
        Dim errPosition As UInt32
        Dim elapsedTime As UInt32
        ''' <summary>
        ''' Printed as 16 uppercase hexadecimal digits with leading zeros.
        ''' </summary>
        Dim tagSerialNo As UInt64
        Dim mediaCode As UInt32
        ''' <summary>
        ''' Four bytes of text taken straight from the record. It is printed as text, not passed
        ''' through Convert_MediaTypeToString.
        ''' </summary>
        Dim mediaType As String
        Dim ribonLotNo As String
        Dim mediaCapacity As UInt32
        Dim pageCount As UInt32
        Dim ribonDiameter As UInt32
        Dim ribonDiameterLvFwd As Byte
        Dim ribonDiameterLvRew As Byte
        Dim paperDiameterLv As UInt16
        Dim headTemp As UInt16
        Dim mediaTemp As UInt16
        Dim humidityTemp As UInt16
        Dim headVolt As UInt16
        Dim headPosSens1 As UInt16
        Dim headPosSens2 As UInt16
        Dim ribonHomePosSens As UInt16

        Dim ribonSensCenter As UInt16
        Dim ribonSensRight As UInt16
        Dim ribonSensRed As UInt16
        Dim ribonSensGreen As UInt16
        Dim ribonSensBlue As UInt16

        Dim endSens As UInt16
        Dim sizeSens As UInt16
        Dim outSens As UInt16
        Dim markSens As UInt16
        Dim cutterHomePosLeft As Byte
        Dim cutterHomePosRight As Byte
        Dim breakSens As Byte
        Dim coverSens As Byte
        Dim dustBoxSens As Byte
        Dim coolFunErrSignal As Byte
        Dim colorSensGainR As UInt16
        Dim colorSensGainG As UInt16
        Dim colorSensGainB As UInt16
        Dim motorVoltage As UInt16

        Dim printResolution As UInt32
        Dim lifeCount As UInt32
        Dim paperPos As UInt32
        Dim ribonPos As UInt32
        Dim ribonTension As UInt32

        Dim motorDutyMain As UInt16
        Dim motorDutyRewind As UInt16

        Dim cutterMode As UInt32
        ''' <summary>
        ''' Number of UInt16 cutter parameters read for DS820, 32 bytes in all. It is also the count
        ''' ContentsString joins from fullCutterSetupPrm.
        ''' </summary>
        Public Const NUM_FULL_CUTTER_PARAM As UInt32 = 16
        Dim fullCutterSetupPrm() As UInt16
        Dim overcoatMode As UInt32
        Dim panoramaOverlap As UInt16
        Dim panoramaPrintCount As UInt16

        ''' <summary>
        ''' Built by Parse from six single bytes as "aa/bb/cc dd:ee:ff", each part a zero-padded
        ''' decimal.
        ''' </summary>
        Dim latestPrintTime As String
        Dim mainMotorCtrl As UInt16
        Dim mainMotorCurrent As UInt16
        Dim ribonMotorCtrlFwd As UInt16
        Dim ribonMotorCtrlRwd As UInt16
        Dim paperMotorCtrl As UInt16
        Dim paperMotorDuty As UInt16
        Dim headMotorCtrl As UInt16
        Dim cutterMotorCtrl As UInt16
        Dim headCountTotal As UInt32
        Dim headCountMatte As UInt32
        Dim ribonMotorDutyCorrect As UInt16
        Dim multicutCode As UInt16
        Dim numOfLine As UInt16
        Dim matteCount As UInt32


        Dim headPulseLife As UInt32
        Dim headDistanceLife As UInt32
        Dim cutMotorLife As UInt32
        Dim headupMotorLife As UInt32
        Dim ribonTensionMotorLife As UInt32
        Dim ribonFwdMotorLife As UInt32
        Dim ribonRewMotorLife As UInt32
        Dim coolFunLife As UInt32

        Dim errorOccurredVer As String
        Dim errorOccurredCWD As String

        ''' <summary>
        ''' Printed as four hexadecimal digits in both DS820 content methods.
        ''' </summary>
        Dim cwdChwckSum As UInt16
        Dim cwdInternalNo As UInt16

        Dim checkSum As UInt16


        ''' <summary>
        ''' Column names in the order ContentsString writes values. The DS820 list has 90 columns
        ''' and the other list 64. Many sensors get two columns, a converted value marked with a
        ''' unit and a (Raw) value. Both the headers and the content lines end with a comma.
        ''' </summary>
        Public Function HeaderString(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            If (dwLogType = LOGTYPE_DS820) Then
                Return "RecNo,ErrorCode,PrinterSts,ErrPosition,SystemClock,TagSerialNo,MediaCode,MediaType,RibonLotNo" _
                      & ",MediaCapacity,PageCount,RibonDiameter,RibonDiameterLvFwd,RibonDiameterLvRew,PaperDiameterLv,HeadTemp[C],HeadTemp(Raw),MediaTemp[C],MediaTemp(Raw),Humidity[%],Humidity(Raw),HeadVoltage[V],HeadVoltage(Raw),HeadPosSens1" _
                      & ",HeadPosSens2,RibonHomePosSens,RibonSensCenter[V],RibonSensCenter(Raw),RibonSensRight[V],RibonSensRight(Raw),ColorSensRed,ColorSensGreen,ColorSensBlue,ColorGainRed,ColorGainGreen,ColorGainBlue,PaperSensEnd[V],PaperSensEnd(Raw),PaperSensSize[V]" _
                      & ",PaperSensSize(Raw),PaperSensOut[V],PaperSensOut(Raw),PaperSensMark[V],PaperSensMark(Raw),CutterHomePosLeft,CutterHomePosRight,BreakSens,CoverSens,DustBoxSens,CoolFunErrSignal,MoterVoltage(Raw),PrintResolution,LifeCount,MatteCount,PaperPos,RibonPos,RibonTension,RibonMotorDuty(Forward),RibonMotorDuty(Rewind),CutterMode,FullCutterSetup" _
                      & ",OvercoatSetting,PanoramaOverlap,PanoramaPrintCount,LatestPrintDate,MainMotorControl,MainMotorCurrent,RibonMotorControl(Forward),RibonMotorControl(Rewind),PaperMotorControl,PaperMotorDuty,HeadMotorControl,CutterMotorControl,HeadCounter(Total),HeadCounter(Matte),RibbonMotorDutyCorrection,Multicut,NumOfLine,ErrorOccurredVer,CWD Version,CWD CheckSum,CWD InternalNo,HeadPulseLife,HeadDistanceLife,CutMotorLife,HeadupMotorLife,RibonTensionMotorLife,RibonFwdMotorLife,RibonRewMotorLife,CoolFunLife,"

            Else
                Return "RecNo,ErrorCode,PrinterSts,ErrPosition,SystemClock,TagSerialNo,MediaCode,MediaType,RibonLotNo" _
                      & ",MediaCapacity,PageCount,RibonDiameter,RibonDiameterLvFwd,RibonDiameterLvRew,HeadTemp[C],HeadTemp(Raw),MediaTemp[C],MediaTemp(Raw),Humidity[%],Humidity(Raw),HeadVoltage[V],HeadVoltage(Raw),HeadPosSens1" _
                      & ",HeadPosSens2,RibonHomePosSens,RibonSensCenter[V],RibonSensCenter(Raw),RibonSensRight[V],RibonSensRight(Raw),ColorSensRed,ColorSensGreen,ColorSensBlue,ColorGainRed,ColorGainGreen,ColorGainBlue,PaperSensEnd[V],PaperSensEnd(Raw),PaperSensSize[V]" _
                      & ",PaperSensSize(Raw),PaperSensOut[V],PaperSensOut(Raw),PaperSensMark[V],PaperSensMark(Raw),CutterHomePosLeft,CutterHomePosRight,BreakSens,CoverSens,DustBoxSens,CoolFunErrSignal,PrintResolution,LifeCount,PaperPos,RibonPos,RibonTension,MotorDuty(Main),MotorDuty(Rewind),HeadPulseLife,HeadDistanceLife,CutMotorLife,HeadupMotorLife,RibonTensionMotorLife,RibonFwdMotorLife,RibonRewMotorLife,CoolFunLife,"

            End If
        End Function

        ''' <summary>
        ''' Same alternating value/separator array as LogInfoStruct.ContentsString. It holds 90
        ''' values for DS820 and 64 otherwise, and the counts must stay equal to HeaderString's
        ''' columns, because cells are matched only by position.
        ''' </summary>
        Public Function ContentsString(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            Dim ret As String

            If (dwLogType = LOGTYPE_DS820) Then
                Dim strlist(179) As String

                strlist(0) = recNo.ToString
                strlist(1) = ","
                strlist(2) = errCode.ToString
                strlist(3) = ","
                strlist(4) = printerSts.ToString
                strlist(5) = ","
                strlist(6) = errPosition.ToString
                strlist(7) = ","
                strlist(8) = elapsedTime.ToString
                strlist(9) = ","
                strlist(10) = tagSerialNo.ToString("X16")
                strlist(11) = ","
                strlist(12) = mediaCode.ToString
                strlist(13) = ","
                strlist(14) = mediaType.ToString
                strlist(15) = ","
                strlist(16) = ribonLotNo
                strlist(17) = ","
                strlist(18) = mediaCapacity.ToString
                strlist(19) = ","
                strlist(20) = pageCount.ToString
                strlist(21) = ","
                strlist(22) = ribonDiameter.ToString
                strlist(23) = ","
                strlist(24) = ribonDiameterLvFwd.ToString
                strlist(25) = ","
                strlist(26) = ribonDiameterLvRew.ToString
                strlist(27) = ","
                strlist(28) = paperDiameterLv.ToString

                strlist(29) = ","
                ' Each temperature is written twice: once converted by ConvTemperature with two
                ' decimals, and once as the raw stored number for the (Raw) column.
                strlist(30) = (ConvTemperature(headTemp)).ToString("F2")
                strlist(31) = ","
                strlist(32) = (headTemp).ToString
                strlist(33) = ","
                strlist(34) = (ConvTemperature(mediaTemp)).ToString("F2")
                strlist(35) = ","
                strlist(36) = (mediaTemp).ToString

                strlist(37) = ","
                ' ConvHumidity receives both the raw humidity reading and the raw media
                ' temperature.
                strlist(38) = ConvHumidity(humidityTemp, mediaTemp).ToString
                strlist(39) = ","
                strlist(40) = (humidityTemp).ToString

                strlist(41) = ","
                strlist(42) = (ConvHeadVoltage(headVolt)).ToString("F2")
                strlist(43) = ","
                strlist(44) = (headVolt).ToString
                strlist(45) = ","
                strlist(46) = headPosSens1.ToString
                strlist(47) = ","
                strlist(48) = headPosSens2.ToString

                strlist(49) = ","
                strlist(50) = ribonHomePosSens.ToString
                strlist(51) = ","
                strlist(52) = (ConvVoltage50(ribonSensCenter)).ToString("F2")
                strlist(53) = ","
                strlist(54) = (ribonSensCenter).ToString
                strlist(55) = ","
                strlist(56) = (ConvVoltage50(ribonSensRight)).ToString("F2")
                strlist(57) = ","
                strlist(58) = (ribonSensRight).ToString
                strlist(59) = ","
                ' Integer division by 10 yields a Double, so a raw 123 prints "12.3" and a raw 120
                ' prints "12".
                strlist(60) = (ribonSensRed / 10).ToString
                strlist(61) = ","
                strlist(62) = (ribonSensGreen / 10).ToString
                strlist(63) = ","
                strlist(64) = (ribonSensBlue / 10).ToString

                ' As in LogInfoStruct, the ",0x" separator prefixes each four-digit hexadecimal
                ' gain. A gain of 255 appears as "0x00FF".
                strlist(65) = ",0x"
                strlist(66) = colorSensGainR.ToString("X4")
                strlist(67) = ",0x"
                strlist(68) = colorSensGainG.ToString("X4")
                strlist(69) = ",0x"
                strlist(70) = colorSensGainB.ToString("X4")
                strlist(71) = ","

                strlist(72) = (ConvVoltage50(endSens)).ToString("F2")
                strlist(73) = ","
                strlist(74) = (endSens).ToString
                strlist(75) = ","
                strlist(76) = (ConvVoltage50(sizeSens)).ToString("F2")
                strlist(77) = ","
                strlist(78) = (sizeSens).ToString
                strlist(79) = ","
                strlist(80) = (ConvVoltage50(outSens)).ToString("F2")
                strlist(81) = ","
                strlist(82) = (outSens).ToString
                strlist(83) = ","
                ' The mark sensor goes through ConvVoltage33 while the other paper sensors use
                ' ConvVoltage50.
                strlist(84) = (ConvVoltage33(markSens)).ToString("F2")
                strlist(85) = ","
                strlist(86) = (markSens).ToString
                strlist(87) = ","
                strlist(88) = cutterHomePosLeft.ToString
                strlist(89) = ","
                strlist(90) = cutterHomePosRight.ToString
                strlist(91) = ","
                strlist(92) = breakSens.ToString
                strlist(93) = ","
                strlist(94) = coverSens.ToString
                strlist(95) = ","
                strlist(96) = dustBoxSens.ToString
                strlist(97) = ","
                strlist(98) = coolFunErrSignal.ToString

                strlist(99) = ","
                strlist(100) = (motorVoltage).ToString

                strlist(101) = ","
                strlist(102) = printResolution.ToString
                strlist(103) = ","
                strlist(104) = lifeCount.ToString
                strlist(105) = ","
                strlist(106) = matteCount.ToString
                strlist(107) = ","
                strlist(108) = paperPos.ToString
                strlist(109) = ","
                strlist(110) = ribonPos.ToString
                strlist(111) = ","
                strlist(112) = ribonTension.ToString

                strlist(113) = ","
                strlist(114) = (motorDutyMain).ToString

                strlist(115) = ","
                strlist(116) = (motorDutyRewind).ToString

                strlist(117) = ","
                strlist(118) = (cutterMode).ToString
                strlist(119) = ","
                ' The cutter parameters are joined with spaces rather than commas, so all 16
                ' values stay in the single FullCutterSetup cell.
                strlist(120) = String.Join(" ", Array.ConvertAll(fullCutterSetupPrm, Function(v) v.ToString()), 0, NUM_FULL_CUTTER_PARAM)
                strlist(121) = ","
                strlist(122) = (overcoatMode).ToString
                strlist(123) = ","
                strlist(124) = (panoramaOverlap).ToString
                strlist(125) = ","
                strlist(126) = (panoramaPrintCount).ToString
                strlist(127) = ","

                ' latestPrintTime is already formatted by Parse and is inserted unchanged.
                strlist(128) = latestPrintTime

                strlist(129) = ","
                strlist(130) = (mainMotorCtrl).ToString

                strlist(131) = ","
                strlist(132) = (mainMotorCurrent).ToString

                strlist(133) = ","
                strlist(134) = (ribonMotorCtrlFwd).ToString

                strlist(135) = ","
                strlist(136) = (ribonMotorCtrlRwd).ToString

                strlist(137) = ","
                strlist(138) = (paperMotorCtrl).ToString


                strlist(139) = ","
                strlist(140) = (paperMotorDuty).ToString

                strlist(141) = ","
                strlist(142) = (headMotorCtrl).ToString

                strlist(143) = ","
                strlist(144) = (cutterMotorCtrl).ToString

                strlist(145) = ","
                strlist(146) = (headCountTotal).ToString
                strlist(147) = ","
                strlist(148) = (headCountMatte).ToString

                strlist(149) = ","
                strlist(150) = (ribonMotorDutyCorrect).ToString

                strlist(151) = ","
                strlist(152) = (multicutCode).ToString
                strlist(153) = ","
                strlist(154) = (numOfLine).ToString
                strlist(155) = ","

                strlist(156) = errorOccurredVer
                strlist(157) = ","
                strlist(158) = errorOccurredCWD
                strlist(159) = ","
                strlist(160) = (cwdChwckSum).ToString("X4")
                strlist(161) = ","
                strlist(162) = (cwdInternalNo).ToString

                strlist(163) = ","
                strlist(164) = headPulseLife.ToString
                strlist(165) = ","
                strlist(166) = headDistanceLife.ToString
                strlist(167) = ","
                strlist(168) = cutMotorLife.ToString
                strlist(169) = ","
                strlist(170) = headupMotorLife.ToString
                strlist(171) = ","
                strlist(172) = ribonTensionMotorLife.ToString
                strlist(173) = ","
                strlist(174) = ribonFwdMotorLife.ToString
                strlist(175) = ","
                strlist(176) = ribonRewMotorLife.ToString
                strlist(177) = ","
                strlist(178) = coolFunLife.ToString
                strlist(179) = ","

                ' The DS820 row ends with the comma in slot 179, matching the trailing comma of
                ' its header.
                ret = Join(strlist, "")
            Else
                Dim strlist(127) As String

                strlist(0) = recNo.ToString
                strlist(1) = ","
                strlist(2) = errCode.ToString
                strlist(3) = ","
                strlist(4) = printerSts.ToString
                strlist(5) = ","
                strlist(6) = errPosition.ToString
                strlist(7) = ","
                strlist(8) = elapsedTime.ToString
                strlist(9) = ","
                strlist(10) = tagSerialNo.ToString("X16")
                strlist(11) = ","
                strlist(12) = mediaCode.ToString
                strlist(13) = ","
                strlist(14) = mediaType.ToString
                strlist(15) = ","
                strlist(16) = ribonLotNo
                strlist(17) = ","
                strlist(18) = mediaCapacity.ToString
                strlist(19) = ","
                strlist(20) = pageCount.ToString
                strlist(21) = ","
                strlist(22) = ribonDiameter.ToString
                strlist(23) = ","
                strlist(24) = ribonDiameterLvFwd.ToString
                strlist(25) = ","
                strlist(26) = ribonDiameterLvRew.ToString
                strlist(27) = ","
                strlist(28) = (ConvTemperature(headTemp)).ToString("F2")
                strlist(29) = ","
                strlist(30) = (headTemp).ToString
                strlist(31) = ","
                strlist(32) = (ConvTemperature(mediaTemp)).ToString("F2")
                strlist(33) = ","
                strlist(34) = (mediaTemp).ToString
                strlist(35) = ","
                strlist(36) = ConvHumidity(humidityTemp, mediaTemp).ToString
                strlist(37) = ","
                strlist(38) = (humidityTemp).ToString
                strlist(39) = ","
                strlist(40) = (ConvHeadVoltage(headVolt)).ToString("F2")
                strlist(41) = ","
                strlist(42) = (headVolt).ToString
                strlist(43) = ","
                strlist(44) = headPosSens1.ToString
                strlist(45) = ","
                strlist(46) = headPosSens2.ToString

                strlist(47) = ","
                strlist(48) = ribonHomePosSens.ToString
                strlist(49) = ","
                strlist(50) = (ConvVoltage50(ribonSensCenter)).ToString("F2")
                strlist(51) = ","
                strlist(52) = (ribonSensCenter).ToString
                strlist(53) = ","
                strlist(54) = (ConvVoltage50(ribonSensRight)).ToString("F2")
                strlist(55) = ","
                strlist(56) = (ribonSensRight).ToString
                strlist(57) = ","
                ' The DS620 row uses the same /10 scaling for the colour sensor readings as the
                ' DS820 row.
                strlist(58) = (ribonSensRed / 10).ToString
                strlist(59) = ","
                strlist(60) = (ribonSensGreen / 10).ToString
                strlist(61) = ","
                strlist(62) = (ribonSensBlue / 10).ToString

                strlist(63) = ",0x"
                strlist(64) = colorSensGainR.ToString("X4")
                strlist(65) = ",0x"
                strlist(66) = colorSensGainG.ToString("X4")
                strlist(67) = ",0x"
                strlist(68) = colorSensGainB.ToString("X4")
                strlist(69) = ","

                strlist(70) = (ConvVoltage50(endSens)).ToString("F2")
                strlist(71) = ","
                strlist(72) = (endSens).ToString
                strlist(73) = ","
                strlist(74) = (ConvVoltage50(sizeSens)).ToString("F2")
                strlist(75) = ","
                strlist(76) = (sizeSens).ToString
                strlist(77) = ","
                strlist(78) = (ConvVoltage50(outSens)).ToString("F2")
                strlist(79) = ","
                strlist(80) = (outSens).ToString
                strlist(81) = ","
                strlist(82) = (ConvVoltage33(markSens)).ToString("F2")
                strlist(83) = ","
                strlist(84) = (markSens).ToString
                strlist(85) = ","
                strlist(86) = cutterHomePosLeft.ToString
                strlist(87) = ","
                strlist(88) = cutterHomePosRight.ToString
                strlist(89) = ","
                strlist(90) = breakSens.ToString
                strlist(91) = ","
                strlist(92) = coverSens.ToString
                strlist(93) = ","
                strlist(94) = dustBoxSens.ToString
                strlist(95) = ","
                strlist(96) = coolFunErrSignal.ToString
                strlist(97) = ","
                strlist(98) = printResolution.ToString
                strlist(99) = ","
                strlist(100) = lifeCount.ToString
                strlist(101) = ","
                strlist(102) = paperPos.ToString
                strlist(103) = ","
                strlist(104) = ribonPos.ToString
                strlist(105) = ","
                strlist(106) = ribonTension.ToString

                strlist(107) = ","
                strlist(108) = (motorDutyMain).ToString

                strlist(109) = ","
                strlist(110) = (motorDutyRewind).ToString

                strlist(111) = ","
                strlist(112) = headPulseLife.ToString
                strlist(113) = ","
                strlist(114) = headDistanceLife.ToString
                strlist(115) = ","
                strlist(116) = cutMotorLife.ToString
                strlist(117) = ","
                strlist(118) = headupMotorLife.ToString
                strlist(119) = ","
                strlist(120) = ribonTensionMotorLife.ToString
                strlist(121) = ","
                strlist(122) = ribonFwdMotorLife.ToString
                strlist(123) = ","
                strlist(124) = ribonRewMotorLife.ToString
                strlist(125) = ","
                strlist(126) = coolFunLife.ToString
                strlist(127) = ","

                ret = Join(strlist, "")
            End If

            Return ret
        End Function

        ''' <summary>
        ''' Shorter column list for summaries. DS820 has 20 columns, ending with head counter and
        ''' firmware details. The other type has 24 columns, including ribbon and paper sensor
        ''' voltages. Order must match ContentsStringShrink.
        ''' </summary>
        Public Function HeaderStringShrink(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            If (dwLogType = LOGTYPE_DS820) Then
                Return "RecNo,ErrorCode,PrinterSts,TagSerialNo,MediaCode,MediaType,RibonLotNo" _
                      & ",MediaCapacity,PageCount" _
                      & ",HeadTemp[C],MediaTemp[C],Humidity[%],HeadVoltage[V]" _
                      & ",LifeCount,HeadCounter,Multicut,NumOfLine,ErrorOccurredVer,CWD Version,CWD Checksum,"

            Else
                Return "RecNo,ErrorCode,PrinterSts,TagSerialNo,MediaCode,MediaType,RibonLotNo" _
                      & ",MediaCapacity,PageCount" _
                       & ",HeadTemp[C],MediaTemp[C],Humidity[%],HeadVoltage[V]" _
                      & ",RibonSensCenter[V],RibonSensRight[V],ColorSensRed,ColorSensGreen,ColorSensBlue,PaperSensEnd[V],PaperSensSize[V],PaperSensOut[V],PaperSensMark[V]" _
                      & ",LifeCount,"
            End If
        End Function

        ''' <summary>
        ''' Emits only the converted values, no raw columns, in the order of HeaderStringShrink. The
        ''' DS820 branch writes 20 values and the other branch 23.
        ''' </summary>
        Public Function ContentsStringShrink(Optional dwLogType As UInt32 = LOGTYPE_DS620) As String
            Dim ret As String

            If (dwLogType = LOGTYPE_DS820) Then
                Dim strlist(39) As String

                strlist(0) = recNo.ToString
                strlist(1) = ","
                strlist(2) = errCode.ToString
                strlist(3) = ","
                strlist(4) = printerSts.ToString
                strlist(5) = ","
                strlist(6) = tagSerialNo.ToString("X16")
                strlist(7) = ","
                strlist(8) = mediaCode.ToString
                strlist(9) = ","
                strlist(10) = mediaType
                strlist(11) = ","
                strlist(12) = ribonLotNo
                strlist(13) = ","
                strlist(14) = mediaCapacity.ToString
                strlist(15) = ","
                strlist(16) = pageCount.ToString
                strlist(17) = ","
                ' Temperatures are printed with default Double formatting here, not the F2 used by
                ' ContentsString, so the number of decimals can differ from the full row.
                strlist(18) = (ConvTemperature(headTemp)).ToString
                strlist(19) = ","
                strlist(20) = (ConvTemperature(mediaTemp)).ToString
                strlist(21) = ","
                strlist(22) = ConvHumidity(humidityTemp, mediaTemp).ToString
                strlist(23) = ","
                strlist(24) = (ConvHeadVoltage(headVolt)).ToString("F2")
                strlist(25) = ","
                strlist(26) = lifeCount.ToString

                strlist(27) = ","
                ' Only the total head counter is included. The HeadCounter header column refers to
                ' it.
                strlist(28) = headCountTotal.ToString

                strlist(29) = ","
                strlist(30) = (multicutCode).ToString

                strlist(31) = ","
                strlist(32) = (numOfLine).ToString
                strlist(33) = ","

                strlist(34) = errorOccurredVer
                strlist(35) = ","
                strlist(36) = errorOccurredCWD
                strlist(37) = ","
                strlist(38) = (cwdChwckSum).ToString("X4")

                strlist(39) = ","

                ret = Join(strlist, "")
            Else
                Dim strlist(45) As String

                strlist(0) = recNo.ToString
                strlist(1) = ","
                strlist(2) = errCode.ToString
                strlist(3) = ","
                strlist(4) = printerSts.ToString
                strlist(5) = ","
                strlist(6) = tagSerialNo.ToString("X16")
                strlist(7) = ","
                strlist(8) = mediaCode.ToString
                strlist(9) = ","
                strlist(10) = mediaType
                strlist(11) = ","
                strlist(12) = ribonLotNo
                strlist(13) = ","
                strlist(14) = mediaCapacity.ToString
                strlist(15) = ","
                strlist(16) = pageCount.ToString

                strlist(17) = ","
                strlist(18) = (ConvTemperature(headTemp)).ToString
                strlist(19) = ","
                strlist(20) = (ConvTemperature(mediaTemp)).ToString
                strlist(21) = ","
                strlist(22) = ConvHumidity(humidityTemp, mediaTemp).ToString
                strlist(23) = ","
                strlist(24) = (ConvHeadVoltage(headVolt)).ToString("F2")

                strlist(25) = ","
                strlist(26) = (ConvVoltage50(ribonSensCenter)).ToString("F2")
                strlist(27) = ","
                strlist(28) = (ConvVoltage50(ribonSensRight)).ToString("F2")
                strlist(29) = ","
                ' Unlike ContentsString, the colour sensor readings are printed raw here, without
                ' division by 10.
                strlist(30) = (ribonSensRed).ToString
                strlist(31) = ","
                strlist(32) = (ribonSensGreen).ToString
                strlist(33) = ","
                strlist(34) = (ribonSensBlue).ToString

                strlist(35) = ","
                strlist(36) = (ConvVoltage50(endSens)).ToString("F2")
                strlist(37) = ","
                strlist(38) = (ConvVoltage50(sizeSens)).ToString("F2")
                strlist(39) = ","
                strlist(40) = (ConvVoltage50(outSens)).ToString("F2")
                strlist(41) = ","
                strlist(42) = (ConvVoltage33(markSens)).ToString("F2")

                strlist(43) = ","
                strlist(44) = lifeCount.ToString
                strlist(45) = ","

                ret = Join(strlist, "")
            End If

            Return ret
        End Function

        ''' <summary>
        ''' Reads a record by walking p_pos through fixed fields and reserved gaps that depend on
        ''' dwLogType. A DS620 record spans 240 bytes with the checksum at 238–239. A DS820 record
        ''' spans 512 bytes with the checksum at 510–511. Unlike LogInfoStruct.Parse, recNo is not
        ''' required to be zero. Only the checksum decides the Boolean result.
        ''' </summary>
        Public Function Parse(ByRef msgData() As Byte, Optional dwLogType As UInt32 = LOGTYPE_DS620) As Boolean
            Dim i As Integer
            Dim p_pos As Integer = 0
            Dim p_size As Integer = 0

            ' DS820 records begin with two skipped bytes, then formatVer at offset 2, then 12 more
            ' skipped bytes, so recNo lands at offset 16. DS620 records start recNo at offset 0.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += +2
                Case Else
                    p_pos += 0
            End Select

            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_size = 2
                    Me.formatVer = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += (p_size)
                Case Else
                    p_pos += 0
            End Select

            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 12
                Case Else
                    p_pos += 0
            End Select

            p_size = 4
            Me.recNo = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.errCode = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.printerSts = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.errPosition = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.elapsedTime = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 8
            ' The 8-byte tag serial is read as one unsigned 64-bit value, most significant byte
            ' first.
            Me.tagSerialNo = Convert_byteToUint64(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.mediaCode = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            ' mediaType is a 4-byte text field, and ribonLotNo after it a 16-byte one. Both keep
            ' any padding that Convert_byteToString decodes.
            Me.mediaType = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 16
            Me.ribonLotNo = Convert_byteToString(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.mediaCapacity = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.pageCount = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonDiameter = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            ' The two diameter levels are single bytes copied directly from the array, so no
            ' byte-order handling applies.
            p_size = 1
            Me.ribonDiameterLvFwd = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            Me.ribonDiameterLvRew = msgData(p_pos)
            p_pos += p_size

            ' Only DS820 carries the 2-byte paperDiameterLv, at offset 82.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_size = 2
                    Me.paperDiameterLv = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += (p_size)
                Case Else
                    p_pos += 0
            End Select

            ' Reserved gap: 14 bytes for DS620 (66 to 80), 12 bytes for DS820 (84 to 96). headTemp
            ' thus begins at 80 or 96.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 14
                Case LOGTYPE_DS820
                    p_pos += 12
                Case Else
                    p_pos += 14
            End Select

            ' Sixteen consecutive 2-byte sensor readings follow, headTemp through markSens. They
            ' end at 112 for DS620 and 128 for DS820.
            p_size = 2
            Me.headTemp = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.mediaTemp = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.humidityTemp = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.headVolt = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.headPosSens1 = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.headPosSens2 = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonHomePosSens = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonSensCenter = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonSensRight = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonSensRed = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonSensGreen = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.ribonSensBlue = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            endSens = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            sizeSens = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            outSens = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            markSens = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' Six one-byte flags, copied as-is, occupy offsets 112–117 (DS620) or 128–133 (DS820).
            p_size = 1
            cutterHomePosLeft = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            cutterHomePosRight = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            breakSens = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            coverSens = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            dustBoxSens = msgData(p_pos)
            p_pos += p_size

            p_size = 1
            coolFunErrSignal = msgData(p_pos)
            p_pos += p_size

            p_size = 2
            Me.colorSensGainR = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.colorSensGainG = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.colorSensGainB = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' DS820 adds the 2-byte motorVoltage at offset 140 after the three colour gains.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_size = 2
                    Me.motorVoltage = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += (p_size)
                Case Else
                    p_pos += 0
            End Select

            ' Reserved gap before printResolution: 4 bytes for DS620 (124 to 128) and 82 bytes for
            ' DS820 (142 to 224).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 4
                Case LOGTYPE_DS820
                    p_pos += 82
                Case Else
                    p_pos += 4
            End Select

            p_size = 4
            Me.printResolution = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.lifeCount = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.paperPos = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonPos = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonTension = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.motorDutyMain = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 2
            Me.motorDutyRewind = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' DS820-only block covering cutter, overcoat, panorama, print time, motor and counter
            ' fields. It runs from offset 248 to 336.
            If (dwLogType = LOGTYPE_DS820) Then
                p_size = 4
                Me.cutterMode = Convert_byteToUint32(msgData, p_pos, p_size)
                p_pos += p_size

                ' Reads exactly NUM_FULL_CUTTER_PARAM values of 2 bytes each into
                ' fullCutterSetupPrm, so the block advances 32 bytes.
                For i = 0 To NUM_FULL_CUTTER_PARAM - 1
                    p_size = 2
                    Me.fullCutterSetupPrm(i) = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += p_size
                Next

                p_size = 4
                Me.overcoatMode = Convert_byteToUint32(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.panoramaOverlap = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.panoramaPrintCount = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                ' The six time bytes are formatted with "00", so 9 becomes "09". A byte over 99
                ' keeps all its digits, because "00" only sets a minimum width. The separators
                ' "/", "/", " ", ":", ":" give the form "aa/bb/cc dd:ee:ff".
                p_size = 1
                Me.latestPrintTime = msgData(p_pos).ToString("00") & "/"
                p_pos += p_size

                p_size = 1
                Me.latestPrintTime &= (msgData(p_pos).ToString("00") & "/")
                p_pos += p_size

                p_size = 1
                Me.latestPrintTime &= msgData(p_pos).ToString("00") & " "
                p_pos += p_size

                p_size = 1
                Me.latestPrintTime &= msgData(p_pos).ToString("00") & ":"
                p_pos += p_size

                p_size = 1
                Me.latestPrintTime &= msgData(p_pos).ToString("00") & ":"
                p_pos += p_size

                p_size = 1
                Me.latestPrintTime &= msgData(p_pos).ToString("00")
                p_pos += p_size

                ' Two bytes after the time are skipped, so mainMotorCtrl starts at offset 300.
                p_size = 2
                p_pos += (p_size)

                p_size = 2
                Me.mainMotorCtrl = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.mainMotorCurrent = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.ribonMotorCtrlFwd = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.ribonMotorCtrlRwd = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.paperMotorCtrl = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.paperMotorDuty = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.headMotorCtrl = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 2
                Me.cutterMotorCtrl = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += (p_size)

                p_size = 4
                Me.headCountTotal = Convert_byteToUint32(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 4
                Me.headCountMatte = Convert_byteToUint32(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.ribonMotorDutyCorrect = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.multicutCode = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                p_size = 2
                Me.numOfLine = Convert_byteToUint16(msgData, p_pos, p_size)
                p_pos += p_size

                ' p_size still holds 2 from numOfLine, so this skips a 2-byte gap and matteCount
                ' is read at 332.
                p_pos += p_size

                p_size = 4
                Me.matteCount = Convert_byteToUint32(msgData, p_pos, p_size)
                p_pos += p_size

            End If

            ' Reserved gap before the life counters: 8 bytes for DS620 (152 to 160) and 16 bytes
            ' for DS820 (336 to 352).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 8
                Case LOGTYPE_DS820
                    p_pos += 16
                Case Else
                    p_pos += 8
            End Select

            ' Eight 4-byte life counters follow, 32 bytes in total, ending at 192 (DS620) or 384
            ' (DS820).
            p_size = 4
            Me.headPulseLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.headDistanceLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.cutMotorLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.headupMotorLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonTensionMotorLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonFwdMotorLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.ribonRewMotorLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            p_size = 4
            Me.coolFunLife = Convert_byteToUint32(msgData, p_pos, p_size)
            p_pos += p_size

            ' Both layouts skip 16 bytes here, reaching 208 (DS620) or 400 (DS820).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 16
                Case LOGTYPE_DS820
                    p_pos += 16
                Case Else
                    p_pos += 16
            End Select

            ' Only DS820 carries the error firmware version (16 bytes), the CWD version (32
            ' bytes), the CWD checksum and the internal number, from offset 400 to 452. DS620
            ' leaves these fields untouched.
            Select Case dwLogType
                Case LOGTYPE_DS620

                Case LOGTYPE_DS820
                    p_size = 16
                    Me.errorOccurredVer = Convert_byteToString(msgData, p_pos, p_size)
                    p_pos += p_size

                    p_size = 32
                    Me.errorOccurredCWD = Convert_byteToString(msgData, p_pos, p_size)
                    p_pos += p_size

                    p_size = 2
                    Me.cwdChwckSum = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += p_size

                    p_size = 2
                    Me.cwdInternalNo = Convert_byteToUint16(msgData, p_pos, p_size)
                    p_pos += p_size

                Case Else
            End Select

            ' DS820 skips 4 more bytes after the internal number, reaching 456.
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 0
                Case LOGTYPE_DS820
                    p_pos += 4
                Case Else
                    p_pos += 0
            End Select

            ' Final padding before the checksum: 30 bytes for DS620 (208 to 238) and 54 bytes for
            ' DS820 (456 to 510).
            Select Case dwLogType
                Case LOGTYPE_DS620
                    p_pos += 30
                Case LOGTYPE_DS820
                    p_pos += 54
                Case Else
                    p_pos += 30
            End Select

            ' The checksum adds every byte from index 0 up to the checksum field, including
            ' skipped headers and reserved gaps, then keeps the low 16 bits. A change to any gap
            ' size above moves both the summed range and the checksum position.
            Dim sum As UInt32 = 0
            For i = 0 To p_pos - 1
                sum += msgData(i)
            Next
            sum = sum And &HFFFF

            p_size = 2
            Me.checkSum = Convert_byteToUint16(msgData, p_pos, p_size)
            p_pos += p_size

            ' On a mismatch, the fields already decoded remain set. Only the return value signals
            ' the failure.
            If (Me.checkSum <> sum) Then
                Return False
            End If

            Return True
        End Function
    End Structure

    ''' <summary>
    ''' Layout selectors. Every branch in this module treats any value other than LOGTYPE_DS820 the
    ''' same as LOGTYPE_DS620.
    ''' </summary>
    Public Const LOGTYPE_DS620 As UInt32 = 0
    Public Const LOGTYPE_DS820 As UInt32 = 1

    ''' <summary>
    ''' Copies size bytes from pos, reverses them, and lets BitConverter read the result. On a
    ''' little-endian host this reads the field most-significant byte first: bytes 0xFF 0xFE give
    ''' -2. size must be at least the type width, or BitConverter throws, and pos + size past the
    ''' array end makes Array.Copy throw.
    ''' </summary>
    Private Function Convert_byteToInt16(ByRef srcData() As Byte, pos As Integer, size As Integer) As Int16
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToInt16 = BitConverter.ToInt16(tmpData, 0)
    End Function

    ''' <summary>
    ''' Same reversal scheme as the Int16 reader, unsigned: bytes 0x01 0x02 give 258.
    ''' </summary>
    Private Function Convert_byteToUint16(ByRef srcData() As Byte, pos As Integer, size As Integer) As UInt16
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToUint16 = BitConverter.ToUInt16(tmpData, 0)
    End Function
    ''' <summary>
    ''' Same reversal scheme for 4-byte signed values: bytes 0x00 0x00 0x01 0x00 give 256.
    ''' </summary>
    Private Function Convert_byteToInt32(ByRef srcData() As Byte, pos As Integer, size As Integer) As Int32
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToInt32 = BitConverter.ToInt32(tmpData, 0)
    End Function
    ''' <summary>
    ''' Same reversal scheme for 4-byte unsigned values: bytes 0x00 0x01 0x00 0x00 give 65536.
    ''' </summary>
    Private Function Convert_byteToUint32(ByRef srcData() As Byte, pos As Integer, size As Integer) As UInt32
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToUint32 = BitConverter.ToUInt32(tmpData, 0)
    End Function
    ''' <summary>
    ''' Same reversal scheme for 8-byte signed values.
    ''' </summary>
    Private Function Convert_byteToInt64(ByRef srcData() As Byte, pos As Integer, size As Integer) As Int64
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToInt64 = BitConverter.ToInt64(tmpData, 0)
    End Function
    ''' <summary>
    ''' Same reversal scheme for 8-byte unsigned values. The tag serial number in LogRecordStruct is
    ''' read with it.
    ''' </summary>
    Private Function Convert_byteToUint64(ByRef srcData() As Byte, pos As Integer, size As Integer) As UInt64
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToUint64 = BitConverter.ToUInt64(tmpData, 0)
    End Function
    ''' <summary>
    ''' Decodes size bytes as UTF-8 (code page 65001) and replaces every carriage return with a NUL
    ''' character. Padding bytes are not trimmed, so a short name in a fixed-width field keeps its
    ''' trailing NULs.
    ''' </summary>
    Private Function Convert_byteToString(ByRef srcData() As Byte, pos As Integer, size As Integer) As String
        Dim tmpData(size - 1) As Byte
        Dim retStr As String
        Array.Copy(srcData, pos, tmpData, 0, size)
        retStr = System.Text.Encoding.GetEncoding(65001).GetString(tmpData)
        Convert_byteToString = Replace(retStr, Chr(13), Chr(0))
    End Function

    ''' <summary>
    ''' Reads the bytes through Convert_byteToUint64 and prints 16 hexadecimal digits, so size needs
    ''' to be 8 for the BitConverter read to succeed.
    ''' </summary>
    Private Function Convert_byteToHexString(ByRef srcData() As Byte, pos As Integer, size As Integer) As String
        Convert_byteToHexString = Convert_byteToUint64(srcData, pos, size).ToString("X16")
    End Function

    ''' <summary>
    ''' Reads 8 bytes most-significant first as an Int64 and passes it to DateTime.FromBinary, which
    ''' interprets the ticks and kind bits of that value.
    ''' </summary>
    Private Function Convert_byteToDateTime(ByRef srcData() As Byte, pos As Integer, size As Integer) As DateTime
        Dim tmpData(size - 1) As Byte
        Array.Copy(srcData, pos, tmpData, 0, size)
        Array.Reverse(tmpData)
        Convert_byteToDateTime = DateTime.FromBinary(BitConverter.ToInt64(tmpData, 0))
    End Function

    ''' <summary>
    ''' Maps a firmware status number to a grouped value. 0x10000 marks the first group, with Idle
    ''' through Standby Mode plus Paper End and Ribbon End. 0x20000 marks Cover Open, Paper Jam and
    ''' the other errors down to Scrap Box Error. 0x40000 marks the hardware faults, and 0x80000 the
    ''' system error. Each status adds its own bit on top of the group bit. Example: 1100 gives
    ''' 0x10000 + 8 = 65544, which Convert_StatusToString renders "Paper End".
    ''' </summary>
    Public Function Convert_FwStatusToSDKStatus(ByVal iStat As Integer) As Integer
        Select Case iStat
            Case 0
                Convert_FwStatusToSDKStatus = (&H10000& + 1)
            Case 1
                Convert_FwStatusToSDKStatus = (&H10000& + 2)
            Case 2
                Convert_FwStatusToSDKStatus = (&H10000& + 4)
            Case 500
                Convert_FwStatusToSDKStatus = (&H10000& + 32)
            Case 510
                Convert_FwStatusToSDKStatus = (&H10000& + 64)
            Case 900
                Convert_FwStatusToSDKStatus = (&H10000& + 32768)
            Case 1000
                Convert_FwStatusToSDKStatus = (&H20000& + 1)
            Case 1010
                Convert_FwStatusToSDKStatus = (&H20000& + 32)
            Case 1100
                Convert_FwStatusToSDKStatus = (&H10000 + 8)
            Case 1200
                Convert_FwStatusToSDKStatus = (&H10000 + 16)
            Case 1300
                Convert_FwStatusToSDKStatus = (&H20000 + 2)
            Case 1400
                Convert_FwStatusToSDKStatus = (&H20000 + 4)
            Case 1500
                Convert_FwStatusToSDKStatus = (&H20000 + 8)
            Case 1600
                Convert_FwStatusToSDKStatus = (&H20000 + 16)
            Case 2000
                Convert_FwStatusToSDKStatus = (&H40000& + 1)
            Case 2100
                Convert_FwStatusToSDKStatus = (&H40000& + 2)
            Case 2200
                Convert_FwStatusToSDKStatus = (&H40000& + 4)
            Case 2300
                Convert_FwStatusToSDKStatus = (&H40000& + 8)
            Case 2400
                Convert_FwStatusToSDKStatus = (&H40000& + 16)
            Case 2500
                Convert_FwStatusToSDKStatus = (&H40000& + 32)
            Case 2600
                Convert_FwStatusToSDKStatus = (&H40000& + 64)
            Case 2700
                Convert_FwStatusToSDKStatus = (&H40000& + 128)
            Case 2800
                Convert_FwStatusToSDKStatus = (&H40000& + 256)
            Case 2610
                Convert_FwStatusToSDKStatus = (&H40000& + 512)
            Case 3000
                Convert_FwStatusToSDKStatus = (&H80000& + 1)
            Case Else
                ' Unlisted firmware numbers return Int32.MinValue. Viewed as UInt32 that is
                ' 0x80000000, the value Convert_StatusToString reports as "Error".
                Convert_FwStatusToSDKStatus = -2147483648
        End Select
    End Function

    ''' <summary>
    ''' Turns a grouped status from Convert_FwStatusToSDKStatus back into text. The group bits are
    ''' tested in order 0x10000, 0x20000, 0x40000, 0x80000, 0x100000, and within a group the whole
    ''' value must match one case exactly. A value such as 0x30001 enters the first group, matches
    ''' nothing, and stays "Unknown".
    ''' </summary>
    Public Function Convert_StatusToString(ByVal uiStat As UInt32) As String
        Convert_StatusToString = "Unknown"
        ' Checked before the group bits, because 0x80000000 sets none of them and would otherwise
        ' fall through to "Unknown".
        If uiStat = &H80000000UI Then
            Convert_StatusToString = "Error"
        ElseIf uiStat And &H10000 Then
            Select Case uiStat
                Case (&H10000 + 1)
                    Convert_StatusToString = "Idle"
                Case (&H10000 + 2)
                    Convert_StatusToString = "Printing"
                Case (&H10000 + 4)
                    Convert_StatusToString = "STANDSTILL"
                Case (&H10000 + 8)
                    Convert_StatusToString = "Paper End"
                Case (&H10000 + 16)
                    Convert_StatusToString = "Ribbon End"
                Case (&H10000 + 32)
                    Convert_StatusToString = "Head Cooling Down"
                Case (&H10000 + 64)
                    Convert_StatusToString = "Motor Cooling Down"
                Case (&H10000 + 32768)
                    Convert_StatusToString = "Standby Mode"
            End Select
        ElseIf uiStat And &H20000 Then
            Select Case uiStat
                Case (&H20000 + 1)
                    Convert_StatusToString = "Cover Open"
                Case (&H20000 + 2)
                    Convert_StatusToString = "Paper Jam"
                Case (&H20000 + 4)
                    Convert_StatusToString = "Ribbon Error"
                Case (&H20000 + 8)
                    Convert_StatusToString = "Paper definition Error"
                Case (&H20000 + 16)
                    Convert_StatusToString = "Data Error"
                Case (&H20000 + 32)
                    Convert_StatusToString = "Scrap Box Error"
            End Select
        ElseIf uiStat And &H40000 Then
            Select Case uiStat
                Case (&H40000& + 1)
                    Convert_StatusToString = "Head Voltage Error"
                Case (&H40000& + 2)
                    Convert_StatusToString = "Head Position Error"
                Case (&H40000& + 4)
                    Convert_StatusToString = "Power Supply Fan Stopped"
                Case (&H40000& + 8)
                    Convert_StatusToString = "Cutter Error"
                Case (&H40000& + 16)
                    Convert_StatusToString = "Pinch Roller Position Error"
                Case (&H40000& + 32)
                    Convert_StatusToString = "Illegal Head Temperature"
                Case (&H40000& + 64)
                    Convert_StatusToString = "Illegal Media Temperature"
                Case (&H40000& + 128)
                    Convert_StatusToString = "Ribbon Tention Error"
                Case (&H40000& + 256)
                    Convert_StatusToString = "RFID Module Error"
                Case (&H40000& + 512)
                    Convert_StatusToString = "Illegal Motor Temperature"
            End Select
        ElseIf uiStat And &H80000 Then
            Convert_StatusToString = "SYSTEM ERROR"
        ElseIf uiStat And &H100000 Then
            Select Case uiStat
                Case (&H100000& + 1)
                    Convert_StatusToString = "Flash Program Idle"
                Case (&H100000& + 2)
                    Convert_StatusToString = "Flash Program Writing"
                Case (&H100000& + 4)
                    Convert_StatusToString = "Flash Program Finish"
                Case (&H100000& + 8)
                    Convert_StatusToString = "Flash Program Data Error"
                Case (&H100000& + 16)
                    Convert_StatusToString = "Flash Program Device Error"
                Case (&H100000& + 32)
                    Convert_StatusToString = "Flash Program Error"
            End Select

        End If
    End Function

    '-------------------------------------------------------------------
    ' Name:         Convert_FwStatusToStr
    ' Overview:	    Convert Firmware Stauts to String
    ' Parameters:   [In]uiStat: UInt32 -> Firmware Status
    ' Return Value:	Converted Status
    '-------------------------------------------------------------------
    Public Function Convert_FwStatusToStr(ByVal uiStat As UInt32) As String
        ' Two-slot static buffer shared by every call. Each unrecognised status is written into
        ' the next slot as decimal text, alternating slots: the first unknown call uses slot 1,
        ' the next slot 0, then slot 1 again.
        Static strWaist(2) As String
        Static s_waistCount As Integer = 0

        ' The same firmware numbers as Convert_FwStatusToSDKStatus map directly to the same texts
        ' that Convert_StatusToString gives for their grouped values, so both routes print the
        ' same word for one status.
        Select Case uiStat
            Case 0
                Convert_FwStatusToStr = "Idle"             'ID_IDLE
            Case 1
                Convert_FwStatusToStr = "Printing"         'ID_PRINT
            Case 2
                Convert_FwStatusToStr = "STANDSTILL"       'ID_STANDSTL
            Case 500
                Convert_FwStatusToStr = "Head Cooling Down" '0x1F4
            Case 510
                Convert_FwStatusToStr = "Motor Cooling Down" '0x1FE
            Case 900
                Convert_FwStatusToStr = "Standby Mode"   '0x384
            Case 1000
                Convert_FwStatusToStr = "Cover Open"         '0x3e8
            Case 1010
                Convert_FwStatusToStr = "Scrap Box Error"     '0x3f2
            Case 1100
                Convert_FwStatusToStr = "Paper End"        '0x44c
            Case 1200
                Convert_FwStatusToStr = "Ribbon End"        '0x4B0
            Case 1300
                Convert_FwStatusToStr = "Paper Jam"            '0x514
            Case 1400
                Convert_FwStatusToStr = "Ribbon Error"  '0x578
            Case 1500
                Convert_FwStatusToStr = "Paper definition Error" '0x5dc
            Case 1600
                Convert_FwStatusToStr = "Data Error"    '0x640
            Case 2000
                Convert_FwStatusToStr = "Head Voltage Error" '0x7d0
            Case 2100
                Convert_FwStatusToStr = "Head Position Error"     '0x834
            Case 2200
                Convert_FwStatusToStr = "Power Supply Fan Stopped"    '0x898
            Case 2300
                Convert_FwStatusToStr = "Cutter Error"      '0x8fc
            Case 2400
                Convert_FwStatusToStr = "Pinch Roller Position Error"     '0x960
            Case 2500
                Convert_FwStatusToStr = "Illegal Head Temperature"     '0x9c4
            Case 2600
                Convert_FwStatusToStr = "Illegal Media Temperature"  '0xa28
            Case 2700
                Convert_FwStatusToStr = "Ribbon Tention Error"           '0xa8c
            Case 2800
                Convert_FwStatusToStr = "RFID Module Error"           '0xaF0
            Case 2610
                Convert_FwStatusToStr = "Illegal Motor Temperature"   '0xA32
            Case 3000
                Convert_FwStatusToStr = "SYSTEM ERROR"   '0xBB8
            Case Else
                ' The count toggles with Mod 2 before the write. The returned string is the
                ' decimal form of uiStat, e.g. 1234 returns "1234".
                s_waistCount = (s_waistCount + 1) Mod 2
                strWaist(s_waistCount) = uiStat.ToString
                Convert_FwStatusToStr = strWaist(s_waistCount)
        End Select
    End Function

    ''' <summary>
    ''' Same grouping and texts as Convert_StatusToString but taking a signed Integer and without
    ''' the special "Error" case. Int32.MinValue, the fallback of Convert_FwStatusToSDKStatus, sets
    ''' none of the tested bits and therefore returns "Unknown" here.
    ''' </summary>
    Public Function Convert_APIStatusToStr(ByVal stat As Integer) As String
        Convert_APIStatusToStr = "Unknown"
        If stat And &H10000 Then
            Select Case stat
                Case (&H10000 + 1)
                    Convert_APIStatusToStr = "Idle"
                Case (&H10000 + 2)
                    Convert_APIStatusToStr = "Printing"
                Case (&H10000 + 4)
                    Convert_APIStatusToStr = "STANDSTILL"
                Case (&H10000 + 8)
                    Convert_APIStatusToStr = "Paper End"
                Case (&H10000 + 16)
                    Convert_APIStatusToStr = "Ribbon End"
                Case (&H10000 + 32)
                    Convert_APIStatusToStr = "Head Cooling Down"
                Case (&H10000 + 64)
                    Convert_APIStatusToStr = "Motor Cooling Down"
                Case (&H10000 + 32768)
                    Convert_APIStatusToStr = "Standby Mode"
            End Select
        ElseIf stat And &H20000 Then
            Select Case stat
                Case (&H20000 + 1)
                    Convert_APIStatusToStr = "Cover Open"
                Case (&H20000 + 2)
                    Convert_APIStatusToStr = "Paper Jam"
                Case (&H20000 + 4)
                    Convert_APIStatusToStr = "Ribbon Error"
                Case (&H20000 + 8)
                    Convert_APIStatusToStr = "Paper definition Error"
                Case (&H20000 + 16)
                    Convert_APIStatusToStr = "Data Error"
                Case (&H20000 + 32)
                    Convert_APIStatusToStr = "Scrap Box Error"
            End Select
        ElseIf stat And &H40000 Then
            Select Case stat
                Case (&H40000& + 1)
                    Convert_APIStatusToStr = "Head Voltage Error"
                Case (&H40000& + 2)
                    Convert_APIStatusToStr = "Head Position Error"
                Case (&H40000& + 4)
                    Convert_APIStatusToStr = "Power Supply Fan Stopped"
                Case (&H40000& + 8)
                    Convert_APIStatusToStr = "Cutter Error"
                Case (&H40000& + 16)
                    Convert_APIStatusToStr = "Pinch Roller Position Error"
                Case (&H40000& + 32)
                    Convert_APIStatusToStr = "Illegal Head Temperature"
                Case (&H40000& + 64)
                    Convert_APIStatusToStr = "Illegal Media Temperature"
                Case (&H40000& + 128)
                    Convert_APIStatusToStr = "Ribbon Tention Error"
                Case (&H40000& + 256)
                    Convert_APIStatusToStr = "RFID Module Error"
                Case (&H40000& + 512)
                    Convert_APIStatusToStr = "Illegal Motor Temperature"
            End Select
        ElseIf stat And &H80000 Then
            Convert_APIStatusToStr = "SYSTEM ERROR"
        ElseIf stat And &H100000 Then
            Select Case stat
                Case (&H100000& + 1)
                    Convert_APIStatusToStr = "Flash Program Idle"
                Case (&H100000& + 2)
                    Convert_APIStatusToStr = "Flash Program Writing"
                Case (&H100000& + 4)
                    Convert_APIStatusToStr = "Flash Program Finish"
                Case (&H100000& + 8)
                    Convert_APIStatusToStr = "Flash Program Data Error"
                Case (&H100000& + 16)
                    Convert_APIStatusToStr = "Flash Program Device Error"
                Case (&H100000& + 32)
                    Convert_APIStatusToStr = "Flash Program Error"
            End Select
        End If
    End Function

    ''' <summary>
    ''' Maps numeric media codes to print size labels, and several codes share a label: 200, 20900
    ''' and 20910 all give "5x3.5", and 301, 30901 and 30911 all give "6x4". 0 gives "Nothing", and
    ''' any other code gives "Unknown".
    ''' </summary>
    Public Function Convert_MediaCodeToString(ByVal uiCode As UInt32) As String
        Select Case uiCode
            Case 100
                Convert_MediaCodeToString = "DSC"
            Case 110
                Convert_MediaCodeToString = "2DSC"
            Case 200
                Convert_MediaCodeToString = "5x3.5"
            Case 210
                Convert_MediaCodeToString = "5x7"
            Case 301
                Convert_MediaCodeToString = "6x4"
            Case 310
                Convert_MediaCodeToString = "6x8"
            Case 400
                Convert_MediaCodeToString = "6x9"
            Case 500
                Convert_MediaCodeToString = "8x10"
            Case 510
                Convert_MediaCodeToString = "8x12"
            Case 600
                Convert_MediaCodeToString = "A4"
            Case 12900
                Convert_MediaCodeToString = "86x61mm"
            Case 13900
                Convert_MediaCodeToString = "127x61mm"
            Case 20910
                Convert_MediaCodeToString = "5x3.5"
            Case 20900
                Convert_MediaCodeToString = "5x3.5"
            Case 21900
                Convert_MediaCodeToString = "5x7"
            Case 30901
                Convert_MediaCodeToString = "6x4"
            Case 31900
                Convert_MediaCodeToString = "6x8"
            Case 40900
                Convert_MediaCodeToString = "6x9"
            Case 50900
                Convert_MediaCodeToString = "8x10"
            Case 51900
                Convert_MediaCodeToString = "8x12"
            Case 30911
                Convert_MediaCodeToString = "6x4"
            Case 31910
                Convert_MediaCodeToString = "6x8"
            Case 0
                Convert_MediaCodeToString = "Nothing"
            Case Else
                Convert_MediaCodeToString = "Unknown"
        End Select
    End Function

    ''' <summary>
    ''' Maps a media type number to a label. 0–3 and 1000–1004 have names, and other values below
    ''' 1000 print as four-digit numbers. UInt32.MaxValue prints as its digits, and everything else
    ''' gives "Undefind".
    ''' </summary>
    Public Function Convert_MediaTypeToString(ByVal uiType As UInt32) As String
        Select Case uiType
            Case 0
                Convert_MediaTypeToString = "Default"
            Case 1
                Convert_MediaTypeToString = "SD"
            Case 2
                Convert_MediaTypeToString = "HQL"
            Case 3
                Convert_MediaTypeToString = "PP"
            ' Cases are tried in order, so 0–3 are taken by the named cases above. This range only
            ' formats 4–999, e.g. 7 becomes "0007" and 250 becomes "0250".
            Case 0 To 999
                Convert_MediaTypeToString = uiType.ToString("0000")
            Case 1000
                Convert_MediaTypeToString = "Sticker"
            Case 1001
                Convert_MediaTypeToString = "PET"
            Case 1002
                Convert_MediaTypeToString = "Card"
            Case 1003
                Convert_MediaTypeToString = "Black"
            Case 1004
                Convert_MediaTypeToString = "Metalic"
            ' Only UInt32.MaxValue satisfies this test, and it prints as "4294967295". Values from
            ' 1005 up to one below the maximum reach the final "Undefind" case.
            Case Is >= UInt32.MaxValue
                Convert_MediaTypeToString = uiType.ToString("0000")
            Case UInt32.MaxValue
                Convert_MediaTypeToString = uiType.ToString("0000")
            Case Else
                Convert_MediaTypeToString = "Undefind"
        End Select
    End Function


End Module
