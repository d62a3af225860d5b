Partial Class frmMon
    Inherits System.Windows.Forms.Form

End Class
