Public Class frmSeg_ImpReportes
    Inherits System.Windows.Forms.Form
End Class
