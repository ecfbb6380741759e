Partial Public Class frmHVStat
    Inherits System.Windows.Forms.Form

End Class
