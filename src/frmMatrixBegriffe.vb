''' <summary>
''' The class body is empty and adds no fields, methods or handlers.
''' </summary>
Public Class frmMatrixBegriffe

End Class
