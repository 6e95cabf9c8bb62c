Public Class frmColor

End Class
