Public Class frmHelpFunktionenParam

End Class
