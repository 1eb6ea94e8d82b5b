Imports ObbeRo.My

<Collection("ui")>
Public Class KnifeTests
    Private ReadOnly Server As StubServer

    Public Sub New(server As StubServer)
        Me.Server = server
    End Sub

    Private Sub ClickInstalls(form As Func(Of Form), control As String, installed As String)
        Run(Server.Url, Sub()
                            MyProject.Forms.BPPACKAGESSKINS.Show()
                            form().Show()
                            Click(form().Controls(0).Controls(control))
                            Assert.False(form().Visible OrElse MyProject.Forms.BPPACKAGESSKINS.Visible)
                            WaitForDownloads()
                        End Sub)
        Assert.Empty(Messages)
        Assert.True(File.Exists(Models & "\" & installed))
    End Sub

    <Fact>
    Public Sub KnifeValorantPictureBox1InstallsItsSkin()
        ClickInstalls(Function() MyProject.Forms.KnifeValorant, "PictureBox1", "v_knife.mdl")
    End Sub

    <Fact>
    Public Sub KnifeValorant2Label3InstallsItsSkin()
        ClickInstalls(Function() MyProject.Forms.KnifeValorant2, "Label3", "p_knife.mdl")
    End Sub
End Class
