''' <summary>
''' Installs a game for each click on its listed button, labels and pictures. The clicked control's
''' name chooses a zip under the GAMES folder of the patch server, and a fresh DownloadBar extracts
''' it into aggames beside the program. This list is never hidden, so several games can be picked in
''' turn.
''' </summary>
Public Class GamelistX
    ''' <summary>
    ''' One handler serves every listed control, Button10 included, and only the sender's Name
    ''' varies, so renaming a control changes which zip it fetches.
    ''' </summary>
    Private Sub Game_Click(sender As Object, e As EventArgs) Handles Button10.Click, Label4.Click, Label7.Click, Label10.Click, Label11.Click, Label12.Click, Label17.Click, Label19.Click, _
            Label20.Click, Label22.Click, Label33.Click, Label38.Click, PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, _
            PictureBox6.Click, PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click, PictureBox12.Click, PictureBox13.Click, _
            PictureBox14.Click, PictureBox15.Click, PictureBox16.Click, PictureBox18.Click, PictureBox19.Click, PictureBox20.Click, PictureBox21.Click, PictureBox22.Click, _
            PictureBox23.Click, PictureBox24.Click, PictureBox25.Click, PictureBox26.Click, PictureBox27.Click, PictureBox28.Click, PictureBox29.Click, PictureBox30.Click, _
            PictureBox31.Click, PictureBox32.Click, PictureBox33.Click, PictureBox34.Click, PictureBox35.Click, PictureBox36.Click, PictureBox37.Click, PictureBox38.Click, _
            PictureBox39.Click, PictureBox40.Click, PictureBox41.Click, PictureBox44.Click, PictureBox48.Click, PictureBox49.Click, PictureBox50.Click, PictureBox51.Click, _
            PictureBox52.Click, PictureBox54.Click, PictureBox55.Click, PictureBox56.Click, PictureBox57.Click, PictureBox58.Click, PictureBox59.Click, PictureBox60.Click, _
            PictureBox61.Click, PictureBox63.Click, PictureBox64.Click, PictureBox65.Click, PictureBox66.Click, PictureBox67.Click, PictureBox68.Click, PictureBox69.Click, _
            PictureBox70.Click, PictureBox71.Click, PictureBox72.Click, PictureBox73.Click, PictureBox74.Click
        Dim DestinationPath As String
        DestinationPath = Application.StartupPath & "\aggames"
        Dim DownloadURL As String
        ' Button10, for instance, requests PatchServer/AGClientPatch/GAMES/Button10.zip; a sender
        ' that is not a Control would make CType throw.
        DownloadURL = My.Settings.PatchServer & "/AGClientPatch/GAMES/" & CType(sender, Control).Name & ".zip"
        ' Passing Nothing means no form follows the download, and each click opens its own
        ' DownloadBar with its own temp file.
        Dim fm = New DownloadBar(DestinationPath, DownloadURL, Nothing)
        fm.Show()
    End Sub
End Class
