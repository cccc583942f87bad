Partial Class frmConfgurarSistema
    Inherits System.Windows.Forms.Form

End Class
