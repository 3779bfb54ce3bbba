''' <summary>
''' Holds monitoring settings (repeat mode, repeat amount, interval, output folder and file name) in
''' private fields that a caller sets through the properties before showing the dialog and reads
''' back afterwards. On load the fields are pushed into the controls. The repeat combo, repeat text
''' box and interval track bar then write back to the fields as they change, but the folder and name
''' boxes are copied only when OK is clicked. Both buttons set DialogResult and hide the form.
''' GetOutputName builds the output path from the saved folder and name.
''' </summary>
Public Class DlgMonitorConfig

    Public Enum MonRepeatType As Byte
        Count
        Time
        Forever
    End Enum

    Private sRepeatType As MonRepeatType

    Private sRepeatTime As Integer
    Private sInterval As Integer
    Private sFilePath As String
    Private sFileName As String

    Public Property IsRepeatTypeTime() As MonRepeatType
        Get
            Return sRepeatType
        End Get
        Set(ByVal Value As MonRepeatType)
            sRepeatType = Value
        End Set
    End Property

    Public Property RepeatTime() As Integer
        Get
            Return sRepeatTime
        End Get
        Set(ByVal Value As Integer)
            sRepeatTime = Value
        End Set
    End Property

    Public Property Interval() As Integer
        Get
            Return sInterval
        End Get
        Set(ByVal Value As Integer)
            sInterval = Value
        End Set
    End Property

    Public Property FilePath() As String
        Get
            Return sFilePath
        End Get
        Set(ByVal Value As String)
            sFilePath = Value
        End Set
    End Property

    Public Property FileName() As String
        Get
            Return sFileName
        End Get
        Set(ByVal Value As String)
            sFileName = Value
        End Set
    End Property

    Public Function GetOutputName() As String
        Dim s As String
        Dim t As String

        ' The upper-cased copy only detects "$DATE" in any letter case; the replacement itself
        ' runs on the original name with a text comparison, so every occurrence, in any case,
        ' becomes the current local time as yyyyMMdd-HHmm. For example, "log_$date.csv" becomes
        ' "log_", then the 13-character stamp, then ".csv".
        t = sFileName.ToUpper()
        Dim i As Integer = t.IndexOf("$DATE")
        t = sFileName
        If i >= 0 Then
            s = Format(Now, "yyyyMMdd-HHmm")
            t = Replace(t, "$DATE", s, 1, -1, CompareMethod.Text)
        Else
            t = sFileName
        End If
        ' The folder and name are joined with a single backslash, so a folder that already ends in
        ' one yields a doubled separator.
        s = sFilePath & "\" & t

        Return s
    End Function

    Private Sub DlgMonitorConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DispRepeatInfo()
        ' The track bar works in tenths of the interval, so an interval of 250 puts it at 25. A
        ' value outside the track bar's range throws here.
        TrackBar_Interval.Value = sInterval / 10
        TextBox_Interval.Text = sInterval.ToString
        TextBox_FilePath.Text = sFilePath
        TextBox_FileName.Text = sFileName

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        sFilePath = TextBox_FilePath.Text
        sFileName = TextBox_FileName.Text

        Me.DialogResult = DialogResult.OK
        Me.Hide()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Hide()

    End Sub

    Private Sub ComboBox_RepeatType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox_RepeatType.SelectedIndexChanged

        ' This cast relies on the combo items being in the same order as the enum: Count, Time,
        ' Forever at indexes 0, 1, 2.
        sRepeatType = ComboBox_RepeatType.SelectedIndex
        DispRepeatInfo()

    End Sub

    Private Sub DispRepeatInfo()

        Select Case sRepeatType

            Case MonRepeatType.Count
                Label_Unit.Text = "times"
                TextBox_Repeat.Enabled = True

                ' Setting the index to the value it already has does not raise
                ' SelectedIndexChanged again, so there is no loop with the handler above.
                ComboBox_RepeatType.SelectedIndex = 0
                TextBox_Repeat.Text = sRepeatTime.ToString


            Case MonRepeatType.Time
                Label_Unit.Text = "sec"
                TextBox_Repeat.Enabled = True

                ComboBox_RepeatType.SelectedIndex = 1
                TextBox_Repeat.Text = sRepeatTime.ToString


            Case MonRepeatType.Forever
                Label_Unit.Text = ""
                ' The stored repeat amount is kept while the mode is Forever, and it reappears if
                ' the user switches back.
                TextBox_Repeat.Enabled = False

                ComboBox_RepeatType.SelectedIndex = 2

        End Select
    End Sub

    Private Sub TrackBar_Interval_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_Interval.Scroll

        ' Each track bar step is 10 units of interval.
        sInterval = TrackBar_Interval.Value * 10
        TextBox_Interval.Text = sInterval.ToString

    End Sub

    Private Sub Button_FilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_FilePath.Click


        Dim dlg As New System.Windows.Forms.FolderBrowserDialog
        With dlg
            .Description = "Select output folder"
            .RootFolder = System.Environment.SpecialFolder.Desktop
            .SelectedPath = "."
            .ShowNewFolderButton = True

            If .ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                TextBox_FilePath.Text = .SelectedPath
            End If
        End With
        dlg.Dispose()
        dlg = Nothing

    End Sub

    Private Sub TextBox_Repeat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_Repeat.TextChanged

        ' Empty or non-numeric text leaves the last valid repeat amount in place, so OK can keep a
        ' value that differs from what the box shows.
        If TextBox_Repeat.Text.Length > 0 Then
            Dim v As Integer
            If Integer.TryParse(TextBox_Repeat.Text, v) Then
                sRepeatTime = v
            End If
        End If

    End Sub

End Class
