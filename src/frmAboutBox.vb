Public Class frmAboutBox

End Class
