''' <summary>
''' The class body declares no fields, methods or event handlers of its own.
''' </summary>
Public Class frmMatrixAddition

End Class
