Partial Class merge
    Inherits System.Windows.Forms.Form

End Class
