Friend Class frmSetupCWD_DS820

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Runs after InitializeComponent, so this form opens as a child inside frmMain.
        MdiParent = frmMain
        frmMain.Show()
    End Sub

End Class
