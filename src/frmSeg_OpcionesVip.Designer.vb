Partial Class frmSeg_OpcionesVip
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBorrarSeguridad As System.Windows.Forms.CheckBox
    Friend WithEvents chkConsultarSeguridad As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnosAnteriores As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkCierreAnual As System.Windows.Forms.CheckBox
    Friend WithEvents chkParametros As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkCatalogoCiudades As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatalogoClientes As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAltaCiudades As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltaClientes As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblVectorOpciones As System.Windows.Forms.Label
    Friend WithEvents chkRepDetalle As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatalogoEstados As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatalogoGrupos As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltaEstados As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltaGrupos As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltaLocalizaciones As System.Windows.Forms.CheckBox
    Friend WithEvents chkCatalogoLocalizaciones As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDiasRegistrados As System.Windows.Forms.CheckBox
    Friend WithEvents chkRegistrarConsumos As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecompensas As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepPuntosUtilizados As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepConsumos As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepResumen As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chkBorrarPuntos As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesVip))
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar
        Me.sbpNumeroLicencia = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreEmpresa = New System.Windows.Forms.StatusBarPanel
        Me.sbpNumeroSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpServidor = New System.Windows.Forms.StatusBarPanel
        Me.sbpLicenciaPc = New System.Windows.Forms.StatusBarPanel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkBorrarPuntos = New System.Windows.Forms.CheckBox
        Me.chkBorrarSeguridad = New System.Windows.Forms.CheckBox
        Me.chkConsultarSeguridad = New System.Windows.Forms.CheckBox
        Me.chkAnosAnteriores = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkDiasRegistrados = New System.Windows.Forms.CheckBox
        Me.chkCierreAnual = New System.Windows.Forms.CheckBox
        Me.chkRegistrarConsumos = New System.Windows.Forms.CheckBox
        Me.chkParametros = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.chkRepRecompensas = New System.Windows.Forms.CheckBox
        Me.chkCatalogoLocalizaciones = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.chkRepPuntosUtilizados = New System.Windows.Forms.CheckBox
        Me.chkRepConsumos = New System.Windows.Forms.CheckBox
        Me.chkRepResumen = New System.Windows.Forms.CheckBox
        Me.chkRepDetalle = New System.Windows.Forms.CheckBox
        Me.chkCatalogoCiudades = New System.Windows.Forms.CheckBox
        Me.chkCatalogoEstados = New System.Windows.Forms.CheckBox
        Me.chkCatalogoGrupos = New System.Windows.Forms.CheckBox
        Me.chkCatalogoClientes = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkAltaCiudades = New System.Windows.Forms.CheckBox
        Me.chkAltaEstados = New System.Windows.Forms.CheckBox
        Me.chkAltaGrupos = New System.Windows.Forms.CheckBox
        Me.chkAltaClientes = New System.Windows.Forms.CheckBox
        Me.chkAltaLocalizaciones = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblNombre = New System.Windows.Forms.Label
        Me.lblVectorOpciones = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PicLogo = New System.Windows.Forms.PictureBox
        CType(Me.sbpNumeroLicencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNombreEmpresa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNumeroSupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpNombreSupervisor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpServidor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbpLicenciaPc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 454)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpNumeroLicencia, Me.sbpNombreEmpresa, Me.sbpNumeroSupervisor, Me.sbpNombreSupervisor, Me.sbpServidor, Me.sbpLicenciaPc})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(632, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 70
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
        Me.sbpNombreEmpresa.Width = 180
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
        Me.sbpNombreSupervisor.Width = 180
        '
        'sbpServidor
        '
        Me.sbpServidor.Icon = CType(resources.GetObject("sbpServidor.Icon"), System.Drawing.Icon)
        Me.sbpServidor.Name = "sbpServidor"
        Me.sbpServidor.ToolTipText = "Servidor autorizado"
        '
        'sbpLicenciaPc
        '
        Me.sbpLicenciaPc.Name = "sbpLicenciaPc"
        Me.sbpLicenciaPc.ToolTipText = "Licencia Pc autorizada"
        Me.sbpLicenciaPc.Width = 45
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 61)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(616, 344)
        Me.GroupBox2.TabIndex = 65
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkBorrarPuntos)
        Me.GroupBox7.Controls.Add(Me.chkBorrarSeguridad)
        Me.GroupBox7.Controls.Add(Me.chkConsultarSeguridad)
        Me.GroupBox7.Controls.Add(Me.chkAnosAnteriores)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(464, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(144, 128)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        '
        'chkBorrarPuntos
        '
        Me.chkBorrarPuntos.ForeColor = System.Drawing.Color.Red
        Me.chkBorrarPuntos.Location = New System.Drawing.Point(8, 104)
        Me.chkBorrarPuntos.Name = "chkBorrarPuntos"
        Me.chkBorrarPuntos.Size = New System.Drawing.Size(128, 16)
        Me.chkBorrarPuntos.TabIndex = 4
        Me.chkBorrarPuntos.Text = "Borrar puntos"
        Me.ToolTip1.SetToolTip(Me.chkBorrarPuntos, "Autorizar opción")
        '
        'chkBorrarSeguridad
        '
        Me.chkBorrarSeguridad.ForeColor = System.Drawing.Color.Red
        Me.chkBorrarSeguridad.Location = New System.Drawing.Point(8, 56)
        Me.chkBorrarSeguridad.Name = "chkBorrarSeguridad"
        Me.chkBorrarSeguridad.Size = New System.Drawing.Size(128, 16)
        Me.chkBorrarSeguridad.TabIndex = 3
        Me.chkBorrarSeguridad.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chkBorrarSeguridad, "Autorizar opción")
        '
        'chkConsultarSeguridad
        '
        Me.chkConsultarSeguridad.ForeColor = System.Drawing.Color.Red
        Me.chkConsultarSeguridad.Location = New System.Drawing.Point(8, 32)
        Me.chkConsultarSeguridad.Name = "chkConsultarSeguridad"
        Me.chkConsultarSeguridad.Size = New System.Drawing.Size(128, 16)
        Me.chkConsultarSeguridad.TabIndex = 0
        Me.chkConsultarSeguridad.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chkConsultarSeguridad, "Autorizar opción")
        '
        'chkAnosAnteriores
        '
        Me.chkAnosAnteriores.ForeColor = System.Drawing.Color.Red
        Me.chkAnosAnteriores.Location = New System.Drawing.Point(8, 80)
        Me.chkAnosAnteriores.Name = "chkAnosAnteriores"
        Me.chkAnosAnteriores.Size = New System.Drawing.Size(128, 16)
        Me.chkAnosAnteriores.TabIndex = 2
        Me.chkAnosAnteriores.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chkAnosAnteriores, "Autorizar opción")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.chkDiasRegistrados)
        Me.GroupBox6.Controls.Add(Me.chkCierreAnual)
        Me.GroupBox6.Controls.Add(Me.chkRegistrarConsumos)
        Me.GroupBox6.Controls.Add(Me.chkParametros)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(312, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(144, 144)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MANTENIMIENTO"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 72)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        '
        'chkDiasRegistrados
        '
        Me.chkDiasRegistrados.Location = New System.Drawing.Point(8, 112)
        Me.chkDiasRegistrados.Name = "chkDiasRegistrados"
        Me.chkDiasRegistrados.Size = New System.Drawing.Size(128, 16)
        Me.chkDiasRegistrados.TabIndex = 4
        Me.chkDiasRegistrados.Text = "Días registrados"
        Me.ToolTip1.SetToolTip(Me.chkDiasRegistrados, "Autorizar opción")
        '
        'chkCierreAnual
        '
        Me.chkCierreAnual.ForeColor = System.Drawing.Color.Red
        Me.chkCierreAnual.Location = New System.Drawing.Point(8, 56)
        Me.chkCierreAnual.Name = "chkCierreAnual"
        Me.chkCierreAnual.Size = New System.Drawing.Size(128, 16)
        Me.chkCierreAnual.TabIndex = 3
        Me.chkCierreAnual.Text = "Cierre anual"
        Me.ToolTip1.SetToolTip(Me.chkCierreAnual, "Autorizar opción")
        '
        'chkRegistrarConsumos
        '
        Me.chkRegistrarConsumos.Location = New System.Drawing.Point(8, 88)
        Me.chkRegistrarConsumos.Name = "chkRegistrarConsumos"
        Me.chkRegistrarConsumos.Size = New System.Drawing.Size(128, 16)
        Me.chkRegistrarConsumos.TabIndex = 1
        Me.chkRegistrarConsumos.Text = "Registrar consumos"
        Me.ToolTip1.SetToolTip(Me.chkRegistrarConsumos, "Autorizar opción")
        '
        'chkParametros
        '
        Me.chkParametros.Location = New System.Drawing.Point(8, 32)
        Me.chkParametros.Name = "chkParametros"
        Me.chkParametros.Size = New System.Drawing.Size(128, 16)
        Me.chkParametros.TabIndex = 0
        Me.chkParametros.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chkParametros, "Autorizar opción")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.chkRepRecompensas)
        Me.GroupBox5.Controls.Add(Me.chkCatalogoLocalizaciones)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.chkRepPuntosUtilizados)
        Me.GroupBox5.Controls.Add(Me.chkRepConsumos)
        Me.GroupBox5.Controls.Add(Me.chkRepResumen)
        Me.GroupBox5.Controls.Add(Me.chkRepDetalle)
        Me.GroupBox5.Controls.Add(Me.chkCatalogoCiudades)
        Me.GroupBox5.Controls.Add(Me.chkCatalogoEstados)
        Me.GroupBox5.Controls.Add(Me.chkCatalogoGrupos)
        Me.GroupBox5.Controls.Add(Me.chkCatalogoClientes)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(160, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(144, 304)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "REPORTES"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'chkRepRecompensas
        '
        Me.chkRepRecompensas.Location = New System.Drawing.Point(8, 272)
        Me.chkRepRecompensas.Name = "chkRepRecompensas"
        Me.chkRepRecompensas.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecompensas.TabIndex = 11
        Me.chkRepRecompensas.Text = "Recompensas"
        Me.ToolTip1.SetToolTip(Me.chkRepRecompensas, "Autorizar opción")
        '
        'chkCatalogoLocalizaciones
        '
        Me.chkCatalogoLocalizaciones.Location = New System.Drawing.Point(8, 128)
        Me.chkCatalogoLocalizaciones.Name = "chkCatalogoLocalizaciones"
        Me.chkCatalogoLocalizaciones.Size = New System.Drawing.Size(128, 16)
        Me.chkCatalogoLocalizaciones.TabIndex = 10
        Me.chkCatalogoLocalizaciones.Text = "Localizaciones"
        Me.ToolTip1.SetToolTip(Me.chkCatalogoLocalizaciones, "Autorizar opción")
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Anual"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Catálogos"
        '
        'chkRepPuntosUtilizados
        '
        Me.chkRepPuntosUtilizados.Location = New System.Drawing.Point(8, 248)
        Me.chkRepPuntosUtilizados.Name = "chkRepPuntosUtilizados"
        Me.chkRepPuntosUtilizados.Size = New System.Drawing.Size(128, 16)
        Me.chkRepPuntosUtilizados.TabIndex = 7
        Me.chkRepPuntosUtilizados.Text = "Puntos utilizados"
        Me.ToolTip1.SetToolTip(Me.chkRepPuntosUtilizados, "Autorizar opción")
        '
        'chkRepConsumos
        '
        Me.chkRepConsumos.Location = New System.Drawing.Point(8, 224)
        Me.chkRepConsumos.Name = "chkRepConsumos"
        Me.chkRepConsumos.Size = New System.Drawing.Size(128, 16)
        Me.chkRepConsumos.TabIndex = 6
        Me.chkRepConsumos.Text = "Consumos"
        Me.ToolTip1.SetToolTip(Me.chkRepConsumos, "Autorizar opción")
        '
        'chkRepResumen
        '
        Me.chkRepResumen.Location = New System.Drawing.Point(8, 184)
        Me.chkRepResumen.Name = "chkRepResumen"
        Me.chkRepResumen.Size = New System.Drawing.Size(128, 16)
        Me.chkRepResumen.TabIndex = 5
        Me.chkRepResumen.Text = "Resumen"
        Me.ToolTip1.SetToolTip(Me.chkRepResumen, "Autorizar opción")
        '
        'chkRepDetalle
        '
        Me.chkRepDetalle.Location = New System.Drawing.Point(8, 160)
        Me.chkRepDetalle.Name = "chkRepDetalle"
        Me.chkRepDetalle.Size = New System.Drawing.Size(128, 16)
        Me.chkRepDetalle.TabIndex = 4
        Me.chkRepDetalle.Text = "Detalle"
        Me.ToolTip1.SetToolTip(Me.chkRepDetalle, "Autorizar opción")
        '
        'chkCatalogoCiudades
        '
        Me.chkCatalogoCiudades.Location = New System.Drawing.Point(8, 56)
        Me.chkCatalogoCiudades.Name = "chkCatalogoCiudades"
        Me.chkCatalogoCiudades.Size = New System.Drawing.Size(128, 16)
        Me.chkCatalogoCiudades.TabIndex = 3
        Me.chkCatalogoCiudades.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chkCatalogoCiudades, "Autorizar opción")
        '
        'chkCatalogoEstados
        '
        Me.chkCatalogoEstados.Location = New System.Drawing.Point(8, 80)
        Me.chkCatalogoEstados.Name = "chkCatalogoEstados"
        Me.chkCatalogoEstados.Size = New System.Drawing.Size(128, 16)
        Me.chkCatalogoEstados.TabIndex = 2
        Me.chkCatalogoEstados.Text = "Estados"
        Me.ToolTip1.SetToolTip(Me.chkCatalogoEstados, "Autorizar opción")
        '
        'chkCatalogoGrupos
        '
        Me.chkCatalogoGrupos.Location = New System.Drawing.Point(8, 104)
        Me.chkCatalogoGrupos.Name = "chkCatalogoGrupos"
        Me.chkCatalogoGrupos.Size = New System.Drawing.Size(128, 16)
        Me.chkCatalogoGrupos.TabIndex = 1
        Me.chkCatalogoGrupos.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chkCatalogoGrupos, "Autorizar opción")
        '
        'chkCatalogoClientes
        '
        Me.chkCatalogoClientes.Location = New System.Drawing.Point(8, 32)
        Me.chkCatalogoClientes.Name = "chkCatalogoClientes"
        Me.chkCatalogoClientes.Size = New System.Drawing.Size(128, 16)
        Me.chkCatalogoClientes.TabIndex = 0
        Me.chkCatalogoClientes.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chkCatalogoClientes, "Autorizar opción")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkAltaCiudades)
        Me.GroupBox3.Controls.Add(Me.chkAltaEstados)
        Me.GroupBox3.Controls.Add(Me.chkAltaGrupos)
        Me.GroupBox3.Controls.Add(Me.chkAltaClientes)
        Me.GroupBox3.Controls.Add(Me.chkAltaLocalizaciones)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(144, 160)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTAS"
        '
        'chkAltaCiudades
        '
        Me.chkAltaCiudades.Location = New System.Drawing.Point(8, 56)
        Me.chkAltaCiudades.Name = "chkAltaCiudades"
        Me.chkAltaCiudades.Size = New System.Drawing.Size(128, 16)
        Me.chkAltaCiudades.TabIndex = 3
        Me.chkAltaCiudades.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chkAltaCiudades, "Autorizar opción")
        '
        'chkAltaEstados
        '
        Me.chkAltaEstados.Location = New System.Drawing.Point(8, 80)
        Me.chkAltaEstados.Name = "chkAltaEstados"
        Me.chkAltaEstados.Size = New System.Drawing.Size(128, 16)
        Me.chkAltaEstados.TabIndex = 2
        Me.chkAltaEstados.Text = "Estados"
        Me.ToolTip1.SetToolTip(Me.chkAltaEstados, "Autorizar opción")
        '
        'chkAltaGrupos
        '
        Me.chkAltaGrupos.Location = New System.Drawing.Point(8, 104)
        Me.chkAltaGrupos.Name = "chkAltaGrupos"
        Me.chkAltaGrupos.Size = New System.Drawing.Size(128, 16)
        Me.chkAltaGrupos.TabIndex = 1
        Me.chkAltaGrupos.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chkAltaGrupos, "Autorizar opción")
        '
        'chkAltaClientes
        '
        Me.chkAltaClientes.Location = New System.Drawing.Point(8, 32)
        Me.chkAltaClientes.Name = "chkAltaClientes"
        Me.chkAltaClientes.Size = New System.Drawing.Size(128, 16)
        Me.chkAltaClientes.TabIndex = 0
        Me.chkAltaClientes.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chkAltaClientes, "Autorizar opción")
        '
        'chkAltaLocalizaciones
        '
        Me.chkAltaLocalizaciones.Location = New System.Drawing.Point(8, 128)
        Me.chkAltaLocalizaciones.Name = "chkAltaLocalizaciones"
        Me.chkAltaLocalizaciones.Size = New System.Drawing.Size(128, 16)
        Me.chkAltaLocalizaciones.TabIndex = 0
        Me.chkAltaLocalizaciones.Text = "Localizaciones"
        Me.ToolTip1.SetToolTip(Me.chkAltaLocalizaciones, "Autorizar opción")
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(144, 424)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(16, 16)
        Me.lblNombre.TabIndex = 68
        '
        'lblVectorOpciones
        '
        Me.lblVectorOpciones.Location = New System.Drawing.Point(176, 424)
        Me.lblVectorOpciones.Name = "lblVectorOpciones"
        Me.lblVectorOpciones.Size = New System.Drawing.Size(16, 16)
        Me.lblVectorOpciones.TabIndex = 67
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.AutorizaToolStripButton, Me.GuardarToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(632, 44)
        Me.ToolStrip1.TabIndex = 214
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
        Me.PicLogo.Location = New System.Drawing.Point(17, 426)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 215
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesVip
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 470)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesVip"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA CLIENTE FRECUENTE"
        CType(Me.sbpNumeroLicencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNombreEmpresa, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNumeroSupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpNombreSupervisor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpServidor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbpLicenciaPc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
