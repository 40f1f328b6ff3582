Public Class frmSeg_BorrarSeguridad
    Inherits System.Windows.Forms.Form
End Class
