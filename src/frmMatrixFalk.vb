''' <summary>
''' Nothing is declared inside this class: no fields, methods or event handlers.
''' </summary>
Public Class frmMatrixFalk

End Class
