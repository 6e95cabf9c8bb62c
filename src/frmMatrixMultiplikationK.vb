''' <summary>
''' The class declares no members of its own; its body is empty.
''' </summary>
Public Class frmMatrixMultiplikationK

End Class
