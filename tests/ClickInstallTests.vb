Imports ObbeRo.My

''' <summary>A click on a listed control of the knife and game lists installs the package of that control's name.</summary>
<Collection("ui")>
Public Class ClickInstallTests
    ''' <summary>
    ''' Shared patch server fixture that xUnit injects into every class of the ui collection.
    ''' </summary>
    Private ReadOnly Server As StubServer

    Public Sub New(server As StubServer)
        Me.Server = server
    End Sub

    ''' <summary>
    ''' The form is passed as a function so that each call reads the current default instance, which
    ''' is new once Run has disposed the previous test's forms. The control is looked up by name
    ''' inside the form's first child container.
    ''' </summary>
    Private Sub ClickInstalls(form As Func(Of Form), control As String, installed As String, staysOpen As Boolean)
        Run(Server.Url, Sub()
                            MyProject.Forms.BPPACKAGESSKINS.Show()
                            form().Show()
                            Click(form().Controls(0).Controls(control))
                            WaitForDownloads()
                            ' Knife lists hide themselves and BPPACKAGESSKINS after a click, so
                            ' staysOpen is False for them and True for the game lists.
                            Assert.Equal(staysOpen, form().Visible)
                            Assert.Equal(staysOpen, MyProject.Forms.BPPACKAGESSKINS.Visible)
                        End Sub)
        ' No noted message box means the download did not fail. The installed path is relative to
        ' aggames, for example game18\liblist.gam.
        Assert.Empty(Messages)
        Assert.True(File.Exists(Games & "\" & installed))
    End Sub

    <Fact>
    Public Sub KnifeValorantPictureBox1InstallsItsSkinAndHides()
        ClickInstalls(Function() MyProject.Forms.KnifeValorant, "PictureBox1", "counterstrike\cstrike\models\v_knife.mdl", False)
    End Sub

    <Fact>
    Public Sub KnifeValorant2Label3InstallsItsSkinAndHides()
        ClickInstalls(Function() MyProject.Forms.KnifeValorant2, "Label3", "counterstrike\cstrike\models\p_knife.mdl", False)
    End Sub

    <Fact>
    Public Sub GamelistQPictureBox18InstallsItsGameAndStaysOpen()
        ClickInstalls(Function() MyProject.Forms.GamelistQ, "PictureBox18", "game18\liblist.gam", True)
    End Sub

    <Fact>
    Public Sub GamelistXButton10InstallsItsGameAndStaysOpen()
        ClickInstalls(Function() MyProject.Forms.GamelistX, "Button10", "game10\liblist.gam", True)
    End Sub
End Class
