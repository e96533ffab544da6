Partial Class Form11
    Inherits System.Windows.Forms.Form

End Class
