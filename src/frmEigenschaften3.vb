Public Class frmEigenschaften3

End Class
