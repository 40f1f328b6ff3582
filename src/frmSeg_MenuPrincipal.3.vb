Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form

End Class
