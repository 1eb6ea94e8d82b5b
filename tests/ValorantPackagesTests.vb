Imports ObbeRo.My

<Collection("ui")>
Public Class ValorantPackagesTests
    Private ReadOnly Server As StubServer

    Public Sub New(server As StubServer)
        Me.Server = server
    End Sub

    ''' <summary>
    ''' Shared by both tests. The hiding of valorantpackages and BPPACKAGESSKINS is checked right
    ''' after the click, before the download ends.
    ''' </summary>
    Private Shared Sub ClickThePackage()
        MyProject.Forms.BPPACKAGESSKINS.Show()
        Dim packages = MyProject.Forms.valorantpackages
        packages.Show()
        Click(packages.PictureBox3)
        Assert.False(packages.Visible OrElse MyProject.Forms.BPPACKAGESSKINS.Visible)
        WaitForDownloads()
    End Sub

    <Fact>
    Public Sub PictureBox3InstallsSOLCollectionIntoTheModelsFolder()
        Run(Server.Url, AddressOf ClickThePackage)
        ' Checks the exact contents of the extracted model, not only that it exists.
        Assert.Equal("placeholder" & vbLf, File.ReadAllText(Models & "\v_ak47.mdl"))
        Assert.True(File.Exists(Models & "\p_ak47.mdl"))
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub APackageTheServerLacksShowsTheErrorAndWritesNothing()
        ' Adding /nowhere to the server address makes the download fail. Exactly one box titled
        ' Download failed is expected, and aggames is never created.
        Run(Server.Url & "/nowhere", AddressOf ClickThePackage)
        Assert.Equal({"Download failed"}, Messages)
        Assert.False(Directory.Exists(Games))
    End Sub
End Class
