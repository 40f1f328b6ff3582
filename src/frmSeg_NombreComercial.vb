Public Class frmSeg_NombreComercial
    Inherits System.Windows.Forms.Form
End Class
