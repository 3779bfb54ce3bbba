Friend Class frmSetupCWD
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call.
        Me.MdiParent = frmMain
        ' Shows the main window so this child appears inside it.
        frmMain.Show()
    End Sub

End Class
