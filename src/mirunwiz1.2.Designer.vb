Partial Class mirunwiz1
    Inherits System.Windows.Forms.Form

End Class
