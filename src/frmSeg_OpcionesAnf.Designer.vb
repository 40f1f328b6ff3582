<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesAnf
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesAnf))
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.lblVectorOpciones = New System.Windows.Forms.Label
        Me.lblNombre = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chk08 = New System.Windows.Forms.CheckBox
        Me.chk07 = New System.Windows.Forms.CheckBox
        Me.chk06 = New System.Windows.Forms.CheckBox
        Me.chk05 = New System.Windows.Forms.CheckBox
        Me.chk02 = New System.Windows.Forms.CheckBox
        Me.chk03 = New System.Windows.Forms.CheckBox
        Me.chk04 = New System.Windows.Forms.CheckBox
        Me.chk01 = New System.Windows.Forms.CheckBox
        Me.chk22 = New System.Windows.Forms.CheckBox
        Me.chk21 = New System.Windows.Forms.CheckBox
        Me.chk20 = New System.Windows.Forms.CheckBox
        Me.chk23 = New System.Windows.Forms.CheckBox
        Me.chk09 = New System.Windows.Forms.CheckBox
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.chk11 = New System.Windows.Forms.CheckBox
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.chk13 = New System.Windows.Forms.CheckBox
        Me.chk14 = New System.Windows.Forms.CheckBox
        Me.chk15 = New System.Windows.Forms.CheckBox
        Me.chk16 = New System.Windows.Forms.CheckBox
        Me.chk17 = New System.Windows.Forms.CheckBox
        Me.chk18 = New System.Windows.Forms.CheckBox
        Me.chk19 = New System.Windows.Forms.CheckBox
        Me.chk24 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar
        Me.sbpNumeroLicencia = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreEmpresa = New System.Windows.Forms.StatusBarPanel
        Me.sbpNumeroSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpServidor = New System.Windows.Forms.StatusBarPanel
        Me.sbpLicenciaPc = New System.Windows.Forms.StatusBarPanel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PicLogo = New System.Windows.Forms.PictureBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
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
        'imlToolBar
        '
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        Me.imlToolBar.Images.SetKeyName(1, "")
        Me.imlToolBar.Images.SetKeyName(2, "")
        '
        'lblVectorOpciones
        '
        Me.lblVectorOpciones.Location = New System.Drawing.Point(176, 424)
        Me.lblVectorOpciones.Name = "lblVectorOpciones"
        Me.lblVectorOpciones.Size = New System.Drawing.Size(16, 16)
        Me.lblVectorOpciones.TabIndex = 60
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(128, 632)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(16, 16)
        Me.lblNombre.TabIndex = 61
        '
        'chk08
        '
        Me.chk08.Location = New System.Drawing.Point(24, 159)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(306, 16)
        Me.chk08.TabIndex = 7
        Me.chk08.Text = "Pasivo a largo plazo a capital de trabajo"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        '
        'chk07
        '
        Me.chk07.Location = New System.Drawing.Point(24, 143)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(306, 16)
        Me.chk07.TabIndex = 6
        Me.chk07.Text = "Pasivo a largo plazo a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        '
        'chk06
        '
        Me.chk06.Location = New System.Drawing.Point(24, 127)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(306, 16)
        Me.chk06.TabIndex = 5
        Me.chk06.Text = "Pasivo circulante a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        '
        'chk05
        '
        Me.chk05.Location = New System.Drawing.Point(24, 111)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(306, 16)
        Me.chk05.TabIndex = 4
        Me.chk05.Text = "Pasivo total a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        '
        'chk02
        '
        Me.chk02.Location = New System.Drawing.Point(24, 48)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(306, 16)
        Me.chk02.TabIndex = 3
        Me.chk02.Text = "Activos totales a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        '
        'chk03
        '
        Me.chk03.Location = New System.Drawing.Point(24, 64)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(306, 16)
        Me.chk03.TabIndex = 2
        Me.chk03.Text = "Activos circulantes a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        '
        'chk04
        '
        Me.chk04.Location = New System.Drawing.Point(24, 80)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(306, 16)
        Me.chk04.TabIndex = 1
        Me.chk04.Text = "Activos fijos netos a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        '
        'chk01
        '
        Me.chk01.Location = New System.Drawing.Point(24, 32)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(306, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Activos totales a pasivos totales"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        '
        'chk22
        '
        Me.chk22.ForeColor = System.Drawing.Color.Red
        Me.chk22.Location = New System.Drawing.Point(16, 32)
        Me.chk22.Name = "chk22"
        Me.chk22.Size = New System.Drawing.Size(128, 16)
        Me.chk22.TabIndex = 25
        Me.chk22.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk22, "Autorizar opción")
        '
        'chk21
        '
        Me.chk21.Location = New System.Drawing.Point(16, 48)
        Me.chk21.Name = "chk21"
        Me.chk21.Size = New System.Drawing.Size(185, 16)
        Me.chk21.TabIndex = 23
        Me.chk21.Text = "Asignar ctas contab a raz financ"
        Me.ToolTip1.SetToolTip(Me.chk21, "Autorizar opción")
        '
        'chk20
        '
        Me.chk20.Location = New System.Drawing.Point(16, 32)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(136, 16)
        Me.chk20.TabIndex = 22
        Me.chk20.Text = "Razones Financieras"
        Me.ToolTip1.SetToolTip(Me.chk20, "Autorizar opción")
        '
        'chk23
        '
        Me.chk23.ForeColor = System.Drawing.Color.Red
        Me.chk23.Location = New System.Drawing.Point(16, 48)
        Me.chk23.Name = "chk23"
        Me.chk23.Size = New System.Drawing.Size(128, 16)
        Me.chk23.TabIndex = 26
        Me.chk23.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk23, "Autorizar opción")
        '
        'chk09
        '
        Me.chk09.Location = New System.Drawing.Point(24, 187)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(306, 16)
        Me.chk09.TabIndex = 58
        Me.chk09.Text = "Capital contable a activos totales"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        '
        'chk10
        '
        Me.chk10.Location = New System.Drawing.Point(24, 203)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(306, 16)
        Me.chk10.TabIndex = 59
        Me.chk10.Text = "Capital de trabajo a capital contable"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        '
        'chk11
        '
        Me.chk11.Location = New System.Drawing.Point(24, 246)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(306, 16)
        Me.chk11.TabIndex = 60
        Me.chk11.Text = "Razón circulante"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        '
        'chk12
        '
        Me.chk12.Location = New System.Drawing.Point(24, 261)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(306, 16)
        Me.chk12.TabIndex = 62
        Me.chk12.Text = "Razón de Acido a Pago Inmediato"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        '
        'chk13
        '
        Me.chk13.Location = New System.Drawing.Point(24, 292)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(306, 16)
        Me.chk13.TabIndex = 63
        Me.chk13.Text = "Rotación de Cuentas por Cobrar"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        '
        'chk14
        '
        Me.chk14.Location = New System.Drawing.Point(24, 308)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(306, 16)
        Me.chk14.TabIndex = 64
        Me.chk14.Text = "Rotación de Inventarios"
        Me.ToolTip1.SetToolTip(Me.chk14, "Autorizar opción")
        '
        'chk15
        '
        Me.chk15.Location = New System.Drawing.Point(24, 332)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(309, 16)
        Me.chk15.TabIndex = 65
        Me.chk15.Text = "Cuentas por Cobrar a Ventas"
        Me.ToolTip1.SetToolTip(Me.chk15, "Autorizar opción")
        '
        'chk16
        '
        Me.chk16.Location = New System.Drawing.Point(24, 348)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(306, 16)
        Me.chk16.TabIndex = 68
        Me.chk16.Text = "Cuentas por Cobrar a Capital de Trabajo"
        Me.ToolTip1.SetToolTip(Me.chk16, "Autorizar opción")
        '
        'chk17
        '
        Me.chk17.Location = New System.Drawing.Point(24, 377)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(306, 16)
        Me.chk17.TabIndex = 70
        Me.chk17.Text = "Inventarios a Capital de Trabajo"
        Me.ToolTip1.SetToolTip(Me.chk17, "Autorizar opción")
        '
        'chk18
        '
        Me.chk18.Location = New System.Drawing.Point(9, 399)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(321, 16)
        Me.chk18.TabIndex = 71
        Me.chk18.Text = "Información  Importante sobre los Resultados de los Análisis"
        Me.ToolTip1.SetToolTip(Me.chk18, "Autorizar opción")
        '
        'chk19
        '
        Me.chk19.Location = New System.Drawing.Point(9, 416)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(321, 16)
        Me.chk19.TabIndex = 72
        Me.chk19.Text = "Causas Comunes del Fracaso de los Negocios"
        Me.ToolTip1.SetToolTip(Me.chk19, "Autorizar opción")
        '
        'chk24
        '
        Me.chk24.ForeColor = System.Drawing.Color.Red
        Me.chk24.Location = New System.Drawing.Point(16, 78)
        Me.chk24.Name = "chk24"
        Me.chk24.Size = New System.Drawing.Size(128, 16)
        Me.chk24.TabIndex = 54
        Me.chk24.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk24, "Autorizar opción")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 59)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 476)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox3.Controls.Add(Me.chk19)
        Me.GroupBox3.Controls.Add(Me.chk18)
        Me.GroupBox3.Controls.Add(Me.chk17)
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.chk16)
        Me.GroupBox3.Controls.Add(Me.GroupBox10)
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.chk15)
        Me.GroupBox3.Controls.Add(Me.chk14)
        Me.GroupBox3.Controls.Add(Me.chk13)
        Me.GroupBox3.Controls.Add(Me.chk12)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.chk11)
        Me.GroupBox3.Controls.Add(Me.chk10)
        Me.GroupBox3.Controls.Add(Me.chk09)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.GroupBox8)
        Me.GroupBox3.Controls.Add(Me.GroupBox6)
        Me.GroupBox3.Controls.Add(Me.chk08)
        Me.GroupBox3.Controls.Add(Me.chk07)
        Me.GroupBox3.Controls.Add(Me.chk06)
        Me.GroupBox3.Controls.Add(Me.chk05)
        Me.GroupBox3.Controls.Add(Me.chk02)
        Me.GroupBox3.Controls.Add(Me.chk03)
        Me.GroupBox3.Controls.Add(Me.chk04)
        Me.GroupBox3.Controls.Add(Me.chk01)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(339, 446)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CONSULTAS"
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(24, 365)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(306, 8)
        Me.GroupBox11.TabIndex = 69
        Me.GroupBox11.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(24, 323)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(306, 8)
        Me.GroupBox10.TabIndex = 67
        Me.GroupBox10.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(24, 278)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(306, 8)
        Me.GroupBox5.TabIndex = 66
        Me.GroupBox5.TabStop = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 227)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(309, 16)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Análisis de &Solvencia Financiera (Pruebas de Solvencia)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(309, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Análisis de &Solvencia Financiera (Pruebas de Solvencia)"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(24, 175)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(306, 8)
        Me.GroupBox8.TabIndex = 55
        Me.GroupBox8.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(24, 96)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(306, 8)
        Me.GroupBox6.TabIndex = 54
        Me.GroupBox6.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox9.Controls.Add(Me.GroupBox15)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.chk21)
        Me.GroupBox9.Controls.Add(Me.chk20)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(353, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(217, 104)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "MANTENIMIENTO"
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(16, 64)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(185, 8)
        Me.GroupBox15.TabIndex = 56
        Me.GroupBox15.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Mantenimiento"
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox7.Controls.Add(Me.chk24)
        Me.GroupBox7.Controls.Add(Me.GroupBox1)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.chk22)
        Me.GroupBox7.Controls.Add(Me.chk23)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(576, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(176, 104)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(16, 64)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 8)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Seguridad"
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 570)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpNumeroLicencia, Me.sbpNombreEmpresa, Me.sbpNumeroSupervisor, Me.sbpNombreSupervisor, Me.sbpServidor, Me.sbpLicenciaPc})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(782, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 63
        Me.sbaPrincipal.Visible = False
        '
        'sbpNumeroLicencia
        '
        Me.sbpNumeroLicencia.Icon = CType(resources.GetObject("sbpNumeroLicencia.Icon"), System.Drawing.Icon)
        Me.sbpNumeroLicencia.Name = "sbpNumeroLicencia"
        Me.sbpNumeroLicencia.ToolTipText = "Licencia autorizada"
        Me.sbpNumeroLicencia.Width = 65
        '
        'sbpNombreEmpresa
        '
        Me.sbpNombreEmpresa.Name = "sbpNombreEmpresa"
        Me.sbpNombreEmpresa.ToolTipText = "Empresa autorizada"
        Me.sbpNombreEmpresa.Width = 250
        '
        'sbpNumeroSupervisor
        '
        Me.sbpNumeroSupervisor.Icon = CType(resources.GetObject("sbpNumeroSupervisor.Icon"), System.Drawing.Icon)
        Me.sbpNumeroSupervisor.Name = "sbpNumeroSupervisor"
        Me.sbpNumeroSupervisor.ToolTipText = "Número de supervisor"
        Me.sbpNumeroSupervisor.Width = 55
        '
        'sbpNombreSupervisor
        '
        Me.sbpNombreSupervisor.Name = "sbpNombreSupervisor"
        Me.sbpNombreSupervisor.ToolTipText = "Nombre de supervisor"
        Me.sbpNombreSupervisor.Width = 250
        '
        'sbpServidor
        '
        Me.sbpServidor.Icon = CType(resources.GetObject("sbpServidor.Icon"), System.Drawing.Icon)
        Me.sbpServidor.Name = "sbpServidor"
        Me.sbpServidor.ToolTipText = "Servidor autorizado"
        Me.sbpServidor.Width = 110
        '
        'sbpLicenciaPc
        '
        Me.sbpLicenciaPc.Name = "sbpLicenciaPc"
        Me.sbpLicenciaPc.ToolTipText = "Licencia Pc autorizada"
        Me.sbpLicenciaPc.Width = 45
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.AutorizaToolStripButton, Me.GuardarToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(782, 44)
        Me.ToolStrip1.TabIndex = 201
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
        Me.PicLogo.Location = New System.Drawing.Point(16, 552)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 202
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesAnf
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(782, 586)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.Controls.Add(Me.lblNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesAnf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA ANALISIS FINANCIERO"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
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
    Friend WithEvents lblVectorOpciones As System.Windows.Forms.Label
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents chk22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chk24 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
End Class
