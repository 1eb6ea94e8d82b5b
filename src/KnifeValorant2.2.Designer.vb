Partial Class KnifeValorant2
    Inherits System.Windows.Forms.Form

End Class
