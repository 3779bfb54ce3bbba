Imports System.IO
Imports System.Reflection

''' <summary>
''' What the part tests share: running a form's own event handlers, and reading the jobs that the
''' simulated DP-DS820 queue writes to its output folder.
''' </summary>
Public Module TestHost
    Public Const SpoolFolder As String = "/var/spool/dp-ds820"

    ''' <summary>Runs a handler as its event would: handler(sender, e).</summary>
    Public Sub RaiseHandler(ByVal target As Object, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        Dim m As MethodInfo = target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            m.Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Public Function GetField(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(target)
    End Function

    Public Function SpoolJobs() As String()
        If Not Directory.Exists(SpoolFolder) Then Return New String() {}
        Return Directory.GetFiles(SpoolFolder, "*.ps")
    End Function

    ''' <summary>Waits (at most 30 s) until count jobs beyond those in before have landed; returns their text in job order.</summary>
    Public Function NewJobs(ByVal before As String(), ByVal count As Integer) As List(Of String)
        Dim deadline As DateTime = DateTime.Now.AddSeconds(30)
        Dim found As String() = {}
        Do
            found = SpoolJobs().Except(before).ToArray()
            If found.Length >= count OrElse DateTime.Now > deadline Then Exit Do
            Threading.Thread.Sleep(200)
        Loop
        Return found.OrderBy(Function(f) CInt(Path.GetFileNameWithoutExtension(f).Split("-"c).Last())).
                     Select(Function(f) File.ReadAllText(f)).ToList()
    End Function

    ''' <summary>Waits (at most 10 s) until the simulated printer has finished printing the last job.</summary>
    Public Sub WaitPrinterIdle()
        Dim deadline As DateTime = DateTime.Now.AddSeconds(10)
        While SimulatedPrinter.CurrentStatus() = SimulatedPrinter.PrintingStatus AndAlso DateTime.Now < deadline
            Threading.Thread.Sleep(200)
        End While
    End Sub

    ''' <summary>The page size, in points, that a job's PostScript declares (e.g. "576 360").</summary>
    Public Function JobMedia(ByVal job As String) As String
        Dim line As String = job.Split({vbLf}, StringSplitOptions.None).First(Function(l) l.StartsWith("%%DocumentMedia:"))
        Dim parts As String() = line.Split(" "c)
        Return parts(2) & " " & parts(3)
    End Function

    ''' <summary>Runs the message loop (timers included) until done holds, for at most seconds.</summary>
    Public Function PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 10) As Boolean
        Dim deadline As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not done() AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return done()
    End Function

    ''' <summary>Runs a command (lp, cancel) and waits for it.</summary>
    Public Function Run(ByVal command As String, ByVal args As String) As String
        Dim info As New ProcessStartInfo(command, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output
        End Using
    End Function
End Module

''' <summary>
''' Answers the modal dialogs a job opens, from the dialog's own message loop: each message box's
''' text is kept in Messages and the box answered with the button named in Answer (closed when
''' there is none), and every other open form is handed to OnForm (e.g. to press a dialog's OK).
''' </summary>
Public Class DialogAnswerer
    Implements IDisposable

    Private WithEvents Poll As New Timer With {.Interval = 50}
    Private ReadOnly Handled As New HashSet(Of Form)
    Public ReadOnly Messages As New List(Of String)
    Public Answer As String = ""
    Public OnForm As Action(Of Form)

    Public Sub New(Optional ByVal onForm As Action(Of Form) = Nothing)
        Me.OnForm = onForm
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                If Not Handled.Add(f) Then Continue For
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = Answer)
                If button IsNot Nothing Then button.PerformClick() Else f.Close()
            ElseIf OnForm IsNot Nothing AndAlso f.Visible Then
                OnForm(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub
End Class
