<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesPOL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesPOL))
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.lblVectorOpciones = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chk09 = New System.Windows.Forms.CheckBox()
        Me.chk08 = New System.Windows.Forms.CheckBox()
        Me.chk07 = New System.Windows.Forms.CheckBox()
        Me.chk06 = New System.Windows.Forms.CheckBox()
        Me.chk02 = New System.Windows.Forms.CheckBox()
        Me.chk03 = New System.Windows.Forms.CheckBox()
        Me.chk04 = New System.Windows.Forms.CheckBox()
        Me.chk01 = New System.Windows.Forms.CheckBox()
        Me.chk13 = New System.Windows.Forms.CheckBox()
        Me.chk12 = New System.Windows.Forms.CheckBox()
        Me.chk11 = New System.Windows.Forms.CheckBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.chk17 = New System.Windows.Forms.CheckBox()
        Me.chk19 = New System.Windows.Forms.CheckBox()
        Me.chk18 = New System.Windows.Forms.CheckBox()
        Me.chk21 = New System.Windows.Forms.CheckBox()
        Me.chk22 = New System.Windows.Forms.CheckBox()
        Me.chk23 = New System.Windows.Forms.CheckBox()
        Me.chk24 = New System.Windows.Forms.CheckBox()
        Me.chk25 = New System.Windows.Forms.CheckBox()
        Me.chk26 = New System.Windows.Forms.CheckBox()
        Me.chk27 = New System.Windows.Forms.CheckBox()
        Me.chk28 = New System.Windows.Forms.CheckBox()
        Me.chk29 = New System.Windows.Forms.CheckBox()
        Me.chk30 = New System.Windows.Forms.CheckBox()
        Me.chk31 = New System.Windows.Forms.CheckBox()
        Me.chk32 = New System.Windows.Forms.CheckBox()
        Me.chk33 = New System.Windows.Forms.CheckBox()
        Me.chk34 = New System.Windows.Forms.CheckBox()
        Me.chk39 = New System.Windows.Forms.CheckBox()
        Me.chk40 = New System.Windows.Forms.CheckBox()
        Me.chk41 = New System.Windows.Forms.CheckBox()
        Me.chk42 = New System.Windows.Forms.CheckBox()
        Me.chk43 = New System.Windows.Forms.CheckBox()
        Me.chk44 = New System.Windows.Forms.CheckBox()
        Me.chk45 = New System.Windows.Forms.CheckBox()
        Me.chk46 = New System.Windows.Forms.CheckBox()
        Me.chk47 = New System.Windows.Forms.CheckBox()
        Me.chk48 = New System.Windows.Forms.CheckBox()
        Me.chk49 = New System.Windows.Forms.CheckBox()
        Me.chk53 = New System.Windows.Forms.CheckBox()
        Me.chk52 = New System.Windows.Forms.CheckBox()
        Me.chk14 = New System.Windows.Forms.CheckBox()
        Me.chk15 = New System.Windows.Forms.CheckBox()
        Me.chk16 = New System.Windows.Forms.CheckBox()
        Me.chk20 = New System.Windows.Forms.CheckBox()
        Me.chk05 = New System.Windows.Forms.CheckBox()
        Me.chk36 = New System.Windows.Forms.CheckBox()
        Me.chk37 = New System.Windows.Forms.CheckBox()
        Me.chk38 = New System.Windows.Forms.CheckBox()
        Me.chk54 = New System.Windows.Forms.CheckBox()
        Me.chk55 = New System.Windows.Forms.CheckBox()
        Me.chk35 = New System.Windows.Forms.CheckBox()
        Me.chk56 = New System.Windows.Forms.CheckBox()
        Me.chk57 = New System.Windows.Forms.CheckBox()
        Me.chk50 = New System.Windows.Forms.CheckBox()
        Me.chk51 = New System.Windows.Forms.CheckBox()
        Me.chk58 = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar()
        Me.sbpNumeroLicencia = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNombreEmpresa = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNumeroSupervisor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpNombreSupervisor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpServidor = New System.Windows.Forms.StatusBarPanel()
        Me.sbpLicenciaPc = New System.Windows.Forms.StatusBarPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PicLogo = New System.Windows.Forms.PictureBox()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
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
        'chk09
        '
        Me.chk09.Location = New System.Drawing.Point(24, 176)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(128, 16)
        Me.chk09.TabIndex = 7
        Me.chk09.Text = "Servicios"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        '
        'chk08
        '
        Me.chk08.Location = New System.Drawing.Point(24, 160)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(136, 16)
        Me.chk08.TabIndex = 6
        Me.chk08.Text = "Asesores"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        '
        'chk07
        '
        Me.chk07.Location = New System.Drawing.Point(24, 144)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(128, 16)
        Me.chk07.TabIndex = 5
        Me.chk07.Text = "Tipos Hoja Servicio"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        '
        'chk06
        '
        Me.chk06.Location = New System.Drawing.Point(24, 128)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(128, 16)
        Me.chk06.TabIndex = 4
        Me.chk06.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        '
        'chk02
        '
        Me.chk02.Location = New System.Drawing.Point(24, 64)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(136, 16)
        Me.chk02.TabIndex = 3
        Me.chk02.Text = "Oficinas"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        '
        'chk03
        '
        Me.chk03.Location = New System.Drawing.Point(24, 80)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(128, 16)
        Me.chk03.TabIndex = 2
        Me.chk03.Text = "Departamentos"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        '
        'chk04
        '
        Me.chk04.Location = New System.Drawing.Point(24, 96)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(136, 16)
        Me.chk04.TabIndex = 1
        Me.chk04.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        '
        'chk01
        '
        Me.chk01.Location = New System.Drawing.Point(8, 32)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(152, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Hojas de servicio"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        '
        'chk13
        '
        Me.chk13.Location = New System.Drawing.Point(8, 240)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(152, 16)
        Me.chk13.TabIndex = 14
        Me.chk13.Text = "Pólizas"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        '
        'chk12
        '
        Me.chk12.Location = New System.Drawing.Point(24, 224)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(128, 16)
        Me.chk12.TabIndex = 13
        Me.chk12.Text = "Insumos"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        '
        'chk11
        '
        Me.chk11.Location = New System.Drawing.Point(24, 208)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(128, 16)
        Me.chk11.TabIndex = 12
        Me.chk11.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        '
        'chk10
        '
        Me.chk10.Location = New System.Drawing.Point(24, 192)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(128, 16)
        Me.chk10.TabIndex = 11
        Me.chk10.Text = "Textos"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        '
        'chk17
        '
        Me.chk17.Location = New System.Drawing.Point(24, 32)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(144, 16)
        Me.chk17.TabIndex = 15
        Me.chk17.Text = "Oficinas"
        Me.ToolTip1.SetToolTip(Me.chk17, "Autorizar opción")
        '
        'chk19
        '
        Me.chk19.Location = New System.Drawing.Point(24, 64)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(136, 16)
        Me.chk19.TabIndex = 18
        Me.chk19.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chk19, "Autorizar opción")
        '
        'chk18
        '
        Me.chk18.Location = New System.Drawing.Point(24, 48)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(144, 16)
        Me.chk18.TabIndex = 17
        Me.chk18.Text = "Departamentos"
        Me.ToolTip1.SetToolTip(Me.chk18, "Autorizar opción")
        '
        'chk21
        '
        Me.chk21.Location = New System.Drawing.Point(24, 96)
        Me.chk21.Name = "chk21"
        Me.chk21.Size = New System.Drawing.Size(136, 16)
        Me.chk21.TabIndex = 22
        Me.chk21.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk21, "Autorizar opción")
        '
        'chk22
        '
        Me.chk22.Location = New System.Drawing.Point(24, 112)
        Me.chk22.Name = "chk22"
        Me.chk22.Size = New System.Drawing.Size(128, 16)
        Me.chk22.TabIndex = 59
        Me.chk22.Text = "Tipos Hoja Servicio"
        Me.ToolTip1.SetToolTip(Me.chk22, "Autorizar opción")
        '
        'chk23
        '
        Me.chk23.Location = New System.Drawing.Point(24, 128)
        Me.chk23.Name = "chk23"
        Me.chk23.Size = New System.Drawing.Size(128, 16)
        Me.chk23.TabIndex = 60
        Me.chk23.Text = "Asesores"
        Me.ToolTip1.SetToolTip(Me.chk23, "Autorizar opción")
        '
        'chk24
        '
        Me.chk24.Location = New System.Drawing.Point(24, 144)
        Me.chk24.Name = "chk24"
        Me.chk24.Size = New System.Drawing.Size(128, 16)
        Me.chk24.TabIndex = 61
        Me.chk24.Text = "Servicios"
        Me.ToolTip1.SetToolTip(Me.chk24, "Autorizar opción")
        '
        'chk25
        '
        Me.chk25.Location = New System.Drawing.Point(24, 160)
        Me.chk25.Name = "chk25"
        Me.chk25.Size = New System.Drawing.Size(128, 16)
        Me.chk25.TabIndex = 62
        Me.chk25.Text = "Textos"
        Me.ToolTip1.SetToolTip(Me.chk25, "Autorizar opción")
        '
        'chk26
        '
        Me.chk26.Location = New System.Drawing.Point(24, 176)
        Me.chk26.Name = "chk26"
        Me.chk26.Size = New System.Drawing.Size(128, 16)
        Me.chk26.TabIndex = 63
        Me.chk26.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk26, "Autorizar opción")
        '
        'chk27
        '
        Me.chk27.Location = New System.Drawing.Point(24, 192)
        Me.chk27.Name = "chk27"
        Me.chk27.Size = New System.Drawing.Size(128, 16)
        Me.chk27.TabIndex = 64
        Me.chk27.Text = "Insumos"
        Me.ToolTip1.SetToolTip(Me.chk27, "Autorizar opción")
        '
        'chk28
        '
        Me.chk28.Location = New System.Drawing.Point(8, 208)
        Me.chk28.Name = "chk28"
        Me.chk28.Size = New System.Drawing.Size(128, 16)
        Me.chk28.TabIndex = 65
        Me.chk28.Text = "Pólizas"
        Me.ToolTip1.SetToolTip(Me.chk28, "Autorizar opción")
        '
        'chk29
        '
        Me.chk29.Location = New System.Drawing.Point(8, 224)
        Me.chk29.Name = "chk29"
        Me.chk29.Size = New System.Drawing.Size(144, 16)
        Me.chk29.TabIndex = 66
        Me.chk29.Text = "Hojas de servicio"
        Me.ToolTip1.SetToolTip(Me.chk29, "Autorizar opción")
        '
        'chk30
        '
        Me.chk30.Location = New System.Drawing.Point(24, 256)
        Me.chk30.Name = "chk30"
        Me.chk30.Size = New System.Drawing.Size(144, 16)
        Me.chk30.TabIndex = 67
        Me.chk30.Text = "Por cliente"
        Me.ToolTip1.SetToolTip(Me.chk30, "Autorizar opción")
        '
        'chk31
        '
        Me.chk31.Location = New System.Drawing.Point(24, 272)
        Me.chk31.Name = "chk31"
        Me.chk31.Size = New System.Drawing.Size(144, 16)
        Me.chk31.TabIndex = 69
        Me.chk31.Text = "Por asesor"
        Me.ToolTip1.SetToolTip(Me.chk31, "Autorizar opción")
        '
        'chk32
        '
        Me.chk32.Location = New System.Drawing.Point(24, 288)
        Me.chk32.Name = "chk32"
        Me.chk32.Size = New System.Drawing.Size(144, 16)
        Me.chk32.TabIndex = 70
        Me.chk32.Text = "Por oficina"
        Me.ToolTip1.SetToolTip(Me.chk32, "Autorizar opción")
        '
        'chk33
        '
        Me.chk33.Location = New System.Drawing.Point(24, 304)
        Me.chk33.Name = "chk33"
        Me.chk33.Size = New System.Drawing.Size(144, 16)
        Me.chk33.TabIndex = 71
        Me.chk33.Text = "Por departamento"
        Me.ToolTip1.SetToolTip(Me.chk33, "Autorizar opción")
        '
        'chk34
        '
        Me.chk34.Location = New System.Drawing.Point(24, 320)
        Me.chk34.Name = "chk34"
        Me.chk34.Size = New System.Drawing.Size(144, 16)
        Me.chk34.TabIndex = 72
        Me.chk34.Text = "Por servicio"
        Me.ToolTip1.SetToolTip(Me.chk34, "Autorizar opción")
        '
        'chk39
        '
        Me.chk39.ForeColor = System.Drawing.Color.Red
        Me.chk39.Location = New System.Drawing.Point(8, 400)
        Me.chk39.Name = "chk39"
        Me.chk39.Size = New System.Drawing.Size(144, 16)
        Me.chk39.TabIndex = 73
        Me.chk39.Text = "Pólizas a facturar"
        Me.ToolTip1.SetToolTip(Me.chk39, "Autorizar opción")
        '
        'chk40
        '
        Me.chk40.Location = New System.Drawing.Point(8, 416)
        Me.chk40.Name = "chk40"
        Me.chk40.Size = New System.Drawing.Size(144, 16)
        Me.chk40.TabIndex = 74
        Me.chk40.Text = "Facturas"
        Me.ToolTip1.SetToolTip(Me.chk40, "Autorizar opción")
        '
        'chk41
        '
        Me.chk41.Location = New System.Drawing.Point(8, 432)
        Me.chk41.Name = "chk41"
        Me.chk41.Size = New System.Drawing.Size(144, 16)
        Me.chk41.TabIndex = 75
        Me.chk41.Text = "Estados de cuenta"
        Me.ToolTip1.SetToolTip(Me.chk41, "Autorizar opción")
        '
        'chk42
        '
        Me.chk42.Location = New System.Drawing.Point(8, 448)
        Me.chk42.Name = "chk42"
        Me.chk42.Size = New System.Drawing.Size(144, 16)
        Me.chk42.TabIndex = 76
        Me.chk42.Text = "Pólizas contables"
        Me.ToolTip1.SetToolTip(Me.chk42, "Autorizar opción")
        '
        'chk43
        '
        Me.chk43.Location = New System.Drawing.Point(8, 32)
        Me.chk43.Name = "chk43"
        Me.chk43.Size = New System.Drawing.Size(144, 16)
        Me.chk43.TabIndex = 78
        Me.chk43.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chk43, "Autorizar opción")
        '
        'chk44
        '
        Me.chk44.Location = New System.Drawing.Point(24, 64)
        Me.chk44.Name = "chk44"
        Me.chk44.Size = New System.Drawing.Size(144, 16)
        Me.chk44.TabIndex = 79
        Me.chk44.Text = "Mensajes"
        Me.ToolTip1.SetToolTip(Me.chk44, "Autorizar opción")
        '
        'chk45
        '
        Me.chk45.Location = New System.Drawing.Point(24, 80)
        Me.chk45.Name = "chk45"
        Me.chk45.Size = New System.Drawing.Size(144, 16)
        Me.chk45.TabIndex = 80
        Me.chk45.Text = "Ctas p/aplic contable"
        Me.ToolTip1.SetToolTip(Me.chk45, "Autorizar opción")
        '
        'chk46
        '
        Me.chk46.Location = New System.Drawing.Point(24, 96)
        Me.chk46.Name = "chk46"
        Me.chk46.Size = New System.Drawing.Size(144, 16)
        Me.chk46.TabIndex = 81
        Me.chk46.Text = "Zonas p/aplic contable"
        Me.ToolTip1.SetToolTip(Me.chk46, "Autorizar opción")
        '
        'chk47
        '
        Me.chk47.Location = New System.Drawing.Point(24, 112)
        Me.chk47.Name = "chk47"
        Me.chk47.Size = New System.Drawing.Size(144, 16)
        Me.chk47.TabIndex = 82
        Me.chk47.Text = "Tabla p/aplic contable"
        Me.ToolTip1.SetToolTip(Me.chk47, "Autorizar opción")
        '
        'chk48
        '
        Me.chk48.ForeColor = System.Drawing.Color.Red
        Me.chk48.Location = New System.Drawing.Point(8, 32)
        Me.chk48.Name = "chk48"
        Me.chk48.Size = New System.Drawing.Size(144, 16)
        Me.chk48.TabIndex = 75
        Me.chk48.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk48, "Autorizar opción")
        '
        'chk49
        '
        Me.chk49.ForeColor = System.Drawing.Color.Red
        Me.chk49.Location = New System.Drawing.Point(8, 48)
        Me.chk49.Name = "chk49"
        Me.chk49.Size = New System.Drawing.Size(144, 16)
        Me.chk49.TabIndex = 76
        Me.chk49.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk49, "Autorizar opción")
        '
        'chk53
        '
        Me.chk53.ForeColor = System.Drawing.Color.Red
        Me.chk53.Location = New System.Drawing.Point(8, 32)
        Me.chk53.Name = "chk53"
        Me.chk53.Size = New System.Drawing.Size(152, 16)
        Me.chk53.TabIndex = 52
        Me.chk53.Text = "Alta cuentas contables"
        Me.ToolTip1.SetToolTip(Me.chk53, "Autorizar opción")
        '
        'chk52
        '
        Me.chk52.ForeColor = System.Drawing.Color.Red
        Me.chk52.Location = New System.Drawing.Point(8, 96)
        Me.chk52.Name = "chk52"
        Me.chk52.Size = New System.Drawing.Size(144, 16)
        Me.chk52.TabIndex = 77
        Me.chk52.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk52, "Autorizar opción")
        '
        'chk14
        '
        Me.chk14.Location = New System.Drawing.Point(8, 256)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(152, 16)
        Me.chk14.TabIndex = 59
        Me.chk14.Text = "Series"
        Me.ToolTip1.SetToolTip(Me.chk14, "Autorizar opción")
        '
        'chk15
        '
        Me.chk15.Location = New System.Drawing.Point(8, 272)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(152, 16)
        Me.chk15.TabIndex = 60
        Me.chk15.Text = "Registrar servicios"
        Me.ToolTip1.SetToolTip(Me.chk15, "Autorizar opción")
        '
        'chk16
        '
        Me.chk16.Location = New System.Drawing.Point(8, 288)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(152, 16)
        Me.chk16.TabIndex = 61
        Me.chk16.Text = "Pedimentos"
        Me.ToolTip1.SetToolTip(Me.chk16, "Autorizar opción")
        '
        'chk20
        '
        Me.chk20.Location = New System.Drawing.Point(24, 80)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(136, 16)
        Me.chk20.TabIndex = 77
        Me.chk20.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chk20, "Autorizar opción")
        '
        'chk05
        '
        Me.chk05.Location = New System.Drawing.Point(24, 112)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(136, 16)
        Me.chk05.TabIndex = 62
        Me.chk05.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        '
        'chk36
        '
        Me.chk36.Location = New System.Drawing.Point(8, 352)
        Me.chk36.Name = "chk36"
        Me.chk36.Size = New System.Drawing.Size(144, 16)
        Me.chk36.TabIndex = 78
        Me.chk36.Text = "Series"
        Me.ToolTip1.SetToolTip(Me.chk36, "Autorizar opción")
        '
        'chk37
        '
        Me.chk37.Location = New System.Drawing.Point(8, 368)
        Me.chk37.Name = "chk37"
        Me.chk37.Size = New System.Drawing.Size(144, 16)
        Me.chk37.TabIndex = 79
        Me.chk37.Text = "Cardex de servicios"
        Me.ToolTip1.SetToolTip(Me.chk37, "Autorizar opción")
        '
        'chk38
        '
        Me.chk38.Location = New System.Drawing.Point(8, 384)
        Me.chk38.Name = "chk38"
        Me.chk38.Size = New System.Drawing.Size(144, 16)
        Me.chk38.TabIndex = 80
        Me.chk38.Text = "Pedimentos"
        Me.ToolTip1.SetToolTip(Me.chk38, "Autorizar opción")
        '
        'chk54
        '
        Me.chk54.ForeColor = System.Drawing.Color.Black
        Me.chk54.Location = New System.Drawing.Point(8, 48)
        Me.chk54.Name = "chk54"
        Me.chk54.Size = New System.Drawing.Size(140, 16)
        Me.chk54.TabIndex = 57
        Me.chk54.Text = "Alta tablas de iva"
        Me.ToolTip1.SetToolTip(Me.chk54, "Autorizar opción")
        '
        'chk55
        '
        Me.chk55.ForeColor = System.Drawing.Color.Black
        Me.chk55.Location = New System.Drawing.Point(8, 64)
        Me.chk55.Name = "chk55"
        Me.chk55.Size = New System.Drawing.Size(162, 16)
        Me.chk55.TabIndex = 58
        Me.chk55.Text = "Reporte horas registradas"
        Me.ToolTip1.SetToolTip(Me.chk55, "Autorizar opción")
        '
        'chk35
        '
        Me.chk35.Location = New System.Drawing.Point(24, 336)
        Me.chk35.Name = "chk35"
        Me.chk35.Size = New System.Drawing.Size(144, 16)
        Me.chk35.TabIndex = 81
        Me.chk35.Text = "Por sistema"
        Me.ToolTip1.SetToolTip(Me.chk35, "Autorizar opción")
        '
        'chk56
        '
        Me.chk56.ForeColor = System.Drawing.Color.Black
        Me.chk56.Location = New System.Drawing.Point(8, 80)
        Me.chk56.Name = "chk56"
        Me.chk56.Size = New System.Drawing.Size(140, 16)
        Me.chk56.TabIndex = 59
        Me.chk56.Text = "Alta almacenes"
        Me.ToolTip1.SetToolTip(Me.chk56, "Autorizar opción")
        '
        'chk57
        '
        Me.chk57.ForeColor = System.Drawing.Color.Black
        Me.chk57.Location = New System.Drawing.Point(8, 96)
        Me.chk57.Name = "chk57"
        Me.chk57.Size = New System.Drawing.Size(140, 16)
        Me.chk57.TabIndex = 60
        Me.chk57.Text = "Alta proveedores"
        Me.ToolTip1.SetToolTip(Me.chk57, "Autorizar opción")
        '
        'chk50
        '
        Me.chk50.Location = New System.Drawing.Point(8, 64)
        Me.chk50.Name = "chk50"
        Me.chk50.Size = New System.Drawing.Size(162, 16)
        Me.chk50.TabIndex = 80
        Me.chk50.Text = "Auditar hojas de servicio"
        Me.ToolTip1.SetToolTip(Me.chk50, "Autorizar opción")
        '
        'chk51
        '
        Me.chk51.Location = New System.Drawing.Point(8, 80)
        Me.chk51.Name = "chk51"
        Me.chk51.Size = New System.Drawing.Size(162, 16)
        Me.chk51.TabIndex = 81
        Me.chk51.Text = "Auditoria por cliente"
        Me.ToolTip1.SetToolTip(Me.chk51, "Autorizar opción")
        '
        'chk58
        '
        Me.chk58.ForeColor = System.Drawing.Color.Red
        Me.chk58.Location = New System.Drawing.Point(8, 112)
        Me.chk58.Name = "chk58"
        Me.chk58.Size = New System.Drawing.Size(140, 16)
        Me.chk58.TabIndex = 61
        Me.chk58.Text = "Supervisor"
        Me.ToolTip1.SetToolTip(Me.chk58, "Autorizar ordenes de compra y requisiciones")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 63)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 508)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chk58)
        Me.GroupBox4.Controls.Add(Me.chk57)
        Me.GroupBox4.Controls.Add(Me.chk56)
        Me.GroupBox4.Controls.Add(Me.chk55)
        Me.GroupBox4.Controls.Add(Me.chk54)
        Me.GroupBox4.Controls.Add(Me.chk53)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(576, 168)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 144)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "MENUS"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Contextuales"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chk05)
        Me.GroupBox3.Controls.Add(Me.chk16)
        Me.GroupBox3.Controls.Add(Me.chk15)
        Me.GroupBox3.Controls.Add(Me.chk14)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.chk07)
        Me.GroupBox3.Controls.Add(Me.chk06)
        Me.GroupBox3.Controls.Add(Me.chk02)
        Me.GroupBox3.Controls.Add(Me.chk03)
        Me.GroupBox3.Controls.Add(Me.chk04)
        Me.GroupBox3.Controls.Add(Me.chk01)
        Me.GroupBox3.Controls.Add(Me.chk08)
        Me.GroupBox3.Controls.Add(Me.chk09)
        Me.GroupBox3.Controls.Add(Me.chk10)
        Me.GroupBox3.Controls.Add(Me.chk11)
        Me.GroupBox3.Controls.Add(Me.chk12)
        Me.GroupBox3.Controls.Add(Me.chk13)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 312)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTAS"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 16)
        Me.Label4.TabIndex = 58
        Me.Label4.Text = "Catálogos"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 16)
        Me.Label3.TabIndex = 57
        Me.Label3.Text = "Altas"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.chk47)
        Me.GroupBox9.Controls.Add(Me.chk46)
        Me.GroupBox9.Controls.Add(Me.chk45)
        Me.GroupBox9.Controls.Add(Me.chk44)
        Me.GroupBox9.Controls.Add(Me.chk43)
        Me.GroupBox9.Controls.Add(Me.Label1)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(392, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(176, 256)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "MANTENIMIENTO"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Definir"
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
        Me.GroupBox7.Controls.Add(Me.chk51)
        Me.GroupBox7.Controls.Add(Me.chk50)
        Me.GroupBox7.Controls.Add(Me.chk52)
        Me.GroupBox7.Controls.Add(Me.chk49)
        Me.GroupBox7.Controls.Add(Me.chk48)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(576, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(176, 128)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Seguridad"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chk35)
        Me.GroupBox5.Controls.Add(Me.chk38)
        Me.GroupBox5.Controls.Add(Me.chk37)
        Me.GroupBox5.Controls.Add(Me.chk36)
        Me.GroupBox5.Controls.Add(Me.chk20)
        Me.GroupBox5.Controls.Add(Me.chk42)
        Me.GroupBox5.Controls.Add(Me.chk41)
        Me.GroupBox5.Controls.Add(Me.chk40)
        Me.GroupBox5.Controls.Add(Me.chk39)
        Me.GroupBox5.Controls.Add(Me.chk34)
        Me.GroupBox5.Controls.Add(Me.chk33)
        Me.GroupBox5.Controls.Add(Me.chk32)
        Me.GroupBox5.Controls.Add(Me.chk31)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.chk30)
        Me.GroupBox5.Controls.Add(Me.chk29)
        Me.GroupBox5.Controls.Add(Me.chk28)
        Me.GroupBox5.Controls.Add(Me.chk27)
        Me.GroupBox5.Controls.Add(Me.chk26)
        Me.GroupBox5.Controls.Add(Me.chk25)
        Me.GroupBox5.Controls.Add(Me.chk24)
        Me.GroupBox5.Controls.Add(Me.chk23)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.chk17)
        Me.GroupBox5.Controls.Add(Me.chk18)
        Me.GroupBox5.Controls.Add(Me.chk19)
        Me.GroupBox5.Controls.Add(Me.chk21)
        Me.GroupBox5.Controls.Add(Me.chk22)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(200, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(176, 470)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "REPORTES"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Horas anuales"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Catálogos"
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 605)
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
        Me.ToolStrip1.TabIndex = 212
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
        Me.PicLogo.Location = New System.Drawing.Point(16, 587)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 213
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesPOL
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(782, 621)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.Controls.Add(Me.lblNombre)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesPOL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA CONTROL DE SERVICIOS"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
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
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents chk24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk25 As System.Windows.Forms.CheckBox
    Friend WithEvents chk26 As System.Windows.Forms.CheckBox
    Friend WithEvents chk27 As System.Windows.Forms.CheckBox
    Friend WithEvents chk28 As System.Windows.Forms.CheckBox
    Friend WithEvents chk29 As System.Windows.Forms.CheckBox
    Friend WithEvents chk30 As System.Windows.Forms.CheckBox
    Friend WithEvents chk31 As System.Windows.Forms.CheckBox
    Friend WithEvents chk32 As System.Windows.Forms.CheckBox
    Friend WithEvents chk33 As System.Windows.Forms.CheckBox
    Friend WithEvents chk34 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents chk39 As System.Windows.Forms.CheckBox
    Friend WithEvents chk40 As System.Windows.Forms.CheckBox
    Friend WithEvents chk41 As System.Windows.Forms.CheckBox
    Friend WithEvents chk42 As System.Windows.Forms.CheckBox
    Friend WithEvents chk43 As System.Windows.Forms.CheckBox
    Friend WithEvents chk44 As System.Windows.Forms.CheckBox
    Friend WithEvents chk45 As System.Windows.Forms.CheckBox
    Friend WithEvents chk46 As System.Windows.Forms.CheckBox
    Friend WithEvents chk47 As System.Windows.Forms.CheckBox
    Friend WithEvents chk48 As System.Windows.Forms.CheckBox
    Friend WithEvents chk49 As System.Windows.Forms.CheckBox
    Friend WithEvents chk53 As System.Windows.Forms.CheckBox
    Friend WithEvents chk52 As System.Windows.Forms.CheckBox
    Friend WithEvents chk36 As System.Windows.Forms.CheckBox
    Friend WithEvents chk37 As System.Windows.Forms.CheckBox
    Friend WithEvents chk38 As System.Windows.Forms.CheckBox
    Friend WithEvents chk55 As System.Windows.Forms.CheckBox
    Friend WithEvents chk35 As System.Windows.Forms.CheckBox
    Friend WithEvents chk57 As System.Windows.Forms.CheckBox
    Friend WithEvents chk56 As System.Windows.Forms.CheckBox
    Friend WithEvents chk50 As System.Windows.Forms.CheckBox
    Friend WithEvents chk51 As System.Windows.Forms.CheckBox
    Friend WithEvents chk58 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chk54 As System.Windows.Forms.CheckBox
End Class
