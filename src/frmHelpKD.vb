Public Class frmHelpKD

End Class
