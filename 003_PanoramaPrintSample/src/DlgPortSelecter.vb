Imports System.Drawing.Printing

''' <summary>
''' Picks the printer to use from the installed printers. PrinterName and PortName hold the choice
''' after OK, and stay "" until a printer has been chosen.
''' </summary>
Public Class DlgPortSelecter
    Private _PrinterName As String = ""
    Private _PortName As String = ""

    Public ReadOnly Property PrinterName() As String
        Get
            Return _PrinterName
        End Get
    End Property

    Public ReadOnly Property PortName() As String
        Get
            Return _PortName
        End Get
    End Property

    Private Sub DlgPortSelecter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ListBox_Printer.Items.Clear()
        For Each name As String In PrinterSettings.InstalledPrinters
            ListBox_Printer.Items.Add(name)
        Next
        ' The current choice stays selected; otherwise the first printer is offered.
        ListBox_Printer.SelectedIndex = Math.Max(ListBox_Printer.Items.IndexOf(_PrinterName), Math.Min(0, ListBox_Printer.Items.Count - 1))
        OK_Button.Enabled = ListBox_Printer.Items.Count > 0
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click, ListBox_Printer.DoubleClick
        If ListBox_Printer.SelectedItem Is Nothing Then Return
        _PrinterName = ListBox_Printer.SelectedItem.ToString()
        _PortName = GetPrinterPort.GetPortName(_PrinterName)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
