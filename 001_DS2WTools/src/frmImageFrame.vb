' Shows an image in an MDI child of frmMain, with the picture box pinned top-left and the form's
' client area sized to it on the first paint after loading. While the form is active, the parent's
' Save As and Print menu items are enabled; deactivation disables them, and closing releases the
' image.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
#Const DebugMode = 1
Friend Class frmImageFrame
	Inherits System.Windows.Forms.Form
	'
	'Note: This form is an MDI child
	' for a similar implementation, see "Help | MDI Demo Help"
	'

	Public F_Name As String
    ''' <summary>
    ''' Load sets this and the first picture box paint clears it, so the resize happens once.
    ''' </summary>
    Private Init As Boolean

    Private Sub frmImageFrame_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Top = 0
        Me.PictureBox1.Left = 0
        Init = True
    End Sub

    Private Sub frmImageFrame_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Cancel is written back unchanged, so closing is never blocked.
        Dim Cancel As Boolean = eventArgs.Cancel
        Dim UnloadMode As System.Windows.Forms.CloseReason = eventArgs.CloseReason

        Me.PictureBox1.Image = Nothing


        eventArgs.Cancel = Cancel
    End Sub
    Private Sub frmImageFrame_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        ' Assumes the MDI parent is a frmMain.
        With DirectCast(Me.MdiParent, frmMain)


            .mnuFileSaveAs.Enabled = True
           
            .mnuFilePrint.Enabled = True

        End With
    End Sub

    Private Sub frmImageFrame_Deactivate(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Deactivate


        With DirectCast(Me.MdiParent, frmMain)
           
            .mnuFileSaveAs.Enabled = False
           
            .mnuFilePrint.Enabled = False

        End With
    End Sub

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

        If Init Then
            Me.ClientSize = Me.PictureBox1.Size

            Init = False

        End If
    End Sub
End Class
