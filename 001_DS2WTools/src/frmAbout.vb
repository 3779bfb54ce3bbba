''' <summary>The program's name, version and copyright, with its picture.</summary>
Friend Class frmAbout
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every label comes from the assembly's application info, so changing the project settings
    ''' updates this dialog without code edits.
    ''' </summary>
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        picIcon.Image = My.Resources.DS2W_Tools_BMP
        lblTitle.Text = My.Application.Info.Title
        ' Version.ToString() shows all four parts of the assembly version.
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString()
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub
End Class
