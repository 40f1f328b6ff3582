<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_AnoOperacion
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cmbCXC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCXP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCBA As System.Windows.Forms.ComboBox
    Friend WithEvents cmbNOM As System.Windows.Forms.ComboBox
    Friend WithEvents cmbACT As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAFI As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCNT As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCOM As System.Windows.Forms.ComboBox
    Friend WithEvents cmbORD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPDP As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPRE As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSEG As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPRU As System.Windows.Forms.ComboBox
    Friend WithEvents cmbANV As System.Windows.Forms.ComboBox
    Friend WithEvents cmbFAC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbRFC As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCSD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbAJR As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVIP As System.Windows.Forms.ComboBox
    Friend WithEvents ErrorProv As System.Windows.Forms.ErrorProvider
    Friend WithEvents sbaNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbaNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroUsuario As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreUsuario As System.Windows.Forms.StatusBarPanel
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbCnr As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCer As System.Windows.Forms.ComboBox
    Friend WithEvents cmbEys As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBra As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmbAud As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmbIar As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPos As System.Windows.Forms.ComboBox
    Friend WithEvents cmbINV As System.Windows.Forms.ComboBox
    Friend WithEvents cmbANR As System.Windows.Forms.ComboBox
    Friend WithEvents cmbchp As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents cmbAvt As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cmbBak As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPol As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cmbTel As System.Windows.Forms.ComboBox
    Friend WithEvents cmb36 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb35 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb34 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbBkz As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSol As System.Windows.Forms.ComboBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents cmbLic As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents cmbVen As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents cmbPdv As System.Windows.Forms.ComboBox
    Friend WithEvents cmb44 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb43 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb42 As System.Windows.Forms.ComboBox
    Friend WithEvents cmb41 As System.Windows.Forms.ComboBox
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ActualizarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmbDot As System.Windows.Forms.ComboBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_AnoOperacion))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.cmbSol = New System.Windows.Forms.ComboBox
        Me.cmbBkz = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.cmbLic = New System.Windows.Forms.ComboBox
        Me.cmbBak = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.cmbVen = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.cmbPol = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.cmbTel = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.cmbDot = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.cmbCXC = New System.Windows.Forms.ComboBox
        Me.cmbCXP = New System.Windows.Forms.ComboBox
        Me.cmbCBA = New System.Windows.Forms.ComboBox
        Me.cmbNOM = New System.Windows.Forms.ComboBox
        Me.cmbACT = New System.Windows.Forms.ComboBox
        Me.cmbAFI = New System.Windows.Forms.ComboBox
        Me.cmbEys = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.cmbCNT = New System.Windows.Forms.ComboBox
        Me.cmbchp = New System.Windows.Forms.ComboBox
        Me.cmbSEG = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cmbAud = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.cmbCOM = New System.Windows.Forms.ComboBox
        Me.cmbORD = New System.Windows.Forms.ComboBox
        Me.cmbINV = New System.Windows.Forms.ComboBox
        Me.cmbIar = New System.Windows.Forms.ComboBox
        Me.cmbPDP = New System.Windows.Forms.ComboBox
        Me.cmbPRE = New System.Windows.Forms.ComboBox
        Me.cmbANR = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.cmbPRU = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cmbFAC = New System.Windows.Forms.ComboBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.cmbPdv = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.cmbAvt = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbCer = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmbCnr = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbANV = New System.Windows.Forms.ComboBox
        Me.cmbVIP = New System.Windows.Forms.ComboBox
        Me.cmbRFC = New System.Windows.Forms.ComboBox
        Me.cmbCSD = New System.Windows.Forms.ComboBox
        Me.cmbAJR = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbPos = New System.Windows.Forms.ComboBox
        Me.cmbBra = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmb34 = New System.Windows.Forms.ComboBox
        Me.cmb35 = New System.Windows.Forms.ComboBox
        Me.cmb36 = New System.Windows.Forms.ComboBox
        Me.cmb41 = New System.Windows.Forms.ComboBox
        Me.cmb42 = New System.Windows.Forms.ComboBox
        Me.cmb43 = New System.Windows.Forms.ComboBox
        Me.cmb44 = New System.Windows.Forms.ComboBox
        Me.ErrorProv = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.sbaNumeroLicencia = New System.Windows.Forms.StatusBarPanel
        Me.sbaNombreEmpresa = New System.Windows.Forms.StatusBarPanel
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar
        Me.sbpNumeroUsuario = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreUsuario = New System.Windows.Forms.StatusBarPanel
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.PicLogo = New System.Windows.Forms.PictureBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ActualizarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbaNumeroLicencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbaNombreEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNumeroUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNombreUsuario, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 50)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(823, 327)
        Me.GroupBox2.TabIndex = 30
        Me.GroupBox2.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.cmbSol)
        Me.GroupBox5.Controls.Add(Me.cmbBkz)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.cmbLic)
        Me.GroupBox5.Controls.Add(Me.cmbBak)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.cmbVen)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.cmbPol)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.cmbTel)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Location = New System.Drawing.Point(614, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(193, 292)
        Me.GroupBox5.TabIndex = 4
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Sistemas Otros"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(64, 173)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 16)
        Me.Label35.TabIndex = 60
        Me.Label35.Text = "Respaldos program"
        '
        'cmbSol
        '
        Me.cmbSol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSol.Location = New System.Drawing.Point(8, 120)
        Me.cmbSol.Name = "cmbSol"
        Me.cmbSol.Size = New System.Drawing.Size(48, 21)
        Me.cmbSol.TabIndex = 39
        Me.ToolTip1.SetToolTip(Me.cmbSol, "Año autorizado")
        '
        'cmbBkz
        '
        Me.cmbBkz.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBkz.Location = New System.Drawing.Point(8, 168)
        Me.cmbBkz.Name = "cmbBkz"
        Me.cmbBkz.Size = New System.Drawing.Size(48, 21)
        Me.cmbBkz.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.cmbBkz, "Año autorizado")
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(64, 125)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 16)
        Me.Label39.TabIndex = 40
        Me.Label39.Text = "Solicitud Sistemas"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(64, 149)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 16)
        Me.Label31.TabIndex = 26
        Me.Label31.Text = "Respaldos"
        '
        'cmbLic
        '
        Me.cmbLic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbLic.Location = New System.Drawing.Point(8, 96)
        Me.cmbLic.Name = "cmbLic"
        Me.cmbLic.Size = New System.Drawing.Size(48, 21)
        Me.cmbLic.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.cmbLic, "Año autorizado")
        '
        'cmbBak
        '
        Me.cmbBak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBak.Location = New System.Drawing.Point(8, 144)
        Me.cmbBak.Name = "cmbBak"
        Me.cmbBak.Size = New System.Drawing.Size(48, 21)
        Me.cmbBak.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.cmbBak, "Año autorizado")
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(64, 101)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 16)
        Me.Label38.TabIndex = 38
        Me.Label38.Text = "Solicitud Licencias"
        '
        'cmbVen
        '
        Me.cmbVen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVen.Location = New System.Drawing.Point(8, 73)
        Me.cmbVen.Name = "cmbVen"
        Me.cmbVen.Size = New System.Drawing.Size(48, 21)
        Me.cmbVen.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.cmbVen, "Año autorizado")
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(64, 78)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 16)
        Me.Label37.TabIndex = 36
        Me.Label37.Text = "Ventas "
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(264, 24)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 16)
        Me.Label36.TabIndex = 34
        '
        'cmbPol
        '
        Me.cmbPol.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPol.Location = New System.Drawing.Point(8, 24)
        Me.cmbPol.Name = "cmbPol"
        Me.cmbPol.Size = New System.Drawing.Size(48, 21)
        Me.cmbPol.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.cmbPol, "Año autorizado")
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(64, 29)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 16)
        Me.Label32.TabIndex = 28
        Me.Label32.Text = "Control de servicios"
        '
        'cmbTel
        '
        Me.cmbTel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTel.Location = New System.Drawing.Point(8, 48)
        Me.cmbTel.Name = "cmbTel"
        Me.cmbTel.Size = New System.Drawing.Size(48, 21)
        Me.cmbTel.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.cmbTel, "Año autorizado")
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(64, 53)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 16)
        Me.Label34.TabIndex = 32
        Me.Label34.Text = "Asesoria telefónica"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.Label33)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.cmbDot)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.cmbCXC)
        Me.GroupBox4.Controls.Add(Me.cmbCXP)
        Me.GroupBox4.Controls.Add(Me.cmbCBA)
        Me.GroupBox4.Controls.Add(Me.cmbNOM)
        Me.GroupBox4.Controls.Add(Me.cmbACT)
        Me.GroupBox4.Controls.Add(Me.cmbAFI)
        Me.GroupBox4.Controls.Add(Me.cmbEys)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.cmbCNT)
        Me.GroupBox4.Controls.Add(Me.cmbchp)
        Me.GroupBox4.Controls.Add(Me.cmbSEG)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(416, 16)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(192, 292)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sistemas Administrativos"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, "Sistemas administrativos")
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(64, 221)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(112, 16)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Entradas y Salidas"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(64, 197)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(112, 16)
        Me.Label22.TabIndex = 18
        Me.Label22.Text = "Análisis financiero"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(64, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(112, 16)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Activos fijos"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(64, 53)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(112, 16)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "Cheques póliza"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(64, 245)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 16)
        Me.Label33.TabIndex = 30
        Me.Label33.Text = "Diot"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(64, 77)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(112, 16)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Cuentas por cobrar"
        '
        'cmbDot
        '
        Me.cmbDot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDot.Location = New System.Drawing.Point(8, 240)
        Me.cmbDot.Name = "cmbDot"
        Me.cmbDot.Size = New System.Drawing.Size(48, 21)
        Me.cmbDot.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.cmbDot, "Año autorizado")
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(64, 101)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(112, 16)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "Cuentas por pagar"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(64, 149)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(112, 16)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "Nómina"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(64, 125)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 16)
        Me.Label29.TabIndex = 11
        Me.Label29.Text = "Conciliación bancos"
        '
        'cmbCXC
        '
        Me.cmbCXC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCXC.Location = New System.Drawing.Point(8, 72)
        Me.cmbCXC.Name = "cmbCXC"
        Me.cmbCXC.Size = New System.Drawing.Size(48, 21)
        Me.cmbCXC.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmbCXC, "Año autorizado")
        '
        'cmbCXP
        '
        Me.cmbCXP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCXP.Location = New System.Drawing.Point(8, 96)
        Me.cmbCXP.Name = "cmbCXP"
        Me.cmbCXP.Size = New System.Drawing.Size(48, 21)
        Me.cmbCXP.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmbCXP, "Año autorizado")
        '
        'cmbCBA
        '
        Me.cmbCBA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCBA.Location = New System.Drawing.Point(8, 120)
        Me.cmbCBA.Name = "cmbCBA"
        Me.cmbCBA.Size = New System.Drawing.Size(48, 21)
        Me.cmbCBA.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmbCBA, "Año autorizado")
        '
        'cmbNOM
        '
        Me.cmbNOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNOM.Location = New System.Drawing.Point(8, 144)
        Me.cmbNOM.Name = "cmbNOM"
        Me.cmbNOM.Size = New System.Drawing.Size(48, 21)
        Me.cmbNOM.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmbNOM, "Año autorizado")
        '
        'cmbACT
        '
        Me.cmbACT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbACT.Location = New System.Drawing.Point(8, 168)
        Me.cmbACT.Name = "cmbACT"
        Me.cmbACT.Size = New System.Drawing.Size(48, 21)
        Me.cmbACT.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmbACT, "Año autorizado")
        '
        'cmbAFI
        '
        Me.cmbAFI.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAFI.Location = New System.Drawing.Point(8, 192)
        Me.cmbAFI.Name = "cmbAFI"
        Me.cmbAFI.Size = New System.Drawing.Size(48, 21)
        Me.cmbAFI.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cmbAFI, "Año autorizado")
        '
        'cmbEys
        '
        Me.cmbEys.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEys.Location = New System.Drawing.Point(8, 216)
        Me.cmbEys.Name = "cmbEys"
        Me.cmbEys.Size = New System.Drawing.Size(48, 21)
        Me.cmbEys.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmbEys, "Año autorizado")
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(64, 29)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(112, 16)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Contabilidad"
        '
        'cmbCNT
        '
        Me.cmbCNT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCNT.Location = New System.Drawing.Point(8, 24)
        Me.cmbCNT.Name = "cmbCNT"
        Me.cmbCNT.Size = New System.Drawing.Size(48, 21)
        Me.cmbCNT.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbCNT, "Año autorizado")
        '
        'cmbchp
        '
        Me.cmbchp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbchp.Location = New System.Drawing.Point(8, 48)
        Me.cmbchp.Name = "cmbchp"
        Me.cmbchp.Size = New System.Drawing.Size(48, 21)
        Me.cmbchp.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbchp, "Año autorizado")
        '
        'cmbSEG
        '
        Me.cmbSEG.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSEG.Location = New System.Drawing.Point(8, 265)
        Me.cmbSEG.Name = "cmbSEG"
        Me.cmbSEG.Size = New System.Drawing.Size(48, 21)
        Me.cmbSEG.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cmbSEG, "Año autorizado")
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(64, 270)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 16)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Seguridad"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.cmbAud)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.cmbCOM)
        Me.GroupBox1.Controls.Add(Me.cmbORD)
        Me.GroupBox1.Controls.Add(Me.cmbINV)
        Me.GroupBox1.Controls.Add(Me.cmbIar)
        Me.GroupBox1.Controls.Add(Me.cmbPDP)
        Me.GroupBox1.Controls.Add(Me.cmbPRE)
        Me.GroupBox1.Controls.Add(Me.cmbANR)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.cmbPRU)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.cmbFAC)
        Me.GroupBox1.Location = New System.Drawing.Point(216, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 292)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sistemas de Operación"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Sistemas de operación")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(64, 245)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Auditoria de Operación"
        '
        'cmbAud
        '
        Me.cmbAud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAud.Location = New System.Drawing.Point(8, 240)
        Me.cmbAud.Name = "cmbAud"
        Me.cmbAud.Size = New System.Drawing.Size(48, 21)
        Me.cmbAud.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.cmbAud, "Año autorizado")
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(64, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = "Análisis rendimiento"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(64, 77)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 16)
        Me.Label14.TabIndex = 16
        Me.Label14.Text = "Compras"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(64, 173)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(112, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Ordenes de compra"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(64, 53)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(112, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "Inventarios"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(64, 221)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(112, 16)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Presupuestos"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(64, 149)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 16)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Prog de producción"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(64, 101)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(112, 16)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Interfase Argus"
        '
        'cmbCOM
        '
        Me.cmbCOM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCOM.Location = New System.Drawing.Point(8, 72)
        Me.cmbCOM.Name = "cmbCOM"
        Me.cmbCOM.Size = New System.Drawing.Size(48, 21)
        Me.cmbCOM.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbCOM, "Año autorizado")
        '
        'cmbORD
        '
        Me.cmbORD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbORD.Location = New System.Drawing.Point(8, 168)
        Me.cmbORD.Name = "cmbORD"
        Me.cmbORD.Size = New System.Drawing.Size(48, 21)
        Me.cmbORD.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmbORD, "Año autorizado")
        '
        'cmbINV
        '
        Me.cmbINV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbINV.Location = New System.Drawing.Point(8, 48)
        Me.cmbINV.Name = "cmbINV"
        Me.cmbINV.Size = New System.Drawing.Size(48, 21)
        Me.cmbINV.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmbINV, "Año autorizado")
        '
        'cmbIar
        '
        Me.cmbIar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbIar.Location = New System.Drawing.Point(8, 96)
        Me.cmbIar.Name = "cmbIar"
        Me.cmbIar.Size = New System.Drawing.Size(48, 21)
        Me.cmbIar.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmbIar, "Año autorizado")
        '
        'cmbPDP
        '
        Me.cmbPDP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPDP.Location = New System.Drawing.Point(8, 144)
        Me.cmbPDP.Name = "cmbPDP"
        Me.cmbPDP.Size = New System.Drawing.Size(48, 21)
        Me.cmbPDP.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmbPDP, "Año autorizado")
        '
        'cmbPRE
        '
        Me.cmbPRE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPRE.Location = New System.Drawing.Point(8, 216)
        Me.cmbPRE.Name = "cmbPRE"
        Me.cmbPRE.Size = New System.Drawing.Size(48, 21)
        Me.cmbPRE.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmbPRE, "Año autorizado")
        '
        'cmbANR
        '
        Me.cmbANR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbANR.Location = New System.Drawing.Point(8, 120)
        Me.cmbANR.Name = "cmbANR"
        Me.cmbANR.Size = New System.Drawing.Size(48, 21)
        Me.cmbANR.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmbANR, "Año autorizado")
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(64, 29)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(112, 16)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Costos"
        '
        'cmbPRU
        '
        Me.cmbPRU.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPRU.Location = New System.Drawing.Point(8, 24)
        Me.cmbPRU.Name = "cmbPRU"
        Me.cmbPRU.Size = New System.Drawing.Size(48, 21)
        Me.cmbPRU.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbPRU, "Año autorizado")
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(64, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Facturación"
        '
        'cmbFAC
        '
        Me.cmbFAC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFAC.Location = New System.Drawing.Point(8, 192)
        Me.cmbFAC.Name = "cmbFAC"
        Me.cmbFAC.Size = New System.Drawing.Size(48, 21)
        Me.cmbFAC.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.cmbFAC, "Año autorizado")
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.cmbPdv)
        Me.GroupBox3.Controls.Add(Me.Label27)
        Me.GroupBox3.Controls.Add(Me.cmbAvt)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cmbCer)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.cmbCnr)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.cmbANV)
        Me.GroupBox3.Controls.Add(Me.cmbVIP)
        Me.GroupBox3.Controls.Add(Me.cmbRFC)
        Me.GroupBox3.Controls.Add(Me.cmbCSD)
        Me.GroupBox3.Controls.Add(Me.cmbAJR)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.cmbPos)
        Me.GroupBox3.Controls.Add(Me.cmbBra)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(192, 292)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Sistemas de Ventas"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Sistemas de ventas")
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(64, 268)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 16)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Punto de venta"
        '
        'cmbPdv
        '
        Me.cmbPdv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPdv.Location = New System.Drawing.Point(8, 265)
        Me.cmbPdv.Name = "cmbPdv"
        Me.cmbPdv.Size = New System.Drawing.Size(48, 21)
        Me.cmbPdv.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.cmbPdv, "Año autorizado")
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(64, 245)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 16)
        Me.Label27.TabIndex = 24
        Me.Label27.Text = "Auditoria de Ventas"
        '
        'cmbAvt
        '
        Me.cmbAvt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAvt.Location = New System.Drawing.Point(8, 240)
        Me.cmbAvt.Name = "cmbAvt"
        Me.cmbAvt.Size = New System.Drawing.Size(48, 21)
        Me.cmbAvt.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.cmbAvt, "Año autorizado")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(64, 101)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 16)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Certificados"
        '
        'cmbCer
        '
        Me.cmbCer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCer.Location = New System.Drawing.Point(8, 96)
        Me.cmbCer.Name = "cmbCer"
        Me.cmbCer.Size = New System.Drawing.Size(48, 21)
        Me.cmbCer.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.cmbCer, "Año autorizado")
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(64, 149)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Comunicación Remota"
        '
        'cmbCnr
        '
        Me.cmbCnr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCnr.Location = New System.Drawing.Point(8, 144)
        Me.cmbCnr.Name = "cmbCnr"
        Me.cmbCnr.Size = New System.Drawing.Size(48, 21)
        Me.cmbCnr.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.cmbCnr, "Año autorizado")
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(64, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Análisis de ventas"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(64, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Cliente Frecuente"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(64, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "VentasJR"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(64, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Clubes Soc y Dep"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(64, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Facturación RFC"
        '
        'cmbANV
        '
        Me.cmbANV.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbANV.Location = New System.Drawing.Point(8, 48)
        Me.cmbANV.Name = "cmbANV"
        Me.cmbANV.Size = New System.Drawing.Size(48, 21)
        Me.cmbANV.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.cmbANV, "Año autorizado")
        '
        'cmbVIP
        '
        Me.cmbVIP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVIP.Location = New System.Drawing.Point(8, 72)
        Me.cmbVIP.Name = "cmbVIP"
        Me.cmbVIP.Size = New System.Drawing.Size(48, 21)
        Me.cmbVIP.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cmbVIP, "Año autorizado")
        '
        'cmbRFC
        '
        Me.cmbRFC.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbRFC.Location = New System.Drawing.Point(8, 120)
        Me.cmbRFC.Name = "cmbRFC"
        Me.cmbRFC.Size = New System.Drawing.Size(48, 21)
        Me.cmbRFC.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cmbRFC, "Año autorizado")
        '
        'cmbCSD
        '
        Me.cmbCSD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCSD.Location = New System.Drawing.Point(8, 168)
        Me.cmbCSD.Name = "cmbCSD"
        Me.cmbCSD.Size = New System.Drawing.Size(48, 21)
        Me.cmbCSD.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cmbCSD, "Año autorizado")
        '
        'cmbAJR
        '
        Me.cmbAJR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAJR.Location = New System.Drawing.Point(8, 216)
        Me.cmbAJR.Name = "cmbAJR"
        Me.cmbAJR.Size = New System.Drawing.Size(48, 21)
        Me.cmbAJR.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmbAJR, "Año autorizado")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(64, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Ventas POS"
        '
        'cmbPos
        '
        Me.cmbPos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPos.Location = New System.Drawing.Point(8, 24)
        Me.cmbPos.Name = "cmbPos"
        Me.cmbPos.Size = New System.Drawing.Size(48, 21)
        Me.cmbPos.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmbPos, "Año autorizado")
        '
        'cmbBra
        '
        Me.cmbBra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBra.Location = New System.Drawing.Point(8, 192)
        Me.cmbBra.Name = "cmbBra"
        Me.cmbBra.Size = New System.Drawing.Size(48, 21)
        Me.cmbBra.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.cmbBra, "Año autorizado")
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(64, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 16)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Brazaletes"
        '
        'cmb34
        '
        Me.cmb34.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb34.Location = New System.Drawing.Point(244, 391)
        Me.cmb34.Name = "cmb34"
        Me.cmb34.Size = New System.Drawing.Size(48, 21)
        Me.cmb34.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.cmb34, "Año autorizado")
        Me.cmb34.Visible = False
        '
        'cmb35
        '
        Me.cmb35.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb35.Location = New System.Drawing.Point(298, 391)
        Me.cmb35.Name = "cmb35"
        Me.cmb35.Size = New System.Drawing.Size(48, 21)
        Me.cmb35.TabIndex = 57
        Me.ToolTip1.SetToolTip(Me.cmb35, "Año autorizado")
        Me.cmb35.Visible = False
        '
        'cmb36
        '
        Me.cmb36.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb36.Location = New System.Drawing.Point(352, 391)
        Me.cmb36.Name = "cmb36"
        Me.cmb36.Size = New System.Drawing.Size(48, 21)
        Me.cmb36.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.cmb36, "Año autorizado")
        Me.cmb36.Visible = False
        '
        'cmb41
        '
        Me.cmb41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb41.Location = New System.Drawing.Point(406, 391)
        Me.cmb41.Name = "cmb41"
        Me.cmb41.Size = New System.Drawing.Size(48, 21)
        Me.cmb41.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.cmb41, "Año autorizado")
        Me.cmb41.Visible = False
        '
        'cmb42
        '
        Me.cmb42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb42.Location = New System.Drawing.Point(460, 391)
        Me.cmb42.Name = "cmb42"
        Me.cmb42.Size = New System.Drawing.Size(48, 21)
        Me.cmb42.TabIndex = 60
        Me.ToolTip1.SetToolTip(Me.cmb42, "Año autorizado")
        Me.cmb42.Visible = False
        '
        'cmb43
        '
        Me.cmb43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb43.Location = New System.Drawing.Point(514, 391)
        Me.cmb43.Name = "cmb43"
        Me.cmb43.Size = New System.Drawing.Size(48, 21)
        Me.cmb43.TabIndex = 61
        Me.ToolTip1.SetToolTip(Me.cmb43, "Año autorizado")
        Me.cmb43.Visible = False
        '
        'cmb44
        '
        Me.cmb44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb44.Location = New System.Drawing.Point(568, 391)
        Me.cmb44.Name = "cmb44"
        Me.cmb44.Size = New System.Drawing.Size(48, 21)
        Me.cmb44.TabIndex = 62
        Me.ToolTip1.SetToolTip(Me.cmb44, "Año autorizado")
        Me.cmb44.Visible = False
        '
        'ErrorProv
        '
        Me.ErrorProv.ContainerControl = Me
        '
        'sbaNumeroLicencia
        '
        Me.sbaNumeroLicencia.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.sbaNumeroLicencia.Name = "sbaNumeroLicencia"
        Me.sbaNumeroLicencia.ToolTipText = "Licencia autorizada"
        Me.sbaNumeroLicencia.Width = 50
        '
        'sbaNombreEmpresa
        '
        Me.sbaNombreEmpresa.Name = "sbaNombreEmpresa"
        Me.sbaNombreEmpresa.ToolTipText = "Empresa autorizada"
        Me.sbaNombreEmpresa.Width = 375
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 451)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbaNumeroLicencia, Me.sbaNombreEmpresa, Me.sbpNumeroUsuario, Me.sbpNombreUsuario})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(843, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 52
        Me.sbaPrincipal.Visible = False
        '
        'sbpNumeroUsuario
        '
        Me.sbpNumeroUsuario.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.sbpNumeroUsuario.Name = "sbpNumeroUsuario"
        Me.sbpNumeroUsuario.ToolTipText = "Número de supervisor"
        Me.sbpNumeroUsuario.Width = 40
        '
        'sbpNombreUsuario
        '
        Me.sbpNombreUsuario.Name = "sbpNombreUsuario"
        Me.sbpNombreUsuario.ToolTipText = "Nombre del supervisor"
        Me.sbpNombreUsuario.Width = 376
        '
        'imlToolBar
        '
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        '
        'PicLogo
        '
        Me.PicLogo.Image = CType(resources.GetObject("PicLogo.Image"), System.Drawing.Image)
        Me.PicLogo.Location = New System.Drawing.Point(12, 423)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 170
        Me.PicLogo.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator1, Me.GuardarToolStripButton, Me.ActualizarToolStripButton, Me.ToolStripSeparator2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(843, 44)
        Me.ToolStrip1.TabIndex = 171
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 44)
        '
        'ActualizarToolStripButton
        '
        Me.ActualizarToolStripButton.Image = CType(resources.GetObject("ActualizarToolStripButton.Image"), System.Drawing.Image)
        Me.ActualizarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ActualizarToolStripButton.Name = "ActualizarToolStripButton"
        Me.ActualizarToolStripButton.Size = New System.Drawing.Size(68, 41)
        Me.ActualizarToolStripButton.Text = "&Año actual"
        Me.ActualizarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ActualizarToolStripButton.ToolTipText = "Actualizar al año actual"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        '
        'frmSeg_AnoOperacion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(843, 467)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.cmb44)
        Me.Controls.Add(Me.cmb43)
        Me.Controls.Add(Me.cmb42)
        Me.Controls.Add(Me.cmb41)
        Me.Controls.Add(Me.cmb36)
        Me.Controls.Add(Me.cmb35)
        Me.Controls.Add(Me.cmb34)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_AnoOperacion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Establecer año de operación"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.ErrorProv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbaNumeroLicencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbaNombreEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNumeroUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNombreUsuario, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
