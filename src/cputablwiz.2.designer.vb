Partial Class cputablwiz
    Inherits System.Windows.Forms.Form

End Class
