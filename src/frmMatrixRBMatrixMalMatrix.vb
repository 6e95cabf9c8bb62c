Public Class frmMatrixRBMatrixMalMatrix

End Class
