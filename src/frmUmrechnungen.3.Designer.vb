Partial Class frmUmrechnungen
    Inherits System.Windows.Forms.Form

End Class
