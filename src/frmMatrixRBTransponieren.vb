Public Class frmMatrixRBTransponieren

End Class
