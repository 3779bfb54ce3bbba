' Windows Forms tool that loads a source image, reads two sets of Y/M/C duty values from a
' lookup-table CSV, renders two paper-sized sample bitmaps with those duties and sends them to a
' connected printer. Startup picks 32- or 64-bit helper classes by process bitness, opens a
' printer port through a selection dialog, and restores paths and duties from the current user's
' registry; closing the form writes them back. The loaded image lives in sBmpSrc and the processed
' pair in sBmpSampleTbl. The enabled state of the Process, Print and combined buttons is
' recomputed from those two fields, the LUT file's existence and the printer connection. The
' combined button runs the steps in order: read duties from the LUT, fix the paper size, process,
' then print.
Imports Microsoft.Win32     ' for resistory
Imports System.Runtime.InteropServices

Public Class FormColorSampleTool
    ''' <summary>
    ''' Registry path under HKEY_CURRENT_USER shared by StoreReg and LoadReg; changing it leaves
    ''' previously saved settings behind.
    ''' </summary>
    Public Const REGKEY_STR As String = "Software\PanoramaColorSampleApp"

    ''' <summary>
    ''' Pixel dimensions of the sample bitmaps for each paper choice; ProcSampleImage creates its
    ''' bitmap at PAPER_SIZE_WIDTH x PAPER_SIZE_HEIGHT.
    ''' </summary>
    Private Const PAPER_SIZE_WIDTH_6x8 As Integer = 2436
    Private Const PAPER_SIZE_HEIGHT_6x8 As Integer = 1844
    Private Const PAPER_SIZE_WIDTH_8x12 As Integer = 3636
    Private Const PAPER_SIZE_HEIGHT_8x12 As Integer = 2448
    ''' <summary>
    ''' Current sample size, starting at 6x8 and switched only by Button_ProcAndPrint_Click, so
    ''' pressing Button_Proc alone reuses whichever size was chosen last.
    ''' </summary>
    Private PAPER_SIZE_WIDTH As Integer = PAPER_SIZE_WIDTH_6x8
    Private PAPER_SIZE_HEIGHT As Integer = PAPER_SIZE_HEIGHT_6x8

    Private sPrintCtrl As PrinterControler
    ''' <summary>
    ''' Loaded source image, held as a 32bpp copy turned to landscape, or Nothing when no readable
    ''' file is selected.
    ''' </summary>
    Private sBmpSrc As Bitmap = Nothing
    ''' <summary>
    ''' The two processed samples (index 0 with the Image 1 duties, index 1 with the Image 2
    ''' duties), or Nothing until ProcSampleImage runs; Button_Print sends every entry.
    ''' </summary>
    Private sBmpSampleTbl() As Bitmap = Nothing

    Rem **** menu routine *****
    Private Sub AddPaperSize()

        ComboBox1.Items.Clear()

        ' Each size is listed only when its Paper constant is not -1; the strings added here must
        ' match the Case labels in Button_ProcAndPrint_Click, which exits on any other text.
        Dim item As Integer = Paper.PAPER_A5
        If item <> -1 Then
            ComboBox1.Items.Add("6x8")
        End If
        item = Paper.PAPER_8x12
        If item <> -1 Then
            ComboBox1.Items.Add("8x12")
        End If

        ' A non-zero count selects the first entry, so 6x8 is the default when both sizes are
        ' offered; with no entries the text is emptied and the combined print does nothing.
        If ComboBox1.Items.Count Then
            ComboBox1.Text = ComboBox1.Items.Item(0).ToString

        Else
            ComboBox1.Text = ""

        End If
    End Sub


    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The helper class is chosen by the bitness CheckEnvironment derives from IntPtr.Size, not
        ' by the OS version.
        If CheckEnvironment() = 32 Then
            PanoramaModule.PanoEnv = New ClassPanoramaModule_x86
        Else
            PanoramaModule.PanoEnv = New ClassPanoramaModule_x64
        End If


        Rem prepare printer controler
        sPrintCtrl = New PrinterControler()

        Rem Create object for cx2 API
        SelectPrinter()

        ' LoadReg must follow SelectPrinter because the LUT value name depends on the chosen
        ' printer. sPrintCtrl must already exist because setting the text boxes fires TextChanged
        ' handlers that call sPrintCtrl.IsConnected.
        LoadReg()

        Rem display version info
        Me.Text = Me.Text & "  (Ver" & My.Application.Info.Version.Major.ToString & "." & My.Application.Info.Version.Minor.ToString & "." & My.Application.Info.Version.Build.ToString & ")"

        Rem adjust current window's enable status
        UpdateEnableLUTUtil()

        Rem adjust ctrl status for print
        ChangeCtrlButtonProperty()

        If System.IO.File.Exists(Me.TextBox_SrcImgFilename.Text) Then
            Rem load the source image file
            LoadSourceFile()
        End If

        Rem Add paper size item
        AddPaperSize()

    End Sub
    Private Sub FormColorSampleTool_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Persists the current paths and duties so the next LoadReg restores them.
        StoreReg()
    End Sub
    Private Sub StoreReg()
        ' CreateSubKey opens the key or creates it when absent, so saving works on the first run
        ' too.
        Dim regkey As RegistryKey = Registry.CurrentUser.CreateSubKey(REGKEY_STR)

        Rem resolution
        regkey.SetValue("Resolution", Me.ComboBox_Resolution.SelectedIndex)

        'Printer Name
        If My.Forms.DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
            ' The LUT path is saved under LUTFile820 when the printer name contains
            ' CommonDef.PRNTER_NAME_DS820 and under LUTFile otherwise, so each printer family
            ' keeps its own path.
            regkey.SetValue("LUTFile820", Me.TextBox_LUTFilename.Text)
        Else
            regkey.SetValue("LUTFile", Me.TextBox_LUTFilename.Text)
        End If
        Rem Source image file
        regkey.SetValue("ImageFile", Me.TextBox_SrcImgFilename.Text)

        Rem Image 1 duty
        regkey.SetValue("Image1DutyY", Convert.ToInt32(Me.Numeric_Img1Y.Value * 1000))
        ' Duties are saved as integer thousandths, e.g. 0.86 becomes 860; Convert.ToInt32 rounds,
        ' so digits past the third decimal are lost, and LoadReg divides by 1000 to get 0.86 back.
        regkey.SetValue("Image1DutyM", Convert.ToInt32(Me.Numeric_Img1M.Value * 1000))
        regkey.SetValue("Image1DutyC", Convert.ToInt32(Me.Numeric_Img1C.Value * 1000))

        Rem Image 2 duty
        regkey.SetValue("Image2DutyY", Convert.ToInt32(Me.Numeric_Img2Y.Value * 1000))
        regkey.SetValue("Image2DutyM", Convert.ToInt32(Me.Numeric_Img2M.Value * 1000))
        regkey.SetValue("Image2DutyC", Convert.ToInt32(Me.Numeric_Img2C.Value * 1000))
        ' Close flushes pending changes and releases the key handle.
        regkey.Close()

    End Sub
    Private Sub LoadReg()
        Dim regkey As RegistryKey = Registry.CurrentUser.CreateSubKey(REGKEY_STR)

        ' CInt of a missing value (Nothing) gives 0, so the first run selects the first
        ' resolution; this read sits outside the Try blocks below.
        Me.ComboBox_Resolution.SelectedIndex = CInt(regkey.GetValue("Resolution"))

        Try
            Rem LUT file

            If My.Forms.DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then

                ' An absent value reads as an empty string through CStr, which falls back to the
                ' bundled default path below.
                Me.TextBox_LUTFilename.Text = CStr(regkey.GetValue("LUTFile820"))

                If Me.TextBox_LUTFilename.Text.Length = 0 Then
                    Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData820_0010.csv"
                End If
            Else
                Me.TextBox_LUTFilename.Text = CStr(regkey.GetValue("LUTFile"))

                If Me.TextBox_LUTFilename.Text.Length = 0 Then
                    Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
                End If
            End If

            Rem Source image file
            Me.TextBox_SrcImgFilename.Text = CStr(regkey.GetValue("ImageFile"))

            If Me.TextBox_SrcImgFilename.Text.Length = 0 Then
                ' The default relative paths resolve against the process's current directory.
                Me.TextBox_SrcImgFilename.Text = "..\Images\Sample02.bmp"
            End If

        Catch ex As Exception
            ' Any exception in the block above resets both paths to their defaults.
            If My.Forms.DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
                Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData820_0010.csv"
            Else
                Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
            End If
            Me.TextBox_SrcImgFilename.Text = "..\Images\Sample02.bmp"
        End Try

        ' Stored thousandths are divided back, e.g. 860 / 1000.0 = 0.86. If reading or assigning
        ' any of the three throws, such as a value outside a control's Minimum..Maximum, all three
        ' Image 1 controls fall back to 0.86.
        Try
            Rem Image 1 duty
            Me.Numeric_Img1Y.Value = CSng(regkey.GetValue("Image1DutyY") / 1000.0R)
            Me.Numeric_Img1M.Value = CSng(regkey.GetValue("Image1DutyM") / 1000.0R)
            Me.Numeric_Img1C.Value = CSng(regkey.GetValue("Image1DutyC") / 1000.0R)
        Catch ex As Exception
            Me.Numeric_Img1Y.Value = 0.86D
            Me.Numeric_Img1M.Value = 0.86D
            Me.Numeric_Img1C.Value = 0.86D
        End Try

        ' Same restore and 0.86 fallback as Image 1, for the Image 2 controls.
        Try
            Rem Image 2 duty
            Me.Numeric_Img2Y.Value = CSng(regkey.GetValue("Image2DutyY") / 1000.0R)
            Me.Numeric_Img2M.Value = CSng(regkey.GetValue("Image2DutyM") / 1000.0R)
            Me.Numeric_Img2C.Value = CSng(regkey.GetValue("Image2DutyC") / 1000.0R)
        Catch ex As Exception
            Me.Numeric_Img2Y.Value = 0.86D
            Me.Numeric_Img2M.Value = 0.86D
            Me.Numeric_Img2C.Value = 0.86D
        End Try

        ' The scale is not persisted; every LoadReg resets it to 600, which becomes
        ' Numeric_LUTPos's maximum the next time UpdateEnableLUTUtil runs.
        Me.Numeric_Scale.Value = 600
        regkey.Close()
    End Sub
    Private Sub PortSettingRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortSettingRToolStripMenuItem.Click


        ' Saving first writes the LUT path under the outgoing printer's value name; after
        ' reconnecting, LoadReg reads the path stored for the new printer.
        StoreReg()

        SelectPrinter()

        Rem Add paper size item
        AddPaperSize()

        'setup dialog
        LoadReg()

    End Sub
    Private Sub ExitxToolStripMenu_File_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitxToolStripMenu_File_Exit.Click

        End

    End Sub
    Rem **** control ****
    Private Sub Button_LUTTblFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_LUTTblFilename.Click
        Dim op As OpenFileDialog = New OpenFileDialog()
        Dim lastCurDir As String

        lastCurDir = System.IO.Directory.GetCurrentDirectory()


        If Me.TextBox_LUTFilename.Text.Length > 0 Then
            ' Starts the dialog in the folder of the current path, e.g.
            ' ..\..\ParameterFiles\LUTData_0010.csv opens in ..\..\ParameterFiles with that file
            ' preselected.
            op.InitialDirectory = System.IO.Path.GetDirectoryName(Me.TextBox_LUTFilename.Text)
            op.FileName = System.IO.Path.GetFileName(Me.TextBox_LUTFilename.Text)
        Else
            op.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
            op.FileName = ""
        End If

        op.Filter = "csv file(*.csv)|*.csv|All (*.*)|*.*"
        op.FilterIndex = 1
        op.Title = "Please select the lookup table file."
        ' RestoreDirectory True puts the process's current directory back after the dialog, so the
        ' relative default paths keep resolving the same way.
        op.RestoreDirectory = True
        op.CheckFileExists = True
        op.CheckPathExists = True

        If op.ShowDialog() = DialogResult.OK Then
            Me.TextBox_LUTFilename.Text = op.FileName
        End If

        op.Dispose()

        ' The chosen file's existence decides whether the LUT controls are enabled; a cancelled
        ' dialog leaves the path unchanged.
        UpdateEnableLUTUtil()

    End Sub
    Private Sub Button_SrcImgFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SrcImgFilename.Click
        Dim op As OpenFileDialog = New OpenFileDialog()
        Dim lastCurDir As String

        lastCurDir = System.IO.Directory.GetCurrentDirectory()

        If Me.TextBox_SrcImgFilename.Text.Length > 0 Then
            op.InitialDirectory = System.IO.Path.GetDirectoryName(Me.TextBox_SrcImgFilename.Text)
            op.FileName = System.IO.Path.GetFileName(Me.TextBox_SrcImgFilename.Text)
        Else
            op.InitialDirectory = System.IO.Directory.GetCurrentDirectory()
            op.FileName = ""
        End If

        op.Filter = "Image file(*.jpg;*.bmp;*.png;*.tiff)|*.jpg;*.bmp;*.png;*.tiff|All (*.*)|*.*"
        op.FilterIndex = 1
        op.Title = "Please select an image file"
        ' Unlike the LUT dialog, RestoreDirectory is False, so the current directory can stay at
        ' the folder the user browsed to, which changes where relative paths resolve.
        op.RestoreDirectory = False
        op.CheckFileExists = True
        op.CheckPathExists = True

        If op.ShowDialog() = DialogResult.OK Then
            Me.TextBox_SrcImgFilename.Text = op.FileName
        End If

        op.Dispose()

        If System.IO.File.Exists(Me.TextBox_SrcImgFilename.Text) Then
            Rem load the source image file

            LoadSourceFile()
        End If
    End Sub
    Private Sub FormMain_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop

        Dim Filenames As String()
        Filenames = CType(e.Data.GetData(DataFormats.FileDrop, False), String())

        ' Only the first dropped path is used; assigning the text fires TextChanged, which loads
        ' the file if it exists or clears the current source otherwise.
        If Filenames.Length > 0 Then
            Me.TextBox_SrcImgFilename.Text = Filenames(0)
        End If


    End Sub
    'ドラッグされている物の上にマウスカーソルが来た時
    Private Sub FormMain_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        'ドラッグされているものがファイルかどうか調べる
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            'ファイルのときは、Copyの形にする
            e.Effect = DragDropEffects.Copy
        Else
            'ファイル以外は受け付けない
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub TextBox_SrcImgFilename_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_SrcImgFilename.TextChanged
        If System.IO.File.Exists(Me.TextBox_SrcImgFilename.Text) Then
            Rem load the source image file

            LoadSourceFile()
        Else
            ' A path that no longer names a file releases the previous source bitmap and its
            ' preview, which disables Button_Proc; the processed samples in sBmpSampleTbl are left
            ' as they are.
            If sBmpSrc IsNot Nothing Then
                sBmpSrc.Dispose()
                sBmpSrc = Nothing
                Me.PictureBox_SrcImg.Image = Nothing
            End If

            Rem adjust ctrl status for print
            ChangeCtrlButtonProperty()
        End If

    End Sub
    Private Sub Button_Proc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Proc.Click
        ProcSampleImage()
        ' Refreshing the buttons after processing is what enables Button_Print, since that button
        ' depends on sBmpSampleTbl being set.
        ChangeCtrlButtonProperty()
    End Sub

    ''' <summary>
    ''' Polls sPrintCtrl.CheckFreeBuffer about once per second until it reports more than zero, and
    ''' only ever returns True. DoEvents keeps the window painting during the wait and also lets
    ''' other click handlers run meanwhile.
    ''' </summary>
    Private Function WaitingForReceiveBuffer() As Boolean
        While sPrintCtrl.CheckFreeBuffer() <= 0
            Application.DoEvents()
            Cx2APIWrapper.Sleep(1000)
        End While
        Return True
    End Function

    ''' <summary>
    ''' Waits for the status to move into &amp;H10002 and then out of it, polling PrgEnv.GetStatus
    ''' about once per second. Either loop returns False as soon as one of the six listed values
    ''' appears, and the result is True only if the final read is &amp;H10001. Example: reads
    ''' &amp;H10001, &amp;H10002, &amp;H10002, &amp;H10001, &amp;H10001 pass both loops and return
    ''' True, while a read of &amp;H20004 at any point returns False.
    ''' </summary>
    Private Function WaitingStatusTransition() As Boolean

        Dim sts As Integer = PrgEnv.GetStatus(sPortNo)

        Rem We make sure that the end of printing job
        While sts <> &H10002
            sts = PrgEnv.GetStatus(sPortNo)

            If (sts = &H10008) Or _
                (sts = &H10010) Or _
                (sts = &H20002) Or _
                (sts = &H20004) Or _
                (sts = &H20008) Or _
                (sts = &H20010) Then

                Return False

            End If

            Cx2APIWrapper.Sleep(1000)
            Application.DoEvents()
        End While

        sts = PrgEnv.GetStatus(sPortNo)

        Rem We make sure that the end of printing job
        While sts = &H10002
            sts = PrgEnv.GetStatus(sPortNo)

            If (sts = &H10008) Or _
                (sts = &H10010) Or _
                (sts = &H20002) Or _
                (sts = &H20004) Or _
                (sts = &H20008) Or _
                (sts = &H20010) Then

                Return False

            End If

            Cx2APIWrapper.Sleep(1000)
            Application.DoEvents()
        End While

        'ステータスの検査
        If PrgEnv.GetStatus(sPortNo) <> &H10001 Then
            Return False
        End If

        Return True
    End Function
    Private Sub Button_Print_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Print.Click
        Dim sts As Integer = PrgEnv.GetStatus(sPortNo)
        Dim bRet As Boolean

        Rem  Don't print any more before finishing to memory-output of the last printing 
        If (sts <> &H10001) And (sts <> &H18000) Then
            ' Any status other than &H10001 or &H18000 ignores the click without a message.
            Exit Sub
        End If

        ShowWaitMessage("Printing...")

        Dim i As Integer

        ' Every sample is passed to sPrintCtrl before the resolution and print calls; Button_Print
        ' is enabled only when sBmpSampleTbl is set.
        For i = 0 To sBmpSampleTbl.Length - 1
            sPrintCtrl.AddPrintImage(sBmpSampleTbl(i))
        Next

        ' Resolution index 0 maps to 300, and any other index maps to 600.
        If Me.ComboBox_Resolution.SelectedIndex = 0 Then
            sPrintCtrl.SetResolution(300)
        Else
            sPrintCtrl.SetResolution(600)
        End If


        ' With rotation checked, the unrotated pair is sent first with DoPrint's second argument
        ' True. Clones of both samples, rotated by 180 degrees, are then added for the final
        ' DoPrint below.
        If Me.CheckBox_RotatePrint.Checked Then
            'Wait free buffer is found
            If WaitingForReceiveBuffer() = False Then
                Exit Sub
            End If

            'set parameters
            bRet = sPrintCtrl.SetPanoramaSetting(False, 99.99F)

            sPrintCtrl.DoPrint(Nothing, True)
            Dim bmpRot As Bitmap


            'A5画像を回転
            For i = 0 To sBmpSampleTbl.Length - 1
                ' Cloning leaves sBmpSampleTbl unrotated, so the previews and later prints keep
                ' the original orientation.
                bmpRot = DirectCast(sBmpSampleTbl(i).Clone(), Bitmap)
                ImageModule.ImgRotete180deg(bmpRot)
                sPrintCtrl.AddPrintImage(bmpRot)
            Next

        End If

        'Wait free buffer is found
        If WaitingForReceiveBuffer() = False Then
            Exit Sub
        End If

        'set parameters
        bRet = sPrintCtrl.SetPanoramaSetting(False, 99.99F)

        ' The bRet from the rotation branch has been overwritten, so only this last settings call
        ' decides whether DoPrint and the status wait run. The combined button stays disabled
        ' while the status wait pumps messages.
        Me.Button_ProcAndPrint.Enabled = False

        ' The wait below runs only when the settings call returned True.
        If bRet Then
            sPrintCtrl.DoPrint(Nothing, False)
            WaitingStatusTransition()
        End If

        Me.Button_ProcAndPrint.Enabled = True

        HideWaitMessage()

    End Sub
    Private Sub Button_ProcAndPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ProcAndPrint.Click

        ' Duties are refreshed from the LUT first, so hand-edited Image 1/2 values are overwritten
        ' on this path; a LUT failure stops before anything is processed.
        If SetDutyParameters() = False Then
            Exit Sub
        End If

        ' The combo text sets both the bitmap size used by ProcSampleImage and the paper size sent
        ' to the printer, e.g. 8x12 gives a 3636 x 2448 bitmap with Paper.PAPER_8x12.
        Select Case ComboBox1.Text
            Case "6x8"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_6x8
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_6x8
                sPrintCtrl.SetPprSize(Paper.PAPER_A5)

            Case "8x12"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_8x12
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_8x12
                sPrintCtrl.SetPprSize(Paper.PAPER_8x12)

            Case Else
                Exit Sub

        End Select

        ' PerformClick raises Click only when the button is enabled and visible. Processing
        ' therefore needs a loaded source, and printing runs only if Button_Proc's handler has
        ' enabled Button_Print, which also needs a connected printer.
        Me.Button_Proc.PerformClick()

        Me.Button_Print.PerformClick()


    End Sub

    ''' <summary>
    ''' Fills pos and scale from the numeric controls and calls PP_GetDutyFromLUT with the LUT path.
    ''' It then copies the lhs duty fields into the Image 1 controls and the rhs fields into the
    ''' Image 2 controls; a negative return code is shown and gives False.
    ''' </summary>
    Private Function SetDutyParameters() As Boolean
        Dim res As Integer
        Dim sDutyLUT As ClassPanoramaCommon.StructDutyOfLUTFile

        sDutyLUT.pos = Convert.ToInt32(Numeric_LUTPos.Value)
        sDutyLUT.scale = Convert.ToInt32(Numeric_Scale.Value)
        res = PanoramaModule.PanoEnv.PP_GetDutyFromLUT(sDutyLUT, TextBox_LUTFilename.Text)
        If res < 0 Then
            MsgBox("Failed to get duty from the look-up table file.(Err=" & res.ToString & ")", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
            Rem failed
            Return False
        End If

        ' Assigning a value outside a control's range throws, and the catch returns False;
        ' controls assigned before the failing one keep their new values.
        Try
            Numeric_Img1Y.Value = sDutyLUT.resLhsDutyY
            Numeric_Img1M.Value = sDutyLUT.resLhsDutyM
            Numeric_Img1C.Value = sDutyLUT.resLhsDutyC
            Numeric_Img2Y.Value = sDutyLUT.resRhsDutyY
            Numeric_Img2M.Value = sDutyLUT.resRhsDutyM
            Numeric_Img2C.Value = sDutyLUT.resRhsDutyC
        Catch ex As Exception
            MsgBox(" Got the invalid value from LUT table file.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)
            Return False
        End Try

        Return True

    End Function
    Private Sub Button_SetDutyParam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SetDutyParam.Click

        SetDutyParameters()

    End Sub


    Private Sub Numeric_Img1Y_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Bounds Numeric_LUTPos by the current scale value, the same bound UpdateEnableLUTUtil
        ' applies.
        Numeric_LUTPos.Maximum = Numeric_Scale.Value

    End Sub
    Private Sub TextBox_LUTFilename_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_LUTFilename.TextChanged
        UpdateEnableLUTUtil()
    End Sub
    ''' <summary>
    ''' Runs only while connected. Status and firmware labels refresh on every tick, but button
    ''' states are recomputed only when the firmware text differs from what was shown.
    ''' </summary>
    Private Sub Timer_Mon_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Mon.Tick
        Dim last_ver As String

        If sPrintCtrl.IsConnected <> True Then
            Exit Sub
        End If

        last_ver = Me.Label_FirmVer.Text

        Me.Label_PrinterSts.Text = sPrintCtrl.GetStatusString
        Me.Label_FirmVer.Text = sPrintCtrl.GetFirmwareVer

        If last_ver <> Me.Label_FirmVer.Text Then
            Rem adjust ctrl status for print
            ChangeCtrlButtonProperty()
        End If


    End Sub

    Rem **** Common function ****
    Private Sub ChangeCtrlButtonProperty()
        ' Button_Proc needs only a loaded source, and Button_Print needs processed samples plus a
        ' connection. The combined button needs a source, a connection and an enabled
        ' Numeric_LUTPos, which UpdateEnableLUTUtil enables only when the LUT file exists.
        Dim bEnabled1 As Boolean = False
        Dim bEnabled2 As Boolean = False

        If Not (sBmpSrc Is Nothing) Then
            bEnabled1 = True
        End If

        If (sBmpSampleTbl IsNot Nothing) AndAlso (sPrintCtrl.IsConnected() = True) Then
            bEnabled2 = True
        End If

        Rem 処理ボタン
        Me.Button_Proc.Enabled = bEnabled1

        Rem プリントボタン
        Me.Button_Print.Enabled = bEnabled2
        ' VB's And does not short-circuit, so IsConnected is called even when no source is loaded.
        Me.Button_ProcAndPrint.Enabled = bEnabled1 And sPrintCtrl.IsConnected() And Me.Numeric_LUTPos.Enabled
    End Sub
    ''' <summary>
    ''' Disposes the previous PrgEnv before replacing it, then chooses the class by whether the
    ''' printer name contains CommonDef.PRNTER_NAME_DS820 and by 32/64-bit process. SelectPrinter
    ''' calls it after the dialog and before OpenPort.
    ''' </summary>
    Private Sub InitializeAPI()
        If Cx2APIWrapper.PrgEnv IsNot Nothing Then
            Cx2APIWrapper.PrgEnv.Dispose()
        End If

        If My.Forms.DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
            If CheckEnvironment() = 32 Then
                Cx2APIWrapper.PrgEnv = New ClassForDS820_x86
            Else
                Cx2APIWrapper.PrgEnv = New ClassForDS820_x64
            End If
        ElseIf CheckEnvironment() = 32 Then
            Cx2APIWrapper.PrgEnv = New ClassForDS620_x86
        Else
            Cx2APIWrapper.PrgEnv = New ClassForDS620_x64
        End If

    End Sub
    Private Sub SelectPrinter()
        Dim bEnabled As Boolean = False


        ' The API and port are reinitialised only when the dialog returns OK; on Cancel any
        ' previous connection is kept and the labels below are refreshed from it.
        If My.Forms.DlgPortSelecter.ShowDialog() = DialogResult.OK Then


            InitializeAPI()

            sPrintCtrl.OpenPort(My.Forms.DlgPortSelecter.PrinterName, My.Forms.DlgPortSelecter.PortName)
        End If


        If sPrintCtrl.IsConnected() = True Then
            Rem show printer name
            Me.Label_PrinterName.Text = My.Forms.DlgPortSelecter.PrinterName


            Rem show firmware version
            Me.Label_FirmVer.Text = sPrintCtrl.GetFirmwareVer

            If Not (sBmpSrc Is Nothing) Then
                bEnabled = True
            End If

            Me.Button_ProcAndPrint.Enabled = bEnabled And sPrintCtrl.IsConnected() And Me.Numeric_LUTPos.Enabled

            ' The monitor timer runs only while connected, which matches Timer_Mon_Tick's own
            ' connection check.
            Me.Timer_Mon.Enabled = True
        Else
            Rem show printer name
            Me.Label_PrinterName.Text = "Not connected"

            Rem show firmware version

            Me.Label_FirmVer.Text = "N/A"
            Me.Timer_Mon.Enabled = False
        End If
    End Sub

    Private Sub LoadSourceFile()
        Dim bmpRead As Bitmap
        Dim rect As New Rectangle


        Try
            ' Backslashes are converted to the platform separator before the file is opened.
            bmpRead = DirectCast(Bitmap.FromFile(Me.TextBox_SrcImgFilename.Text.Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)

            rect.X = 0
            rect.Y = 0
            rect.Width = bmpRead.Width
            rect.Height = bmpRead.Height

            If sBmpSrc IsNot Nothing Then
                sBmpSrc.Dispose()
                sBmpSrc = Nothing
                Me.PictureBox_SrcImg.Image = Nothing
            End If
            ' Bitmap.FromFile keeps the file locked until the bitmap is disposed, so the image is
            ' copied to a 32bpp RGB bitmap and the original disposed, freeing the file. The
            ' previous source is released only after the new file has been read.
            sBmpSrc = bmpRead.Clone(rect, System.Drawing.Imaging.PixelFormat.Format32bppRgb)
            ' Portrait images are turned to landscape, e.g. 1200x1800 becomes 1800x1200; square
            ' images stay as they are.
            If bmpRead.Width < bmpRead.Height Then
                Rem rotate Image 90 deg.
                sBmpSrc.RotateFlip(RotateFlipType.Rotate270FlipNone)
            End If

            bmpRead.Dispose()


        Catch ex As Exception
            ' On any failure the message is shown and the current source is dropped, which leaves
            ' Button_Proc disabled after the refresh below.
            MsgBox("Image file read failure.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation)

            If sBmpSrc IsNot Nothing Then
                sBmpSrc.Dispose()
                sBmpSrc = Nothing
            End If
        End Try

        'プレビューに表示

        ImageModule.ImgShowPicture(Me.PictureBox_SrcImg, sBmpSrc)

        ChangeCtrlButtonProperty()
    End Sub

    ''' <summary>
    ''' Disposes each sample and clears both previews; passing False skips the button refresh.
    ''' </summary>
    Private Sub ClearSampleImage(Optional ByVal bUpdateButton As Boolean = True)

        If sBmpSampleTbl Is Nothing Then
            Exit Sub
        End If

        For i As Integer = 0 To sBmpSampleTbl.Length - 1
            If sBmpSampleTbl(i) IsNot Nothing Then
                sBmpSampleTbl(i).Dispose()
            End If
        Next

        sBmpSampleTbl = Nothing

        Me.PictureBox_PanoImg1.Image = Nothing
        Me.PictureBox_PanoImg2.Image = Nothing


        If bUpdateButton = True Then
            ChangeCtrlButtonProperty()
        End If

    End Sub
    ''' <summary>
    ''' Fits the source into one paper-sized bitmap with ImgAdjustSize and clones it twice.
    ''' Pano_ProcDutyYMC then applies the Image 1 duties to the first clone and the Image 2 duties
    ''' to the second.
    ''' </summary>
    Private Sub ProcSampleImage(Optional ByVal bWithPrint As Boolean = False)
        Dim dst As Bitmap
        Dim param As ClassPanoramaCommon.StructDutyImageParam

        ShowWaitMessage("Processing...")

        dst = New Bitmap(PAPER_SIZE_WIDTH, PAPER_SIZE_HEIGHT)

        ClearSampleImage()

        'サイズ指定で黒塗のビットマップイメージ生成
        ImageModule.ImgAdjustSize(dst, sBmpSrc)

        ' ReDim with upper bound 1 gives two slots, indices 0 and 1.
        ReDim sBmpSampleTbl(1)
        sBmpSampleTbl(0) = DirectCast(dst.Clone, Bitmap)
        sBmpSampleTbl(1) = DirectCast(dst.Clone, Bitmap)

        Rem print block
        Rem show selected image 1

        ImageModule.ImgShowPicture(Me.PictureBox_PanoImg1, sBmpSampleTbl(0))
        ImageModule.ImgShowPicture(Me.PictureBox_PanoImg2, sBmpSampleTbl(1))


        ' The size fields are read before dst is disposed; both clones share its dimensions.
        param.srcWidth = CUInt(dst.Width)
        param.srcHeight = CUInt(dst.Height)
        dst.Dispose()
        param.dutyY = Convert.ToDouble(Me.Numeric_Img1Y.Value)
        param.dutyM = Convert.ToDouble(Me.Numeric_Img1M.Value)
        param.dutyC = Convert.ToDouble(Me.Numeric_Img1C.Value)

        '画像処理フィルタによる色補正
        Dim ret As Integer
        ret = Pano_ProcDutyYMC(sBmpSampleTbl(0), param)

        ' The second image is processed only if the first succeeded, so ret holds the code of
        ' whichever call failed when the message below is shown.
        If ret >= 0 Then
            'フィルタをかけたイメージを表示
            ImageModule.ImgShowPicture(Me.PictureBox_PanoImg1, sBmpSampleTbl(0))

            param.dutyY = Convert.ToDouble(Me.Numeric_Img2Y.Value)
            param.dutyM = Convert.ToDouble(Me.Numeric_Img2M.Value)
            param.dutyC = Convert.ToDouble(Me.Numeric_Img2C.Value)

            '画像処理フィルタによる色補正
            ret = Pano_ProcDutyYMC(sBmpSampleTbl(1), param)

            If ret >= 0 Then

                'フィルタをかけたイメージを表示
                ImageModule.ImgShowPicture(Me.PictureBox_PanoImg2, sBmpSampleTbl(1))

            End If

        End If

        '処理中メッセージウィンドウ非表示
        HideWaitMessage()

        '失敗していればメッセージを表示
        If ret < 0 Then
            MsgBox("Failed in panorama image process. (Code " + ret.ToString + ")")
        End If

    End Sub

    ''' <summary>
    ''' DoEvents and Update let the message window and this form paint before the long synchronous
    ''' work that follows blocks the UI thread.
    ''' </summary>
    Private Sub ShowWaitMessage(ByRef msgStr As String)

        FormWaitMsg.Label_Msg.Text = msgStr
        FormWaitMsg.Show()

        Application.DoEvents()

        Me.Update()

    End Sub

    Private Sub HideWaitMessage()

        FormWaitMsg.Hide()

        Me.Update()

    End Sub

    ''' <summary>
    ''' The LUT controls are enabled only when the LUT path names an existing file. Numeric_LUTPos's
    ''' maximum then follows the scale, e.g. 600 after LoadReg.
    ''' </summary>
    Private Sub UpdateEnableLUTUtil()
        Dim state_enable As Boolean = False

        If IO.File.Exists(Me.TextBox_LUTFilename.Text) Then
            Me.Button_SetDutyParam.Enabled = True
            Me.Numeric_LUTPos.Enabled = True
            Me.Numeric_Scale.Enabled = True

            Numeric_LUTPos.Maximum = Numeric_Scale.Value

            If Not (sBmpSrc Is Nothing) Then
                state_enable = True
            End If

            Me.Button_ProcAndPrint.Enabled = state_enable And sPrintCtrl.IsConnected() And Me.Numeric_LUTPos.Enabled

        Else
            Me.Button_SetDutyParam.Enabled = False
            Me.Numeric_LUTPos.Enabled = False
            Me.Numeric_Scale.Enabled = False
            Me.Button_ProcAndPrint.Enabled = False
        End If
    End Sub

    Private Sub Numeric_LUTPos_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Numeric_LUTPos.KeyUp
        ' Clamps the value into Minimum..Maximum after keyboard entry.
        If Numeric_LUTPos.Value > Numeric_LUTPos.Maximum Then
            Numeric_LUTPos.Value = Numeric_LUTPos.Maximum
        End If
        If Numeric_LUTPos.Value < Numeric_LUTPos.Minimum Then
            Numeric_LUTPos.Value = Numeric_LUTPos.Minimum
        End If
    End Sub

    ''' <summary>
    ''' Major OS version written by CheckEnvironment, or OSV_NotCompatible (0) when the platform is
    ''' not Win32NT.
    ''' </summary>
    Public OS_Version As Integer ' windows OS version

    Public Const OSV_NotCompatible As Integer = 0
    Public Const OSV_Vista As Integer = 6
    Public Const OSV_Win10 As Integer = 10

    ''' <summary>
    ''' Returns the bitness of the running process, not of the OS: an IntPtr.Size of 4 gives 32,
    ''' otherwise 64. It also records OS_Version as a side effect.
    ''' </summary>
    Public Function CheckEnvironment() As Integer
        Dim os As OperatingSystem = Environment.OSVersion

        ' Get the operating system platform.
        If os.Platform = PlatformID.Win32NT Then
            OS_Version = os.Version.Major
        Else

            OS_Version = OSV_NotCompatible
        End If

        If IntPtr.Size = 4 Then
            Return 32
        Else
            Return 64
        End If

    End Function

End Class
