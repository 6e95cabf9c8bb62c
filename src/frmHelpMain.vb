Public Class frmHelpMain

End Class
