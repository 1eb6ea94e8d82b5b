Partial Class GamelistQ
    Inherits System.Windows.Forms.Form

End Class
