Partial Public Class frmHath
    Inherits System.Windows.Forms.Form

End Class
