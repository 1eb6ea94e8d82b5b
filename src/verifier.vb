''' <summary>
''' Changes the game's player models in two ways. Button1 passes a package download into the models
''' folder to a DownloadBar form and shows the lobby right away. PictureBox6 restores the default
''' models inline: it deletes the player folder, downloads the default archive, extracts it and
''' removes the archive.
''' </summary>
Public Class verifier
    Private Sub verifier_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim DestinationPath As String
        DestinationPath = Application.StartupPath & "\aggames\counterstrike\cstrike\models"
        Dim DownloadURL As String
        DownloadURL = My.Settings.PatchServer & "/AGClientPatch/p_gaIiI.zip"
        Dim fm = New DownloadBar(DestinationPath, DownloadURL, Nothing)
        fm.Show()
        SELVILINLobby.Show()
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        My.Computer.Audio.Play(My.Resources.pcardy00, AudioPlayMode.Background)
        Dim PATHtoDELETE As String
        PATHtoDELETE = Application.StartupPath & "\aggames\counterstrike\cstrike\models\player"
        ' Deleting first means extraction does not hit existing files, where it would throw; this
        ' call throws if the folder is already missing.
        My.Computer.FileSystem.DeleteDirectory(PATHtoDELETE, FileIO.DeleteDirectoryOption.DeleteAllContents)
        ' False hides the progress UI and 500 is the timeout in milliseconds, so the click handler
        ' waits for the download.
        My.Computer.Network.DownloadFile(My.Settings.PatchServer & "/AGClientPatch/defplayer.zip", Application.StartupPath & "\aggames\counterstrike\cstrike\models\defplayer.zip", False, 500)
        IO.Compression.ZipFile.ExtractToDirectory(Application.StartupPath & "\aggames\counterstrike\cstrike\models\defplayer.zip", Application.StartupPath & "\aggames\counterstrike\cstrike\models")
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\aggames\counterstrike\cstrike\models\defplayer.zip")
        MsgBox("DEFAULT PLAYER MODEL ACTIVATED!", MsgBoxStyle.Information, "Mimetix Gaming Client")
    End Sub

End Class
