''' <summary>
''' The class body declares no members, so it holds no logic here.
''' </summary>
Public Class frmMatrixGleichheit

End Class
