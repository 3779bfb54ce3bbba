Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' What the two panorama samples' tests share: starting in the part's src/bin folder, as the
''' README starts them, with fresh registry settings, and choosing the DP-DS820 in the port dialog.
''' </summary>
Friend Module PanoramaHost
    Public Sub StartIn(ByVal part As String, ByVal settingsKey As String)
        Dim start As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", part, "src", "bin"))
        Directory.CreateDirectory(start)
        Environment.CurrentDirectory = start
        Registry.CurrentUser.DeleteSubKeyTree(settingsKey, False)
    End Sub

    Public Sub ChoosePrinter(ByVal f As Form)
        Dim dialog As DlgPortSelecter = TryCast(f, DlgPortSelecter)
        If dialog Is Nothing Then Return
        dialog.ListBox_Printer.SelectedItem = "DP-DS820"
        dialog.OK_Button.PerformClick()
    End Sub
End Module
