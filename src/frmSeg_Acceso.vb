Public Class frmSeg_Acceso
    Inherits System.Windows.Forms.Form
End Class
