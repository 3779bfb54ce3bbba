' Shows a version and a checksum for each of four printer buffers on each target tab. On load,
' every result label is blanked, the two extra rows get their titles, the HQL tab is removed and
' the clear button is hidden. The Get handler skips target 2 and queries targets 1 and 3 for
' buffers 0 to 3. It writes each pair of results into that target's template control. The clear
' handler clears monitor data through the current port and re-enables only the Get button.
Option Strict Off
Option Explicit On

Friend Class frmChecksum
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text written into every result label before a query; a query that returns this same value
    ''' gets a placeholder instead.
    ''' </summary>
    Private Const CLR_STRING As String = ""

    Private Const TITLE_610DPI As String = "(Slow)"
    Private Const TITLE_620DPI As String = "(High density)"

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
        ' Shows the main form so this child form has a visible MDI container.
        MdiParent = My.Forms.frmMain
        My.Forms.frmMain.Show()
    End Sub

    Private Sub frmChecksum_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Uses the same label layout as the HDM block below: 300 and 600 rows, plus slow and
        ' reserve rows whose titles come from the constants.
        With TmplCWD_RX
            .lbl300Ver.Text = CLR_STRING
            .lbl300Sum.Text = CLR_STRING
            .lbl600Ver.Text = CLR_STRING
            .lbl600Sum.Text = CLR_STRING
            .lblslow.Text = TITLE_610DPI
            .lblslowVer.Text = CLR_STRING
            .lblslowSum.Text = CLR_STRING
            .lblreserve.Text = TITLE_620DPI
            .lblreserveVer.Text = CLR_STRING
            .lblreserveSum.Text = CLR_STRING
        End With

        'Remove HQL at initial
        tbCWDVersionCheck.TabPages.Remove(tbHQL)

        With TmplCWD_HDM
            .lbl300Ver.Text = CLR_STRING
            .lbl300Sum.Text = CLR_STRING
            .lbl600Ver.Text = CLR_STRING
            .lbl600Sum.Text = CLR_STRING
            .lblslow.Text = TITLE_610DPI
            .lblslowVer.Text = CLR_STRING
            .lblslowSum.Text = CLR_STRING
            .lblreserve.Text = TITLE_620DPI
            .lblreserveVer.Text = CLR_STRING
            .lblreserveSum.Text = CLR_STRING
        End With

        'Always disabled
        Button_Clear.Enabled = False
        ' The button is also hidden, so its enable state set by the Get handler has no visible
        ' effect.
        Button_Clear.Visible = False

    End Sub

    ''' <summary>
    ''' Both buttons stay disabled until every query has finished, so the DoEvents call inside the
    ''' loop cannot start a second query or a clear.
    ''' </summary>
    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Button_Get.Click
        'Disable Control PushButton
        Button_Get.Enabled = False
        Button_Clear.Enabled = False

        Dim SUM_Value As String
        Dim VER_Value As String

        Dim x, y As UInteger

        ' y picks the target: 1 is RX and 3 is HDM. Target 2 is skipped because its tab was
        ' removed on load.
        For y = 1 To 3
            If y = 2 Then
                'target = HQL -> disable to check.
                Continue For
            End If
            ' x picks the buffer row: 1 is the 600 row, 2 the slow row, 3 the reserve row, and 0
            ' falls to the Else branch, the 300 row.
            For x = 0 To 3   '0 to 3 (printer buffer)

                VER_Value = PRINTER_MNTR_VersionEX(x, y)
                ' A placeholder keeps the label from looking blank, so a missing version is shown
                ' as not available.
                If VER_Value = CLR_STRING Then VER_Value = "  N/A"
                SUM_Value = PRINTER_MNTR_ChecksumEX(x, y)
                ' The "---" placeholder is still passed through ConvertHexString before it is
                ' shown.
                If SUM_Value = CLR_STRING Then SUM_Value = "---"

                '//通常の更新表示//
                'Update Printer Buffer Data
                Select Case y
                    Case 2
                        'target HQL
                        With TmplCWD_HQL
                            If x = 1 Then
                                .lbl600Ver.Text = VER_Value
                                .lbl600Sum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 2 Then
                                .lblslowVer.Text = VER_Value
                                .lblslowSum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 3 Then
                                .lblreserveVer.Text = VER_Value
                                .lblreserveSum.Text = ConvertHexString(SUM_Value)
                            Else
                                .lbl300Ver.Text = VER_Value
                                .lbl300Sum.Text = ConvertHexString(SUM_Value)
                            End If
                        End With

                    Case 3
                        'target HDM
                        With TmplCWD_HDM
                            If x = 1 Then
                                .lbl600Ver.Text = VER_Value
                                .lbl600Sum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 2 Then
                                .lblslowVer.Text = VER_Value
                                .lblslowSum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 3 Then
                                .lblreserveVer.Text = VER_Value
                                .lblreserveSum.Text = ConvertHexString(SUM_Value)
                            Else
                                .lbl300Ver.Text = VER_Value
                                .lbl300Sum.Text = ConvertHexString(SUM_Value)
                            End If
                        End With

                    Case Else
                        'target RX
                        With TmplCWD_RX
                            ' For example, y = 1 and x = 2 writes to the RX slow row, and y = 3
                            ' and x = 0 writes to the HDM 300 row.
                            If x = 1 Then
                                .lbl600Ver.Text = VER_Value
                                .lbl600Sum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 2 Then
                                .lblslowVer.Text = VER_Value
                                .lblslowSum.Text = ConvertHexString(SUM_Value)
                            ElseIf x = 3 Then
                                .lblreserveVer.Text = VER_Value
                                .lblreserveSum.Text = ConvertHexString(SUM_Value)
                            Else
                                .lbl300Ver.Text = VER_Value
                                .lbl300Sum.Text = ConvertHexString(SUM_Value)
                            End If
                        End With

                End Select

                'Wait
                System.Windows.Forms.Application.DoEvents()

            Next
        Next

        'Enable Control PushButton
        Button_Clear.Enabled = True
        ' Clear is re-enabled here, but it stays hidden from load.
        Button_Get.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs only if the button is clicked, which needs it to be enabled and visible.
    ''' </summary>
    Private Sub Button_Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_Clear.Click

        'Disable Control PushButton
        Button_Clear.Enabled = False
        ' Only Get is turned back on below, so Clear stays disabled until a later Get finishes.
        Button_Get.Enabled = False

        'Clear Monitor Data
        DS820Stat.SetColorDataClear(GetCvPort.CvPort)

        'Enable Control PushButton
        Button_Get.Enabled = True

    End Sub

End Class
