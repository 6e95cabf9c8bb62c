Public Class frmRom

End Class
