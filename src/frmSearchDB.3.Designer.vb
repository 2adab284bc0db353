Partial Class frmSearchDB
    Inherits System.Windows.Forms.Form

End Class
