Partial Class Form6
    Inherits System.Windows.Forms.Form

End Class
