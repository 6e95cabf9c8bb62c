Public Class frmLogarithmus

End Class
