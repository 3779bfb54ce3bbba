' Reads the print-position and cut-position adjustments from the printer as dot counts, shows them
' as millimetres, and writes edited values back as dots. The fields PrintPos and CuttingPos hold
' the current millimetre values. Get fills them, while FormatPrintPos and FormatCuttingPos copy
' edits from the controls into them when Enter is pressed or focus leaves the control. Setup and
' Save both use these fields, not the controls. Open and Save store the two fields as a small
' binary file, and FilePath2 remembers the folder between dialogs.
Option Strict Off
Option Explicit On
Friend Class frmMechanismAdjustment
	Inherits System.Windows.Forms.Form

	Const Title As String = "Mechanism Adjustment"
    Const File_Extension As String = "adj"

    Dim PrintPos As Single
    Dim CuttingPos As Single
    Dim ResolutionV As Integer
    Dim ResolutionH As Integer

	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		MdiParent = frmMain
        frmMain.Show()
    End Sub
	
	Private Sub cmdGet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdGet.Click
		Dim Response As String
		Dim CutVal As Single
		Dim SpaceVal As Single

        ' A negative resolution is treated as a failed query, and the later conversions divide by
        ' ResolutionV.
        ResolutionH = CvGetResolutionH(CvPort)
        If ResolutionH < 0 Then GoTo HandleError
        ResolutionV = CvGetResolutionV(CvPort)
        If ResolutionV < 0 Then GoTo HandleError

        Response = PRINTER_MNTR_PrintPosAdj()
        If Microsoft.VisualBasic.Left(Response, 3) = "PPA" Then
            ' Takes the four characters after the three-letter reply prefix. Val reads leading
            ' digits, so "0040" gives 40, and it returns 0 when no number starts there.
            SpaceVal = Val(Mid(Response, 4, 4))
        Else
            GoTo HandleError
        End If
        Response = PRINTER_MNTR_CutPosAdj()
        If Microsoft.VisualBasic.Left(Response, 3) = "CPA" Then
            CutVal = Val(Mid(Response, 4, 4))
        Else
            GoTo HandleError
        End If

        ' Converts dots to millimetres with one decimal. For example, 40 dots at a vertical
        ' resolution of 200 gives 40/200*25.4 = 5.08, which rounds to 5.1.
        PrintPos = System.Math.Round(SpaceVal / ResolutionV * 25.4#, 1)
        CuttingPos = System.Math.Round(CutVal / ResolutionV * 25.4#, 1)

        NumericUpDownPrintPos.Value = New Decimal(PrintPos)
        NumericUpDownCuttingPos.Value = New Decimal(CuttingPos)

        Exit Sub
' Every failure path lands here and zeroes both controls, but PrintPos and CuttingPos keep their
' previous values.
HandleError:
        MsgBox("Printer not responding")
        NumericUpDownPrintPos.Value = 0
        NumericUpDownCuttingPos.Value = 0
    End Sub
	
	
	Private Sub cmdSetup_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSetup.Click

        Dim HalfToneOn As Boolean = False

        ResolutionH = CvGetResolutionH(CvPort)
        If ResolutionH < 0 Then GoTo HandleError
        ResolutionV = CvGetResolutionV(CvPort)
        If ResolutionV < 0 Then GoTo HandleError

        ' This is the reverse of the conversion in Get: 5.1/25.4*200 = 40.16, which rounds to 40
        ' dots. Math.Round with zero digits rounds exact halves to the even neighbour.
        Dim prtPos As Short = System.Math.Round(PrintPos / 25.4# * ResolutionV, 0)
        Dim cutPos As Short = System.Math.Round(CuttingPos / 25.4# * ResolutionV, 0)
        Dim centerPos As Short = 24 - (ComboBox_CenterPos.SelectedIndex * 4)

        If Not PRINTER_MNTW_PrintPosAdj(prtPos) Then GoTo HandleError
        If Not PRINTER_MNTW_CutPosAdj(cutPos) Then GoTo HandleError

        Exit Sub
HandleError:
        MsgBox("Printer not responding")

    End Sub
	
	Private Sub frmMechanismAdjustment_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Text = Title

        ' Starts both fields at 0 so that Setup or Save before any Get or Open uses zero
        ' adjustments.
        PrintPos = 0.0#
        CuttingPos = 0.0#
        NumericUpDownPrintPos.Value = New Decimal(PrintPos)
        NumericUpDownCuttingPos.Value = New Decimal(CuttingPos)
        ComboBox_CenterPos.SelectedIndex = 6
        NoSelect()
    End Sub
	
	
	Private Sub NumericUpDownPrintPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPrintPos.GotFocus
		PrintPosSelect()
	End Sub

    Private Sub NumericUpDownCuttingPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCuttingPos.GotFocus
        CuttingPosSelect()
    End Sub

    Private Sub ComboBox_CenterPos_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_CenterPos.GotFocus
        CenterPosSelect()
    End Sub

    Private Sub NumericUpDownPrintPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownPrintPos.Leave
		FormatPrintPos()
        NoSelect()
    End Sub

    Private Sub NumericUpDownCuttingPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDownCuttingPos.Leave
        FormatCuttingPos()
        NoSelect()
    End Sub

    Private Sub ComboBox_CenterPos_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_CenterPos.Leave
        NoSelect()
    End Sub

    ''' <summary>
    ''' Shows image 0 and turns all three labels black. Nothing changes when the image list is
    ''' empty, because the Integer count is used as a Boolean.
    ''' </summary>
    Private Sub NoSelect()
        If ImageList1.Images.Count Then
            Picture1.Image = ImageList1.Images.Item(0)
            Label_PrintPos.ForeColor = System.Drawing.ColorTranslator.FromOle(0)
            Label_CuttingPos.ForeColor = System.Drawing.ColorTranslator.FromOle(0)
            Label_CenterPos.ForeColor = System.Drawing.ColorTranslator.FromOle(0)
        End If
    End Sub

    Private Sub PrintPosSelect()
        Picture1.Image = ImageList1.Images.Item(1)
        ' In OLE colour order &HFF0000 is blue. Unlike NoSelect, these select routines index the
        ' image list without checking its count.
        Label_PrintPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub CuttingPosSelect()
        Picture1.Image = ImageList1.Images.Item(2)
        Label_CuttingPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub CenterPosSelect()
        Picture1.Image = ImageList1.Images.Item(3)
        Label_CenterPos.ForeColor = System.Drawing.ColorTranslator.FromOle(&HFF0000)
    End Sub

    Private Sub NumericUpDownPrintPos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDownPrintPos.KeyPress
		' Enter commits the typed value. It is then swallowed by setting KeyChar to Chr(0) and
		' marking the event handled, so the control does not act on it.
		Dim KeyAscii As Short = Asc(e.KeyChar)
		If KeyAscii = 13 Then
			FormatPrintPos()
			KeyAscii = 0
		End If
		e.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			e.Handled = True
		End If
	End Sub

    Private Sub NumericUpDownCuttingPos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NumericUpDownCuttingPos.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)
        If KeyAscii = 13 Then
            FormatCuttingPos()
            KeyAscii = 0
        End If
        e.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub FormatPrintPos()
        ' Copies the control's Decimal into the Single field, clamps it to the range -10 to 10,
        ' and writes the clamped value back so the control shows what will be used.
        PrintPos = NumericUpDownPrintPos.Value
        If PrintPos > 10 Then PrintPos = 10
        If PrintPos < -10 Then PrintPos = -10
        NumericUpDownPrintPos.Value = New Decimal(PrintPos)
    End Sub

    Private Sub FormatCuttingPos()
        CuttingPos = NumericUpDownCuttingPos.Value
        If CuttingPos > 10 Then CuttingPos = 10
        If CuttingPos < -10 Then CuttingPos = -10
        NumericUpDownCuttingPos.Value = New Decimal(CuttingPos)
    End Sub
	
	
	Private Sub cmdOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOpen.Click
		Dim FN As FNStructType
		Dim FPath As String

		' Any error from the dialog, name parsing or file reading jumps to the message below,
		' which also closes file number 1.
		On Error GoTo OpenFileError
		
		With OpenFileDialog1
			.Title = "Open"
			.InitialDirectory = FilePath2
			.FileName = ""


            .Filter = "*." & File_Extension & "|*." & File_Extension
            If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                FPath = .FileName
                If FPath = "" Then
                    Exit Sub
                End If
            End If
		End With

		
		ParseFileName(FPath, FN)
		
		' Only names whose parsed type equals the extension constant are read. For any other name
		' the fields stay unchanged, but the controls are still refreshed from them and the folder
		' is still remembered.
		If FN.Type = File_Extension Then
			If Not FileExists(FPath) Then GoTo OpenFileError
			
			' The file layout is two 4-byte Singles, PrintPos then CuttingPos. Save writes them in
			' the same order.
			FileOpen(1, FPath, OpenMode.Binary)
			FileGet(1, PrintPos)
			FileGet(1, CuttingPos)
            FileClose(1)
        End If
        ' The remembered folder becomes the starting directory of the next Open or Save dialog.
        FilePath2 = FN.path

        NumericUpDownPrintPos.Value = New Decimal(PrintPos)
        NumericUpDownCuttingPos.Value = New Decimal(CuttingPos)
        Exit Sub

OpenFileError: 

        MsgBox("FileOpen Error", MsgBoxStyle.OkOnly, "DS2-Tools")
        FileClose(1)
		
	End Sub
	
	Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
		Dim FN As FNStructType
		Dim FPath As String

		With SaveFileDialog1
			.Title = "Save"
			.InitialDirectory = FilePath2
			.FileName = ""
            .Filter = "*." & File_Extension & "|*." & File_Extension
            If (.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                FPath = .FileName
                If FPath = "" Then
                    Exit Sub
                End If
            End If
		End With
		
		ParseFileName(FPath, FN)
		
		If FN.Type = File_Extension Then
			' Writes the fields, not the controls, so a value only reaches the file after it has
			' passed through Enter, focus leaving the control, Get or Open.
			FileOpen(1, FPath, OpenMode.Binary)
			FilePut(1, PrintPos)
			FilePut(1, CuttingPos)
            FileClose(1)
        End If
        FilePath2 = FN.path
	End Sub
End Class
