Public Class frmEigenschaften2

End Class
