' Sets up the form on load: styles the chart panel buttons, selects a default gray balance value,
' then finds and initializes the printer's port, quitting the application if no port is found.
Imports System
Imports System.Runtime.InteropServices
Imports System.Drawing.imaging
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms.Button
Imports GrayBalance.Form1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Load"

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setMouseOverBackColor()
        btnPrintTestChart.Focus()
        btnF6.BackColor = Color.FromArgb(COLOR_SELECTED)
        txtSelectedValue.Text = GRAY_BALANCE_DEFAULT
        getPortNum()
    End Sub

    Private Sub setMouseOverBackColor()
        Dim ctlTest As Control
        For Each ctlTest In pnlChartImage.Controls
            ' Every control in pnlChartImage must be a Button, because the CType cast fails on any
            ' other type.
            CType(ctlTest, Button).FlatAppearance.MouseOverBackColor = Color.FromArgb(COLOR_MOUSEOVER)
        Next
    End Sub

    Private Sub getPortNum()
        Devmode1.PrinterName = "DP-DS820"
        PortName = GetPrinterPort.GetPortName(Devmode1.PrinterName)
        ' An empty port name means the printer was not found, so End stops the whole application.
        If PortName = "" Then
            MsgBox("Printer(" & Devmode1.PrinterName & ") is not connected. ")
            End
        End If
        ' PortNo is set before checkVersion and PrintSettingIni run.
        PortNo = DS820Stat.PortInitialize(PortName)
        checkVersion()
        PrintSettingIni()
    End Sub

#End Region
End Class
