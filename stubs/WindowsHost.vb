' STAND-IN: the parts of Windows Script Host and WMI the maintenance tool reaches through late
' binding: CreateObject("WScript.Shell") finds WScriptShell by its ProgId, and GetObject
' ("winmgmts:...") answers the USB device query (Win32_USBControllerDevice) with the simulated
' printer, plugged in on the port its queue was installed on.
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WScriptShell
    ''' <summary>Shows text in a message window that closes itself after seconds (0: waits for OK); returns the button's code (1 OK, -1 timed out).</summary>
    Public Function Popup(ByVal text As String, Optional ByVal seconds As Integer = 0, Optional ByVal title As String = "", Optional ByVal buttons As Integer = 0) As Integer
        Using box As New Form(), label As New Label(), ok As New Button(), timer As New Timer()
            box.Text = title
            box.FormBorderStyle = FormBorderStyle.FixedDialog
            box.StartPosition = FormStartPosition.CenterScreen
            box.ClientSize = New Drawing.Size(300, 100)
            label.Text = text
            label.SetBounds(12, 12, 276, 48)
            ok.Text = "OK"
            ok.DialogResult = DialogResult.OK
            ok.SetBounds(213, 66, 75, 25)
            box.Controls.AddRange({label, ok})
            box.AcceptButton = ok
            If seconds > 0 Then
                timer.Interval = seconds * 1000
                AddHandler timer.Tick, Sub() box.Close()
                timer.Start()
            End If
            Return If(box.ShowDialog() = DialogResult.OK, 1, -1)
        End Using
    End Function
End Class

''' <summary>One association of a USB controller with a device: Dependent is the device's WMI path.</summary>
Public Class WmiUsbControllerDevice
    Public Property Dependent As String
End Class

Public Class WmiService
    ''' <summary>Answers "SELECT * FROM Win32_USBControllerDevice": the printer's USB device, then its print port.</summary>
    Public Function ExecQuery(ByVal query As String) As List(Of WmiUsbControllerDevice)
        Dim devices As New List(Of WmiUsbControllerDevice)
        If Not query.Contains("Win32_USBControllerDevice") OrElse SimulatedPrinter.Registered < 0 Then Return devices
        Dim path As String = "\\HOST\root\cimv2:Win32_PnPEntity.DeviceID="""
        devices.Add(New WmiUsbControllerDevice With {.Dependent = path & "USB\\ROOT_HUB30\\4&1A2B3C4D&0&0"""})
        devices.Add(New WmiUsbControllerDevice With {.Dependent = path & "USB\\VID_1452&PID_9001\\" & If(SimulatedPrinter.UsbSerialEnable = 1, SimulatedPrinter.SerialNo, "5&2B3C4D5E&0&1") & """"})
        devices.Add(New WmiUsbControllerDevice With {.Dependent = path & "USBPRINT\\DPDS820\\7&3C4D5E6F&0&" & SimulatedPrinter.PortOf(SimulatedPrinter.Registered) & """"})
        Return devices
    End Function
End Class

Public Module WindowsHost
    ''' <summary>Stands in for Visual Basic's GetObject, which reaches WMI through COM.</summary>
    Public Function GetObject(ByVal pathName As String) As Object
        If pathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) Then Return New WmiService()
        Return Interaction.GetObject(pathName)
    End Function
End Module
