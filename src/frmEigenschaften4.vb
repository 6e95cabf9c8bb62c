Public Class frmEigenschaften4

End Class
