''' <summary>
''' Acts as the lobby: its four buttons show the default instances of GamelistQ, GamelistX, verifier
''' and BPPACKAGESSKINS, and the lobby itself stays open.
''' </summary>
Public Class SELVILINLobby
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        GamelistQ.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GamelistX.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        verifier.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        BPPACKAGESSKINS.Show()
    End Sub
End Class
