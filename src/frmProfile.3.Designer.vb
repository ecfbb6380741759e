Partial Class frmProfile
    Inherits System.Windows.Forms.Form

End Class
