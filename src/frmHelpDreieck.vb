Public Class frmHelpDreieck

End Class
