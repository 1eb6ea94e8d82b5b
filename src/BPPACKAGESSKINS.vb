''' <summary>
''' Serves as a menu whose three buttons show the default instances of valorantpackages,
''' KnifeValorant and KnifeValorant2, leaving this menu open.
''' </summary>
Public Class BPPACKAGESSKINS
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        valorantpackages.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        KnifeValorant.Show()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        KnifeValorant2.Show()
    End Sub
End Class
