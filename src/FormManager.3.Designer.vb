Partial Class FormManager
    Inherits System.Windows.Forms.Form

End Class
