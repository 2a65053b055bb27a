Partial Class Walls1
    Inherits System.Windows.Forms.Form

End Class
