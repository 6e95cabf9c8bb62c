''' <summary>
''' An empty class body, declaring no fields, methods or handlers here.
''' </summary>
Public Class frmHelp6x6

End Class
