Public Class frmIntegral

End Class
