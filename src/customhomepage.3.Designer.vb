Partial Class customhomepage
    Inherits System.Windows.Forms.Form

End Class
