''' <summary>
''' An empty class body with no fields, methods or handlers here.
''' </summary>
Public Class frmInfoPSE

End Class
