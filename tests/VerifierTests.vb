Imports ObbeRo.My

<Collection("ui")>
Public Class VerifierTests
    Private ReadOnly Server As StubServer

    Public Sub New(server As StubServer)
        Me.Server = server
    End Sub

    <Fact>
    Public Sub Button1InstallsTheClientPatchAndShowsTheLobby()
        Run(Server.Url, Sub()
                            Dim verifier = MyProject.Forms.verifier
                            verifier.Show()
                            ' The lobby must be visible right after the click, before the patch
                            ' download finishes.
                            Click(verifier.Button1)
                            Assert.True(MyProject.Forms.SELVILINLobby.Visible)
                            WaitForDownloads()
                        End Sub)
        ' Checked after Run returns, once WaitForDownloads has seen every DownloadBar close.
        Assert.True(File.Exists(Models & "\p_galil.mdl"))
    End Sub

    <Fact>
    Public Sub PictureBox6ReplacesThePlayerModelWithTheDefaultOneEachTime()
        Run(Server.Url, Sub()
                            ' A leftover player folder is planted so the test can see that
                            ' clicking PictureBox6 removes it.
                            Directory.CreateDirectory(Models & "\player\old")
                            File.WriteAllText(Models & "\player\old\old.mdl", "old")
                            Dim verifier = MyProject.Forms.verifier
                            verifier.Show()
                            Click(verifier.PictureBox6)
                            Click(verifier.PictureBox6)
                        End Sub)
        ' Two clicks must give the same end state: two noted boxes with one caption, only the gign
        ' folder under player, and no defplayer.zip left in Models.
        Assert.Equal({"Mimetix Gaming Client", "Mimetix Gaming Client"}, Messages)
        Assert.Equal({"gign"}, Directory.GetDirectories(Models & "\player").Select(AddressOf Path.GetFileName))
        Assert.True(File.Exists(Models & "\player\gign\gign.mdl"))
        Assert.False(File.Exists(Models & "\defplayer.zip"))
    End Sub
End Class
