Partial Class frmLinGS3x3
    Inherits System.Windows.Forms.Form

End Class
