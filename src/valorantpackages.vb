''' <summary>
''' Clicking the picture box hands a skin-archive download into the game models folder to a
''' DownloadBar form.
''' </summary>
Public Class valorantpackages
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim DestinationPath As String
        DestinationPath = Application.StartupPath & "\aggames\counterstrike\cstrike\models"
        Dim DownloadURL As String
        DownloadURL = My.Settings.PatchServer & "/AGClientPatch/SKINS/SOLCollection.zip"
        Dim fm = New DownloadBar(DestinationPath, DownloadURL, Nothing)
        fm.Show()
        ' This form and BPPACKAGESSKINS are only hidden, not closed.
        Me.Hide()
        BPPACKAGESSKINS.Hide()
    End Sub
End Class
