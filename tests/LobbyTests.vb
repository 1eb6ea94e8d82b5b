Imports System.Reflection
Imports ObbeRo.My

''' <summary>
''' Sharing the ui collection keeps these tests on the common UI thread and stub server, and never
''' in parallel with the other UI tests.
''' </summary>
<Collection("ui")>
Public Class LobbyTests
    Private ReadOnly Server As StubServer

    Public Sub New(server As StubServer)
        Me.Server = server
    End Sub

    <Fact>
    Public Sub TheStartOpensTheLobbyWhoseButtonsAndBPPACKAGESSKINSShowTheirForms()
        Run(Server.Url, Sub()
                            Dim start As New MyApplication()
                            ' OnCreateMainForm and MainForm are not public, so reflection runs the
                            ' startup step and reads which form it chose.
                            start.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start, Nothing)
                            Dim lobby = MyProject.Forms.SELVILINLobby
                            Assert.Same(lobby, start.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(start))
                            lobby.Show()
                            ' Clicking all four lobby buttons must leave each target form visible
                            ' at the same time.
                            For Each button In {lobby.Button1, lobby.Button2, lobby.Button3, lobby.Button4}
                                Click(button)
                            Next
                            Assert.True(MyProject.Forms.GamelistQ.Visible AndAlso MyProject.Forms.GamelistX.Visible)
                            ' The verifier form is identified by its caption as well as by its
                            ' visibility.
                            Assert.Equal("BattlePass", MyProject.Forms.verifier.Text)
                            Assert.True(MyProject.Forms.verifier.Visible)
                            Dim skins = MyProject.Forms.BPPACKAGESSKINS
                            Assert.True(skins.Visible)
                            ' The three BPPACKAGESSKINS buttons are then clicked the same way, to
                            ' open the package list and both knife lists.
                            For Each button In {skins.Button1, skins.Button2, skins.Button3}
                                Click(button)
                            Next
                            Assert.True(MyProject.Forms.valorantpackages.Visible AndAlso MyProject.Forms.KnifeValorant.Visible AndAlso MyProject.Forms.KnifeValorant2.Visible)
                        End Sub)
    End Sub
End Class
