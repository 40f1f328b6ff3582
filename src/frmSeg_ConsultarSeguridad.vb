Public Class frmSeg_ConsultarSeguridad
    Inherits System.Windows.Forms.Form
End Class
