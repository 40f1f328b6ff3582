Public Class frmSeg_RepSeg
    Inherits System.Windows.Forms.Form
End Class
