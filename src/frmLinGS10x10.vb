Public Class frmLinGS10x10

End Class
