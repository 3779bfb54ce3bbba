' Main MDI window of a printer maintenance tool. At startup it checks the process environment and
' restores saved folders. It then scans the installed printers for those on a USB port, lets the
' user pick one when several exist, and connects through CvInitialize and RegisterPrinterName,
' storing the handle and port name in GetCvPort. Menu handlers open the maintenance forms, send
' .cwd data files or a .s firmware file to the printer, open .jpg/.bmp images in child frames and
' print the active image scaled to the page. The last-used folders FilePath1 (images) and
' FilePath2 (data and firmware) are shared across handlers and saved with the window bounds on
' close.
Option Strict Off
Option Explicit On
Friend Class frmMain

    ''' <summary>
    ''' Passed to OpenFileDialog.Multiselect in mnuCtlWriteData_Click, so several .cwd files can be
    ''' sent in one run.
    ''' </summary>
    Private Const cwdMultiSelect As Boolean = True

	''' <summary>
	''' Rescans the printers and, after the user confirms the port dialog, reconnects to the printer
	''' at GetCvPort.Printeridx. CvPort and PrinterPortName change only when both CvInitialize and
	''' RegisterPrinterName succeed, so a failed attempt leaves the previous connection fields in
	''' place.
	''' </summary>
	Public Sub mnuPortSetting_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPortSetting.Click
        Dim buffer As String
        Dim ret As Integer
        Dim portName As String
        ' The count is reset before the scan so that PrinterName is refilled from index 0.
        GetCvPort.PrinterNum = 0
        For Each portName In Printing.PrinterSettings.InstalledPrinters
            buffer = GetCvPort.GetPortName(portName)
            If buffer <> "" Then
                ' Only printers whose port name contains "USB" (a case-sensitive IndexOf) are
                ' kept; for example a port named "USB001" qualifies, while a port without that
                ' text does not.
                If buffer.IndexOf("USB") >= 0 Then
                    GetCvPort.PrinterName(GetCvPort.PrinterNum) = portName
                    GetCvPort.PrinterNum += 1S
                End If
            End If
        Next

        ' With no USB printer the dialog is never shown and the existing connection fields are
        ' untouched.
        If GetCvPort.PrinterNum = 0 Then
            MsgBox("A usable printer is not connected or the power is not on.")
            Exit Sub
        End If

        If frmPortSetting.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If


        buffer = GetCvPort.GetPortName(GetCvPort.PrinterName(GetCvPort.Printeridx))
        ' A negative return is treated as failure; a non-negative value is the handle that is
        ' registered and then stored as CvPort.
        ret = DS820Stat.CvInitialize(buffer)
        If ret < 0 Then
            MsgBox("Initialize Error." & vbCrLf & "Please check the suitability of the printer and the application.")
        Else
            ' Registration results of zero or below count as failure.
            If DS820Stat.RegisterPrinterName(ret, GetCvPort.PrinterName(GetCvPort.Printeridx)) <= 0 Then
                MsgBox("Initialize Error(internal)." & vbCrLf & "Please check the suitability of the printer and the application.")
            Else
                GetCvPort.CvPort = ret
                GetCvPort.PrinterPortName = buffer
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the fixed menu layout once startup has finished. The user maintenance items and the
    ''' CX2W error log item are shown and the CX2 error log item is hidden. The developer-tool menu
    ''' is disabled and hidden, and each of its listed items is hidden too.
    ''' </summary>
    Private Sub mnuSetMenuSetting()

        mnuCtlWriteData.Visible = True
        mnuVersionChk.Visible = True

        mnuPrinterStatus.Visible = True
        mnuROMVersion.Visible = True
        mnuRibbonStatus.Visible = True
        mnuOptionPrintSheetsCounter.Visible = True

        mnuOptionSetupHeadRank.Visible = True
        mnuOptionSetupHeatRank.Visible = True
        mnuOptionSetupColorSensor.Visible = True
        mnuOptionSetupPSerial.Visible = True
        mnuOptionSetupStandbyTime.Visible = True
        mnuOptionMechanismAdjustment.Visible = True
        mnuOptionMotorAdjustment.Visible = True
        mnuOptionSetupUSBiSerial.Visible = True
        mnuOptionSetupEndKeepMode.Visible = True
        mnuOptionSensorMonitor.Visible = True
        mnuOptionFlashProgram.Visible = True

        mnuOptionErrorLogCX2.Visible = False
        mnuOptionErrorLogCX2W.Visible = True

        mnuDevTool.Enabled = False
        mnuDevTool.Visible = False
        mnuDevToolPanelPosition.Visible = False
        mnuDevToolSetupUSBiSerial.Visible = False
        mnuDevToolSetupSystemTime.Visible = False
        mnuDevToolDevloperLogCX2.Visible = False
        mnuDevToolDevloperLogCX2W.Visible = False
        mnuDevToolSensorMonitor.Visible = False
        mnuDevToolPageCountMonitor.Visible = False
        mnuDevToolSColorSensorAdjust.Visible = False
        mnuDevToolHeadCorrectionSetting.Visible = False

    End Sub

    Public Sub mnuFileExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileExit.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Sends one or more .cwd files to the printer in selection order and shows progress in a
    ''' modeless frmProgress. For each file it first passes the upper-cased file name to
    ''' PRINTER_TBLW_Version, and only if that succeeds sends the file with PRINTER_TBLW_AllData. A
    ''' failure at either step shows a message and moves on to the next file without advancing the
    ''' progress bar.
    ''' </summary>
    Public Sub mnuCtlWriteData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuCtlWriteData.Click
        ' Any runtime error, including one inside the loop, jumps to LABEL_END, which closes the
        ' progress window and reports a file error.
        On Error GoTo LABEL_END

        Dim file_count As Integer
        Dim str(1) As String
        Dim i As Integer
        Dim f_name As FNStructType

        Dim progress As New frmProgress

        With OpenFileDialog1
            .Title = "Write data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.cwd|*.cwd"
            .Multiselect = cwdMultiSelect
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                file_count = .FileNames.Length
                ReDim str(.FileNames.Length - 1)
                ' Clone gives the loop its own array of the selected paths, so str(0) through
                ' str(file_count - 1) are valid.
                str = CType(.FileNames.Clone, String())
            Else
                Exit Sub
            End If
        End With

        'Progressbar
        progress.Text = "Progress Write from files"
        progress.ProgressMsg = String.Format("Send {0} / {1} files.", 0, file_count)
        progress.ProgressValue = 0
        progress.Show()

        For i = 0 To file_count - 1
            ' IsAborting is checked only at the start of each file, so a file already being sent
            ' is finished before the loop stops.
            If progress.IsAborting Then
                Exit For
            End If
            ' f_name is overwritten for each file; after the loop it holds the last parsed file,
            ' whose folder becomes FilePath2.
            ParseFileName(str(i), f_name)
            StatusStrip1.Items.Add("SENDING!")
            StatusStrip1.Update()
            Update()
            If Not PRINTER_TBLW_Version(UCase(f_name.Name)) Then
                MsgBox("Printer not responding")
                StatusStrip1.Items.Clear()
            Else

                If Not PRINTER_TBLW_AllData(str(i)) Then
                    MsgBox("Printer not responding")
                    StatusStrip1.Items.Clear()
                Else
                    ' Progress advances only on success, so after a failed file the count shown is
                    ' lower than the number of files attempted.
                    cwdPrgressUpdate(progress, i + 1, file_count)
                    StatusStrip1.Items.Clear()
                    Update()
                    ' DoEvents lets the progress window process input between files.
                    System.Windows.Forms.Application.DoEvents()
                End If
            End If
        Next
        progress.Close()
        progress.Dispose()

        StatusStrip1.Items.Clear()
        FilePath2 = f_name.path
        Exit Sub

' Error path: the progress form is closed and disposed here too, so it does not stay open after a
' failure.
LABEL_END:
        progress.Close()
        progress.Dispose()
        MsgBox("FileOpen Error")
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Brings the progress form forward, updates its text and sets the bar to the percentage of
    ''' files sent. For example, 3 of 4 files gives CInt(300 / 4) = 75. endValue must be non-zero;
    ''' this holds because the only caller runs inside a loop that executes only when at least one
    ''' file was chosen.
    ''' </summary>
    Private Sub cwdPrgressUpdate(ByRef progress As frmProgress, ByVal currentValue As Integer, ByVal endValue As Integer)
        progress.Activate()
        progress.ProgressMsg = String.Format("Send {0} / {1} files.", currentValue, endValue)
        progress.ProgressValue = CInt((currentValue * 100) / endValue)
        progress.Update()
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Public Sub mnuVersionChk_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuVersionChk.Click
        frmChecksum.Show()
        frmChecksum.Activate()
    End Sub

    Public Sub mnuWindowCascade_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuWindowCascade.Click
        LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)

    End Sub

    Public Sub mnuHelpAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuHelpAbout.Click
        frmAbout.Show()
        frmAbout.Activate()

    End Sub

    Public Sub mnuPrinterStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuPrinterStatus.Click
        frmPrinterStatus.Show()
        frmPrinterStatus.Activate()
    End Sub

    Public Sub mnuRibbonStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuRibbonStatus.Click
        frmRibbonStatus.Show()
        frmRibbonStatus.Activate()
    End Sub

    Public Sub mnuROMVersion_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuROMVersion.Click

        frmROMVersion.Show()
        frmROMVersion.Activate()
    End Sub

    Public Sub mnuOptionPrintSheetsCounter_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionPrintSheetsCounter.Click
        frmPrintSheetsCounter.Show()
        frmPrintSheetsCounter.Activate()

    End Sub

    Public Sub mnuOptionSetupHeatRank_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSetupHeatRank.Click
        frmSetupHeatRank.Show()
        frmSetupHeatRank.Activate()
    End Sub

    Public Sub mnuOptionSetupPSerial_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSetupPSerial.Click
        frmSetupSerialNo.Show()
        frmSetupSerialNo.Activate()

    End Sub

    Public Sub mnuOptionMechanismAdjustment_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionMechanismAdjustment.Click
        frmMechanismAdjustment.Show()
        frmMechanismAdjustment.Activate()

    End Sub

    Public Sub mnuOptionSensorMonitor_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionSensorMonitor.Click
        frmSensorMonitorC.Show()
        frmSensorMonitorC.Activate()

    End Sub

    ''' <summary>
    ''' Asks for a .s firmware file, then updates the flash in two ordered steps.
    ''' PRINTER_FWUPD_FLASH_REWRITE must succeed before PRINTER_FW sends the file; if the first step
    ''' fails, a no-response message is shown and nothing is sent.
    ''' </summary>
    Public Sub mnuOptionFlashProgram_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuOptionFlashProgram.Click
        Dim str As String
        Dim fname As FNStructType


        With OpenFileDialog1
            .Title = "ROM Data"
            .InitialDirectory = FilePath2
            .FileName = ""
            .Filter = "*.s|*.s"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                str = .FileName
                ' An OK result with an empty file name is treated the same as Cancel.
                If str = "" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With

        ParseFileName(str, fname)

        StatusStrip1.Items.Add("SENDING!")
        StatusStrip1.Update()
        Update()
        If PRINTER_FWUPD_FLASH_REWRITE() Then
            If Not PRINTER_FW(str) Then
                MsgBox("Error!")
            End If
        Else
            MsgBox("Printer not responding")
        End If
        ' The "SENDING!" status item is cleared on every path once the dialog has been confirmed.
        StatusStrip1.Items.Clear()
        ' FilePath2 is updated even when the update failed, so the next data or firmware dialog
        ' opens in this folder.
        FilePath2 = fname.path

    End Sub

    ''' <summary>
    ''' Persists the window bounds and both last-used folders with SaveSetting under the application
    ''' title; frmMain_Load reads Path1 and Path2 back from the same keys.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Bounds are skipped while minimized, because a minimized window's Left, Top, Width and
        ' Height are not its normal bounds.
        If WindowState <> FormWindowState.Minimized Then
            SaveSetting(My.Application.Info.Title, "Settings", "MainLeft", CType(Left, String))
            SaveSetting(My.Application.Info.Title, "Settings", "MainTop", CType(Top, String))
            SaveSetting(My.Application.Info.Title, "Settings", "MainWidth", CType(Width, String))
            SaveSetting(My.Application.Info.Title, "Settings", "MainHeight", CType(Height, String))

        End If

        SaveSetting(My.Application.Info.Title, "Path", "Path1", FilePath1)
        SaveSetting(My.Application.Info.Title, "Path", "Path2", FilePath2)

    End Sub

    ''' <summary>
    ''' Startup sequence: checks the environment, restores the last folders, then loops until a
    ''' printer connection is made or the user chooses Ignore. Abort, or any exception, ends the
    ''' process with End.
    ''' </summary>
    Private Sub frmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim ret As Short
        Dim buffer As String
        Dim maxPrinterNum As Integer
        Dim portName As String

        Try

            Me.Text = "DS2W-Tools"
            Me.Icon = My.Resources.DS2W_Tools_Icon

            mnuOptionErrorLogCX2.Text = "Error Log DP-DS620(&G)..."
            mnuOptionErrorLogCX2W.Text = "Error Log DP-DS820(&G)..."
            mnuDevToolDevloperLogCX2.Text = "Developer Log DP-DS620(&L)..."
            mnuDevToolDevloperLogCX2W.Text = "Developer Log DP-DS820(&L)..."

            ' The title is marked as the 64-bit build, matching the check in CheckSupportable.
            Me.Text = Me.Text & " (x64)"

            ' End terminates the whole application at once, so the main window never appears when
            ' the environment check fails.
            If CheckSupportable() = False Then
                End
            End If

            ChDir(My.Application.Info.DirectoryPath)

            ' Defaults are no image folder, and the application folder for data and firmware
            ' files.
            FilePath1 = GetSetting(My.Application.Info.Title, "Path", "Path1", "")
            FilePath2 = GetSetting(My.Application.Info.Title, "Path", "Path2", My.Application.Info.DirectoryPath)

            Do
                GetCvPort.PrinterNum = 0
                For Each portName In Printing.PrinterSettings.InstalledPrinters
                    buffer = GetCvPort.GetPortName(portName)
                    If buffer <> "" Then
                        If buffer.IndexOf("USB") >= 0 Then
                            GetCvPort.PrinterName(GetCvPort.PrinterNum) = portName
                            GetCvPort.PrinterNum += 1S
                        End If
                    End If
                Next
                maxPrinterNum = GetCvPort.PrinterNum

                ' ret is reset on each pass, so the Ignore test below reacts only to this pass's
                ' no-printer dialog.
                ret = 0S
                If GetCvPort.PrinterNum = 0S Then
                    ' MsgBox returns the MsgBoxResult value: 3 is Abort (end the program), 4 is
                    ' Retry (rescan) and 5 is Ignore (continue without initializing a printer).
                    ret = CShort(MsgBox("A usable printer is not connected or the power is not on.", MsgBoxStyle.AbortRetryIgnore))
                    If ret = 4S Then
                        'Retry
                        GoTo LABEL_RETRY
                    ElseIf ret = 3S Then
                        End
                    End If
                End If

                If ret = 5S Then
                    GoTo LABEL_IGNORE
                End If

                ' Zero printers never reach this point, because every answer to the dialog above
                ' jumps or ends. With several USB printers the selection dialog is reused with a
                ' temporary title and then restored; with exactly one, index 0 is chosen directly.
                If GetCvPort.PrinterNum > 1S Then
                    frmPortSetting.Text = "Select printer"
                    frmPortSetting.ShowDialog()
                    frmPortSetting.Text = "Port setting"
                Else
                    GetCvPort.Printeridx = 0
                End If

                buffer = GetCvPort.GetPortName(GetCvPort.PrinterName(GetCvPort.Printeridx))
                ' PrinterPortName and CvPort are stored before the result is checked, so after
                ' Ignore on a failed initialization they keep those values.
                GetCvPort.PrinterPortName = buffer
                ' An exception from CvInitialize is reported and ends the program without offering
                ' Retry.
                Try
                    GetCvPort.CvPort = DS820Stat.CvInitialize(buffer)
                Catch ex As Exception

                    MsgBox(ex.Message)
                    End
                End Try
                ' Same answer codes as above: Retry rescans, Abort ends, and Ignore falls through
                ' to LABEL_IGNORE.
                If GetCvPort.CvPort < 0 Then
                    ret = CShort(MsgBox("Initialize Error." & vbCrLf & "Please check the suitability of the printer and the application.", MsgBoxStyle.AbortRetryIgnore))
                    If ret = 4S Then
                        'Retry
                        GoTo LABEL_RETRY
                    ElseIf ret = 3S Then
                        End
                    End If
                Else
                    If DS820Stat.RegisterPrinterName(GetCvPort.CvPort, GetCvPort.PrinterName(GetCvPort.Printeridx)) <= 0 Then
                        ret = CShort(MsgBox("Initialize Error(Internal)." & vbCrLf & "Please check the suitability of the printer and the application.", MsgBoxStyle.AbortRetryIgnore))
                        If ret = 4S Then
                            'Retry
                            GoTo LABEL_RETRY
                        ElseIf ret = 3S Then
                            End
                        End If

                    End If
                End If

' LABEL_IGNORE leaves the loop, and a successful connection also falls through to here.
' LABEL_RETRY sits at the bottom of the loop body, so jumping to it starts the next pass with a
' fresh printer scan.
LABEL_IGNORE:
                Exit Do

LABEL_RETRY:

            Loop

            ' Menus are configured only after the loop ends, whether the printer was connected or
            ' the user chose Ignore.
            mnuSetMenuSetting()


        Catch ex As Exception
            ' Any other exception during startup is reported as a missing printer installation and
            ' ends the process.
            MsgBox("DP-DS820 Printer is not installed.")
            End
        End Try

    End Sub

    ''' <summary>
    ''' Opens a .jpg or .bmp file in a new image frame. On Error GoTo xx makes any failure, such as
    ''' an unreadable image, end the handler silently without updating FilePath1.
    ''' </summary>
    Public Sub mnuFileOpen_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFileOpen.Click
        On Error GoTo xx

        Dim str As String
        Dim frm As frmImageFrame
        Dim F_Name As FNStructType

        With OpenFileDialog1
            .Title = "Open"
            .InitialDirectory = FilePath1
            .FileName = ""
            .Filter = "*.jpg|*.jpg|*.bmp|*.bmp"
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                str = .FileName
                If str = "" Then
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        End With

        ParseFileName(str, F_Name)

        frm = New frmImageFrame

        With frm
            .F_Name = str
            ' Both branches do the same work. A Type that matches neither exact lowercase string
            ' leaves the frame shown with no image and its default title.
            If F_Name.Type = "bmp" Then
                .PictureBox1.Image = System.Drawing.Image.FromFile(str)
                .Text = F_Name.Name
            ElseIf F_Name.Type = "jpg" Then
                .PictureBox1.Image = System.Drawing.Image.FromFile(str)
                .Text = F_Name.Name
            End If
            .Show()
        End With
        ' The folder is remembered only after the frame has been shown.
        FilePath1 = F_Name.path

xx:
    End Sub

    Public Sub mnuFilePrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles mnuFilePrint.Click

        ' A fresh PrintDocument is built for each request, with pd_PrintPage as its page handler,
        ' and it is disposed whether or not the user confirmed the dialog.
        Dim pd As New Printing.PrintDocument
        AddHandler pd.PrintPage, AddressOf pd_PrintPage
        PrintDialog1.Document = pd
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            pd.Print()
        End If
        pd.Dispose()
    End Sub

    ''' <summary>
    ''' Cancels printing unless the active MDI child is a frmImageFrame with an image loaded.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim frm As frmImageFrame = _
             TryCast(ActiveMdiChild, frmImageFrame)
        If frm Is Nothing OrElse frm.PictureBox1.Image Is Nothing Then
            e.Cancel = True
            Exit Sub
        End If
        Dim bmp As Image = frm.PictureBox1.Image

        Dim space_w As Single
        Dim space_h As Single
        Dim img_left As Single
        Dim img_top As Single
        Dim new_w As Single
        Dim new_h As Single

        ' The image is first scaled to the page height. If that leaves it narrower than the page,
        ' it is rescaled to the page width instead, so it always covers the whole page and any
        ' overflow is centred off the edges. Example: page 850x1100 and image 500x1000 give c =
        ' 1.1 and width 550 < 850, so c becomes 1.7 and the size becomes 850x1700. It is drawn at
        ' top -300, cropping 300 units at the top and the bottom.
        Dim c As Single = e.PageBounds.Height / bmp.Height
        new_w = bmp.Width * c
        new_h = bmp.Height * c

        If new_w < e.PageBounds.Width Then
            c = e.PageBounds.Width / bmp.Width
            new_w = bmp.Width * c
            new_h = bmp.Height * c

        End If


        ' A negative space value means the scaled image is larger than the page on that axis;
        ' halving it centres the overflow.
        space_w = e.PageBounds.Width - new_w
        space_h = e.PageBounds.Height - new_h
        img_left = space_w / 2.0!
        img_top = space_h / 2.0!
        e.Graphics.DrawImage(bmp, img_left, img_top, new_w, new_h)

        ' Each print job has exactly one page.
        e.HasMorePages = False
    End Sub

    ''' <summary>
    ''' Clears all CWD data after an OK/Cancel confirmation; a negative result from
    ''' PRINTER_MNTR_Clear is reported as an error.
    ''' </summary>
    Private Sub ClearCWDDataCToolStripMenuItem_Click(sender As Object, e As EventArgs)
        If MsgBox("Clear all CWD data. OK?", MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
            ' Clear all CWD data.
            If PRINTER_MNTR_Clear() < 0 Then
                MsgBox("Error occurred in clear CWD data.")
            End If
        End If
    End Sub

    ''' <summary>
    ''' This handler and the ones after it set MdiParent before showing their form, so the form
    ''' opens inside this window and takes part in Cascade. The earlier handlers show their forms
    ''' without setting MdiParent here.
    ''' </summary>
    Private Sub MotorAdjustmentMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuOptionMotorAdjustment.Click

        ' Show Motor Adjustment form
        frmMotorAdjustment.MdiParent = Me
        frmMotorAdjustment.Show()
        frmMotorAdjustment.Activate()

    End Sub

    Private Sub SetupOfStandbyModeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles mnuOptionSetupStandbyTime.Click

        ' Show SetupOfStandbyMode form
        frmSetupStandbyMode.MdiParent = Me
        frmSetupStandbyMode.Show()
        frmSetupStandbyMode.Activate()

    End Sub

    Private Sub mnuDevToolSetupHeadRank_Click(sender As Object, e As EventArgs)

        ' Show SetupHeadRank form
        frmSetupHeadRank.MdiParent = Me
        frmSetupHeadRank.Show()
        frmSetupHeadRank.Activate()

    End Sub

    Private Sub mnuOptionSetupColorSensor_Click(sender As Object, e As EventArgs) Handles mnuOptionSetupColorSensor.Click

        ' Show Color Sensor Adjustment form
        frmColorSensorAdjustmentC.MdiParent = Me
        frmColorSensorAdjustmentC.Show()
        frmColorSensorAdjustmentC.Activate()

    End Sub

    Private Sub mnuOptionSetupEndKeepMode_Click(sender As Object, e As EventArgs) Handles mnuOptionSetupEndKeepMode.Click

        ' Show SetupEndKeepMode form
        frmSetupEndKeepMode.MdiParent = Me
        frmSetupEndKeepMode.Show()
        frmSetupEndKeepMode.Activate()


    End Sub

    Private Sub mnuOptionSetupHeadRank_Click(sender As Object, e As EventArgs) Handles mnuOptionSetupHeadRank.Click

        ' Show SetupHeadRank form
        frmSetupHeadRank.MdiParent = Me
        frmSetupHeadRank.Show()
        frmSetupHeadRank.Activate()

    End Sub

    Private Sub mnuOptionSetupUSBiSerial_Click(sender As Object, e As EventArgs) Handles mnuOptionSetupUSBiSerial.Click

        ' Show Use SerialNo form
        frmUseSerialNo.MdiParent = Me
        frmUseSerialNo.Show()
        frmUseSerialNo.Activate()

    End Sub

    Private Sub mnuDevToolPanelPosition_Click(sender As Object, e As EventArgs) Handles mnuDevToolPanelPosition.Click
        ' Show Setup PanelPosition form
        frmSetupPanelPos.MdiParent = Me
        frmSetupPanelPos.Show()
        frmSetupPanelPos.Activate()

    End Sub

    ''' <summary>
    ''' Shares the frmUseSerialNo default instance with the Option menu item, so either entry brings
    ''' up the same form.
    ''' </summary>
    Private Sub mnuDevToolSetupUSBiSerial_Click(sender As Object, e As EventArgs) Handles mnuDevToolSetupUSBiSerial.Click
        ' Show Use SerialNo form
        frmUseSerialNo.MdiParent = Me
        frmUseSerialNo.Show()
        frmUseSerialNo.Activate()
    End Sub

    ''' <summary>
    ''' The DS820 and plain frmPrinterLog forms are separate default instances, one for each
    ''' developer log menu item.
    ''' </summary>
    Private Sub mnuDevToolDevloperLogCX2W_Click(sender As Object, e As EventArgs) Handles mnuDevToolDevloperLogCX2W.Click
        ' Show Developer Log form
        frmPrinterLog_DS820.MdiParent = Me
        frmPrinterLog_DS820.Show()
        frmPrinterLog_DS820.Activate()
    End Sub

    Private Sub mnuDevToolDevloperLogCX2_Click(sender As Object, e As EventArgs) Handles mnuDevToolDevloperLogCX2.Click
        ' Show Developer Log form
        frmPrinterLog.MdiParent = Me
        frmPrinterLog.Show()
        frmPrinterLog.Activate()
    End Sub


    Private Sub mnuDevToolSensorMonitorWithGraphM_Click(sender As Object, e As EventArgs) Handles mnuDevToolSensorMonitor.Click
        ' Show Sensor Monitor with Graph form
        frmSensorMonitor.MdiParent = Me
        frmSensorMonitor.Show()
        frmSensorMonitor.Activate()

    End Sub

    Private Sub mnuDevToolPageCountMonitorG_Click(sender As Object, e As EventArgs) Handles mnuDevToolPageCountMonitor.Click
        ' Show Page Count Monitor form
        frmPageCountMonitor.MdiParent = Me
        frmPageCountMonitor.Show()
        frmPageCountMonitor.Activate()

    End Sub

    Private Sub mnuDevToolColorSensorAdjustmentC_Click(sender As Object, e As EventArgs) Handles mnuDevToolSColorSensorAdjust.Click
        ' Show Color Sensor Adjustment form
        frmColorSensorAdjustment.MdiParent = Me
        frmColorSensorAdjustment.Show()
        frmColorSensorAdjustment.Activate()

    End Sub

    Private Sub mnuDevToolHeadCorrectionH_Click(sender As Object, e As EventArgs) Handles mnuDevToolHeadCorrectionSetting.Click
        ' Show Head Correction Setting form
        frmHeadCorrection.MdiParent = Me
        frmHeadCorrection.Show()
        frmHeadCorrection.Activate()
    End Sub

    Private Sub mnuDevToolSetupOfCWDDataW_Click(sender As Object, e As EventArgs) Handles mnuDevToolSetupOfCWDDataW.Click
        ' Show Setup of CWD data form
        frmSetupCWD_DS820.MdiParent = Me
        frmSetupCWD_DS820.Show()
        frmSetupCWD_DS820.Activate()
    End Sub

    Private Sub mnuDevToolSetupSystem_Click(sender As Object, e As EventArgs) Handles mnuDevToolSetupSystemTime.Click
        ' Show Setup of System Time form
        frmSetupSystemTime.MdiParent = Me
        frmSetupSystemTime.Show()
        frmSetupSystemTime.Activate()
    End Sub

    ''' <summary>
    ''' The DS820 and plain error log forms likewise have separate menu items; only the CX2W item is
    ''' made visible by mnuSetMenuSetting.
    ''' </summary>
    Private Sub mnuOptionErrorLogCX2W_Click(sender As Object, e As EventArgs) Handles mnuOptionErrorLogCX2W.Click
        ' Show Error Log form of DS-820
        frmPrinterLogC_DS820.MdiParent = Me
        frmPrinterLogC_DS820.Show()
        frmPrinterLogC_DS820.Activate()
    End Sub

    Private Sub mnuOptionErrorLogCX2_Click(sender As Object, e As EventArgs) Handles mnuOptionErrorLogCX2.Click
        ' Show Error Log form of DS-620
        frmPrinterLogC.MdiParent = Me
        frmPrinterLogC.Show()
        frmPrinterLogC.Activate()
    End Sub

    ''' <summary>
    ''' Returns False, after a message, only when both environment variables are missing or equal to
    ''' "x86". A 32-bit process on 64-bit Windows has PROCESSOR_ARCHITEW6432 set, for example to
    ''' "AMD64", and a 64-bit process has PROCESSOR_ARCHITECTURE set, for example to "AMD64", so in
    ''' both of those cases the function returns True.
    ''' </summary>
    Private Function CheckSupportable() As Boolean

        Dim IsWow64 As Boolean = False
        Dim envString As String

        envString = Environment.GetEnvironmentVariable("PROCESSOR_ARCHITECTURE")
        If envString Is Nothing OrElse envString = "x86" Then
            envString = Environment.GetEnvironmentVariable("PROCESSOR_ARCHITEW6432")
            If envString Is Nothing OrElse envString = "x86" Then
                IsWow64 = True
            End If
        End If
        If IsWow64 = True Then
            MsgBox("This application for 64bit version." + vbCrLf + "Please use the 32bit version in this environment.")
            Return False
        End If
        Return True
    End Function


End Class
