Partial Public Class frmParameter
    Inherits System.Windows.Forms.Form
End Class
