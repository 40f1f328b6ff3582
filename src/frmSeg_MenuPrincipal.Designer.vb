Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form

#Region " Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_MenuPrincipal))
        Me.PicLogoF = New System.Windows.Forms.PictureBox
        Me.PicLogoX = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnCrt = New System.Windows.Forms.Button
        Me.chkCrt = New System.Windows.Forms.CheckBox
        Me.btnRec = New System.Windows.Forms.Button
        Me.chkRec = New System.Windows.Forms.CheckBox
        Me.btnPdv = New System.Windows.Forms.Button
        Me.chkPdv = New System.Windows.Forms.CheckBox
        Me.btnAvt = New System.Windows.Forms.Button
        Me.chkAvt = New System.Windows.Forms.CheckBox
        Me.btnBRA = New System.Windows.Forms.Button
        Me.chkBRA = New System.Windows.Forms.CheckBox
        Me.btnCER = New System.Windows.Forms.Button
        Me.chkCER = New System.Windows.Forms.CheckBox
        Me.btnCNR = New System.Windows.Forms.Button
        Me.chkCNR = New System.Windows.Forms.CheckBox
        Me.btnANV = New System.Windows.Forms.Button
        Me.btnVIP = New System.Windows.Forms.Button
        Me.btnRFC = New System.Windows.Forms.Button
        Me.btnCSD = New System.Windows.Forms.Button
        Me.chkANV = New System.Windows.Forms.CheckBox
        Me.chkVIP = New System.Windows.Forms.CheckBox
        Me.chkRFC = New System.Windows.Forms.CheckBox
        Me.chkCSD = New System.Windows.Forms.CheckBox
        Me.chkPOS = New System.Windows.Forms.CheckBox
        Me.btnPOS = New System.Windows.Forms.Button
        Me.btnSEG = New System.Windows.Forms.Button
        Me.chkSEG = New System.Windows.Forms.CheckBox
        Me.btnIDE = New System.Windows.Forms.Button
        Me.chkIDE = New System.Windows.Forms.CheckBox
        Me.btnFAC = New System.Windows.Forms.Button
        Me.chkFAC = New System.Windows.Forms.CheckBox
        Me.chkStatusActivo = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnAUD = New System.Windows.Forms.Button
        Me.chkAUD = New System.Windows.Forms.CheckBox
        Me.btnPRU = New System.Windows.Forms.Button
        Me.btnCOM = New System.Windows.Forms.Button
        Me.btnORD = New System.Windows.Forms.Button
        Me.btnINV = New System.Windows.Forms.Button
        Me.btnIAR = New System.Windows.Forms.Button
        Me.btnPDP = New System.Windows.Forms.Button
        Me.btnPRE = New System.Windows.Forms.Button
        Me.btnANR = New System.Windows.Forms.Button
        Me.chkANR = New System.Windows.Forms.CheckBox
        Me.chkCOM = New System.Windows.Forms.CheckBox
        Me.chkORD = New System.Windows.Forms.CheckBox
        Me.chkINV = New System.Windows.Forms.CheckBox
        Me.chkIAR = New System.Windows.Forms.CheckBox
        Me.chkPDP = New System.Windows.Forms.CheckBox
        Me.chkPRE = New System.Windows.Forms.CheckBox
        Me.chkPRU = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnDot = New System.Windows.Forms.Button
        Me.btnEyS = New System.Windows.Forms.Button
        Me.chkDot = New System.Windows.Forms.CheckBox
        Me.chkEyS = New System.Windows.Forms.CheckBox
        Me.btnCNT = New System.Windows.Forms.Button
        Me.btnCHP = New System.Windows.Forms.Button
        Me.btnCXC = New System.Windows.Forms.Button
        Me.btnCXP = New System.Windows.Forms.Button
        Me.btnCBA = New System.Windows.Forms.Button
        Me.btnNOM = New System.Windows.Forms.Button
        Me.btnACT = New System.Windows.Forms.Button
        Me.btnAFI = New System.Windows.Forms.Button
        Me.chkAFI = New System.Windows.Forms.CheckBox
        Me.chkACT = New System.Windows.Forms.CheckBox
        Me.chkCHP = New System.Windows.Forms.CheckBox
        Me.chkCXC = New System.Windows.Forms.CheckBox
        Me.chkCXP = New System.Windows.Forms.CheckBox
        Me.chkCBA = New System.Windows.Forms.CheckBox
        Me.chkNOM = New System.Windows.Forms.CheckBox
        Me.chkCNT = New System.Windows.Forms.CheckBox
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.chkSol = New System.Windows.Forms.CheckBox
        Me.btnSol = New System.Windows.Forms.Button
        Me.chkPOL = New System.Windows.Forms.CheckBox
        Me.btnPOL = New System.Windows.Forms.Button
        Me.chkLic = New System.Windows.Forms.CheckBox
        Me.btnLic = New System.Windows.Forms.Button
        Me.chkTel = New System.Windows.Forms.CheckBox
        Me.btnTel = New System.Windows.Forms.Button
        Me.chkVen = New System.Windows.Forms.CheckBox
        Me.btnVen = New System.Windows.Forms.Button
        Me.btnBkz = New System.Windows.Forms.Button
        Me.chkBkz = New System.Windows.Forms.CheckBox
        Me.chkBak = New System.Windows.Forms.CheckBox
        Me.btnBak = New System.Windows.Forms.Button
        Me.chkOfi = New System.Windows.Forms.CheckBox
        Me.txtOfi5 = New System.Windows.Forms.TextBox
        Me.txtOfi4 = New System.Windows.Forms.TextBox
        Me.txtOfi3 = New System.Windows.Forms.TextBox
        Me.txtOfi2 = New System.Windows.Forms.TextBox
        Me.txtOfi1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtZon8 = New System.Windows.Forms.TextBox
        Me.txtZon7 = New System.Windows.Forms.TextBox
        Me.txtZon6 = New System.Windows.Forms.TextBox
        Me.txtZon5 = New System.Windows.Forms.TextBox
        Me.txtZon4 = New System.Windows.Forms.TextBox
        Me.txtZon3 = New System.Windows.Forms.TextBox
        Me.chkMisReg = New System.Windows.Forms.CheckBox
        Me.txtZon2 = New System.Windows.Forms.TextBox
        Me.txtZon1 = New System.Windows.Forms.TextBox
        Me.chkZon = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtClaveUsuario = New System.Windows.Forms.TextBox
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.mnuConsultarUsuarios = New System.Windows.Forms.MenuItem
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtPassword = New ControlTextBoxString.clase_TextBoxString
        Me.txtNombreCorto = New ControlTextBoxString.clase_TextBoxString
        Me.txtNombreUsuario = New ControlTextBoxString.clase_TextBoxString
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtObservaciones = New System.Windows.Forms.TextBox
        Me.ErrorProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnActSft = New System.Windows.Forms.Button
        Me.chk35 = New System.Windows.Forms.CheckBox
        Me.chk36 = New System.Windows.Forms.CheckBox
        Me.btn35 = New System.Windows.Forms.Button
        Me.btn36 = New System.Windows.Forms.Button
        Me.fraZonOfi = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.NuevoToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.BorrarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.ConsultarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AñoOperacionToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.NombreToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.SeguridadConsultarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SeguridadBorrarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SeguridadReporteToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ManualToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.AcercaDeToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TssLicSie = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssEmp = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssUsu = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssNom = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssVer = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssRed = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssIns = New System.Windows.Forms.ToolStripStatusLabel
        Me.TssLicPc = New System.Windows.Forms.ToolStripStatusLabel
        Me.PicLogo = New System.Windows.Forms.PictureBox
        CType(Me.PicLogoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogoX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.ErrorProv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraZonOfi.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PicLogoF
        '
        Me.PicLogoF.Image = CType(resources.GetObject("PicLogoF.Image"), System.Drawing.Image)
        Me.PicLogoF.Location = New System.Drawing.Point(228, 604)
        Me.PicLogoF.Name = "PicLogoF"
        Me.PicLogoF.Size = New System.Drawing.Size(80, 24)
        Me.PicLogoF.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogoF.TabIndex = 18
        Me.PicLogoF.TabStop = False
        Me.PicLogoF.Visible = False
        '
        'PicLogoX
        '
        Me.PicLogoX.Image = CType(resources.GetObject("PicLogoX.Image"), System.Drawing.Image)
        Me.PicLogoX.Location = New System.Drawing.Point(144, 556)
        Me.PicLogoX.Name = "PicLogoX"
        Me.PicLogoX.Size = New System.Drawing.Size(98, 80)
        Me.PicLogoX.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicLogoX.TabIndex = 17
        Me.PicLogoX.TabStop = False
        Me.PicLogoX.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox4.Controls.Add(Me.btnCrt)
        Me.GroupBox4.Controls.Add(Me.chkCrt)
        Me.GroupBox4.Controls.Add(Me.btnRec)
        Me.GroupBox4.Controls.Add(Me.chkRec)
        Me.GroupBox4.Controls.Add(Me.btnPdv)
        Me.GroupBox4.Controls.Add(Me.chkPdv)
        Me.GroupBox4.Controls.Add(Me.btnAvt)
        Me.GroupBox4.Controls.Add(Me.chkAvt)
        Me.GroupBox4.Controls.Add(Me.btnBRA)
        Me.GroupBox4.Controls.Add(Me.chkBRA)
        Me.GroupBox4.Controls.Add(Me.btnCER)
        Me.GroupBox4.Controls.Add(Me.chkCER)
        Me.GroupBox4.Controls.Add(Me.btnCNR)
        Me.GroupBox4.Controls.Add(Me.chkCNR)
        Me.GroupBox4.Controls.Add(Me.btnANV)
        Me.GroupBox4.Controls.Add(Me.btnVIP)
        Me.GroupBox4.Controls.Add(Me.btnRFC)
        Me.GroupBox4.Controls.Add(Me.btnCSD)
        Me.GroupBox4.Controls.Add(Me.chkANV)
        Me.GroupBox4.Controls.Add(Me.chkVIP)
        Me.GroupBox4.Controls.Add(Me.chkRFC)
        Me.GroupBox4.Controls.Add(Me.chkCSD)
        Me.GroupBox4.Controls.Add(Me.chkPOS)
        Me.GroupBox4.Controls.Add(Me.btnPOS)
        Me.GroupBox4.Location = New System.Drawing.Point(24, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 308)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sistemas de Ventas"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, "Sistemas de Ventas")
        '
        'btnCrt
        '
        Me.btnCrt.BackColor = System.Drawing.SystemColors.Control
        Me.btnCrt.BackgroundImage = CType(resources.GetObject("btnCrt.BackgroundImage"), System.Drawing.Image)
        Me.btnCrt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCrt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCrt.Location = New System.Drawing.Point(144, 280)
        Me.btnCrt.Name = "btnCrt"
        Me.btnCrt.Size = New System.Drawing.Size(24, 24)
        Me.btnCrt.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.btnCrt, "Autorizar opciones")
        Me.btnCrt.UseVisualStyleBackColor = False
        '
        'chkCrt
        '
        Me.chkCrt.Location = New System.Drawing.Point(8, 282)
        Me.chkCrt.Name = "chkCrt"
        Me.chkCrt.Size = New System.Drawing.Size(128, 16)
        Me.chkCrt.TabIndex = 29
        Me.chkCrt.Text = "Certificados Pdv"
        Me.ToolTip1.SetToolTip(Me.chkCrt, "Autorizar sistema")
        '
        'btnRec
        '
        Me.btnRec.BackColor = System.Drawing.SystemColors.Control
        Me.btnRec.BackgroundImage = CType(resources.GetObject("btnRec.BackgroundImage"), System.Drawing.Image)
        Me.btnRec.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRec.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRec.Location = New System.Drawing.Point(144, 256)
        Me.btnRec.Name = "btnRec"
        Me.btnRec.Size = New System.Drawing.Size(24, 24)
        Me.btnRec.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.btnRec, "Autorizar opciones")
        Me.btnRec.UseVisualStyleBackColor = False
        '
        'chkRec
        '
        Me.chkRec.Location = New System.Drawing.Point(8, 260)
        Me.chkRec.Name = "chkRec"
        Me.chkRec.Size = New System.Drawing.Size(128, 16)
        Me.chkRec.TabIndex = 27
        Me.chkRec.Text = "Recompensas Pdv"
        Me.ToolTip1.SetToolTip(Me.chkRec, "Autorizar sistema")
        '
        'btnPdv
        '
        Me.btnPdv.BackColor = System.Drawing.SystemColors.Control
        Me.btnPdv.BackgroundImage = CType(resources.GetObject("btnPdv.BackgroundImage"), System.Drawing.Image)
        Me.btnPdv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPdv.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPdv.Location = New System.Drawing.Point(144, 232)
        Me.btnPdv.Name = "btnPdv"
        Me.btnPdv.Size = New System.Drawing.Size(24, 24)
        Me.btnPdv.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.btnPdv, "Autorizar opciones")
        Me.btnPdv.UseVisualStyleBackColor = False
        '
        'chkPdv
        '
        Me.chkPdv.Location = New System.Drawing.Point(8, 236)
        Me.chkPdv.Name = "chkPdv"
        Me.chkPdv.Size = New System.Drawing.Size(128, 16)
        Me.chkPdv.TabIndex = 25
        Me.chkPdv.Text = "Punto de Venta"
        Me.ToolTip1.SetToolTip(Me.chkPdv, "Autorizar sistema")
        '
        'btnAvt
        '
        Me.btnAvt.BackColor = System.Drawing.SystemColors.Control
        Me.btnAvt.BackgroundImage = CType(resources.GetObject("btnAvt.BackgroundImage"), System.Drawing.Image)
        Me.btnAvt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAvt.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAvt.Location = New System.Drawing.Point(144, 208)
        Me.btnAvt.Name = "btnAvt"
        Me.btnAvt.Size = New System.Drawing.Size(24, 24)
        Me.btnAvt.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.btnAvt, "Autorizar opciones")
        Me.btnAvt.UseVisualStyleBackColor = False
        '
        'chkAvt
        '
        Me.chkAvt.Location = New System.Drawing.Point(8, 212)
        Me.chkAvt.Name = "chkAvt"
        Me.chkAvt.Size = New System.Drawing.Size(128, 16)
        Me.chkAvt.TabIndex = 23
        Me.chkAvt.Text = "Auditoria de ventas"
        Me.ToolTip1.SetToolTip(Me.chkAvt, "Autorizar sistema")
        '
        'btnBRA
        '
        Me.btnBRA.BackColor = System.Drawing.SystemColors.Control
        Me.btnBRA.BackgroundImage = CType(resources.GetObject("btnBRA.BackgroundImage"), System.Drawing.Image)
        Me.btnBRA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBRA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBRA.Location = New System.Drawing.Point(144, 184)
        Me.btnBRA.Name = "btnBRA"
        Me.btnBRA.Size = New System.Drawing.Size(24, 24)
        Me.btnBRA.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.btnBRA, "Autorizar opciones")
        Me.btnBRA.UseVisualStyleBackColor = False
        '
        'chkBRA
        '
        Me.chkBRA.Location = New System.Drawing.Point(8, 188)
        Me.chkBRA.Name = "chkBRA"
        Me.chkBRA.Size = New System.Drawing.Size(136, 16)
        Me.chkBRA.TabIndex = 21
        Me.chkBRA.Text = "Brazaletes"
        Me.ToolTip1.SetToolTip(Me.chkBRA, "Autorizar sistema")
        '
        'btnCER
        '
        Me.btnCER.BackColor = System.Drawing.SystemColors.Control
        Me.btnCER.BackgroundImage = CType(resources.GetObject("btnCER.BackgroundImage"), System.Drawing.Image)
        Me.btnCER.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCER.Location = New System.Drawing.Point(144, 88)
        Me.btnCER.Name = "btnCER"
        Me.btnCER.Size = New System.Drawing.Size(24, 24)
        Me.btnCER.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.btnCER, "Autorizar opciones")
        Me.btnCER.UseVisualStyleBackColor = False
        '
        'chkCER
        '
        Me.chkCER.Location = New System.Drawing.Point(8, 92)
        Me.chkCER.Name = "chkCER"
        Me.chkCER.Size = New System.Drawing.Size(136, 16)
        Me.chkCER.TabIndex = 19
        Me.chkCER.Text = "Certificados"
        Me.ToolTip1.SetToolTip(Me.chkCER, "Autorizar sistema")
        '
        'btnCNR
        '
        Me.btnCNR.BackColor = System.Drawing.SystemColors.Control
        Me.btnCNR.BackgroundImage = CType(resources.GetObject("btnCNR.BackgroundImage"), System.Drawing.Image)
        Me.btnCNR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCNR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCNR.Location = New System.Drawing.Point(144, 136)
        Me.btnCNR.Name = "btnCNR"
        Me.btnCNR.Size = New System.Drawing.Size(24, 24)
        Me.btnCNR.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.btnCNR, "Autorizar opciones")
        Me.btnCNR.UseVisualStyleBackColor = False
        Me.btnCNR.Visible = False
        '
        'chkCNR
        '
        Me.chkCNR.Location = New System.Drawing.Point(8, 140)
        Me.chkCNR.Name = "chkCNR"
        Me.chkCNR.Size = New System.Drawing.Size(136, 16)
        Me.chkCNR.TabIndex = 17
        Me.chkCNR.Text = "Comunicación remota"
        Me.ToolTip1.SetToolTip(Me.chkCNR, "Autorizar sistema")
        '
        'btnANV
        '
        Me.btnANV.BackColor = System.Drawing.SystemColors.Control
        Me.btnANV.BackgroundImage = CType(resources.GetObject("btnANV.BackgroundImage"), System.Drawing.Image)
        Me.btnANV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnANV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnANV.Location = New System.Drawing.Point(144, 40)
        Me.btnANV.Name = "btnANV"
        Me.btnANV.Size = New System.Drawing.Size(24, 24)
        Me.btnANV.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.btnANV, "Autorizar opciones")
        Me.btnANV.UseVisualStyleBackColor = False
        '
        'btnVIP
        '
        Me.btnVIP.BackColor = System.Drawing.SystemColors.Control
        Me.btnVIP.BackgroundImage = CType(resources.GetObject("btnVIP.BackgroundImage"), System.Drawing.Image)
        Me.btnVIP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVIP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnVIP.Location = New System.Drawing.Point(144, 64)
        Me.btnVIP.Name = "btnVIP"
        Me.btnVIP.Size = New System.Drawing.Size(24, 24)
        Me.btnVIP.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnVIP, "Autorizar opciones")
        Me.btnVIP.UseVisualStyleBackColor = False
        '
        'btnRFC
        '
        Me.btnRFC.BackColor = System.Drawing.SystemColors.Control
        Me.btnRFC.BackgroundImage = CType(resources.GetObject("btnRFC.BackgroundImage"), System.Drawing.Image)
        Me.btnRFC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRFC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnRFC.Location = New System.Drawing.Point(144, 112)
        Me.btnRFC.Name = "btnRFC"
        Me.btnRFC.Size = New System.Drawing.Size(24, 24)
        Me.btnRFC.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btnRFC, "Autorizar opciones")
        Me.btnRFC.UseVisualStyleBackColor = False
        '
        'btnCSD
        '
        Me.btnCSD.BackColor = System.Drawing.SystemColors.Control
        Me.btnCSD.BackgroundImage = CType(resources.GetObject("btnCSD.BackgroundImage"), System.Drawing.Image)
        Me.btnCSD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCSD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCSD.Location = New System.Drawing.Point(144, 160)
        Me.btnCSD.Name = "btnCSD"
        Me.btnCSD.Size = New System.Drawing.Size(24, 24)
        Me.btnCSD.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.btnCSD, "Autorizar opciones")
        Me.btnCSD.UseVisualStyleBackColor = False
        Me.btnCSD.Visible = False
        '
        'chkANV
        '
        Me.chkANV.Location = New System.Drawing.Point(8, 44)
        Me.chkANV.Name = "chkANV"
        Me.chkANV.Size = New System.Drawing.Size(128, 16)
        Me.chkANV.TabIndex = 2
        Me.chkANV.Text = "Análisis de ventas"
        Me.ToolTip1.SetToolTip(Me.chkANV, "Autorizar sistema")
        '
        'chkVIP
        '
        Me.chkVIP.Location = New System.Drawing.Point(8, 68)
        Me.chkVIP.Name = "chkVIP"
        Me.chkVIP.Size = New System.Drawing.Size(128, 16)
        Me.chkVIP.TabIndex = 3
        Me.chkVIP.Text = "Cliente Frecuente"
        Me.ToolTip1.SetToolTip(Me.chkVIP, "Autorizar sistema")
        '
        'chkRFC
        '
        Me.chkRFC.Location = New System.Drawing.Point(8, 116)
        Me.chkRFC.Name = "chkRFC"
        Me.chkRFC.Size = New System.Drawing.Size(128, 16)
        Me.chkRFC.TabIndex = 5
        Me.chkRFC.Text = "Facturación RFC"
        Me.ToolTip1.SetToolTip(Me.chkRFC, "Autorizar sistema")
        '
        'chkCSD
        '
        Me.chkCSD.Location = New System.Drawing.Point(8, 164)
        Me.chkCSD.Name = "chkCSD"
        Me.chkCSD.Size = New System.Drawing.Size(128, 16)
        Me.chkCSD.TabIndex = 6
        Me.chkCSD.Text = "Clubes Soc y Dep"
        Me.ToolTip1.SetToolTip(Me.chkCSD, "Autorizar sistema")
        '
        'chkPOS
        '
        Me.chkPOS.Location = New System.Drawing.Point(8, 20)
        Me.chkPOS.Name = "chkPOS"
        Me.chkPOS.Size = New System.Drawing.Size(128, 16)
        Me.chkPOS.TabIndex = 1
        Me.chkPOS.Text = "Ventas POS"
        Me.ToolTip1.SetToolTip(Me.chkPOS, "Autorizar sistema")
        '
        'btnPOS
        '
        Me.btnPOS.BackColor = System.Drawing.SystemColors.Control
        Me.btnPOS.BackgroundImage = CType(resources.GetObject("btnPOS.BackgroundImage"), System.Drawing.Image)
        Me.btnPOS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPOS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPOS.Location = New System.Drawing.Point(144, 16)
        Me.btnPOS.Name = "btnPOS"
        Me.btnPOS.Size = New System.Drawing.Size(24, 24)
        Me.btnPOS.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.btnPOS, "Autorizar opciones")
        Me.btnPOS.UseVisualStyleBackColor = False
        Me.btnPOS.Visible = False
        '
        'btnSEG
        '
        Me.btnSEG.BackColor = System.Drawing.SystemColors.Control
        Me.btnSEG.BackgroundImage = CType(resources.GetObject("btnSEG.BackgroundImage"), System.Drawing.Image)
        Me.btnSEG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSEG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSEG.Location = New System.Drawing.Point(144, 256)
        Me.btnSEG.Name = "btnSEG"
        Me.btnSEG.Size = New System.Drawing.Size(24, 24)
        Me.btnSEG.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.btnSEG, "Autorizar opciones")
        Me.btnSEG.UseVisualStyleBackColor = False
        Me.btnSEG.Visible = False
        '
        'chkSEG
        '
        Me.chkSEG.Checked = True
        Me.chkSEG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSEG.ForeColor = System.Drawing.Color.Red
        Me.chkSEG.Location = New System.Drawing.Point(8, 260)
        Me.chkSEG.Name = "chkSEG"
        Me.chkSEG.Size = New System.Drawing.Size(128, 16)
        Me.chkSEG.TabIndex = 1
        Me.chkSEG.Text = "Seguridad"
        Me.ToolTip1.SetToolTip(Me.chkSEG, "Autorizar sistema - Solo Supervisores")
        '
        'btnIDE
        '
        Me.btnIDE.BackColor = System.Drawing.SystemColors.Control
        Me.btnIDE.BackgroundImage = CType(resources.GetObject("btnIDE.BackgroundImage"), System.Drawing.Image)
        Me.btnIDE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnIDE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnIDE.Location = New System.Drawing.Point(144, 136)
        Me.btnIDE.Name = "btnIDE"
        Me.btnIDE.Size = New System.Drawing.Size(24, 24)
        Me.btnIDE.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btnIDE, "Autorizar opciones")
        Me.btnIDE.UseVisualStyleBackColor = False
        '
        'chkIDE
        '
        Me.chkIDE.Location = New System.Drawing.Point(8, 140)
        Me.chkIDE.Name = "chkIDE"
        Me.chkIDE.Size = New System.Drawing.Size(128, 16)
        Me.chkIDE.TabIndex = 7
        Me.chkIDE.Text = "Identifica Depósitos"
        Me.ToolTip1.SetToolTip(Me.chkIDE, "Autorizar sistema")
        '
        'btnFAC
        '
        Me.btnFAC.BackColor = System.Drawing.SystemColors.Control
        Me.btnFAC.BackgroundImage = CType(resources.GetObject("btnFAC.BackgroundImage"), System.Drawing.Image)
        Me.btnFAC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnFAC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnFAC.Location = New System.Drawing.Point(144, 184)
        Me.btnFAC.Name = "btnFAC"
        Me.btnFAC.Size = New System.Drawing.Size(24, 24)
        Me.btnFAC.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.btnFAC, "Autorizar opciones")
        Me.btnFAC.UseVisualStyleBackColor = False
        '
        'chkFAC
        '
        Me.chkFAC.Location = New System.Drawing.Point(8, 188)
        Me.chkFAC.Name = "chkFAC"
        Me.chkFAC.Size = New System.Drawing.Size(128, 16)
        Me.chkFAC.TabIndex = 4
        Me.chkFAC.Text = "Facturación"
        Me.ToolTip1.SetToolTip(Me.chkFAC, "Autorizar sistema")
        '
        'chkStatusActivo
        '
        Me.chkStatusActivo.Location = New System.Drawing.Point(16, 48)
        Me.chkStatusActivo.Name = "chkStatusActivo"
        Me.chkStatusActivo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkStatusActivo.Size = New System.Drawing.Size(80, 16)
        Me.chkStatusActivo.TabIndex = 47
        Me.chkStatusActivo.Text = "       Status      "
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.btnAUD)
        Me.GroupBox2.Controls.Add(Me.chkAUD)
        Me.GroupBox2.Controls.Add(Me.btnPRU)
        Me.GroupBox2.Controls.Add(Me.btnCOM)
        Me.GroupBox2.Controls.Add(Me.btnORD)
        Me.GroupBox2.Controls.Add(Me.btnINV)
        Me.GroupBox2.Controls.Add(Me.btnIAR)
        Me.GroupBox2.Controls.Add(Me.btnPDP)
        Me.GroupBox2.Controls.Add(Me.btnPRE)
        Me.GroupBox2.Controls.Add(Me.btnANR)
        Me.GroupBox2.Controls.Add(Me.chkANR)
        Me.GroupBox2.Controls.Add(Me.chkCOM)
        Me.GroupBox2.Controls.Add(Me.chkORD)
        Me.GroupBox2.Controls.Add(Me.chkINV)
        Me.GroupBox2.Controls.Add(Me.chkIAR)
        Me.GroupBox2.Controls.Add(Me.chkPDP)
        Me.GroupBox2.Controls.Add(Me.chkPRE)
        Me.GroupBox2.Controls.Add(Me.chkPRU)
        Me.GroupBox2.Controls.Add(Me.chkFAC)
        Me.GroupBox2.Controls.Add(Me.btnFAC)
        Me.GroupBox2.Controls.Add(Me.btnSEG)
        Me.GroupBox2.Controls.Add(Me.chkSEG)
        Me.GroupBox2.Location = New System.Drawing.Point(245, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(176, 308)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Sistemas de Operación"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Sistemas de operación")
        '
        'btnAUD
        '
        Me.btnAUD.BackColor = System.Drawing.SystemColors.Control
        Me.btnAUD.BackgroundImage = CType(resources.GetObject("btnAUD.BackgroundImage"), System.Drawing.Image)
        Me.btnAUD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAUD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAUD.Location = New System.Drawing.Point(144, 232)
        Me.btnAUD.Name = "btnAUD"
        Me.btnAUD.Size = New System.Drawing.Size(24, 24)
        Me.btnAUD.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.btnAUD, "Autorizar opciones")
        Me.btnAUD.UseVisualStyleBackColor = False
        '
        'chkAUD
        '
        Me.chkAUD.Location = New System.Drawing.Point(8, 236)
        Me.chkAUD.Name = "chkAUD"
        Me.chkAUD.Size = New System.Drawing.Size(128, 16)
        Me.chkAUD.TabIndex = 18
        Me.chkAUD.Text = "Auditoria operación"
        Me.ToolTip1.SetToolTip(Me.chkAUD, "Autorizar sistema")
        '
        'btnPRU
        '
        Me.btnPRU.BackColor = System.Drawing.SystemColors.Control
        Me.btnPRU.BackgroundImage = CType(resources.GetObject("btnPRU.BackgroundImage"), System.Drawing.Image)
        Me.btnPRU.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPRU.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPRU.Location = New System.Drawing.Point(144, 16)
        Me.btnPRU.Name = "btnPRU"
        Me.btnPRU.Size = New System.Drawing.Size(24, 24)
        Me.btnPRU.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.btnPRU, "Autorizar opciones")
        Me.btnPRU.UseVisualStyleBackColor = False
        '
        'btnCOM
        '
        Me.btnCOM.BackColor = System.Drawing.SystemColors.Control
        Me.btnCOM.BackgroundImage = CType(resources.GetObject("btnCOM.BackgroundImage"), System.Drawing.Image)
        Me.btnCOM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCOM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCOM.Location = New System.Drawing.Point(144, 64)
        Me.btnCOM.Name = "btnCOM"
        Me.btnCOM.Size = New System.Drawing.Size(24, 24)
        Me.btnCOM.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.btnCOM, "Autorizar opciones")
        Me.btnCOM.UseVisualStyleBackColor = False
        '
        'btnORD
        '
        Me.btnORD.BackColor = System.Drawing.SystemColors.Control
        Me.btnORD.BackgroundImage = CType(resources.GetObject("btnORD.BackgroundImage"), System.Drawing.Image)
        Me.btnORD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnORD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnORD.Location = New System.Drawing.Point(144, 160)
        Me.btnORD.Name = "btnORD"
        Me.btnORD.Size = New System.Drawing.Size(24, 24)
        Me.btnORD.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnORD, "Autorizar opciones")
        Me.btnORD.UseVisualStyleBackColor = False
        '
        'btnINV
        '
        Me.btnINV.BackColor = System.Drawing.SystemColors.Control
        Me.btnINV.BackgroundImage = CType(resources.GetObject("btnINV.BackgroundImage"), System.Drawing.Image)
        Me.btnINV.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnINV.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnINV.Location = New System.Drawing.Point(144, 40)
        Me.btnINV.Name = "btnINV"
        Me.btnINV.Size = New System.Drawing.Size(24, 24)
        Me.btnINV.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.btnINV, "Autorizar opciones")
        Me.btnINV.UseVisualStyleBackColor = False
        '
        'btnIAR
        '
        Me.btnIAR.BackColor = System.Drawing.SystemColors.Control
        Me.btnIAR.BackgroundImage = CType(resources.GetObject("btnIAR.BackgroundImage"), System.Drawing.Image)
        Me.btnIAR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnIAR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnIAR.Location = New System.Drawing.Point(144, 88)
        Me.btnIAR.Name = "btnIAR"
        Me.btnIAR.Size = New System.Drawing.Size(24, 24)
        Me.btnIAR.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btnIAR, "Autorizar opciones")
        Me.btnIAR.UseVisualStyleBackColor = False
        '
        'btnPDP
        '
        Me.btnPDP.BackColor = System.Drawing.SystemColors.Control
        Me.btnPDP.BackgroundImage = CType(resources.GetObject("btnPDP.BackgroundImage"), System.Drawing.Image)
        Me.btnPDP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPDP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPDP.Location = New System.Drawing.Point(144, 136)
        Me.btnPDP.Name = "btnPDP"
        Me.btnPDP.Size = New System.Drawing.Size(24, 24)
        Me.btnPDP.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.btnPDP, "Autorizar opciones")
        Me.btnPDP.UseVisualStyleBackColor = False
        '
        'btnPRE
        '
        Me.btnPRE.BackColor = System.Drawing.SystemColors.Control
        Me.btnPRE.BackgroundImage = CType(resources.GetObject("btnPRE.BackgroundImage"), System.Drawing.Image)
        Me.btnPRE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPRE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPRE.Location = New System.Drawing.Point(144, 208)
        Me.btnPRE.Name = "btnPRE"
        Me.btnPRE.Size = New System.Drawing.Size(24, 24)
        Me.btnPRE.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btnPRE, "Autorizar opciones")
        Me.btnPRE.UseVisualStyleBackColor = False
        '
        'btnANR
        '
        Me.btnANR.BackColor = System.Drawing.SystemColors.Control
        Me.btnANR.BackgroundImage = CType(resources.GetObject("btnANR.BackgroundImage"), System.Drawing.Image)
        Me.btnANR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnANR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnANR.Location = New System.Drawing.Point(144, 112)
        Me.btnANR.Name = "btnANR"
        Me.btnANR.Size = New System.Drawing.Size(24, 24)
        Me.btnANR.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.btnANR, "Autorizar opciones")
        Me.btnANR.UseVisualStyleBackColor = False
        '
        'chkANR
        '
        Me.chkANR.Location = New System.Drawing.Point(8, 116)
        Me.chkANR.Name = "chkANR"
        Me.chkANR.Size = New System.Drawing.Size(128, 16)
        Me.chkANR.TabIndex = 8
        Me.chkANR.Text = "Análisis rendimiento"
        Me.ToolTip1.SetToolTip(Me.chkANR, "Autorizar sistema")
        '
        'chkCOM
        '
        Me.chkCOM.Location = New System.Drawing.Point(8, 68)
        Me.chkCOM.Name = "chkCOM"
        Me.chkCOM.Size = New System.Drawing.Size(128, 16)
        Me.chkCOM.TabIndex = 2
        Me.chkCOM.Text = "Compras"
        Me.ToolTip1.SetToolTip(Me.chkCOM, "Autorizar sistema")
        '
        'chkORD
        '
        Me.chkORD.Location = New System.Drawing.Point(8, 164)
        Me.chkORD.Name = "chkORD"
        Me.chkORD.Size = New System.Drawing.Size(128, 16)
        Me.chkORD.TabIndex = 3
        Me.chkORD.Text = "Ordenes de compra"
        Me.ToolTip1.SetToolTip(Me.chkORD, "Autorizar sistema")
        '
        'chkINV
        '
        Me.chkINV.Location = New System.Drawing.Point(8, 44)
        Me.chkINV.Name = "chkINV"
        Me.chkINV.Size = New System.Drawing.Size(128, 16)
        Me.chkINV.TabIndex = 4
        Me.chkINV.Text = "Inventarios"
        Me.ToolTip1.SetToolTip(Me.chkINV, "Autorizar sistema")
        '
        'chkIAR
        '
        Me.chkIAR.Location = New System.Drawing.Point(8, 92)
        Me.chkIAR.Name = "chkIAR"
        Me.chkIAR.Size = New System.Drawing.Size(128, 16)
        Me.chkIAR.TabIndex = 5
        Me.chkIAR.Text = "Interfase Argus"
        Me.ToolTip1.SetToolTip(Me.chkIAR, "Autorizar sistema")
        '
        'chkPDP
        '
        Me.chkPDP.Location = New System.Drawing.Point(8, 140)
        Me.chkPDP.Name = "chkPDP"
        Me.chkPDP.Size = New System.Drawing.Size(128, 16)
        Me.chkPDP.TabIndex = 6
        Me.chkPDP.Text = "Prog de producción"
        Me.ToolTip1.SetToolTip(Me.chkPDP, "Autorizar sistema")
        '
        'chkPRE
        '
        Me.chkPRE.Location = New System.Drawing.Point(8, 212)
        Me.chkPRE.Name = "chkPRE"
        Me.chkPRE.Size = New System.Drawing.Size(128, 16)
        Me.chkPRE.TabIndex = 7
        Me.chkPRE.Text = "Presupuestos"
        Me.ToolTip1.SetToolTip(Me.chkPRE, "Autorizar sistema")
        '
        'chkPRU
        '
        Me.chkPRU.Location = New System.Drawing.Point(8, 20)
        Me.chkPRU.Name = "chkPRU"
        Me.chkPRU.Size = New System.Drawing.Size(128, 16)
        Me.chkPRU.TabIndex = 1
        Me.chkPRU.Text = "Costos"
        Me.ToolTip1.SetToolTip(Me.chkPRU, "Autorizar sistema")
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox5.Controls.Add(Me.btnDot)
        Me.GroupBox5.Controls.Add(Me.btnEyS)
        Me.GroupBox5.Controls.Add(Me.chkDot)
        Me.GroupBox5.Controls.Add(Me.chkEyS)
        Me.GroupBox5.Controls.Add(Me.btnCNT)
        Me.GroupBox5.Controls.Add(Me.btnCHP)
        Me.GroupBox5.Controls.Add(Me.btnCXC)
        Me.GroupBox5.Controls.Add(Me.btnCXP)
        Me.GroupBox5.Controls.Add(Me.btnCBA)
        Me.GroupBox5.Controls.Add(Me.btnNOM)
        Me.GroupBox5.Controls.Add(Me.chkIDE)
        Me.GroupBox5.Controls.Add(Me.btnIDE)
        Me.GroupBox5.Controls.Add(Me.btnACT)
        Me.GroupBox5.Controls.Add(Me.btnAFI)
        Me.GroupBox5.Controls.Add(Me.chkAFI)
        Me.GroupBox5.Controls.Add(Me.chkACT)
        Me.GroupBox5.Controls.Add(Me.chkCHP)
        Me.GroupBox5.Controls.Add(Me.chkCXC)
        Me.GroupBox5.Controls.Add(Me.chkCXP)
        Me.GroupBox5.Controls.Add(Me.chkCBA)
        Me.GroupBox5.Controls.Add(Me.chkNOM)
        Me.GroupBox5.Controls.Add(Me.chkCNT)
        Me.GroupBox5.Location = New System.Drawing.Point(465, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(176, 308)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sistemas Administrativos"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Sistemas Administrativos")
        '
        'btnDot
        '
        Me.btnDot.BackColor = System.Drawing.SystemColors.Control
        Me.btnDot.BackgroundImage = CType(resources.GetObject("btnDot.BackgroundImage"), System.Drawing.Image)
        Me.btnDot.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDot.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDot.Location = New System.Drawing.Point(144, 256)
        Me.btnDot.Name = "btnDot"
        Me.btnDot.Size = New System.Drawing.Size(24, 24)
        Me.btnDot.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.btnDot, "Autorizar opciones")
        Me.btnDot.UseVisualStyleBackColor = False
        '
        'btnEyS
        '
        Me.btnEyS.BackColor = System.Drawing.SystemColors.Control
        Me.btnEyS.BackgroundImage = CType(resources.GetObject("btnEyS.BackgroundImage"), System.Drawing.Image)
        Me.btnEyS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEyS.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnEyS.Location = New System.Drawing.Point(144, 232)
        Me.btnEyS.Name = "btnEyS"
        Me.btnEyS.Size = New System.Drawing.Size(24, 24)
        Me.btnEyS.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.btnEyS, "Autorizar opciones")
        Me.btnEyS.UseVisualStyleBackColor = False
        '
        'chkDot
        '
        Me.chkDot.Location = New System.Drawing.Point(8, 260)
        Me.chkDot.Name = "chkDot"
        Me.chkDot.Size = New System.Drawing.Size(128, 16)
        Me.chkDot.TabIndex = 58
        Me.chkDot.Text = "Diot"
        Me.ToolTip1.SetToolTip(Me.chkDot, "Autorizar sistema")
        '
        'chkEyS
        '
        Me.chkEyS.Location = New System.Drawing.Point(8, 236)
        Me.chkEyS.Name = "chkEyS"
        Me.chkEyS.Size = New System.Drawing.Size(128, 16)
        Me.chkEyS.TabIndex = 54
        Me.chkEyS.Text = "Entradas y Salidas"
        Me.ToolTip1.SetToolTip(Me.chkEyS, "Autorizar sistema")
        '
        'btnCNT
        '
        Me.btnCNT.BackColor = System.Drawing.SystemColors.Control
        Me.btnCNT.BackgroundImage = CType(resources.GetObject("btnCNT.BackgroundImage"), System.Drawing.Image)
        Me.btnCNT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCNT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCNT.Location = New System.Drawing.Point(144, 16)
        Me.btnCNT.Name = "btnCNT"
        Me.btnCNT.Size = New System.Drawing.Size(24, 24)
        Me.btnCNT.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.btnCNT, "Autorizar opciones")
        Me.btnCNT.UseVisualStyleBackColor = False
        '
        'btnCHP
        '
        Me.btnCHP.BackColor = System.Drawing.SystemColors.Control
        Me.btnCHP.BackgroundImage = CType(resources.GetObject("btnCHP.BackgroundImage"), System.Drawing.Image)
        Me.btnCHP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCHP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCHP.Location = New System.Drawing.Point(144, 40)
        Me.btnCHP.Name = "btnCHP"
        Me.btnCHP.Size = New System.Drawing.Size(24, 24)
        Me.btnCHP.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btnCHP, "Autorizar opciones")
        Me.btnCHP.UseVisualStyleBackColor = False
        '
        'btnCXC
        '
        Me.btnCXC.BackColor = System.Drawing.SystemColors.Control
        Me.btnCXC.BackgroundImage = CType(resources.GetObject("btnCXC.BackgroundImage"), System.Drawing.Image)
        Me.btnCXC.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCXC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCXC.Location = New System.Drawing.Point(144, 64)
        Me.btnCXC.Name = "btnCXC"
        Me.btnCXC.Size = New System.Drawing.Size(24, 24)
        Me.btnCXC.TabIndex = 13
        Me.ToolTip1.SetToolTip(Me.btnCXC, "Autorizar opciones")
        Me.btnCXC.UseVisualStyleBackColor = False
        '
        'btnCXP
        '
        Me.btnCXP.BackColor = System.Drawing.SystemColors.Control
        Me.btnCXP.BackgroundImage = CType(resources.GetObject("btnCXP.BackgroundImage"), System.Drawing.Image)
        Me.btnCXP.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCXP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCXP.Location = New System.Drawing.Point(144, 88)
        Me.btnCXP.Name = "btnCXP"
        Me.btnCXP.Size = New System.Drawing.Size(24, 24)
        Me.btnCXP.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.btnCXP, "Autorizar opciones")
        Me.btnCXP.UseVisualStyleBackColor = False
        '
        'btnCBA
        '
        Me.btnCBA.BackColor = System.Drawing.SystemColors.Control
        Me.btnCBA.BackgroundImage = CType(resources.GetObject("btnCBA.BackgroundImage"), System.Drawing.Image)
        Me.btnCBA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCBA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnCBA.Location = New System.Drawing.Point(144, 112)
        Me.btnCBA.Name = "btnCBA"
        Me.btnCBA.Size = New System.Drawing.Size(24, 24)
        Me.btnCBA.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.btnCBA, "Autorizar opciones")
        Me.btnCBA.UseVisualStyleBackColor = False
        '
        'btnNOM
        '
        Me.btnNOM.BackColor = System.Drawing.SystemColors.Control
        Me.btnNOM.BackgroundImage = CType(resources.GetObject("btnNOM.BackgroundImage"), System.Drawing.Image)
        Me.btnNOM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNOM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnNOM.Location = New System.Drawing.Point(144, 160)
        Me.btnNOM.Name = "btnNOM"
        Me.btnNOM.Size = New System.Drawing.Size(24, 24)
        Me.btnNOM.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btnNOM, "Autorizar opciones")
        Me.btnNOM.UseVisualStyleBackColor = False
        '
        'btnACT
        '
        Me.btnACT.BackColor = System.Drawing.SystemColors.Control
        Me.btnACT.BackgroundImage = CType(resources.GetObject("btnACT.BackgroundImage"), System.Drawing.Image)
        Me.btnACT.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnACT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnACT.Location = New System.Drawing.Point(144, 184)
        Me.btnACT.Name = "btnACT"
        Me.btnACT.Size = New System.Drawing.Size(24, 24)
        Me.btnACT.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.btnACT, "Autorizar opciones")
        Me.btnACT.UseVisualStyleBackColor = False
        '
        'btnAFI
        '
        Me.btnAFI.BackColor = System.Drawing.SystemColors.Control
        Me.btnAFI.BackgroundImage = CType(resources.GetObject("btnAFI.BackgroundImage"), System.Drawing.Image)
        Me.btnAFI.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAFI.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAFI.Location = New System.Drawing.Point(144, 208)
        Me.btnAFI.Name = "btnAFI"
        Me.btnAFI.Size = New System.Drawing.Size(24, 24)
        Me.btnAFI.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.btnAFI, "Autorizar opciones")
        Me.btnAFI.UseVisualStyleBackColor = False
        '
        'chkAFI
        '
        Me.chkAFI.Location = New System.Drawing.Point(8, 212)
        Me.chkAFI.Name = "chkAFI"
        Me.chkAFI.Size = New System.Drawing.Size(128, 16)
        Me.chkAFI.TabIndex = 9
        Me.chkAFI.Text = "Análisis financiero"
        Me.ToolTip1.SetToolTip(Me.chkAFI, "Autorizar sistema")
        '
        'chkACT
        '
        Me.chkACT.Location = New System.Drawing.Point(8, 188)
        Me.chkACT.Name = "chkACT"
        Me.chkACT.Size = New System.Drawing.Size(128, 16)
        Me.chkACT.TabIndex = 8
        Me.chkACT.Text = "Activos fijos"
        Me.ToolTip1.SetToolTip(Me.chkACT, "Autorizar sistema")
        '
        'chkCHP
        '
        Me.chkCHP.Location = New System.Drawing.Point(8, 44)
        Me.chkCHP.Name = "chkCHP"
        Me.chkCHP.Size = New System.Drawing.Size(128, 16)
        Me.chkCHP.TabIndex = 2
        Me.chkCHP.Text = "Cheques póliza"
        Me.ToolTip1.SetToolTip(Me.chkCHP, "Autorizar sistema")
        '
        'chkCXC
        '
        Me.chkCXC.Location = New System.Drawing.Point(8, 68)
        Me.chkCXC.Name = "chkCXC"
        Me.chkCXC.Size = New System.Drawing.Size(128, 16)
        Me.chkCXC.TabIndex = 3
        Me.chkCXC.Text = "Cuentas por cobrar"
        Me.ToolTip1.SetToolTip(Me.chkCXC, "Autorizar sistema")
        '
        'chkCXP
        '
        Me.chkCXP.Location = New System.Drawing.Point(8, 92)
        Me.chkCXP.Name = "chkCXP"
        Me.chkCXP.Size = New System.Drawing.Size(128, 16)
        Me.chkCXP.TabIndex = 4
        Me.chkCXP.Text = "Cuentas por pagar"
        Me.ToolTip1.SetToolTip(Me.chkCXP, "Autorizar sistema")
        '
        'chkCBA
        '
        Me.chkCBA.Location = New System.Drawing.Point(8, 116)
        Me.chkCBA.Name = "chkCBA"
        Me.chkCBA.Size = New System.Drawing.Size(128, 16)
        Me.chkCBA.TabIndex = 5
        Me.chkCBA.Text = "Conciliación bancos"
        Me.ToolTip1.SetToolTip(Me.chkCBA, "Autorizar sistema")
        '
        'chkNOM
        '
        Me.chkNOM.Location = New System.Drawing.Point(8, 164)
        Me.chkNOM.Name = "chkNOM"
        Me.chkNOM.Size = New System.Drawing.Size(128, 16)
        Me.chkNOM.TabIndex = 6
        Me.chkNOM.Text = "Nómina"
        Me.ToolTip1.SetToolTip(Me.chkNOM, "Autorizar sistema")
        '
        'chkCNT
        '
        Me.chkCNT.Location = New System.Drawing.Point(8, 20)
        Me.chkCNT.Name = "chkCNT"
        Me.chkCNT.Size = New System.Drawing.Size(128, 16)
        Me.chkCNT.TabIndex = 1
        Me.chkCNT.Text = "Contabilidad"
        Me.ToolTip1.SetToolTip(Me.chkCNT, "Autorizar sistema")
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.GroupBox2)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 199)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(883, 345)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox11.Controls.Add(Me.btnBkz)
        Me.GroupBox11.Controls.Add(Me.chkBkz)
        Me.GroupBox11.Controls.Add(Me.chkSol)
        Me.GroupBox11.Controls.Add(Me.btnSol)
        Me.GroupBox11.Controls.Add(Me.chkBak)
        Me.GroupBox11.Controls.Add(Me.btnBak)
        Me.GroupBox11.Controls.Add(Me.chkPOL)
        Me.GroupBox11.Controls.Add(Me.btnPOL)
        Me.GroupBox11.Controls.Add(Me.chkLic)
        Me.GroupBox11.Controls.Add(Me.btnLic)
        Me.GroupBox11.Controls.Add(Me.chkTel)
        Me.GroupBox11.Controls.Add(Me.btnTel)
        Me.GroupBox11.Controls.Add(Me.chkVen)
        Me.GroupBox11.Controls.Add(Me.btnVen)
        Me.GroupBox11.Location = New System.Drawing.Point(686, 19)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(175, 305)
        Me.GroupBox11.TabIndex = 59
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Sistemas Otros"
        Me.ToolTip1.SetToolTip(Me.GroupBox11, "Sistemas Internos")
        '
        'chkSol
        '
        Me.chkSol.Location = New System.Drawing.Point(7, 116)
        Me.chkSol.Name = "chkSol"
        Me.chkSol.Size = New System.Drawing.Size(128, 16)
        Me.chkSol.TabIndex = 70
        Me.chkSol.Text = "Solicitud Servicios"
        Me.ToolTip1.SetToolTip(Me.chkSol, "Autorizar sistema")
        '
        'btnSol
        '
        Me.btnSol.BackColor = System.Drawing.SystemColors.Control
        Me.btnSol.BackgroundImage = CType(resources.GetObject("btnSol.BackgroundImage"), System.Drawing.Image)
        Me.btnSol.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSol.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSol.Location = New System.Drawing.Point(143, 112)
        Me.btnSol.Name = "btnSol"
        Me.btnSol.Size = New System.Drawing.Size(24, 24)
        Me.btnSol.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.btnSol, "Autorizar opciones")
        Me.btnSol.UseVisualStyleBackColor = False
        '
        'chkPOL
        '
        Me.chkPOL.Location = New System.Drawing.Point(7, 20)
        Me.chkPOL.Name = "chkPOL"
        Me.chkPOL.Size = New System.Drawing.Size(128, 16)
        Me.chkPOL.TabIndex = 58
        Me.chkPOL.Text = "Control de Servicios"
        Me.ToolTip1.SetToolTip(Me.chkPOL, "Autorizar sistema")
        '
        'btnPOL
        '
        Me.btnPOL.BackColor = System.Drawing.SystemColors.Control
        Me.btnPOL.BackgroundImage = CType(resources.GetObject("btnPOL.BackgroundImage"), System.Drawing.Image)
        Me.btnPOL.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPOL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPOL.Location = New System.Drawing.Point(143, 16)
        Me.btnPOL.Name = "btnPOL"
        Me.btnPOL.Size = New System.Drawing.Size(24, 24)
        Me.btnPOL.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.btnPOL, "Autorizar opciones")
        Me.btnPOL.UseVisualStyleBackColor = False
        '
        'chkLic
        '
        Me.chkLic.Location = New System.Drawing.Point(7, 92)
        Me.chkLic.Name = "chkLic"
        Me.chkLic.Size = New System.Drawing.Size(128, 16)
        Me.chkLic.TabIndex = 68
        Me.chkLic.Text = "Solicitud Licencias"
        Me.ToolTip1.SetToolTip(Me.chkLic, "Autorizar sistema")
        '
        'btnLic
        '
        Me.btnLic.BackColor = System.Drawing.SystemColors.Control
        Me.btnLic.BackgroundImage = CType(resources.GetObject("btnLic.BackgroundImage"), System.Drawing.Image)
        Me.btnLic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnLic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnLic.Location = New System.Drawing.Point(143, 88)
        Me.btnLic.Name = "btnLic"
        Me.btnLic.Size = New System.Drawing.Size(24, 24)
        Me.btnLic.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.btnLic, "Autorizar opciones")
        Me.btnLic.UseVisualStyleBackColor = False
        '
        'chkTel
        '
        Me.chkTel.Location = New System.Drawing.Point(7, 44)
        Me.chkTel.Name = "chkTel"
        Me.chkTel.Size = New System.Drawing.Size(128, 16)
        Me.chkTel.TabIndex = 62
        Me.chkTel.Text = "Asesoría Telefónica"
        Me.ToolTip1.SetToolTip(Me.chkTel, "Autorizar sistema")
        '
        'btnTel
        '
        Me.btnTel.BackColor = System.Drawing.SystemColors.Control
        Me.btnTel.BackgroundImage = CType(resources.GetObject("btnTel.BackgroundImage"), System.Drawing.Image)
        Me.btnTel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnTel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnTel.Location = New System.Drawing.Point(143, 40)
        Me.btnTel.Name = "btnTel"
        Me.btnTel.Size = New System.Drawing.Size(24, 24)
        Me.btnTel.TabIndex = 63
        Me.ToolTip1.SetToolTip(Me.btnTel, "Autorizar opciones")
        Me.btnTel.UseVisualStyleBackColor = False
        '
        'chkVen
        '
        Me.chkVen.Location = New System.Drawing.Point(7, 68)
        Me.chkVen.Name = "chkVen"
        Me.chkVen.Size = New System.Drawing.Size(128, 16)
        Me.chkVen.TabIndex = 66
        Me.chkVen.Text = "Ventas"
        Me.ToolTip1.SetToolTip(Me.chkVen, "Autorizar sistema")
        '
        'btnVen
        '
        Me.btnVen.BackColor = System.Drawing.SystemColors.Control
        Me.btnVen.BackgroundImage = CType(resources.GetObject("btnVen.BackgroundImage"), System.Drawing.Image)
        Me.btnVen.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnVen.Location = New System.Drawing.Point(143, 64)
        Me.btnVen.Name = "btnVen"
        Me.btnVen.Size = New System.Drawing.Size(24, 24)
        Me.btnVen.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.btnVen, "Autorizar opciones")
        Me.btnVen.UseVisualStyleBackColor = False
        '
        'btnBkz
        '
        Me.btnBkz.BackColor = System.Drawing.SystemColors.Control
        Me.btnBkz.BackgroundImage = CType(resources.GetObject("btnBkz.BackgroundImage"), System.Drawing.Image)
        Me.btnBkz.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBkz.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBkz.Location = New System.Drawing.Point(143, 253)
        Me.btnBkz.Name = "btnBkz"
        Me.btnBkz.Size = New System.Drawing.Size(24, 24)
        Me.btnBkz.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.btnBkz, "Respaldo programado - Autorizar opciones")
        Me.btnBkz.UseVisualStyleBackColor = False
        '
        'chkBkz
        '
        Me.chkBkz.Location = New System.Drawing.Point(7, 257)
        Me.chkBkz.Name = "chkBkz"
        Me.chkBkz.Size = New System.Drawing.Size(128, 16)
        Me.chkBkz.TabIndex = 56
        Me.chkBkz.Text = "Respaldo prog"
        Me.ToolTip1.SetToolTip(Me.chkBkz, "Autorizar sistema")
        '
        'chkBak
        '
        Me.chkBak.Checked = True
        Me.chkBak.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkBak.Location = New System.Drawing.Point(7, 235)
        Me.chkBak.Name = "chkBak"
        Me.chkBak.Size = New System.Drawing.Size(128, 16)
        Me.chkBak.TabIndex = 55
        Me.chkBak.Text = "Respaldos"
        Me.ToolTip1.SetToolTip(Me.chkBak, "Autorizar sistema")
        '
        'btnBak
        '
        Me.btnBak.BackColor = System.Drawing.SystemColors.Control
        Me.btnBak.BackgroundImage = CType(resources.GetObject("btnBak.BackgroundImage"), System.Drawing.Image)
        Me.btnBak.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBak.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnBak.Location = New System.Drawing.Point(143, 229)
        Me.btnBak.Name = "btnBak"
        Me.btnBak.Size = New System.Drawing.Size(24, 24)
        Me.btnBak.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.btnBak, "Respaldo Bak - Autorizar opciones")
        Me.btnBak.UseVisualStyleBackColor = False
        '
        'chkOfi
        '
        Me.chkOfi.Location = New System.Drawing.Point(8, 35)
        Me.chkOfi.Name = "chkOfi"
        Me.chkOfi.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkOfi.Size = New System.Drawing.Size(14, 16)
        Me.chkOfi.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.chkOfi, "Leer solo asesores asignados a la oficina")
        '
        'txtOfi5
        '
        Me.txtOfi5.Location = New System.Drawing.Point(173, 32)
        Me.txtOfi5.MaxLength = 3
        Me.txtOfi5.Name = "txtOfi5"
        Me.txtOfi5.Size = New System.Drawing.Size(24, 20)
        Me.txtOfi5.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.txtOfi5, "Leer solo asesores asignadoa a esta oficina")
        '
        'txtOfi4
        '
        Me.txtOfi4.Location = New System.Drawing.Point(149, 32)
        Me.txtOfi4.MaxLength = 3
        Me.txtOfi4.Name = "txtOfi4"
        Me.txtOfi4.Size = New System.Drawing.Size(24, 20)
        Me.txtOfi4.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.txtOfi4, "Leer solo asesores asignadoa a esta oficina")
        '
        'txtOfi3
        '
        Me.txtOfi3.Location = New System.Drawing.Point(125, 32)
        Me.txtOfi3.MaxLength = 3
        Me.txtOfi3.Name = "txtOfi3"
        Me.txtOfi3.Size = New System.Drawing.Size(24, 20)
        Me.txtOfi3.TabIndex = 74
        Me.ToolTip1.SetToolTip(Me.txtOfi3, "Leer solo asesores asignadoa a esta oficina")
        '
        'txtOfi2
        '
        Me.txtOfi2.Location = New System.Drawing.Point(101, 32)
        Me.txtOfi2.MaxLength = 3
        Me.txtOfi2.Name = "txtOfi2"
        Me.txtOfi2.Size = New System.Drawing.Size(24, 20)
        Me.txtOfi2.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.txtOfi2, "Leer solo asesores asignadoa a esta oficina")
        '
        'txtOfi1
        '
        Me.txtOfi1.Location = New System.Drawing.Point(77, 32)
        Me.txtOfi1.MaxLength = 3
        Me.txtOfi1.Name = "txtOfi1"
        Me.txtOfi1.Size = New System.Drawing.Size(24, 20)
        Me.txtOfi1.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.txtOfi1, "Leer solo asesores asignadoa a esta oficina")
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(26, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 20)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "Oficina"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label6, "Oficina")
        '
        'txtZon8
        '
        Me.txtZon8.Location = New System.Drawing.Point(245, 11)
        Me.txtZon8.MaxLength = 3
        Me.txtZon8.Name = "txtZon8"
        Me.txtZon8.Size = New System.Drawing.Size(24, 20)
        Me.txtZon8.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.txtZon8, "Leer solo clientes asignados a esta zona")
        '
        'txtZon7
        '
        Me.txtZon7.Location = New System.Drawing.Point(221, 11)
        Me.txtZon7.MaxLength = 3
        Me.txtZon7.Name = "txtZon7"
        Me.txtZon7.Size = New System.Drawing.Size(24, 20)
        Me.txtZon7.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.txtZon7, "Leer solo clientes asignados a esta zona")
        '
        'txtZon6
        '
        Me.txtZon6.Location = New System.Drawing.Point(197, 11)
        Me.txtZon6.MaxLength = 3
        Me.txtZon6.Name = "txtZon6"
        Me.txtZon6.Size = New System.Drawing.Size(24, 20)
        Me.txtZon6.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.txtZon6, "Leer solo clientes asignados a esta zona")
        '
        'txtZon5
        '
        Me.txtZon5.Location = New System.Drawing.Point(173, 11)
        Me.txtZon5.MaxLength = 3
        Me.txtZon5.Name = "txtZon5"
        Me.txtZon5.Size = New System.Drawing.Size(24, 20)
        Me.txtZon5.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.txtZon5, "Leer solo clientes asignados a esta zona")
        '
        'txtZon4
        '
        Me.txtZon4.Location = New System.Drawing.Point(149, 11)
        Me.txtZon4.MaxLength = 3
        Me.txtZon4.Name = "txtZon4"
        Me.txtZon4.Size = New System.Drawing.Size(24, 20)
        Me.txtZon4.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.txtZon4, "Leer solo clientes asignados a esta zona")
        '
        'txtZon3
        '
        Me.txtZon3.Location = New System.Drawing.Point(125, 11)
        Me.txtZon3.MaxLength = 3
        Me.txtZon3.Name = "txtZon3"
        Me.txtZon3.Size = New System.Drawing.Size(24, 20)
        Me.txtZon3.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.txtZon3, "Leer solo clientes asignados a esta zona")
        '
        'chkMisReg
        '
        Me.chkMisReg.Location = New System.Drawing.Point(275, 13)
        Me.chkMisReg.Name = "chkMisReg"
        Me.chkMisReg.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkMisReg.Size = New System.Drawing.Size(14, 16)
        Me.chkMisReg.TabIndex = 64
        Me.ToolTip1.SetToolTip(Me.chkMisReg, "Leer todos los registros (no solo los capturados por el usuario)")
        '
        'txtZon2
        '
        Me.txtZon2.Location = New System.Drawing.Point(101, 11)
        Me.txtZon2.MaxLength = 3
        Me.txtZon2.Name = "txtZon2"
        Me.txtZon2.Size = New System.Drawing.Size(24, 20)
        Me.txtZon2.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.txtZon2, "Leer solo clientes asignados a esta zona")
        '
        'txtZon1
        '
        Me.txtZon1.Location = New System.Drawing.Point(77, 11)
        Me.txtZon1.MaxLength = 3
        Me.txtZon1.Name = "txtZon1"
        Me.txtZon1.Size = New System.Drawing.Size(24, 20)
        Me.txtZon1.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.txtZon1, "Leer solo clientes asignados a esta zona")
        '
        'chkZon
        '
        Me.chkZon.Location = New System.Drawing.Point(8, 13)
        Me.chkZon.Name = "chkZon"
        Me.chkZon.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkZon.Size = New System.Drawing.Size(14, 16)
        Me.chkZon.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.chkZon, "Leer solo clientes asignados a las zonas")
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(26, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 20)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Zona"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label5, "Zona asignada al cliente")
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(315, 585)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(224, 40)
        Me.PictureBox2.TabIndex = 56
        Me.PictureBox2.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.chkStatusActivo)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtClaveUsuario)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 47)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(138, 74)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Usuario"
        '
        'txtClaveUsuario
        '
        Me.txtClaveUsuario.ContextMenu = Me.ContextMenu1
        Me.txtClaveUsuario.Location = New System.Drawing.Point(80, 16)
        Me.txtClaveUsuario.MaxLength = 4
        Me.txtClaveUsuario.Name = "txtClaveUsuario"
        Me.txtClaveUsuario.Size = New System.Drawing.Size(32, 20)
        Me.txtClaveUsuario.TabIndex = 9
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuConsultarUsuarios})
        '
        'mnuConsultarUsuarios
        '
        Me.mnuConsultarUsuarios.Index = 0
        Me.mnuConsultarUsuarios.Text = "Consultar usuarios"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtPassword)
        Me.GroupBox7.Controls.Add(Me.txtNombreCorto)
        Me.GroupBox7.Controls.Add(Me.txtNombreUsuario)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Location = New System.Drawing.Point(164, 47)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(543, 74)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Datos del usuario"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(425, 40)
        Me.txtPassword.MaxLength = 10
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(96, 20)
        Me.txtPassword.TabIndex = 8
        '
        'txtNombreCorto
        '
        Me.txtNombreCorto.Location = New System.Drawing.Point(64, 40)
        Me.txtNombreCorto.MaxLength = 15
        Me.txtNombreCorto.Name = "txtNombreCorto"
        Me.txtNombreCorto.Size = New System.Drawing.Size(120, 20)
        Me.txtNombreCorto.TabIndex = 1
        '
        'txtNombreUsuario
        '
        Me.txtNombreUsuario.Location = New System.Drawing.Point(64, 16)
        Me.txtNombreUsuario.MaxLength = 60
        Me.txtNombreUsuario.Name = "txtNombreUsuario"
        Me.txtNombreUsuario.Size = New System.Drawing.Size(457, 20)
        Me.txtNombreUsuario.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(360, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Contraseña"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Apodo"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Nombre"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtObservaciones)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 127)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(883, 72)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Observaciones"
        '
        'txtObservaciones
        '
        Me.txtObservaciones.Location = New System.Drawing.Point(8, 16)
        Me.txtObservaciones.MaxLength = 250
        Me.txtObservaciones.Multiline = True
        Me.txtObservaciones.Name = "txtObservaciones"
        Me.txtObservaciones.Size = New System.Drawing.Size(853, 48)
        Me.txtObservaciones.TabIndex = 0
        '
        'ErrorProv
        '
        Me.ErrorProv.ContainerControl = Me
        '
        'imlToolBar
        '
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        Me.imlToolBar.Images.SetKeyName(1, "")
        Me.imlToolBar.Images.SetKeyName(2, "")
        Me.imlToolBar.Images.SetKeyName(3, "")
        Me.imlToolBar.Images.SetKeyName(4, "")
        Me.imlToolBar.Images.SetKeyName(5, "")
        Me.imlToolBar.Images.SetKeyName(6, "")
        Me.imlToolBar.Images.SetKeyName(7, "")
        Me.imlToolBar.Images.SetKeyName(8, "")
        Me.imlToolBar.Images.SetKeyName(9, "")
        Me.imlToolBar.Images.SetKeyName(10, "")
        Me.imlToolBar.Images.SetKeyName(11, "")
        Me.imlToolBar.Images.SetKeyName(12, "")
        Me.imlToolBar.Images.SetKeyName(13, "")
        Me.imlToolBar.Images.SetKeyName(14, "")
        Me.imlToolBar.Images.SetKeyName(15, "")
        Me.imlToolBar.Images.SetKeyName(16, "")
        Me.imlToolBar.Images.SetKeyName(17, "PRINT.BMP")
        Me.imlToolBar.Images.SetKeyName(18, "Seguridad3.png")
        Me.imlToolBar.Images.SetKeyName(19, "Access_022.ico")
        Me.imlToolBar.Images.SetKeyName(20, "listview.gif")
        '
        'btnActSft
        '
        Me.btnActSft.BackColor = System.Drawing.SystemColors.Control
        Me.btnActSft.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActSft.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnActSft.Location = New System.Drawing.Point(871, 590)
        Me.btnActSft.Name = "btnActSft"
        Me.btnActSft.Size = New System.Drawing.Size(24, 24)
        Me.btnActSft.TabIndex = 57
        Me.btnActSft.Text = "A"
        Me.ToolTip1.SetToolTip(Me.btnActSft, "Actualización de software activa")
        Me.btnActSft.UseVisualStyleBackColor = False
        '
        'chk35
        '
        Me.chk35.Location = New System.Drawing.Point(128, 553)
        Me.chk35.Name = "chk35"
        Me.chk35.Size = New System.Drawing.Size(60, 16)
        Me.chk35.TabIndex = 63
        Me.chk35.Text = "chk35"
        Me.ToolTip1.SetToolTip(Me.chk35, "Autorizar sistema")
        Me.chk35.Visible = False
        '
        'chk36
        '
        Me.chk36.Location = New System.Drawing.Point(132, 613)
        Me.chk36.Name = "chk36"
        Me.chk36.Size = New System.Drawing.Size(60, 16)
        Me.chk36.TabIndex = 64
        Me.chk36.Text = "chk36"
        Me.ToolTip1.SetToolTip(Me.chk36, "Autorizar sistema")
        Me.chk36.Visible = False
        '
        'btn35
        '
        Me.btn35.BackColor = System.Drawing.SystemColors.Control
        Me.btn35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn35.Image = CType(resources.GetObject("btn35.Image"), System.Drawing.Image)
        Me.btn35.Location = New System.Drawing.Point(192, 553)
        Me.btn35.Name = "btn35"
        Me.btn35.Size = New System.Drawing.Size(24, 16)
        Me.btn35.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.btn35, "Autorizar opciones")
        Me.btn35.UseVisualStyleBackColor = False
        Me.btn35.Visible = False
        '
        'btn36
        '
        Me.btn36.BackColor = System.Drawing.SystemColors.Control
        Me.btn36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn36.Image = CType(resources.GetObject("btn36.Image"), System.Drawing.Image)
        Me.btn36.Location = New System.Drawing.Point(198, 612)
        Me.btn36.Name = "btn36"
        Me.btn36.Size = New System.Drawing.Size(24, 16)
        Me.btn36.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.btn36, "Autorizar opciones")
        Me.btn36.UseVisualStyleBackColor = False
        Me.btn36.Visible = False
        '
        'fraZonOfi
        '
        Me.fraZonOfi.BackColor = System.Drawing.SystemColors.Window
        Me.fraZonOfi.Controls.Add(Me.chkOfi)
        Me.fraZonOfi.Controls.Add(Me.Label5)
        Me.fraZonOfi.Controls.Add(Me.txtZon2)
        Me.fraZonOfi.Controls.Add(Me.txtOfi5)
        Me.fraZonOfi.Controls.Add(Me.chkMisReg)
        Me.fraZonOfi.Controls.Add(Me.txtZon1)
        Me.fraZonOfi.Controls.Add(Me.txtOfi4)
        Me.fraZonOfi.Controls.Add(Me.txtZon3)
        Me.fraZonOfi.Controls.Add(Me.chkZon)
        Me.fraZonOfi.Controls.Add(Me.txtOfi3)
        Me.fraZonOfi.Controls.Add(Me.txtZon4)
        Me.fraZonOfi.Controls.Add(Me.txtZon5)
        Me.fraZonOfi.Controls.Add(Me.txtOfi2)
        Me.fraZonOfi.Controls.Add(Me.txtZon6)
        Me.fraZonOfi.Controls.Add(Me.txtZon7)
        Me.fraZonOfi.Controls.Add(Me.txtOfi1)
        Me.fraZonOfi.Controls.Add(Me.txtZon8)
        Me.fraZonOfi.Controls.Add(Me.Label6)
        Me.fraZonOfi.Location = New System.Drawing.Point(558, 562)
        Me.fraZonOfi.Name = "fraZonOfi"
        Me.fraZonOfi.Size = New System.Drawing.Size(295, 57)
        Me.fraZonOfi.TabIndex = 67
        Me.fraZonOfi.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(795, 49)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 70)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator3, Me.NuevoToolStripButton, Me.GuardarToolStripButton, Me.BorrarToolStripButton, Me.ToolStripSeparator4, Me.ConsultarToolStripButton, Me.AñoOperacionToolStripButton, Me.NombreToolStripButton1, Me.ToolStripSeparator2, Me.SeguridadConsultarToolStripButton, Me.SeguridadBorrarToolStripButton, Me.SeguridadReporteToolStripButton1, Me.ToolStripSeparator5, Me.ManualToolStripButton, Me.AcercaDeToolStripButton1, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(903, 44)
        Me.ToolStrip1.TabIndex = 187
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 44)
        '
        'NuevoToolStripButton
        '
        Me.NuevoToolStripButton.Image = CType(resources.GetObject("NuevoToolStripButton.Image"), System.Drawing.Image)
        Me.NuevoToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NuevoToolStripButton.Name = "NuevoToolStripButton"
        Me.NuevoToolStripButton.Size = New System.Drawing.Size(46, 41)
        Me.NuevoToolStripButton.Text = "&Nuevo"
        Me.NuevoToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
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
        'BorrarToolStripButton
        '
        Me.BorrarToolStripButton.Image = CType(resources.GetObject("BorrarToolStripButton.Image"), System.Drawing.Image)
        Me.BorrarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BorrarToolStripButton.Name = "BorrarToolStripButton"
        Me.BorrarToolStripButton.Size = New System.Drawing.Size(43, 41)
        Me.BorrarToolStripButton.Text = "&Borrar"
        Me.BorrarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 44)
        '
        'ConsultarToolStripButton
        '
        Me.ConsultarToolStripButton.Image = CType(resources.GetObject("ConsultarToolStripButton.Image"), System.Drawing.Image)
        Me.ConsultarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConsultarToolStripButton.Name = "ConsultarToolStripButton"
        Me.ConsultarToolStripButton.Size = New System.Drawing.Size(62, 41)
        Me.ConsultarToolStripButton.Text = "&Consultar"
        Me.ConsultarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ConsultarToolStripButton.ToolTipText = "Consultar usuarios"
        '
        'AñoOperacionToolStripButton
        '
        Me.AñoOperacionToolStripButton.Image = CType(resources.GetObject("AñoOperacionToolStripButton.Image"), System.Drawing.Image)
        Me.AñoOperacionToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AñoOperacionToolStripButton.Name = "AñoOperacionToolStripButton"
        Me.AñoOperacionToolStripButton.Size = New System.Drawing.Size(33, 41)
        Me.AñoOperacionToolStripButton.Text = "&Año"
        Me.AñoOperacionToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AñoOperacionToolStripButton.ToolTipText = "Establecer año de operación"
        '
        'NombreToolStripButton1
        '
        Me.NombreToolStripButton1.Image = CType(resources.GetObject("NombreToolStripButton1.Image"), System.Drawing.Image)
        Me.NombreToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NombreToolStripButton1.Name = "NombreToolStripButton1"
        Me.NombreToolStripButton1.Size = New System.Drawing.Size(54, 41)
        Me.NombreToolStripButton1.Text = "&Licencia"
        Me.NombreToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.NombreToolStripButton1.ToolTipText = "Agregar nombre comercial a licencias"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'SeguridadConsultarToolStripButton
        '
        Me.SeguridadConsultarToolStripButton.Image = CType(resources.GetObject("SeguridadConsultarToolStripButton.Image"), System.Drawing.Image)
        Me.SeguridadConsultarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SeguridadConsultarToolStripButton.Name = "SeguridadConsultarToolStripButton"
        Me.SeguridadConsultarToolStripButton.Size = New System.Drawing.Size(64, 41)
        Me.SeguridadConsultarToolStripButton.Text = "&Seguridad"
        Me.SeguridadConsultarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SeguridadConsultarToolStripButton.ToolTipText = "Consultar registros de seguridad"
        '
        'SeguridadBorrarToolStripButton
        '
        Me.SeguridadBorrarToolStripButton.Image = CType(resources.GetObject("SeguridadBorrarToolStripButton.Image"), System.Drawing.Image)
        Me.SeguridadBorrarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SeguridadBorrarToolStripButton.Name = "SeguridadBorrarToolStripButton"
        Me.SeguridadBorrarToolStripButton.Size = New System.Drawing.Size(43, 41)
        Me.SeguridadBorrarToolStripButton.Text = "&Borrar"
        Me.SeguridadBorrarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SeguridadBorrarToolStripButton.ToolTipText = "Borrar registros de seguridad"
        '
        'SeguridadReporteToolStripButton1
        '
        Me.SeguridadReporteToolStripButton1.Image = CType(resources.GetObject("SeguridadReporteToolStripButton1.Image"), System.Drawing.Image)
        Me.SeguridadReporteToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SeguridadReporteToolStripButton1.Name = "SeguridadReporteToolStripButton1"
        Me.SeguridadReporteToolStripButton1.Size = New System.Drawing.Size(52, 41)
        Me.SeguridadReporteToolStripButton1.Text = "&Reporte"
        Me.SeguridadReporteToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SeguridadReporteToolStripButton1.ToolTipText = "Reporte de Seguridad"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 44)
        '
        'ManualToolStripButton
        '
        Me.ManualToolStripButton.Image = CType(resources.GetObject("ManualToolStripButton.Image"), System.Drawing.Image)
        Me.ManualToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ManualToolStripButton.Name = "ManualToolStripButton"
        Me.ManualToolStripButton.Size = New System.Drawing.Size(51, 41)
        Me.ManualToolStripButton.Text = "&Manual"
        Me.ManualToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ManualToolStripButton.ToolTipText = "Manual del usuario"
        '
        'AcercaDeToolStripButton1
        '
        Me.AcercaDeToolStripButton1.Image = CType(resources.GetObject("AcercaDeToolStripButton1.Image"), System.Drawing.Image)
        Me.AcercaDeToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AcercaDeToolStripButton1.Name = "AcercaDeToolStripButton1"
        Me.AcercaDeToolStripButton1.Size = New System.Drawing.Size(64, 41)
        Me.AcercaDeToolStripButton1.Text = "&Acerca De"
        Me.AcercaDeToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AcercaDeToolStripButton1.ToolTipText = "Información del sistema"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 44)
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TssLicSie, Me.TssEmp, Me.TssUsu, Me.TssNom, Me.TssVer, Me.TssRed, Me.TssIns, Me.TssLicPc})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 642)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(903, 25)
        Me.StatusStrip1.TabIndex = 188
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TssLicSie
        '
        Me.TssLicSie.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssLicSie.Image = CType(resources.GetObject("TssLicSie.Image"), System.Drawing.Image)
        Me.TssLicSie.Name = "TssLicSie"
        Me.TssLicSie.Size = New System.Drawing.Size(70, 20)
        Me.TssLicSie.Text = "Licencia"
        Me.TssLicSie.ToolTipText = "Número de licencia  Sierra "
        '
        'TssEmp
        '
        Me.TssEmp.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssEmp.Name = "TssEmp"
        Me.TssEmp.Size = New System.Drawing.Size(56, 20)
        Me.TssEmp.Text = "Empresa"
        Me.TssEmp.ToolTipText = "Nombre de empresa"
        '
        'TssUsu
        '
        Me.TssUsu.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssUsu.Image = CType(resources.GetObject("TssUsu.Image"), System.Drawing.Image)
        Me.TssUsu.Name = "TssUsu"
        Me.TssUsu.Size = New System.Drawing.Size(67, 20)
        Me.TssUsu.Text = "Usuario"
        Me.TssUsu.ToolTipText = "Número de usuario"
        '
        'TssNom
        '
        Me.TssNom.BorderSides = CType(((System.Windows.Forms.ToolStripStatusLabelBorderSides.Top Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssNom.Name = "TssNom"
        Me.TssNom.Size = New System.Drawing.Size(95, 20)
        Me.TssNom.Text = "NombreUsuario"
        Me.TssNom.ToolTipText = "Nombre del usuario"
        '
        'TssVer
        '
        Me.TssVer.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssVer.Name = "TssVer"
        Me.TssVer.Size = New System.Drawing.Size(49, 20)
        Me.TssVer.Text = "Version"
        Me.TssVer.ToolTipText = "Versión del software"
        '
        'TssRed
        '
        Me.TssRed.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssRed.Image = CType(resources.GetObject("TssRed.Image"), System.Drawing.Image)
        Me.TssRed.Name = "TssRed"
        Me.TssRed.Size = New System.Drawing.Size(47, 20)
        Me.TssRed.Text = "Red"
        Me.TssRed.ToolTipText = "Tipo de conexión"
        '
        'TssIns
        '
        Me.TssIns.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssIns.Image = CType(resources.GetObject("TssIns.Image"), System.Drawing.Image)
        Me.TssIns.Name = "TssIns"
        Me.TssIns.Size = New System.Drawing.Size(74, 20)
        Me.TssIns.Text = "Instancia"
        Me.TssIns.ToolTipText = "Instancia"
        '
        'TssLicPc
        '
        Me.TssLicPc.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.TssLicPc.Name = "TssLicPc"
        Me.TssLicPc.Size = New System.Drawing.Size(54, 20)
        Me.TssLicPc.Text = "Licencia"
        Me.TssLicPc.ToolTipText = "Licencia PC"
        '
        'PicLogo
        '
        Me.PicLogo.Image = CType(resources.GetObject("PicLogo.Image"), System.Drawing.Image)
        Me.PicLogo.Location = New System.Drawing.Point(31, 597)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 217
        Me.PicLogo.TabStop = False
        '
        'frmSeg_MenuPrincipal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(903, 667)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.fraZonOfi)
        Me.Controls.Add(Me.btn36)
        Me.Controls.Add(Me.btn35)
        Me.Controls.Add(Me.chk36)
        Me.Controls.Add(Me.chk35)
        Me.Controls.Add(Me.btnActSft)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PicLogoF)
        Me.Controls.Add(Me.PicLogoX)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSeg_MenuPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Alta de usuarios y autorizaciones"
        CType(Me.PicLogoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogoX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.ErrorProv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraZonOfi.ResumeLayout(False)
        Me.fraZonOfi.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
