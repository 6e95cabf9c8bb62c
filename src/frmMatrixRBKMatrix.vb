Public Class frmMatrixRBKMatrix

End Class
