Partial Class F000_IconMain
    Inherits System.Windows.Forms.Form

End Class
