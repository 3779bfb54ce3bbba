' Implements a Windows Forms front end that loads one image, cuts it into printer-sized tiles and
' sends those tiles one after another as a panorama print job. Settings live in the current user's
' registry: LoadReg fills the form at start-up and after a printer change, and StoreReg writes
' them back on exit. A print runs in this order: SetPaperSizeInformation, then once per copy
' CheckPanoramaEnable, DevidePanoramaImage, MakePanoramaImage and WaitingStatusTransition. sBmpSrc
' holds the loaded image and sBmpPanoramaTbl holds the tiles; any parameter change discards the
' tiles. The wait loops poll about once a second and call Application.DoEvents, so the cancel
' button can set xPrint_Cancel while they run.
Imports Microsoft.Win32
Imports System.IO

Public Class FormPanoramaApp
    'マクロ定数
    Private Const REGKEY_STR As String = "Software\PanoramaSampleApp"
    ''' <summary>
    ''' Width and height pairs for each paper choice. SetPaperSizeInformation copies one pair into
    ''' PAPER_SIZE_WIDTH/PAPER_SIZE_HEIGHT, which then set the size of every tile bitmap and the
    ''' target size for division.
    ''' </summary>
    Private Const PAPER_SIZE_WIDTH_6x8 As Integer = 2436
    Private Const PAPER_SIZE_HEIGHT_6x8 As Integer = 1844
    Private Const PAPER_SIZE_WIDTH_8x10 As Integer = 3036
    Private Const PAPER_SIZE_HEIGHT_8x10 As Integer = 2448
    Private Const PAPER_SIZE_WIDTH_8x12 As Integer = 3636
    Private Const PAPER_SIZE_HEIGHT_8x12 As Integer = 2448
    Private Const PAPER_SIZE_WIDTH_A4 As Integer = 3544
    Private Const PAPER_SIZE_HEIGHT_A4 As Integer = 2560
    'OS Version
    Public Const OSV_NotCompatible As Integer = &H0
    Public Const OSV_Vista As Integer = &H6
    Public Const OSV_Win10 As Integer = &HA
    'メンバー変数
    Private PAPER_SIZE_WIDTH As Integer = PAPER_SIZE_WIDTH_6x8
    Private PAPER_SIZE_HEIGHT As Integer = PAPER_SIZE_HEIGHT_6x8
    ''' <summary>
    ''' Upper bound in dots per inch for the loaded image, on both axes. AdjustResolution scales
    ''' larger images down to this value.
    ''' </summary>
    Private RESOLUTION_LIMIT As Single = 600
    ''' <summary>
    ''' A plain field, not a control. It is multiplied by 300 into an integer overlap for division
    ''' and tile processing (2.0 gives 600), and it is also passed unscaled to SetPanoramaSetting.
    ''' </summary>
    Private Numeric_OverlapWidth As Single = 2.0
    ''' <summary>
    ''' Controls whether any temperature/humidity correction is applied. When it is False,
    ''' SetEnvironmentCorrection returns 0 without calling Pano_SetCorrectionParam, and the sensor
    ''' labels show "--".
    ''' </summary>
    Private CheckBox_CorrectEnable As Boolean = True
    Private sPrintCtrl As PrinterControler
    Private sBmpSrc As Bitmap = Nothing
    ''' <summary>
    ''' One bitmap per division, created by Pano_AllocBitmap. This form owns them, and only
    ''' ClearPanoramaImage disposes them.
    ''' </summary>
    Private sBmpPanoramaTbl() As Bitmap = Nothing
    Private sImgFilename As String
    ''' <summary>
    ''' Written by the print button (reset) and by Button2 (set). It is read inside every polling
    ''' loop so a running job can stop at its next check.
    ''' </summary>
    Private xPrint_Cancel As Boolean = False
    Public OS_Version As Integer

    'ActionEnvironmentを初期化する
    Private Sub Initialize()
        ' &H20 means a 32-bit process (IntPtr.Size = 4), so the x86 panorama module is chosen; any
        ' other result picks the x64 one.
        If Me.CheckEnvironment = &H20 Then
            PanoEnv = New ClassPanoramaModule_x86()
        Else
            PanoEnv = New ClassPanoramaModule_x64()
        End If
        Me.ComboBox_Resolution.SelectedIndex = 0
        Me.ComboBox_HighDensity.SelectedIndex = 0
        Me.ComboBox_OverCoat.SelectedIndex = 0
        sPrintCtrl = New PrinterControler()
    End Sub

    'レジストリに書込む
    Private Sub StoreReg()
        Dim skey1 As RegistryKey
        skey1 = Registry.CurrentUser.CreateSubKey(REGKEY_STR)
        ' For the printer family matched by CommonDef.PRNTER_NAME_DS820, the ICC path is further
        ' split by media class: "_PP" for MEDIA_CLASS_NAME_HDM and "_SD" for any other class.
        ' GetICCTableName reads the same two names.
        If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
            If sPrintCtrl.GetMediaClassString() = CommonDef.MEDIA_CLASS_NAME_HDM Then
                skey1.SetValue("ICCTblFile820_PP", Me.TextBox_ICCTblFilename.Text)
            Else
                skey1.SetValue("ICCTblFile820_SD", Me.TextBox_ICCTblFilename.Text)
            End If
            skey1.SetValue("LUTFile820", Me.TextBox_LUTFilename.Text)
        Else
            skey1.SetValue("ICCTblFile", Me.TextBox_ICCTblFilename.Text)
            skey1.SetValue("LUTFile", Me.TextBox_LUTFilename.Text)
        End If
        skey1.SetValue("CorrectFile", Me.TextBox_CorrFilename.Text)
        skey1.SetValue("ImageFile", Me.TextBox_SrcImgFilename.Text)
        skey1.SetValue("Resolution", Me.ComboBox_Resolution.SelectedIndex)
        skey1.SetValue("HighDensity", Me.ComboBox_HighDensity.SelectedIndex)
        skey1.SetValue("OverCoat", Me.ComboBox_OverCoat.SelectedIndex)
        skey1.SetValue("NumOfDiv", CInt(Me.Numeric_NumOfDiv.Value))
        ' A Boolean passed to SetValue is stored as its string form ("True"/"False"), which
        ' LoadReg turns back with CBool.
        skey1.SetValue("CorrectType", Me.Radio_CorrSensorValue.Checked)
        skey1.Close()
    End Sub

    ''' <summary>
    ''' Returns the ICC table path for a media class. With regload True it reads the matching
    ''' "_PP"/"_SD" value; with regload False, or when that value is absent, icctblfile is still
    ''' Nothing and the built-in default for that class is returned.
    ''' </summary>
    Private Function GetICCTableName(ByVal mediaclass As String, ByVal regload As Boolean) As String
        Dim skey As RegistryKey
        Dim icctblfile As String
        Dim defpath1 As String = "..\..\ParameterFiles\ICCTblData_0020_PP.csv"
        Dim defpath2 As String = "..\..\ParameterFiles\ICCTblData_0021_SD.csv"

        skey = Registry.CurrentUser.CreateSubKey(REGKEY_STR)
        If mediaclass = CommonDef.MEDIA_CLASS_NAME_HDM Then
            If regload Then icctblfile = skey.GetValue("ICCTblFile820_PP")
            If IsNothing(icctblfile) Then icctblfile = defpath1
        Else
            If regload Then icctblfile = skey.GetValue("ICCTblFile820_SD")
            If IsNothing(icctblfile) Then icctblfile = defpath2
        End If
        ' Flushed, not closed: Mono's registry drops every open handle on the key when one is
        ' closed, and LoadReg still reads through its own.
        skey.Flush()

        Return icctblfile
    End Function

    'レジストリから読込む
    Private Sub LoadReg()
        Dim skey1 As RegistryKey
        skey1 = Registry.CurrentUser.CreateSubKey(REGKEY_STR)

        ' Any exception in this block discards every value read so far: the Catch assigns defaults
        ' to all of these fields, not just to the one that failed.
        Try
            If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
                Me.TextBox_ICCTblFilename.Text = GetICCTableName(sPrintCtrl.GetMediaClassString(), True)
                Me.TextBox_LUTFilename.Text = skey1.GetValue("LUTFile820")
                ' A missing value gives Nothing, and a TextBox turns a Nothing Text into "". The
                ' length test therefore catches both an absent and an empty registry entry.
                If Me.TextBox_LUTFilename.Text.Length = 0 Then Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData820_0010.csv"
            Else
                Me.TextBox_ICCTblFilename.Text = skey1.GetValue("ICCTblFile")
                If Me.TextBox_ICCTblFilename.Text.Length = 0 Then Me.TextBox_ICCTblFilename.Text = "..\..\ParameterFiles\ICCTblData_0010.csv"
                Me.TextBox_LUTFilename.Text = skey1.GetValue("LUTFile")
                If Me.TextBox_LUTFilename.Text.Length = 0 Then Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
            End If
            Me.TextBox_CorrFilename.Text = skey1.GetValue("CorrectFile")
            If Me.TextBox_CorrFilename.Text.Length = 0 Then Me.TextBox_CorrFilename.Text = "..\..\ParameterFiles\CorrectTableData.csv"
            ' sImgFilename is a String field, so a missing ImageFile leaves it Nothing. The Length
            ' call below then throws, and the Catch applies the full set of defaults; on a first
            ' run this is the path normally taken.
            sImgFilename = skey1.GetValue("ImageFile")
            If sImgFilename.Length = 0 Then sImgFilename = "..\Images\Sample01.bmp"
            ' A missing value converts to 0. A stored index beyond the list makes the assignment
            ' throw, which also lands in the Catch.
            Me.ComboBox_Resolution.SelectedIndex = skey1.GetValue("Resolution")
            ' Unlike the checks above, this one tests Label_PrinterName, which SelectPrinter sets
            ' to "Not connected" when no port is open. In that case high density is forced to
            ' index 0.
            If Label_PrinterName.Text.Contains(CommonDef.PRNTER_NAME_DS820) Then
                Me.ComboBox_HighDensity.SelectedIndex = skey1.GetValue("HighDensity")
            Else
                Me.ComboBox_HighDensity.SelectedIndex = 0
            End If
            Dim overCoat As Integer = CInt(skey1.GetValue("OverCoat"))
            ' Keeps a stored index valid after the list has shrunk. For example, index 4 ("Fine
            ' Matte") saved with the five-entry list becomes 0 when the current printer has only
            ' three entries.
            If overCoat < Me.ComboBox_OverCoat.Items.Count Then
                Me.ComboBox_OverCoat.SelectedIndex = overCoat
            Else
                Me.ComboBox_OverCoat.SelectedIndex = 0
            End If
        Catch ex As Exception
            If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
                Me.TextBox_ICCTblFilename.Text = GetICCTableName(sPrintCtrl.GetMediaClassString(), False)
                Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData820_0010.csv"
            Else
                Me.TextBox_ICCTblFilename.Text = "..\..\ParameterFiles\ICCTblData_0010.csv"
                Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
            End If
            Me.TextBox_CorrFilename.Text = "..\..\ParameterFiles\CorrectTableData.csv"
            sImgFilename = "..\Images\Sample01.bmp"
            Me.ComboBox_Resolution.SelectedIndex = 0
            Me.ComboBox_HighDensity.SelectedIndex = 0
            Me.ComboBox_OverCoat.SelectedIndex = 0
        End Try
        ' This sits in its own Try so a bad division count does not reset the other settings. An
        ' out-of-range value makes the NumericUpDown assignment throw and Minimum is used instead;
        ' a missing entry converts to 0 and throws the same way whenever 0 is below Minimum.
        Try
            Me.Numeric_NumOfDiv.Value = CInt(skey1.GetValue("NumOfDiv"))
        Catch ex As Exception
            Me.Numeric_NumOfDiv.Value = Me.Numeric_NumOfDiv.Minimum
        End Try
        ' Sensor-based correction is the default when nothing is stored.
        If skey1.GetValue("CorrectType") Is Nothing Then
            Me.Radio_CorrSensorValue.Checked = True
        Else
            Me.Radio_CorrSensorValue.Checked = CBool(skey1.GetValue("CorrectType"))
        End If
        ' Both radio buttons are set explicitly so exactly one is checked, whatever the designer
        ' state was.
        Me.Radio_CorrImmValue.Checked = Not Me.Radio_CorrSensorValue.Checked
        skey1.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the paper list with only the sizes whose Paper constant is not -1, then selects the
    ''' first entry. With no entries the text is "", and SetPaperSizeInformation later refuses to
    ''' print.
    ''' </summary>
    Private Sub AddPaperSize()
        Me.ComboBox1.Items.Clear()
        If Paper.PAPER_A5 <> -1 Then
            Me.ComboBox1.Items.Add("6x8")
        End If
        If Paper.PAPER_8x10 <> -1 Then
            Me.ComboBox1.Items.Add("8x10")
        End If
        If Paper.PAPER_8x12 <> -1 Then
            Me.ComboBox1.Items.Add("8x12")
        End If
        If Paper.PAPER_A4 <> -1 Then
            Me.ComboBox1.Items.Add("A4")
        End If
        ' Count is used as a Boolean here: any nonzero count is True.
        If Me.ComboBox1.Items.Count Then
            Me.ComboBox1.Text = Me.ComboBox1.Items(0).ToString()
        Else
            Me.ComboBox1.Text = ""
        End If
    End Sub

#Region " フォーム関連イベントハンドラ "
    ''' <summary>
    ''' The order matters. Initialize creates sPrintCtrl; SelectPrinter opens the port and fills the
    ''' overcoat list; only then can LoadReg select indexes and ask for the media class.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '動作環境の初期化
        Initialize()
        '印刷装置選択
        SelectPrinter()
        'パラメータのレジストリ読込
        LoadReg()
        '自分のバージョン表示
        Me.Text = Me.Text & "  (Ver." & _
            My.Application.Info.Version.Major.ToString & "." & _
            My.Application.Info.Version.Minor.ToString & "." & _
            My.Application.Info.Version.Build.ToString & ")"
        '初期位置のコントロール使用可否設定
        ChangeCtrlButtonProperty()
        ' Called with the default argument, so controls are enabled, but the print button stays
        ' disabled until an image is loaded and the printer is connected.
        ChangeImageCtrlProperty()
        ' Assigning the text raises TextChanged, which loads the image if the file exists.
        Me.TextBox_SrcImgFilename.Text = sImgFilename
        'ペーパーサイズの登録
        AddPaperSize()
    End Sub

    '"プリンタ選択"メニュー
    Private Sub PortSettingRToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortSettingRToolStripMenuItem.Click
        '印刷装置選択
        SelectPrinter()
        '初期位置のコントロール使用可否設定
        ChangeImageCtrlProperty()
        'ペーパーサイズの登録
        AddPaperSize()
        'パラメータのレジストリ読込
        LoadReg()
    End Sub


    'ファイル-終了
    Private Sub ExitxToolStripMenu_File_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitxToolStripMenu_File_Exit.Click
        ' Anything other than OK leaves the application running and unsaved.
        If (MessageBox.Show("Are you sure?", "Panorama Print Application", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)) <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        ' Settings are written only here, before Close. FormMain_FormClosed is empty, and End
        ' stops the process right after Close.
        StoreReg()
        '終了処理
        Me.Close()
        End
    End Sub

    ''' <summary>
    ''' Releases the panorama module and the source bitmap when the form is disposed. Tile bitmaps
    ''' in sBmpPanoramaTbl are not handled here.
    ''' </summary>
    Private Sub FormPanoramaApp_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If Not PanoEnv Is Nothing Then
            PanoEnv.Dispose()
            PanoEnv = Nothing
        End If
        If Not sBmpSrc Is Nothing Then
            Me.sBmpSrc.Dispose()
            Me.sBmpSrc = Nothing
        End If
    End Sub
#End Region

#Region " パラメータファイル選択イベントハンドラ "
    ''' <summary>
    ''' Opens the file picker in the folder of the current path with that file preselected, and
    ''' replaces the path only when the user confirms.
    ''' </summary>
    Private Sub Button_ICCTblFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ICCTblFilename.Click
        Dim ofd As New OpenFileDialog

        If (Me.TextBox_ICCTblFilename.Text.Length > 0) Then
            ofd.InitialDirectory = Path.GetDirectoryName(Me.TextBox_ICCTblFilename.Text)
            ofd.FileName = Path.GetFileName(Me.TextBox_ICCTblFilename.Text)
        End If
        ofd.Filter = "csv file(*.csv)|*.csv|All (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "Please select ICC table file."
        ' The default paths are relative ("..\..\ParameterFiles\..."), so they resolve against the
        ' process current directory. RestoreDirectory puts that directory back after the dialog
        ' closes.
        ofd.RestoreDirectory = True
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        If (ofd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.TextBox_ICCTblFilename.Text = ofd.FileName
        End If

        ofd.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern as the ICC picker, applied to the lookup-table path.
    ''' </summary>
    Private Sub Button_LUTTblFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_LUTTblFilename.Click
        Dim ofd As New OpenFileDialog

        If (Me.TextBox_LUTFilename.Text.Length > 0) Then
            ofd.InitialDirectory = Path.GetDirectoryName(Me.TextBox_LUTFilename.Text)
            ofd.FileName = Path.GetFileName(Me.TextBox_LUTFilename.Text)
        End If
        ofd.Filter = "csv file(*.csv)|*.csv|All (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "Please select the lookup table file."
        ofd.RestoreDirectory = True
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        If (ofd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.TextBox_LUTFilename.Text = ofd.FileName
        End If

        ofd.Dispose()
    End Sub

    ''' <summary>
    ''' Same pattern again, for the correction table that SetEnvironmentCorrection passes to
    ''' Pano_SetCorrectionParam.
    ''' </summary>
    Private Sub Button_CorrTblFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_CorrTblFilename.Click
        Dim ofd As New OpenFileDialog

        If (Me.TextBox_CorrFilename.Text.Length > 0) Then
            ofd.InitialDirectory = Path.GetDirectoryName(Me.TextBox_CorrFilename.Text)
            ofd.FileName = Path.GetFileName(Me.TextBox_CorrFilename.Text)
        End If
        ofd.Filter = "csv file(*.csv)|*.csv|All (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "Please select the correction table file."
        ofd.RestoreDirectory = True
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        If (ofd.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            Me.TextBox_CorrFilename.Text = ofd.FileName
        End If

        ofd.Dispose()
    End Sub

    ''' <summary>
    ''' When the box is empty, the picker starts in the current directory. A confirmed choice
    ''' changes the text, which triggers LoadSourceFile.
    ''' </summary>
    Private Sub Button_SrcImgFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_SrcImgFilename.Click
        Dim ofd As New OpenFileDialog

        If (Me.TextBox_SrcImgFilename.Text.Length) > 0 Then
            ofd.InitialDirectory = Path.GetDirectoryName(Me.TextBox_SrcImgFilename.Text)
            ofd.FileName = Path.GetFileName(Me.TextBox_SrcImgFilename.Text)
        Else
            ofd.InitialDirectory = Directory.GetCurrentDirectory()
            ofd.FileName = ""
        End If
        ofd.Filter = "Image file(*.jpg;*.bmp;*.png;*.tiff)|*.jpg;*.bmp;*.png;*.tiff|All (*.*)|*.*"
        ofd.FilterIndex = 1
        ofd.Title = "Please select an image file"
        ' Unlike the parameter pickers, this one does not restore the current directory, so
        ' browsing here can change how the relative parameter paths resolve afterwards.
        ofd.RestoreDirectory = False
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True

        If (ofd.ShowDialog = Windows.Forms.DialogResult.OK) Then
            Me.TextBox_SrcImgFilename.Text = ofd.FileName
        End If

        ofd.Dispose()
    End Sub
#End Region


    'Numeric_NumOfDivの値
    Private Sub Numeric_NumOfDiv_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Numeric_NumOfDiv.ValueChanged, Numeric_CorrImmTempVal.ValueChanged, Numeric_CorrImmHumidVal.ValueChanged
        ' A new division count or manual temperature/humidity value makes any existing tiles
        ' stale, so they are disposed. Update repaints the form right away.
        ClearPanoramaImage()
        Me.Update()
    End Sub
    Private Sub Numeric_OverlapWidth_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ClearPanoramaImage()
    End Sub

#Region " ファイルドラッグ＆ドロップ対応イベントハンドラ "
    ''' <summary>
    ''' Only the first dropped file is used. Setting the text starts the image load through
    ''' TextChanged.
    ''' </summary>
    Private Sub FormMain_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        Dim strFileName() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop, False), String())
        If (strFileName.Length > 0) Then
            Me.TextBox_SrcImgFilename.Text = strFileName(0)
        End If
    End Sub

    ''' <summary>
    ''' Accepts the drag only when it carries file paths, so other data shows the "no drop" cursor.
    ''' </summary>
    Private Sub FormMain_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragEnter
        If (e.Data.GetDataPresent(DataFormats.FileDrop)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub
#End Region

#Region " 処理結果イメージ再表示イベントハンドラ "
    ''' <summary>
    ''' Loads only paths that currently exist, so partial typing or a deleted file does nothing
    ''' instead of showing a load error.
    ''' </summary>
    Private Sub TextBox_SrcImgFilename_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_SrcImgFilename.TextChanged
        If (File.Exists(Me.TextBox_SrcImgFilename.Text)) Then
            LoadSourceFile()
        End If
    End Sub
#End Region

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    ''' <summary>
    ''' Waits for the printer to finish the job just sent. It polls until the status becomes 65538,
    ''' then until it leaves 65538, and succeeds only if the final status is 65537, 65568 or 65600.
    ''' Cancel makes either loop return False.
    ''' </summary>
    Private Function WaitingStatusTransition() As Boolean
        While (Cx2APIWrapper.PrgEnv.GetStatus(PrinterGlobal.sPortNo) <> 65538)
            If xPrint_Cancel = True Then Return False
            Cx2APIWrapper.Sleep(1000)
            Application.DoEvents()
        End While
        ' 印刷開始を待つ
        While (Cx2APIWrapper.PrgEnv.GetStatus(PrinterGlobal.sPortNo) = 65538)
            If xPrint_Cancel = True Then Return False
            Cx2APIWrapper.Sleep(1000)
            Application.DoEvents()
        End While
        'ステータス取得
        Dim sts As Integer = Cx2APIWrapper.PrgEnv.GetStatus(PrinterGlobal.sPortNo)
        ' Or evaluates all three comparisons; any status other than these three counts as failure
        ' and stops the copy loop.
        If Not ((sts = 65537) Or _
                (sts = 65568) Or _
                (sts = 65600)) Then
            Return False
        End If

        Return True
    End Function

    '印刷条件設定
    Private Function SetPaperSizeInformation() As Boolean
        ' Maps the paper combo text to tile dimensions and tells sPrintCtrl the matching Paper id.
        ' Text matching no case, including "" when no sizes were added, returns False and the
        ' print is abandoned.
        Dim SetSuccess As Boolean = True

        'ペーパー設定
        Select Case (Me.ComboBox1.Text)
            Case "6x8"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_6x8
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_6x8
                sPrintCtrl.SetPprSize(Paper.PAPER_A5)
            Case "8x10"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_8x10
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_8x10
                sPrintCtrl.SetPprSize(Paper.PAPER_8x10)
            Case "8x12"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_8x12
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_8x12
                sPrintCtrl.SetPprSize(Paper.PAPER_8x12)
            Case "A4"
                PAPER_SIZE_WIDTH = PAPER_SIZE_WIDTH_A4
                PAPER_SIZE_HEIGHT = PAPER_SIZE_HEIGHT_A4
                sPrintCtrl.SetPprSize(Paper.PAPER_A4)
            Case Else
                SetSuccess = False
        End Select
        Return SetSuccess
    End Function
    '印刷開始
    Private Sub Button_ProcAndPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ProcAndPrint.Click
        ' コピー数
        Dim numCopy As Integer = Me.CopyUpDown.Value

        ' 印刷用紙設定
        If Not SetPaperSizeInformation() Then
            ' Nothing has been disabled yet at this point, so returning needs no cleanup.
            Exit Sub
        End If

        ' Locks all editing controls for the whole job, because the tiles and parameters must not
        ' change while they are being sent.
        ChangeImageCtrlProperty(False)
        Me.Button_ProcAndPrint.Visible = False
        ' Clears any cancel left from an earlier job; Button2 can set it again during the waits
        ' below.
        xPrint_Cancel = False

        ' Each copy repeats the whole sequence, including re-dividing the image. With 3 copies the
        ' loop runs three times unless a step fails or the job is cancelled, which exits with the
        ' remaining copies unprinted.
        Do While numCopy > 0
            ' パノラマ印刷の可否チェック
            If (Not CheckPanoramaEnable(True)) Then Exit Do

            ' パノラマ画像を分割
            If (DevidePanoramaImage() < 0) Then Exit Do

            ' パノラマ印刷イメージを作成
            If (Not MakePanoramaImage()) Then Exit Do

            ' ステータス遷移を待ち合わせる
            If Not WaitingStatusTransition() Then Exit Do

            numCopy -= 1
        Loop

        ' Controls come back in every case, whether the loop finished, failed or was cancelled.
        ChangeCtrlButtonProperty()
        ChangeImageCtrlProperty()
        Button_ProcAndPrint.Visible = True
    End Sub

#Region " 補正イベントハンドラ "
    ''' <summary>
    ''' Both radio buttons share this handler, so switching either way refreshes which correction
    ''' inputs are usable.
    ''' </summary>
    Private Sub Radio_CorrSensorValue_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Radio_CorrSensorValue.CheckedChanged, Radio_CorrImmValue.CheckedChanged
        UpdateEnableCorrectionObj()
    End Sub

    ''' <summary>
    ''' Enables the sensor labels or the manual numeric inputs to match the chosen correction
    ''' source. When sensor mode is off, it blanks the labels to "--". SetEnvironmentCorrection
    ''' depends on that, because "--" cannot be parsed.
    ''' </summary>
    Private Sub UpdateEnableCorrectionObj()
        If CheckBox_CorrectEnable Then
            Me.Label_CorrSensTempVal.Enabled = Me.Radio_CorrSensorValue.Checked
            Me.Label_CorrSensHumidVal.Enabled = Me.Radio_CorrSensorValue.Checked
            Me.Numeric_CorrImmTempVal.Enabled = Me.Radio_CorrImmValue.Checked
            Me.Numeric_CorrImmHumidVal.Enabled = Me.Radio_CorrImmValue.Checked
            If Me.Radio_CorrSensorValue.Checked Then
                Me.Label_CorrSensTempVal.BackColor = SystemColors.HighlightText
                Me.Label_CorrSensHumidVal.BackColor = SystemColors.HighlightText
            Else
                Me.Label_CorrSensTempVal.BackColor = SystemColors.Control
                Me.Label_CorrSensHumidVal.BackColor = SystemColors.Control
                Me.Label_CorrSensTempVal.Text = "--"
                Me.Label_CorrSensHumidVal.Text = "--"
            End If
        Else
            Me.Label_CorrSensTempVal.BackColor = SystemColors.Control
            Me.Label_CorrSensHumidVal.BackColor = SystemColors.Control
            Me.Label_CorrSensTempVal.Text = "--"
            Me.Label_CorrSensHumidVal.Text = "--"
        End If
    End Sub
#End Region

#Region " センサー値計測イベントハンドラ "
    ''' <summary>
    ''' Runs only while Timer_Mon is enabled, which SelectPrinter allows only when a port is
    ''' connected.
    ''' </summary>
    Private Sub Timer_Mon_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Mon.Tick
        UpdateSensorInfomation()
    End Sub

    ''' <summary>
    ''' Refreshes printer status, media class and sensor labels. SetEnvironmentCorrection also calls
    ''' it and then parses the labels, so the label text is where it gets the sensor readings.
    ''' </summary>
    Private Sub UpdateSensorInfomation()
        Dim humid, temp As Single

        ' Without a connection nothing is updated and the labels keep their last text.
        If sPrintCtrl.IsConnected() Then
            Me.Label_PrinterSts.Text = sPrintCtrl.GetStatusString()
            If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
                Me.Label_MediaClass.Text = sPrintCtrl.GetMediaClassString()
            Else
                Me.Label_MediaClass.Text = CommonDef.MEDIA_CLASS_NAME_HQL
            End If
            If CheckBox_CorrectEnable Then
                ' VB's And does not short-circuit, so GetSensorValue is queried even when manual
                ' correction is selected; only its result is discarded.
                If (Me.Radio_CorrSensorValue.Checked And sPrintCtrl.GetSensorValue(temp, humid)) Then
                    ' F0 rounds to a whole number, for example 23.6 becomes "24". The correction
                    ' later works from this rounded text, not from the raw reading.
                    Me.Label_CorrSensTempVal.Text = temp.ToString("F0")
                    Me.Label_CorrSensHumidVal.Text = humid.ToString("F0")
                Else
                    Me.Label_CorrSensTempVal.Text = "--"
                    Me.Label_CorrSensHumidVal.Text = "--"
                End If
            End If
        End If
    End Sub
#End Region

    'ボタン関連コントロールの描画を切り替える
    Private Sub ChangeCtrlButtonProperty(Optional ByVal bEnable As Boolean = True)
        ' Computes whether printing may start. With bEnable False, everything is forced off.
        Dim bStartStopEnable As Boolean = False
        Dim bGetTestPrinterEnable As Boolean = False

        If bEnable Then
            If Not (Me.sBmpSrc Is Nothing) Then
                bStartStopEnable = True
            End If
            If Not (Me.sBmpPanoramaTbl Is Nothing) Then
                If sPrintCtrl.IsConnected() Then
                    bGetTestPrinterEnable = True
                End If
            End If
        Else
            bStartStopEnable = False
            bGetTestPrinterEnable = False
        End If
        ' Printing needs a loaded source image and an open connection; existing tiles are not
        ' required.
        Me.Button_ProcAndPrint.Enabled = bStartStopEnable And sPrintCtrl.IsConnected()
    End Sub

    ''' <summary>
    ''' Enables or disables every input that affects the print.
    ''' </summary>
    Private Sub ChangeImageCtrlProperty(Optional ByVal bEnable As Boolean = True)
        ChangeCtrlButtonProperty(bEnable)
        Me.ComboBox_Resolution.Enabled = bEnable
        ' High density is offered only on the printer family matched by
        ' CommonDef.PRNTER_NAME_DS820, and only while the resolution entry contains "600".
        If (Me.Label_PrinterName.Text.Contains(CommonDef.PRNTER_NAME_DS820)) Then
            If (Me.ComboBox_Resolution.Text.Contains("600")) Then
                Me.ComboBox_HighDensity.Enabled = bEnable
            Else
                Me.ComboBox_HighDensity.Enabled = False
            End If
        Else
            Me.ComboBox_HighDensity.Enabled = False
        End If
        Me.ComboBox_OverCoat.Enabled = bEnable
        Me.Panel_SourceFile.Enabled = bEnable
        Me.GroupBox_ParameterFiles.Enabled = bEnable
        Me.GroupBox_CorrType.Enabled = bEnable
        Me.CopyUpDown.Enabled = bEnable
        Me.ComboBox1.Enabled = bEnable
        Me.Button1.Enabled = bEnable
        Me.Numeric_NumOfDiv.Enabled = bEnable
    End Sub

    ''' <summary>
    ''' Replaces the printer API object for the chosen printer family and process bitness, disposing
    ''' the previous one first. It then rebuilds the overcoat list, which clears its selection until
    ''' LoadReg sets it again.
    ''' </summary>
    Private Sub InitializeAPI()
        If Not Cx2APIWrapper.PrgEnv Is Nothing Then
            Cx2APIWrapper.PrgEnv.Dispose()
        End If
        If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
            If Me.CheckEnvironment = &H20 Then
                Cx2APIWrapper.PrgEnv = New ClassForDS820_x86()
            Else
                Cx2APIWrapper.PrgEnv = New ClassForDS820_x64()
            End If
        Else
            If Me.CheckEnvironment = &H20 Then
                Cx2APIWrapper.PrgEnv = New ClassForDS620_x86()
            Else
                Cx2APIWrapper.PrgEnv = New ClassForDS620_x64()
            End If
        End If
        ' The position of each entry in this list is the index PrintSetting maps to an overcoat
        ' code. Entries 3 and 4 exist only for the family matched by CommonDef.PRNTER_NAME_DS820.
        Me.ComboBox_OverCoat.Items.Clear()
        Me.ComboBox_OverCoat.Items.Add("Glossy")
        Me.ComboBox_OverCoat.Items.Add("Matte")
        Me.ComboBox_OverCoat.Items.Add("Luster")
        If (DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820)) Then
            Me.ComboBox_OverCoat.Items.Add("Light Matte")
            Me.ComboBox_OverCoat.Items.Add("Fine Matte")
        End If
    End Sub
    ''' <summary>
    ''' Shows the port dialog. A cancelled dialog keeps the current API object and port, and the
    ''' connection state below is still re-read.
    ''' </summary>
    Private Sub SelectPrinter()
        If DlgPortSelecter.ShowDialog() = Windows.Forms.DialogResult.OK Then
            InitializeAPI()
            sPrintCtrl.OpenPort(DlgPortSelecter.PrinterName, DlgPortSelecter.PortName)
        End If
        ' The status timer runs only while connected, so UpdateSensorInfomation never polls a
        ' closed port.
        If sPrintCtrl.IsConnected() Then
            Me.Label_PrinterName.Text = DlgPortSelecter.PrinterName
            Me.Timer_Mon.Enabled = True
        Else
            Me.Label_PrinterName.Text = "Not connected"
            Me.Timer_Mon.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Takes the bitmap ByRef because it may dispose the caller's bitmap and hand back a new one.
    ''' Example at 1200×900 dpi, 4006×3000: nwidth = 600/1200×4006 = 2003, trimmed to 2000; nheight
    ''' = 2000/4006×3000 ≈ 1497.75, giving 1498.
    ''' </summary>
    Private Sub AdjustResolution(ByRef bmp As Bitmap)
        Dim xScale, yScale As Single
        Dim nwidth, nheight As Single
        Dim bmpScale As Bitmap
        Dim graph As Graphics

        xScale = bmp.HorizontalResolution
        yScale = bmp.VerticalResolution
        ' Only images above the limit on either axis are scaled, and only downward. The ratio is
        ' taken from the higher of the two resolutions.
        If ((xScale > RESOLUTION_LIMIT) Or (yScale > RESOLUTION_LIMIT)) Then
            'スケール変更
            nwidth = (RESOLUTION_LIMIT / Math.Max(xScale, yScale)) * bmp.Width
            ' Trims the new width to a multiple of 4, the same rule LoadSourceFile applies to the
            ' clip width.
            nwidth = nwidth - (nwidth Mod 4)
            ' Height follows the trimmed width so the aspect ratio is kept.
            nheight = nwidth / bmp.Width * bmp.Height
            bmpScale = New Bitmap(CInt(nwidth), CInt(nheight))
            ' Marks the scaled image at exactly the limit, so a second call leaves it unchanged.
            bmpScale.SetResolution(RESOLUTION_LIMIT, RESOLUTION_LIMIT)

            graph = Graphics.FromImage(bmpScale)
            graph.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
            graph.DrawImage(bmp, 0, 0, bmpScale.Width, bmpScale.Height)
            graph.Dispose()

            ' The original is disposed before the reference is replaced; callers must not keep
            ' another reference to it.
            bmp.Dispose()
            bmp = bmpScale
        Else
            'スケール変更無し
        End If
    End Sub

    'イメージファイルの読込
    Private Sub LoadSourceFile()
        ' Replaces sBmpSrc with the image named in the text box. It trims the width to a multiple
        ' of 4, turns portrait images to landscape, converts to 32bpp RGB and caps the resolution;
        ' on failure sBmpSrc is left Nothing.
        Dim bmpLoad As Bitmap = Nothing
        Dim bmpClip As Rectangle
        Try
            'イメージをロード
            If Not Me.sBmpSrc Is Nothing Then
                Me.PictureBox_SrcImg.Image = Nothing
                Me.sBmpSrc.Dispose()
                Me.sBmpSrc = Nothing
            End If
            ' Backslashes are swapped for the platform separator so the stored Windows-style
            ' relative paths also resolve where the separator is "/".
            bmpLoad = Image.FromFile(Me.TextBox_SrcImgFilename.Text.Replace("\"c, Path.DirectorySeparatorChar))
            bmpClip.X = 0
            bmpClip.Y = 0
            ' The clip drops up to 3 columns on the right, for example width 1023 becomes 1020.
            bmpClip.Width = bmpLoad.Width - (bmpLoad.Width Mod 4)
            bmpClip.Height = bmpLoad.Height
            ' Cloning gives sBmpSrc its own bitmap, independent of bmpLoad, so bmpLoad can be
            ' disposed below.
            Me.sBmpSrc = bmpLoad.Clone(bmpClip, System.Drawing.Imaging.PixelFormat.Format32bppRgb)
            ' The test uses the loaded image's size; a 1000×1500 image is rotated so the result is
            ' wider than it is tall.
            If (bmpLoad.Width < bmpLoad.Height) Then
                Me.sBmpSrc.RotateFlip(RotateFlipType.Rotate270FlipNone)
            End If
            bmpLoad.Dispose()

            AdjustResolution(Me.sBmpSrc)
        Catch ex As Exception
            MessageBox.Show("Image file read failure." & ex.ToString(), "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Not bmpLoad Is Nothing Then bmpLoad.Dispose()
            If Not Me.sBmpSrc Is Nothing Then
                Me.sBmpSrc.Dispose()
                Me.sBmpSrc = Nothing
            End If
        End Try
        ' Runs after both success and failure, so the preview and the print button always match
        ' sBmpSrc, including when it is Nothing.
        ImgShowPicture(Me.PictureBox_SrcImg, Me.sBmpSrc)
        ChangeCtrlButtonProperty()
    End Sub

    'パノラマ分割イメージのクリア
    Private Sub ClearPanoramaImage(Optional ByVal bUpdateButton As Boolean = True)
        ' Disposes each tile and drops the array. Pass False when new tiles are about to be made,
        ' to skip a redundant button refresh.
        Dim i As Integer

        ' Nothing to do when no tiles exist, so repeated calls are harmless.
        If Not (Me.sBmpPanoramaTbl Is Nothing) Then
            For i = 0 To (Me.sBmpPanoramaTbl.Length) - 1
                If Not Me.sBmpPanoramaTbl(i) Is Nothing Then Me.sBmpPanoramaTbl(i).Dispose()
            Next
            Me.sBmpPanoramaTbl = Nothing
            If bUpdateButton Then
                ChangeCtrlButtonProperty()
            End If
        End If

    End Sub

    'パノラマイメージの分割準備
    Private Function DevidePanoramaImage() As Integer
        ' Builds fresh tiles for the current image, paper size and division count. A negative
        ' result is reported here, and the caller stops printing.
        Dim stDevideParam As New ClassPanoramaCommon.StructDivideParam()
        Dim res As Integer

        ' Old tiles are released first because Pano_AllocBitmap fills sBmpPanoramaTbl anew.
        ClearPanoramaImage(False)
        Pano_AllocBitmap(sBmpPanoramaTbl, PAPER_SIZE_WIDTH, PAPER_SIZE_HEIGHT, CInt(Me.Numeric_NumOfDiv.Value))

        stDevideParam.numOfDiv = CUInt(Me.Numeric_NumOfDiv.Value)
        ' Same scaling as MakePanoramaImage: 2.0 gives 600. Division and processing must agree on
        ' this value.
        stDevideParam.overlapWidth = CUInt(Numeric_OverlapWidth * 300)
        stDevideParam.srcWidth = CUInt(Me.sBmpSrc.Width)
        stDevideParam.srcHeight = CUInt(Me.sBmpSrc.Height)
        stDevideParam.dstWidth = CUInt(PAPER_SIZE_WIDTH)
        stDevideParam.dstHeight = CUInt(PAPER_SIZE_HEIGHT)

        res = Pano_DivImage(Me.sBmpPanoramaTbl, Me.sBmpSrc, stDevideParam)
        If (res < 0) Then
            ErrorMessageOut(res)
        End If

        Return res
    End Function

    'メモリバッファ空き待ち
    Private Function WaitingForReceiveBuffer() As Boolean
        ' Polls the printer's free buffer once a second until at least one slot is free. It
        ' returns False only when the job is cancelled.
        Dim buffval As Integer

        While (True)
            If (xPrint_Cancel) Then Return False
            buffval = sPrintCtrl.CheckFreeBuffer
            If (buffval >= 1) Then Exit While
            Application.DoEvents()
            Cx2APIWrapper.Sleep(1000)
        End While
        Return True
    End Function

    'ライブラリ設定（補正設定）
    Private Function SetEnvironmentCorrection() As Integer
        ' Returns 0 when correction is off or succeeds, -7 when the sensor text cannot be parsed,
        ' or the library's own negative code from Pano_SetCorrectionParam.
        Dim humid, temp As Double
        Dim res As Integer = 0

        If CheckBox_CorrectEnable Then
            If (Me.Radio_CorrSensorValue.Checked) Then
                UpdateSensorInfomation()
                Try
                    ' When the sensor read fails, the labels hold "--", CDbl throws, and -7 is
                    ' returned: the caller shows its message and prints nothing.
                    temp = CDbl(Me.Label_CorrSensTempVal.Text)
                    humid = CDbl(Me.Label_CorrSensHumidVal.Text)
                Catch ex As Exception
                    Return -7
                End Try
            Else
                ' Manual mode reads the numeric inputs directly, so no parse failure can occur on
                ' this path.
                temp = CDbl(Me.Numeric_CorrImmTempVal.Value)
                humid = CDbl(Me.Numeric_CorrImmHumidVal.Value)
            End If
            Dim curdir As String = Directory.GetCurrentDirectory()

            ' The correction table path is passed as typed; a relative path resolves against the
            ' current directory.
            res = Pano_SetCorrectionParam(temp, humid, TextBox_CorrFilename.Text)
        End If
        Return res
    End Function

    'パノラマイメージの作成
    Private Function MakePanoramaImage() As Boolean
        ' Processes every tile and sends each one to the printer. It returns False on any
        ' processing error (after showing a message) or when the printer rejects the panorama
        ' setting.
        Dim blstart As Boolean = False
        Dim bSuccess As Boolean
        Dim icctable As String
        Dim cnt As Integer
        Dim res As Integer

        ' An empty ICC path is passed on as Nothing.
        If TextBox_ICCTblFilename.Text.Length > 0 Then
            icctable = TextBox_ICCTblFilename.Text
        Else
            icctable = Nothing
        End If
        ' Resets the panorama module before correction and the tile sequence are set up for this
        ' copy.
        PanoEnv.PP_Reset()

        res = SetEnvironmentCorrection()
        If (res >= 0) Then
            Dim stPanoParam As New ClassPanoramaCommon.StructPanoramaImageParam()
            ' Overlap and tile size are in the same units as in DevidePanoramaImage, so each
            ' processed tile matches the divided one.
            stPanoParam.overlapWidth = CUInt(Me.Numeric_OverlapWidth * 300)
            stPanoParam.srcWidth = CUInt(PAPER_SIZE_WIDTH)
            stPanoParam.srcHeight = CUInt(PAPER_SIZE_HEIGHT)

            'PrintImage作成
            PrintSetting()
            ' Tiles are sent from the highest index down to 0. With 3 divisions: index 2 uses
            ' ProcImage1st, index 1 ProcImageMid, index 0 ProcImageLast.
            For cnt = CInt(Me.Numeric_NumOfDiv.Value) - 1 To 0 Step -1
                ' With a single division, index 0 also satisfies this test, so ProcImageLast is
                ' not called and blstart stays False.
                If cnt = CInt(Me.Numeric_NumOfDiv.Value) - 1 Then
                    res = Pano_ProcImage1st(Me.sBmpPanoramaTbl(cnt), stPanoParam, icctable, Me.TextBox_LUTFilename.Text)
                ElseIf (cnt = 0) Then
                    res = Pano_ProcImageLast(Me.sBmpPanoramaTbl(cnt), stPanoParam, icctable, Me.TextBox_LUTFilename.Text)
                    ' blstart turns True only for the final tile. Every tile sent before it goes
                    ' with False.
                    If (res >= 0) Then blstart = True
                Else
                    res = Pano_ProcImageMid(Me.sBmpPanoramaTbl(cnt), stPanoParam, icctable, Me.TextBox_LUTFilename.Text)
                End If
                If (res < 0) Then Exit For

                ' A cancel here leaves res non-negative, so the function still returns True after
                ' the loop.
                If Not WaitingForReceiveBuffer() Then Exit For

                ' Sets the panorama flags for this tile just before it is sent; a rejection ends
                ' the job at once without an error dialog.
                bSuccess = sPrintCtrl.SetPanoramaSetting(blstart, Numeric_OverlapWidth)
                If (Not bSuccess) Then Return False
                sPrintCtrl.DoPrint(Me.sBmpPanoramaTbl(cnt), False)
            Next
        End If

        ' res holds the last step's result; for example -7 from SetEnvironmentCorrection lands
        ' here and shows "Internal error".
        If (res < 0) Then
            ErrorMessageOut(res)
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Maps a negative library code to a message dialog: general codes -1 to -10, then ICC
    ''' (-10x/-110), color (-20x), lookup table (-3xx) and correction table (-4xx) file problems.
    ''' </summary>
    Sub ErrorMessageOut(ByVal res As Integer)
        Dim strMessage As String
        strMessage = "Failed in panorama image process. " & vbCrLf
        Select Case (res)
            Case -1
                strMessage += "<< File open error. >>"
            Case -2
                strMessage += "<< Memory not enough. >>"
            Case -3
                strMessage += "<< Invalid parameter. >>"
            Case -4
                strMessage += "<< Invalid state. >>"
            Case -5
                strMessage += "<< No data. >>"
            Case -6
                strMessage += "<< Invalid internal parameter. >>"
            Case -7
                strMessage += "<< Internal error. >>"
            Case -8
                strMessage += "<< Unsupported. >>"
            Case -9
                strMessage += "<< No duty data. >>"
            Case -10
                strMessage += "<< Invalid Environment. >>"

            Case -101
                strMessage += "<< Invalid ICC table management file name or path. >>"
            Case -105
                strMessage += "<< ICC table has no data. >>"
            Case -110
                strMessage += "<< Invalid ICC table file format. >>"
            Case -201
                strMessage += "<< ICC profile open error. >>"
            Case -206
                strMessage += "<< Creating color transform has failed. >>"
            Case -207
                strMessage += "<< Color conversion has failed. >>"
            Case -300
                strMessage += "<< Invalid Look-Up Table file name or path. >>"
            Case -305
                strMessage += "<< Look-Up Table file has no data. >>"
            Case -310
                strMessage += "<< Invalid Look-Up Table file format. >>"
            Case -311
                strMessage += "<< The element number of Look-Up Table file is too little. >>"

            Case -400
                strMessage += "<< Invalid correct table file name or path. >>"
            Case -405
                strMessage += "<< Correct table file has no data. >>"
            Case -410
                strMessage += "<< Invalid correct table file format. >>"
            Case -411
                strMessage += "<< Correct table file data has overlapped. >>"

            ' Codes not listed, including 0 and positive values, show nothing.
            Case Else
                Exit Sub
        End Select
        MessageBox.Show(strMessage, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Sends resolution, high-density mode and overcoat choice to sPrintCtrl from the current combo
    ''' indexes. It must run before the first tile is sent.
    ''' </summary>
    Private Sub PrintSetting()
        ' Index 0 means 300 and any other index means 600.
        If (Me.ComboBox_Resolution.SelectedIndex = 0) Then
            sPrintCtrl.SetResolution(300)
        Else
            sPrintCtrl.SetResolution(600)
        End If
        If (Me.ComboBox_HighDensity.SelectedIndex = 0) Then
            sPrintCtrl.SetHighDensityMode(0)
        Else
            sPrintCtrl.SetHighDensityMode(1)
        End If
        ' Maps the list position to the code the printer expects; an unexpected index falls back
        ' to the same code as index 0.
        If (Me.ComboBox_OverCoat.SelectedIndex = 0) Then
            sPrintCtrl.SetOvercoat(0)
        ElseIf (Me.ComboBox_OverCoat.SelectedIndex = 1) Then
            sPrintCtrl.SetOvercoat(1)
        ElseIf (Me.ComboBox_OverCoat.SelectedIndex = 2) Then
            sPrintCtrl.SetOvercoat(22)
        ElseIf (Me.ComboBox_OverCoat.SelectedIndex = 3) Then
            sPrintCtrl.SetOvercoat(31)
        ElseIf (Me.ComboBox_OverCoat.SelectedIndex = 4) Then
            sPrintCtrl.SetOvercoat(21)
        Else
            sPrintCtrl.SetOvercoat(0)
        End If
    End Sub

    ' パノラマ印刷可否チェック
    Private Function CheckPanoramaEnable(ByVal wait As Boolean)
        ' The printer must have at least one media unit left per division: 2 remaining with 3
        ' divisions shows the warning and stops.
        Dim num As Integer = sPrintCtrl.GetMediaRemainCount()
        ' With wait True, it keeps polling once a second until the printer reports it can take a
        ' panorama, or the job is cancelled.
        If (num < Me.Numeric_NumOfDiv.Value) Then
            MessageBox.Show("Media remaining number is not enough.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        Dim msg As String
        If (wait) Then
            ' msg is filled by the call but not used.
            Do While (Not Cx2APIWrapper.PRINTER_INFO_PanoramaPrint(msg))
                If (xPrint_Cancel = True) Then
                    Return False
                End If
                Cx2APIWrapper.Sleep(1000)
                Application.DoEvents()
            Loop
        Else
            ' Non-waiting mode checks once and tells the user instead of looping.
            If (Cx2APIWrapper.PRINTER_INFO_PanoramaPrint(msg) <> True) Then
                MessageBox.Show("Can not print the panoramic printing, now.", "Warning", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only raises the flag. The running job stops at its next poll, and the print loop then
    ''' restores the controls.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Button_ProcAndPrint.Visible = True
        xPrint_Cancel = True
    End Sub

    ''' <summary>
    ''' Restores factory defaults in the form only; nothing is written until StoreReg runs on exit.
    ''' </summary>
    Private Sub InitializeSettingsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InitializeSettingsToolStripMenuItem.Click
        If DlgPortSelecter.PrinterName.Contains(CommonDef.PRNTER_NAME_DS820) Then
            Me.TextBox_ICCTblFilename.Text = GetICCTableName(sPrintCtrl.GetMediaClassString(), False)
            Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData820_0010.csv"
        Else
            Me.TextBox_ICCTblFilename.Text = "..\..\ParameterFiles\ICCTblData_0010.csv"
            Me.TextBox_LUTFilename.Text = "..\..\ParameterFiles\LUTData_0010.csv"
        End If
        Me.TextBox_CorrFilename.Text = "..\..\ParameterFiles\CorrectTableData.csv"
        sImgFilename = "..\Images\Sample01.bmp"
        Me.TextBox_SrcImgFilename.Text = sImgFilename
        Me.ComboBox_Resolution.SelectedIndex = 0
        Me.ComboBox_HighDensity.SelectedIndex = 0
        Me.ComboBox_OverCoat.SelectedIndex = 0
        ' Skipped when nothing is selected, because with an empty list index 0 would not exist.
        If Not Me.ComboBox1.SelectedIndex = -1 Then
            Me.ComboBox1.SelectedIndex = 0
        End If
        Me.CopyUpDown.Value = 1
        Me.Numeric_NumOfDiv.Value = Me.Numeric_NumOfDiv.Minimum
        ' Resets the field directly, since the overlap has no control on the form.
        Numeric_OverlapWidth = 2.0
        CheckBox_CorrectEnable = True
        Me.Radio_CorrSensorValue.Checked = True
    End Sub

    ''' <summary>
    ''' Keeps the high-density combo usable only at 600 on the family matched by
    ''' CommonDef.PRNTER_NAME_DS820; other printers are left untouched.
    ''' </summary>
    Private Sub ComboBox_Resolution_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_Resolution.SelectedIndexChanged
        If (Me.Label_PrinterName.Text.Contains(CommonDef.PRNTER_NAME_DS820)) Then
            If (Me.ComboBox_Resolution.Text.Contains("600")) Then
                Me.ComboBox_HighDensity.Enabled = True
            Else
                Me.ComboBox_HighDensity.Enabled = False
                ' The combo is also forced to "Disable" when it is switched off, so a previously
                ' chosen mode does not stay selected.
                Me.ComboBox_HighDensity.Text = "Disable"
            End If
        End If
    End Sub

    'OSバージョンを確認する
    Public Function CheckEnvironment() As Integer
        ' Besides returning the bitness code, this call records the OS major version in OS_Version
        ' as a side effect each time it runs.
        Dim os As OperatingSystem = Environment.OSVersion
        If os.Platform = PlatformID.Win32NT Then
            Me.OS_Version = os.Version.Major
        Else
            Me.OS_Version = OSV_NotCompatible
        End If
        ' IntPtr.Size is 4 in a 32-bit process and 8 in a 64-bit one, so this reflects the
        ' process, not the hardware.
        If IntPtr.Size = 4 Then
            Return &H20                         'プロセッサが32bit
        End If
        Return &H40                             'プロセッサが64bit
    End Function
End Class
