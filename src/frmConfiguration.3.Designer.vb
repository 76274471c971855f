Partial Class frmConfiguration
    Inherits System.Windows.Forms.Form

End Class
