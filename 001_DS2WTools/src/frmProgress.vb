''' <summary>
''' Shows a non-modal progress window whose close or Cancel requests only raise an abort flag. Show
''' resets the flag and marks the window as showing. While showing, the Closing handler cancels
''' every close attempt and records Abort. Only this class's Close clears the showing mark first, so
''' the window really closes. Callers update the message and bar and poll IsAborting between steps.
''' </summary>
Public Class frmProgress

    Private bAborting As Boolean = False
    Private bShowing As Boolean = False

    ' Hides ShowDialog (so the popup is never shown modal)
    Public Shadows Function ShowDialog() As System.Windows.Forms.DialogResult
        ' Returns Abort without displaying anything.
        Return Windows.Forms.DialogResult.Abort
    End Function

    Public Shadows Sub Show()
        DialogResult = Windows.Forms.DialogResult.OK
        bAborting = False
        MyBase.Show()
        bShowing = True
    End Sub

    Public Shadows Sub Close()
        ' Must come before MyBase.Close, or the Closing handler would cancel the close.
        bShowing = False
        MyBase.Close()
    End Sub

    Private Sub Abort()
        bAborting = True
        DialogResult = Windows.Forms.DialogResult.Abort
    End Sub

    Private Sub WaitDialog_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If bShowing Then
            Abort()
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub

    Public ReadOnly Property IsAborting() As Boolean
        Get
            IsAborting = bAborting
        End Get
    End Property

    Public WriteOnly Property ProgressMsg() As String
        Set(ByVal Value As String)
            Label_Progress.Text = Value
        End Set
    End Property


    Public WriteOnly Property ProgressValue() As Integer
        Set(ByVal Value As Integer)
            ' Values outside the bar's Minimum to Maximum range throw ArgumentOutOfRangeException.
            ProgressBar_Proc.Value = Value
        End Set
    End Property

    Public Sub PerformStep()
        ProgressBar_Proc.PerformStep()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Abort()
    End Sub

End Class
