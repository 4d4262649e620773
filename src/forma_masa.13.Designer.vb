Partial Class forma_masa
    Inherits System.Windows.Forms.Form

End Class
