''' <summary>
''' Chooses the printer to use among GetCvPort.PrinterName(0 .. PrinterNum - 1). OK sets
''' GetCvPort.Printeridx; Cancel leaves it on a printer of the list.
''' </summary>
Friend Class frmPortSetting
    Inherits System.Windows.Forms.Form

    Private Sub frmPortSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstPrinter.Items.Clear()
        For i As Integer = 0 To GetCvPort.PrinterNum - 1
            lstPrinter.Items.Add(GetCvPort.PrinterName(i))
        Next
        ' Printeridx can be out of range, for example 5 when only 3 printers remain, and resetting
        ' it to 0 keeps the SelectedIndex assignment below from throwing.
        If GetCvPort.Printeridx >= GetCvPort.PrinterNum OrElse GetCvPort.Printeridx < 0 Then GetCvPort.Printeridx = 0
        If lstPrinter.Items.Count > 0 Then lstPrinter.SelectedIndex = GetCvPort.Printeridx
    End Sub

    ''' <summary>
    ''' A double-click acts as OK. With nothing selected, Printeridx keeps its old value, yet the
    ''' dialog still returns OK.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click, lstPrinter.DoubleClick
        If lstPrinter.SelectedIndex >= 0 Then GetCvPort.Printeridx = lstPrinter.SelectedIndex
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel leaves Printeridx as Load left it, which may have been reset to 0.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
