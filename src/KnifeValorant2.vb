''' <summary>
''' Installs a knife skin from the second list. The sender's Name and this form's Name together
''' build the SKINS download address, and a DownloadBar extracts the zip into the models folder
''' under aggames. This list and BPPACKAGESSKINS are then hidden while the download runs.
''' </summary>
Public Class KnifeValorant2
    Private Sub Knife_Click(sender As Object, e As EventArgs) Handles Label2.Click, Label3.Click, PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click, PictureBox6.Click, _
            PictureBox7.Click, PictureBox8.Click, PictureBox9.Click, PictureBox10.Click, PictureBox11.Click, PictureBox12.Click, PictureBox13.Click, PictureBox14.Click, _
            PictureBox15.Click, PictureBox16.Click, PictureBox17.Click, PictureBox18.Click, PictureBox19.Click, PictureBox20.Click, PictureBox21.Click, PictureBox22.Click, _
            PictureBox23.Click, PictureBox24.Click, PictureBox25.Click, PictureBox26.Click, PictureBox27.Click, PictureBox28.Click
        Dim DestinationPath As String
        DestinationPath = Application.StartupPath & "\aggames\counterstrike\cstrike\models"
        Dim DownloadURL As String
        ' For example, Label3 requests PatchServer/AGClientPatch/SKINS/, then this form's Name,
        ' then /Label3.zip.
        DownloadURL = My.Settings.PatchServer & "/AGClientPatch/SKINS/" & Me.Name & "/" & CType(sender, Control).Name & ".zip"
        Dim fm = New DownloadBar(DestinationPath, DownloadURL, Nothing)
        fm.Show()
        Me.Hide()
        BPPACKAGESSKINS.Hide()
    End Sub
End Class
