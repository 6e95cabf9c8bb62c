''' <summary>
''' No fields, methods or event handlers are declared in this class body.
''' </summary>
Public Class frmMatrixMultiplikationM

End Class
