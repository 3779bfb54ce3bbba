Imports System.IO
Imports Microsoft.Win32

''' <summary>
''' Starts the maintenance tool as its start command does (64-bit Windows in
''' PROCESSOR_ARCHITECTURE) and answers its file dialogs.
''' </summary>
Friend Module ToolHost
    Public Const PrintersKey As String = "SYSTEM\CurrentControlSet\Control\Print\Printers\"

    ''' <summary>The program's forms by their default instances, as its own code names them.</summary>
    Public ReadOnly Property Forms As DS2WTools.My.MyProject.MyForms
        Get
            Return DS2WTools.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The program's main window (its default instance), started once.</summary>
    Public Function MainForm() As frmMain
        Environment.SetEnvironmentVariable("PROCESSOR_ARCHITECTURE", "AMD64")
        Dim main As frmMain = DS2WTools.My.MyProject.Forms.frmMain
        If Not main.Visible Then main.Show()
        Return main
    End Function

    ''' <summary>Answers the next open or save file dialog once, with the given files (quoted when several), pressing Open/Save.</summary>
    Public Function AnswerFile(ParamArray files As String()) As Action(Of Form)
        Dim answered As Boolean = False
        Return Sub(f As Form)
                   If f.GetType().FullName <> "System.Windows.Forms.CommonDialog+DialogForm" OrElse answered Then Return
                   Dim all As New List(Of Control)
                   Dim walk As Action(Of Control) = Sub(c)
                                                        all.Add(c)
                                                        For Each child As Control In c.Controls
                                                            walk(child)
                                                        Next
                                                    End Sub
                   walk(f)
                   Dim nameBox As ComboBox = all.OfType(Of ComboBox)().FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                   Dim accept As Button = all.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Open" OrElse b.Text.Replace("&", "") = "Save")
                   If nameBox Is Nothing OrElse accept Is Nothing Then Return
                   nameBox.Text = If(files.Length = 1, files(0), String.Join(" ", files.Select(Function(n) """" & n & """")))
                   answered = True
                   accept.PerformClick()
               End Sub
    End Function

    ''' <summary>Adds a second queue on the simulated printer, on USB002, for the time of a test.</summary>
    Public Function SecondPrinter() As IDisposable
        Dim ppd As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "stubs", "DP-DS820.ppd"))
        Run("lpadmin", "-p DP-DS820-2 -E -v dpfile:" & SpoolFolder & " -P " & ppd)
        Registry.LocalMachine.CreateSubKey(PrintersKey & "DP-DS820-2").SetValue("Port", "USB002")
        Return New Cleanup(Sub()
                               Run("lpadmin", "-x DP-DS820-2")
                               Registry.LocalMachine.DeleteSubKeyTree(PrintersKey & "DP-DS820-2", False)
                           End Sub)
    End Function

    Private Class Cleanup
        Implements IDisposable
        Private ReadOnly Undo As Action
        Public Sub New(ByVal undo As Action)
            Me.Undo = undo
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Undo()
        End Sub
    End Class
End Module
