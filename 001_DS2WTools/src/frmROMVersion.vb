''' <summary>Shows the printer's firmware (ROM) version.</summary>
Friend Class frmROMVersion
    Inherits frmValueSetup

    Const Title As String = "ROM Version"

    Private Sub frmROMVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Title
        Label1.Text = "ROM version"
        cmdSetup.Visible = False
        Text1.ReadOnly = True
        ' The Get handler runs at load, so the version appears without a click.
        cmdGet_Click(cmdGet, EventArgs.Empty)
    End Sub

    Private Sub cmdGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGet.Click
        Dim version As New String(Chr(0), 255)
        ' A negative return means no answer. Otherwise it gives the number of characters written,
        ' e.g. 11 keeps the first 11 and drops the NUL padding.
        Dim length As Integer = DS820Stat.GetFirmwVersion(GetCvPort.CvPort, version)
        If length >= 0 Then
            Text1.Text = Strings.Left(version, length)
        Else
            Text1.Text = "Error"
        End If
    End Sub
End Class
