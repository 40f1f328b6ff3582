Partial Class frmSeg_OpcionesInv
    Inherits System.Windows.Forms.Form

    Friend WithEvents chk132 As System.Windows.Forms.CheckBox
    Friend WithEvents chk122 As System.Windows.Forms.CheckBox
    Friend WithEvents chk112 As System.Windows.Forms.CheckBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents chk84 As System.Windows.Forms.CheckBox
    Friend WithEvents chk83 As System.Windows.Forms.CheckBox
    Friend WithEvents chk85 As System.Windows.Forms.CheckBox
    Friend WithEvents chk86 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chk42 As System.Windows.Forms.CheckBox
End Class
