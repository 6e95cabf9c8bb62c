''' <summary>
''' This class body is empty, with no fields, methods or event handlers.
''' </summary>
Public Class frmMatrixKommutativeM

End Class
