' STAND-IN: the panorama image module (a native library in 32- and 64-bit builds). Dividing an
' image into panels with overlap, reading the LUT's duties and changing an image's Y/M/C duty are
' done for real; colour management by ICC table and the temperature/humidity correction only
' check their files and return the module's error codes.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Runtime.InteropServices

Public MustInherit Class ClassPanoramaCommon
    Implements IDisposable

    Public Structure StructDivideParam
        Public numOfDiv As UInteger
        Public overlapWidth As UInteger
        Public srcWidth As UInteger
        Public srcHeight As UInteger
        Public dstWidth As UInteger
        Public dstHeight As UInteger
    End Structure

    Public Structure StructPanoramaImageParam
        Public overlapWidth As UInteger
        Public srcWidth As UInteger
        Public srcHeight As UInteger
    End Structure

    ''' <summary>pos (0..scale) along the LUT; the left- and right-hand duties found there.</summary>
    Public Structure StructDutyOfLUTFile
        Public pos As Integer
        Public scale As Integer
        Public resLhsDutyY As Double
        Public resLhsDutyM As Double
        Public resLhsDutyC As Double
        Public resRhsDutyY As Double
        Public resRhsDutyM As Double
        Public resRhsDutyC As Double
    End Structure

    Public Structure StructDutyImageParam
        Public srcWidth As UInteger
        Public srcHeight As UInteger
        Public dutyY As Double
        Public dutyM As Double
        Public dutyC As Double
    End Structure

    Public Const ERR_PARAM As Integer = -3, ERR_STATE As Integer = -4
    ''' <summary>Panels processed since PP_Reset: the 1st must come before any Mid or Last.</summary>
    Friend PanelsDone As Integer = 0

    Public Function PP_Reset() As Integer
        PanelsDone = 0
        Return 0
    End Function

    ''' <summary>
    ''' Reads a CSV table: '#' comments, then rows of at least minFields numbers. Returns the rows,
    ''' or the error code: baseCode (no file), baseCode - 5 (no data), baseCode - 10 (format).
    ''' </summary>
    Friend Shared Function ReadTable(ByVal file As String, ByVal baseCode As Integer, ByVal minFields As Integer, ByRef rows As List(Of Double())) As Integer
        rows = New List(Of Double())
        If String.IsNullOrEmpty(file) OrElse Not IO.File.Exists(file) Then Return baseCode
        For Each line As String In IO.File.ReadAllLines(file)
            If line.Trim() = "" OrElse line.TrimStart().StartsWith("#") Then Continue For
            Dim fields As String() = line.Split(","c)
            Dim row(fields.Length - 1) As Double
            If fields.Length < minFields Then Return baseCode - 10
            For i As Integer = 0 To fields.Length - 1
                If Not Double.TryParse(fields(i).Trim(), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, row(i)) Then Return baseCode - 10
            Next
            rows.Add(row)
        Next
        If rows.Count = 0 Then Return baseCode - 5
        Return 0
    End Function

    ''' <summary>
    ''' LUT rows are "lhsY,lhsM,lhsC,rhsY,rhsM,rhsC", evenly spaced from position 0 to scale; the
    ''' duties at pos are interpolated between the two nearest rows.
    ''' </summary>
    Public Function PP_GetDutyFromLUT(ByRef duty As StructDutyOfLUTFile, ByVal lutFile As String) As Integer
        Dim rows As List(Of Double()) = Nothing
        Dim res As Integer = ReadTable(lutFile, -300, 6, rows)
        If res < 0 Then Return res
        If rows.Count < 2 Then Return -311
        If duty.scale <= 0 OrElse duty.pos < 0 OrElse duty.pos > duty.scale Then Return ERR_PARAM
        Dim at As Double = duty.pos / duty.scale * (rows.Count - 1)
        Dim i As Integer = Math.Min(CInt(Math.Floor(at)), rows.Count - 2)
        Dim f As Double = at - i
        Dim v(5) As Double
        For k As Integer = 0 To 5
            v(k) = rows(i)(k) + (rows(i + 1)(k) - rows(i)(k)) * f
        Next
        duty.resLhsDutyY = v(0) : duty.resLhsDutyM = v(1) : duty.resLhsDutyC = v(2)
        duty.resRhsDutyY = v(3) : duty.resRhsDutyM = v(4) : duty.resRhsDutyC = v(5)
        Return 0
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ClassPanoramaModule_x86
    Inherits ClassPanoramaCommon
End Class

Public Class ClassPanoramaModule_x64
    Inherits ClassPanoramaCommon
End Class

Public Module PanoramaModule
    Public PanoEnv As ClassPanoramaCommon

    Public Function Pano_AllocBitmap(ByRef table() As Bitmap, ByVal width As Integer, ByVal height As Integer, ByVal count As Integer) As Integer
        If width <= 0 OrElse height <= 0 OrElse count <= 0 Then Return ClassPanoramaCommon.ERR_PARAM
        ReDim table(count - 1)
        For i As Integer = 0 To count - 1
            table(i) = New Bitmap(width, height)
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Scales src to cover the whole panorama (numOfDiv panels of dstWidth, each overlapping the
    ''' next by overlapWidth), centred, and draws panel i from position i * (dstWidth - overlapWidth).
    ''' </summary>
    Public Function Pano_DivImage(ByVal table() As Bitmap, ByVal src As Bitmap, ByVal p As ClassPanoramaCommon.StructDivideParam) As Integer
        If src Is Nothing OrElse table Is Nothing OrElse p.numOfDiv < 1 OrElse table.Length <> p.numOfDiv OrElse
           p.dstWidth = 0 OrElse p.dstHeight = 0 OrElse p.overlapWidth >= p.dstWidth OrElse p.srcWidth = 0 OrElse p.srcHeight = 0 Then
            Return ClassPanoramaCommon.ERR_PARAM
        End If
        Dim stepWidth As Double = CDbl(p.dstWidth) - p.overlapWidth
        Dim total As Double = stepWidth * (p.numOfDiv - 1) + p.dstWidth
        Dim scale As Double = Math.Max(total / p.srcWidth, CDbl(p.dstHeight) / p.srcHeight)
        Dim w As Double = p.srcWidth * scale, h As Double = p.srcHeight * scale
        For i As Integer = 0 To table.Length - 1
            Using g As Graphics = Graphics.FromImage(table(i))
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(src, New RectangleF(CSng(-(w - total) / 2 - i * stepWidth), CSng(-(h - p.dstHeight) / 2), CSng(w), CSng(h)))
            End Using
        Next
        Return 0
    End Function

    ''' <summary>Checks the correction table (temperature, humidity, values...; each pair once).</summary>
    Public Function Pano_SetCorrectionParam(ByVal temperature As Double, ByVal humidity As Double, ByVal correctFile As String) As Integer
        Dim rows As List(Of Double()) = Nothing
        Dim res As Integer = ClassPanoramaCommon.ReadTable(correctFile, -400, 3, rows)
        If res < 0 Then Return res
        If rows.Select(Function(r) r(0) & "," & r(1)).Distinct().Count() <> rows.Count Then Return -411
        Return 0
    End Function

    Private Function ProcImage(ByVal bmp As Bitmap, ByVal p As ClassPanoramaCommon.StructPanoramaImageParam, ByVal iccTable As String, ByVal lutFile As String, ByVal first As Boolean) As Integer
        If bmp Is Nothing OrElse bmp.Width <> p.srcWidth OrElse bmp.Height <> p.srcHeight OrElse p.overlapWidth >= p.srcWidth Then Return ClassPanoramaCommon.ERR_PARAM
        If PanoEnv Is Nothing Then Return -10
        If first Then PanoEnv.PanelsDone = 0 Else If PanoEnv.PanelsDone = 0 Then Return ClassPanoramaCommon.ERR_STATE
        Dim rows As List(Of Double()) = Nothing
        Dim res As Integer
        If iccTable IsNot Nothing Then
            res = ClassPanoramaCommon.ReadTable(iccTable, -100, 1, rows)
            If res < 0 Then Return If(res = -100, -101, res)
        End If
        res = ClassPanoramaCommon.ReadTable(lutFile, -300, 6, rows)
        If res < 0 Then Return res
        If rows.Count < 2 Then Return -311
        PanoEnv.PanelsDone += 1
        Return 0
    End Function

    Public Function Pano_ProcImage1st(ByVal bmp As Bitmap, ByVal p As ClassPanoramaCommon.StructPanoramaImageParam, ByVal iccTable As String, ByVal lutFile As String) As Integer
        Return ProcImage(bmp, p, iccTable, lutFile, True)
    End Function

    Public Function Pano_ProcImageMid(ByVal bmp As Bitmap, ByVal p As ClassPanoramaCommon.StructPanoramaImageParam, ByVal iccTable As String, ByVal lutFile As String) As Integer
        Return ProcImage(bmp, p, iccTable, lutFile, False)
    End Function

    Public Function Pano_ProcImageLast(ByVal bmp As Bitmap, ByVal p As ClassPanoramaCommon.StructPanoramaImageParam, ByVal iccTable As String, ByVal lutFile As String) As Integer
        Return ProcImage(bmp, p, iccTable, lutFile, False)
    End Function

    ''' <summary>
    ''' Prints the image at the given ink duties: each of C (from R), M (from G) and Y (from B) is
    ''' the colour's ink amount, 255 minus the channel, times its duty, capped at full ink.
    ''' </summary>
    Public Function Pano_ProcDutyYMC(ByVal bmp As Bitmap, ByVal p As ClassPanoramaCommon.StructDutyImageParam) As Integer
        If bmp Is Nothing OrElse bmp.Width <> p.srcWidth OrElse bmp.Height <> p.srcHeight OrElse p.dutyY < 0 OrElse p.dutyM < 0 OrElse p.dutyC < 0 Then Return ClassPanoramaCommon.ERR_PARAM
        Dim rect As New Rectangle(0, 0, bmp.Width, bmp.Height)
        Dim data As BitmapData = bmp.LockBits(rect, ImageLockMode.ReadWrite, PixelFormat.Format32bppArgb)
        Dim px(data.Stride * data.Height - 1) As Byte
        Marshal.Copy(data.Scan0, px, 0, px.Length)
        Dim duties() As Double = {p.dutyY, p.dutyM, p.dutyC}   ' B, G, R bytes in memory
        For i As Integer = 0 To px.Length - 4 Step 4
            For c As Integer = 0 To 2
                px(i + c) = CByte(255 - Math.Min(255, Math.Round((255 - px(i + c)) * duties(c))))
            Next
        Next
        Marshal.Copy(px, 0, data.Scan0, px.Length)
        bmp.UnlockBits(data)
        Return 0
    End Function
End Module
