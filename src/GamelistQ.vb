''' <summary>
''' Turns a click on any listed label or picture into a game install. The clicked control's name
''' picks the zip on the patch server, and a new DownloadBar unpacks it into aggames beside the
''' program while this list stays open.
''' </summary>
Public Class GamelistQ
    Private Sub Game_Click(sender As Object, e As EventArgs) Handles Label10.Click, Label11.Click, Label19.Click, Label20.Click, Label22.Click, PictureBox18.Click, PictureBox19.Click, PictureBox20.Click, _
            PictureBox21.Click, PictureBox22.Click, PictureBox23.Click, PictureBox24.Click, PictureBox26.Click, PictureBox29.Click, PictureBox30.Click, PictureBox31.Click, _
            PictureBox32.Click, PictureBox33.Click, PictureBox34.Click, PictureBox35.Click, PictureBox36.Click, PictureBox37.Click, PictureBox38.Click, PictureBox39.Click, _
            PictureBox44.Click, PictureBox67.Click, PictureBox68.Click, PictureBox69.Click, PictureBox70.Click, PictureBox71.Click, PictureBox72.Click, PictureBox73.Click, _
            PictureBox74.Click
        Dim DestinationPath As String
        DestinationPath = Application.StartupPath & "\aggames"
        Dim DownloadURL As String
        ' For example, PictureBox18 requests PatchServer/AGClientPatch/GAMES/PictureBox18.zip.
        DownloadURL = My.Settings.PatchServer & "/AGClientPatch/GAMES/" & CType(sender, Control).Name & ".zip"
        Dim fm = New DownloadBar(DestinationPath, DownloadURL, Nothing)
        fm.Show()
    End Sub
End Class
