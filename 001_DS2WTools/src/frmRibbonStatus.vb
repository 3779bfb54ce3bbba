' Reads ribbon and media status from the printer through DS820Stat on each Get click and shows
' each item in its own text box. The media code and type fill the size box, then the counter, lot
' number and four colour offsets follow, each showing "Error" when its call reports failure. An
' exception from the counter step onward sets every later box to "Unknown".
Option Explicit On
Option Strict On
Partial Friend Class frmRibbonStatus
	Inherits System.Windows.Forms.Form

    Private Const Title As String = "Ribbon Status"

    Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
        Dim Msg As New String(Chr(0), 255)
        Dim byYellowOffset As Byte
        Dim byMagentaOffset As Byte
        Dim byCyanOffset As Byte
        Dim byOPOffset As Byte
        Dim siErr As Integer
        Dim lOffsets As Integer
        Dim lMedia As Integer

        'Initial Field
        Me.txtMediaSize.Text = ""
        Me.Update()

        'Get Media Size (By Media Code)
        Dim sMedia As New String(Chr(0), 255)
        siErr = DS820Stat.CvGetMedia(GetCvPort.CvPort, sMedia)
        If siErr > 0 Then
            'Get Media Code
            lMedia = CInt(Val(Strings.Left(sMedia, (siErr - 1))))
            Me.txtMediaSize.Text = CX2WProtocol.Convert_MediaCodeToString(CUInt(lMedia))

            'Get Media Type
            siErr = DS820Stat.GetRfidMediaClass(GetCvPort.CvPort, sMedia)
            If siErr > 0 Then
                Dim type As UInt32
                ' Unlike the media code, all siErr characters are kept here.
                type = CUInt(Val(Strings.Left(sMedia, siErr)))
                Me.txtMediaSize.Text = Me.txtMediaSize.Text + " [" + CX2WProtocol.Convert_MediaTypeToString(type) + "]"
            End If
        Else
            Me.txtMediaSize.Text = "Error"
        End If

        'Get Media Counter
        Dim lMediaCounter As Integer
        lMediaCounter = DS820Stat.CvGetMediaCounter(GetCvPort.CvPort)

        ' Only the steps from the counter onward are guarded, so an exception in the media lookups
        ' above leaves this handler.
        Try
            If lMediaCounter >= 0 Then
                Me.txtRibbonCounter.Text = CStr(lMediaCounter)
            Else
                Me.txtRibbonCounter.Text = "Error"
            End If

            'Get Ribbon Lot No
            Dim sLotNo As New String(Chr(0), 255)
            siErr = DS820Stat.CvGetMediaLotNo(GetCvPort.CvPort, sLotNo)
            If siErr >= 2 And Strings.Left(sLotNo, 2) = "ML" Then
                ' Skips the "ML" prefix and the last two characters: with siErr = 10, characters 3
                ' to 8 are shown. A reply of 2 or 3 characters gives a negative length, so Mid
                ' throws and the Catch shows "Unknown".
                Me.txtRibbonLotNo.Text = Mid(sLotNo, 3, siErr - 4)
            Else
                Me.txtRibbonLotNo.Text = "Error"
            End If

            'Get Ribbon Color Offsets
            lOffsets = DS820Stat.CvGetMediaColorOffset(GetCvPort.CvPort)
            ' This literal is the Integer -1, the failure value.
            If lOffsets <> &HFFFFFFFF Then
                ' Four bytes are packed from high to low as yellow, magenta, cyan and OP; for
                ' example, &H0B0A090C gives 11, 10, 9 and 12.
                byYellowOffset = CByte(CInt((lOffsets \ &H1000000) And &HFF))
                byMagentaOffset = CByte(CInt((lOffsets \ &H10000) And &HFF))
                byCyanOffset = CByte(CInt((lOffsets \ &H100) And &HFF))
                byOPOffset = CByte(CInt((lOffsets And &HFF)))

                ' Offsets are stored with a bias of 10, so a stored 9 shows as -1.
                Me.txtOffsetYellow.Text = CStr(byYellowOffset - 10)
                Me.txtOffsetMagenta.Text = CStr(byMagentaOffset - 10)
                Me.txtOffsetCyan.Text = CStr(byCyanOffset - 10)
                Me.txtOffsetOP.Text = CStr(byOPOffset - 10)
            Else
                Me.txtOffsetYellow.Text = "Error"
                Me.txtOffsetMagenta.Text = "Error"
                Me.txtOffsetCyan.Text = "Error"
                Me.txtOffsetOP.Text = "Error"
            End If
        Catch ex As Exception
            ' Overwrites any values this handler has already filled in.
            Me.txtRibbonCounter.Text = "Unknown"
            Me.txtRibbonLotNo.Text = "Unknown"
            Me.txtOffsetYellow.Text = "Unknown"
            Me.txtOffsetMagenta.Text = "Unknown"
            Me.txtOffsetCyan.Text = "Unknown"
            Me.txtOffsetOP.Text = "Unknown"
        End Try

    End Sub

    Private Sub frmRibbonStatus_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Me.txtMediaSize.Width = 173
    End Sub
End Class
