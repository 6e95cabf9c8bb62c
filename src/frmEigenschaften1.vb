Public Class frmEigenschaften1

End Class
