Public Class frmHelpKomplex

End Class
