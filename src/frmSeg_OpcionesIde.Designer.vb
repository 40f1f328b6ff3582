<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesIde
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesIde))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chk12 = New System.Windows.Forms.CheckBox()
        Me.chk06 = New System.Windows.Forms.CheckBox()
        Me.chk08 = New System.Windows.Forms.CheckBox()
        Me.chk09 = New System.Windows.Forms.CheckBox()
        Me.chk07 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chk02 = New System.Windows.Forms.CheckBox()
        Me.chk01 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.chk13 = New System.Windows.Forms.CheckBox()
        Me.chk11 = New System.Windows.Forms.CheckBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk04 = New System.Windows.Forms.CheckBox()
        Me.chk05 = New System.Windows.Forms.CheckBox()
        Me.chk03 = New System.Windows.Forms.CheckBox()
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar()
        Me.sbpNumeroLicencia = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNombreEmpresa = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNumeroSupervisor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNombreSupervisor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpServidor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpLicenciaPc = New System.Windows.Forms.StatusBarPanel()
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.sbpNumeroLicencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNombreEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNumeroSupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNombreSupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpLicenciaPc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox12)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(632, 176)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.chk12)
        Me.GroupBox8.Controls.Add(Me.chk06)
        Me.GroupBox8.Controls.Add(Me.chk08)
        Me.GroupBox8.Controls.Add(Me.chk09)
        Me.GroupBox8.Controls.Add(Me.chk07)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(314, 19)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(144, 140)
        Me.GroupBox8.TabIndex = 7
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "MANTENIMIENTO"
        '
        'chk12
        '
        Me.chk12.ForeColor = System.Drawing.Color.Red
        Me.chk12.Location = New System.Drawing.Point(6, 104)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(128, 16)
        Me.chk12.TabIndex = 28
        Me.chk12.Text = "Cierre Anual"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        '
        'chk06
        '
        Me.chk06.Location = New System.Drawing.Point(6, 16)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(128, 16)
        Me.chk06.TabIndex = 21
        Me.chk06.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        '
        'chk08
        '
        Me.chk08.Location = New System.Drawing.Point(6, 60)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(128, 16)
        Me.chk08.TabIndex = 21
        Me.chk08.Text = "Tipos de Cambio"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        '
        'chk09
        '
        Me.chk09.Location = New System.Drawing.Point(6, 82)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(128, 16)
        Me.chk09.TabIndex = 2
        Me.chk09.Text = "Auditar Mes"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        '
        'chk07
        '
        Me.chk07.Location = New System.Drawing.Point(6, 38)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(128, 16)
        Me.chk07.TabIndex = 0
        Me.chk07.Text = "Definir Período"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chk02)
        Me.GroupBox5.Controls.Add(Me.chk01)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(144, 140)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ALTAS"
        '
        'chk02
        '
        Me.chk02.Location = New System.Drawing.Point(8, 38)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(128, 16)
        Me.chk02.TabIndex = 21
        Me.chk02.Text = "Cuentas Bancarias"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        '
        'chk01
        '
        Me.chk01.Location = New System.Drawing.Point(8, 16)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(128, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Identifica Depósitos"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.chk13)
        Me.GroupBox12.Controls.Add(Me.chk11)
        Me.GroupBox12.Controls.Add(Me.chk10)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(464, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(160, 140)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "SEGURIDAD"
        '
        'chk13
        '
        Me.chk13.ForeColor = System.Drawing.Color.Red
        Me.chk13.Location = New System.Drawing.Point(6, 60)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(128, 16)
        Me.chk13.TabIndex = 21
        Me.chk13.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        '
        'chk11
        '
        Me.chk11.ForeColor = System.Drawing.Color.Red
        Me.chk11.Location = New System.Drawing.Point(6, 38)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(128, 16)
        Me.chk11.TabIndex = 3
        Me.chk11.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        '
        'chk10
        '
        Me.chk10.ForeColor = System.Drawing.Color.Red
        Me.chk10.Location = New System.Drawing.Point(6, 16)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(128, 16)
        Me.chk10.TabIndex = 0
        Me.chk10.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk04)
        Me.GroupBox1.Controls.Add(Me.chk05)
        Me.GroupBox1.Controls.Add(Me.chk03)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(162, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 140)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "REPORTES"
        '
        'chk04
        '
        Me.chk04.Location = New System.Drawing.Point(8, 38)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(128, 16)
        Me.chk04.TabIndex = 21
        Me.chk04.Text = "Cuentas Bancarias"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        '
        'chk05
        '
        Me.chk05.Location = New System.Drawing.Point(8, 60)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(128, 16)
        Me.chk05.TabIndex = 2
        Me.chk05.Text = "Iva por Pagar"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        '
        'chk03
        '
        Me.chk03.Location = New System.Drawing.Point(8, 16)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(128, 16)
        Me.chk03.TabIndex = 0
        Me.chk03.Text = "Identifica Depósitos"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 308)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpNumeroLicencia, Me.sbpNombreEmpresa, Me.sbpNumeroSupervisor, Me.sbpNombreSupervisor, Me.sbpServidor, Me.sbpLicenciaPc})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(646, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 76
        Me.sbaPrincipal.Visible = False
        '
        'sbpNumeroLicencia
        '
        Me.sbpNumeroLicencia.Name = "sbpNumeroLicencia"
        Me.sbpNumeroLicencia.ToolTipText = "Licencia autorizada"
        Me.sbpNumeroLicencia.Width = 65
        '
        'sbpNombreEmpresa
        '
        Me.sbpNombreEmpresa.Name = "sbpNombreEmpresa"
        Me.sbpNombreEmpresa.ToolTipText = "Empresa autorizada"
        Me.sbpNombreEmpresa.Width = 188
        '
        'sbpNumeroSupervisor
        '
        Me.sbpNumeroSupervisor.Name = "sbpNumeroSupervisor"
        Me.sbpNumeroSupervisor.ToolTipText = "Número de supervisor"
        Me.sbpNumeroSupervisor.Width = 55
        '
        'sbpNombreSupervisor
        '
        Me.sbpNombreSupervisor.Name = "sbpNombreSupervisor"
        Me.sbpNombreSupervisor.ToolTipText = "Nombre de supervisor"
        Me.sbpNombreSupervisor.Width = 188
        '
        'sbpServidor
        '
        Me.sbpServidor.Name = "sbpServidor"
        Me.sbpServidor.ToolTipText = "Servidor autorizado"
        Me.sbpServidor.Width = 101
        '
        'sbpLicenciaPc
        '
        Me.sbpLicenciaPc.Name = "sbpLicenciaPc"
        Me.sbpLicenciaPc.ToolTipText = "Licencia Pc autorizada"
        Me.sbpLicenciaPc.Width = 45
        '
        'imlToolBar
        '
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        Me.imlToolBar.Images.SetKeyName(1, "")
        Me.imlToolBar.Images.SetKeyName(2, "")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.AutorizaToolStripButton, Me.GuardarToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(646, 44)
        Me.ToolStrip1.TabIndex = 210
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'AutorizaToolStripButton
        '
        Me.AutorizaToolStripButton.Image = CType(resources.GetObject("AutorizaToolStripButton.Image"), System.Drawing.Image)
        Me.AutorizaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutorizaToolStripButton.Name = "AutorizaToolStripButton"
        Me.AutorizaToolStripButton.Size = New System.Drawing.Size(55, 41)
        Me.AutorizaToolStripButton.Text = "&Autoriza"
        Me.AutorizaToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AutorizaToolStripButton.ToolTipText = "Autoriza todo"
        '
        'GuardarToolStripButton
        '
        Me.GuardarToolStripButton.Image = CType(resources.GetObject("GuardarToolStripButton.Image"), System.Drawing.Image)
        Me.GuardarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GuardarToolStripButton.Name = "GuardarToolStripButton"
        Me.GuardarToolStripButton.Size = New System.Drawing.Size(53, 41)
        Me.GuardarToolStripButton.Text = "&Guardar"
        Me.GuardarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PicLogo
        '
        Me.PicLogo.Image = CType(resources.GetObject("PicLogo.Image"), System.Drawing.Image)
        Me.PicLogo.Location = New System.Drawing.Point(8, 288)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 211
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesIde
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(646, 324)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesIde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA IDENTIFICACION DE DEPOSITOS"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.sbpNumeroLicencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNombreEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNumeroSupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNombreSupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpLicenciaPc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
End Class
