Partial Class frmLinGS6x6
    Inherits System.Windows.Forms.Form

End Class
