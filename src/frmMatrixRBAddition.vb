Public Class frmMatrixRBAddition

End Class
