Partial Class Question
    Inherits System.Windows.Forms.Form

End Class
