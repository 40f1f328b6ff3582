<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesRFC
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chk28 As System.Windows.Forms.CheckBox
    Friend WithEvents chk29 As System.Windows.Forms.CheckBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents chk27 As System.Windows.Forms.CheckBox
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblVectorOpciones As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents chk24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chk22 As System.Windows.Forms.CheckBox
    Friend WithEvents chk21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chk26 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chk25 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesRFC))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chk28 = New System.Windows.Forms.CheckBox()
        Me.chk27 = New System.Windows.Forms.CheckBox()
        Me.chk29 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chk25 = New System.Windows.Forms.CheckBox()
        Me.chk26 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk24 = New System.Windows.Forms.CheckBox()
        Me.chk23 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.chk22 = New System.Windows.Forms.CheckBox()
        Me.chk21 = New System.Windows.Forms.CheckBox()
        Me.chk20 = New System.Windows.Forms.CheckBox()
        Me.chk19 = New System.Windows.Forms.CheckBox()
        Me.chk18 = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.chk17 = New System.Windows.Forms.CheckBox()
        Me.chk15 = New System.Windows.Forms.CheckBox()
        Me.chk16 = New System.Windows.Forms.CheckBox()
        Me.chk14 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chk13 = New System.Windows.Forms.CheckBox()
        Me.chk12 = New System.Windows.Forms.CheckBox()
        Me.chk11 = New System.Windows.Forms.CheckBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.chk07 = New System.Windows.Forms.CheckBox()
        Me.chk08 = New System.Windows.Forms.CheckBox()
        Me.chk09 = New System.Windows.Forms.CheckBox()
        Me.chk06 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chk02 = New System.Windows.Forms.CheckBox()
        Me.chk03 = New System.Windows.Forms.CheckBox()
        Me.chk04 = New System.Windows.Forms.CheckBox()
        Me.chk01 = New System.Windows.Forms.CheckBox()
        Me.chk05 = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblVectorOpciones = New System.Windows.Forms.Label()
        Me.lblNombre = New System.Windows.Forms.Label()
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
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
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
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
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 56)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(699, 353)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chk28)
        Me.GroupBox7.Controls.Add(Me.chk27)
        Me.GroupBox7.Controls.Add(Me.chk29)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(522, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(163, 316)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        '
        'chk28
        '
        Me.chk28.ForeColor = System.Drawing.Color.Red
        Me.chk28.Location = New System.Drawing.Point(8, 48)
        Me.chk28.Name = "chk28"
        Me.chk28.Size = New System.Drawing.Size(128, 16)
        Me.chk28.TabIndex = 3
        Me.chk28.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk28, "Autorizar opción")
        '
        'chk27
        '
        Me.chk27.ForeColor = System.Drawing.Color.Red
        Me.chk27.Location = New System.Drawing.Point(8, 32)
        Me.chk27.Name = "chk27"
        Me.chk27.Size = New System.Drawing.Size(128, 16)
        Me.chk27.TabIndex = 0
        Me.chk27.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk27, "Autorizar opción")
        '
        'chk29
        '
        Me.chk29.ForeColor = System.Drawing.Color.Red
        Me.chk29.Location = New System.Drawing.Point(8, 64)
        Me.chk29.Name = "chk29"
        Me.chk29.Size = New System.Drawing.Size(128, 16)
        Me.chk29.TabIndex = 2
        Me.chk29.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk29, "Autorizar opción")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chk25)
        Me.GroupBox6.Controls.Add(Me.chk26)
        Me.GroupBox6.Controls.Add(Me.GroupBox1)
        Me.GroupBox6.Controls.Add(Me.chk24)
        Me.GroupBox6.Controls.Add(Me.chk23)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.chk22)
        Me.GroupBox6.Controls.Add(Me.chk21)
        Me.GroupBox6.Controls.Add(Me.chk20)
        Me.GroupBox6.Controls.Add(Me.chk19)
        Me.GroupBox6.Controls.Add(Me.chk18)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.chk17)
        Me.GroupBox6.Controls.Add(Me.chk15)
        Me.GroupBox6.Controls.Add(Me.chk16)
        Me.GroupBox6.Controls.Add(Me.chk14)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(353, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(163, 316)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MANTENIMIENTO"
        '
        'chk25
        '
        Me.chk25.Location = New System.Drawing.Point(22, 254)
        Me.chk25.Name = "chk25"
        Me.chk25.Size = New System.Drawing.Size(133, 16)
        Me.chk25.TabIndex = 95
        Me.chk25.Text = "Correos enviados"
        Me.ToolTip1.SetToolTip(Me.chk25, "Autorizar opción")
        '
        'chk26
        '
        Me.chk26.Location = New System.Drawing.Point(9, 290)
        Me.chk26.Name = "chk26"
        Me.chk26.Size = New System.Drawing.Size(135, 16)
        Me.chk26.TabIndex = 94
        Me.chk26.Text = "Exportar Facturas"
        Me.ToolTip1.SetToolTip(Me.chk26, "Exportar Facturas")
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 276)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 8)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        '
        'chk24
        '
        Me.chk24.Location = New System.Drawing.Point(22, 238)
        Me.chk24.Name = "chk24"
        Me.chk24.Size = New System.Drawing.Size(129, 16)
        Me.chk24.TabIndex = 92
        Me.chk24.Text = "ReEnviar Docs a Cli"
        Me.ToolTip1.SetToolTip(Me.chk24, "Autorizar opción")
        '
        'chk23
        '
        Me.chk23.Location = New System.Drawing.Point(22, 222)
        Me.chk23.Name = "chk23"
        Me.chk23.Size = New System.Drawing.Size(129, 16)
        Me.chk23.TabIndex = 91
        Me.chk23.Text = "Alta Smtp, Emi y Msg"
        Me.ToolTip1.SetToolTip(Me.chk23, "Autorizar opción")
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(5, 203)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 90
        Me.Label12.Text = "Correo Electrónico"
        '
        'chk22
        '
        Me.chk22.Location = New System.Drawing.Point(22, 184)
        Me.chk22.Name = "chk22"
        Me.chk22.Size = New System.Drawing.Size(135, 16)
        Me.chk22.TabIndex = 89
        Me.chk22.Text = "Solicitar Folios al SAT"
        Me.ToolTip1.SetToolTip(Me.chk22, "Autorizar opción")
        '
        'chk21
        '
        Me.chk21.Location = New System.Drawing.Point(22, 168)
        Me.chk21.Name = "chk21"
        Me.chk21.Size = New System.Drawing.Size(135, 16)
        Me.chk21.TabIndex = 88
        Me.chk21.Text = "Val Comp Fisl Dig-SAT"
        Me.ToolTip1.SetToolTip(Me.chk21, "Autorizar opción")
        '
        'chk20
        '
        Me.chk20.Location = New System.Drawing.Point(22, 152)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(135, 16)
        Me.chk20.TabIndex = 87
        Me.chk20.Text = "Inf Mes Comp Emit"
        Me.ToolTip1.SetToolTip(Me.chk20, "Autorizar opción")
        '
        'chk19
        '
        Me.chk19.Location = New System.Drawing.Point(22, 136)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(135, 16)
        Me.chk19.TabIndex = 86
        Me.chk19.Text = "Alta de Folios"
        Me.ToolTip1.SetToolTip(Me.chk19, "Autorizar opción")
        '
        'chk18
        '
        Me.chk18.Location = New System.Drawing.Point(22, 120)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(135, 16)
        Me.chk18.TabIndex = 85
        Me.chk18.Text = "Datos Generales"
        Me.ToolTip1.SetToolTip(Me.chk18, "Autorizar opción")
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(6, 105)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(151, 16)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "Facturación Electrónica"
        '
        'chk17
        '
        Me.chk17.ForeColor = System.Drawing.Color.Red
        Me.chk17.Location = New System.Drawing.Point(9, 80)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(128, 16)
        Me.chk17.TabIndex = 4
        Me.chk17.Text = "Cancelar Facturas"
        Me.ToolTip1.SetToolTip(Me.chk17, "Autorizar opción")
        '
        'chk15
        '
        Me.chk15.ForeColor = System.Drawing.Color.Red
        Me.chk15.Location = New System.Drawing.Point(8, 48)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(128, 16)
        Me.chk15.TabIndex = 3
        Me.chk15.Text = "Cierre anual"
        Me.ToolTip1.SetToolTip(Me.chk15, "Autorizar opción")
        '
        'chk16
        '
        Me.chk16.Location = New System.Drawing.Point(8, 64)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(128, 16)
        Me.chk16.TabIndex = 1
        Me.chk16.Text = "Período"
        Me.ToolTip1.SetToolTip(Me.chk16, "Autorizar opción")
        '
        'chk14
        '
        Me.chk14.Location = New System.Drawing.Point(8, 32)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(128, 16)
        Me.chk14.TabIndex = 0
        Me.chk14.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chk14, "Autorizar opción")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.chk13)
        Me.GroupBox5.Controls.Add(Me.chk12)
        Me.GroupBox5.Controls.Add(Me.chk11)
        Me.GroupBox5.Controls.Add(Me.chk10)
        Me.GroupBox5.Controls.Add(Me.chk07)
        Me.GroupBox5.Controls.Add(Me.chk08)
        Me.GroupBox5.Controls.Add(Me.chk09)
        Me.GroupBox5.Controls.Add(Me.chk06)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(184, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(163, 316)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "REPORTES"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 105)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Facturas"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Catálogos"
        '
        'chk13
        '
        Me.chk13.Location = New System.Drawing.Point(11, 168)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(128, 16)
        Me.chk13.TabIndex = 7
        Me.chk13.Text = "Anual"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        '
        'chk12
        '
        Me.chk12.Location = New System.Drawing.Point(11, 152)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(128, 16)
        Me.chk12.TabIndex = 6
        Me.chk12.Text = "Resumen"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        '
        'chk11
        '
        Me.chk11.Location = New System.Drawing.Point(11, 136)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(128, 16)
        Me.chk11.TabIndex = 5
        Me.chk11.Text = "Detalle"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        '
        'chk10
        '
        Me.chk10.Location = New System.Drawing.Point(11, 120)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(128, 16)
        Me.chk10.TabIndex = 4
        Me.chk10.Text = "Reimprimir"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        '
        'chk07
        '
        Me.chk07.Location = New System.Drawing.Point(8, 48)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(128, 16)
        Me.chk07.TabIndex = 3
        Me.chk07.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        '
        'chk08
        '
        Me.chk08.Location = New System.Drawing.Point(8, 64)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(128, 16)
        Me.chk08.TabIndex = 2
        Me.chk08.Text = "Conceptos"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        '
        'chk09
        '
        Me.chk09.Location = New System.Drawing.Point(8, 80)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(128, 16)
        Me.chk09.TabIndex = 1
        Me.chk09.Text = "Ivas"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        '
        'chk06
        '
        Me.chk06.Location = New System.Drawing.Point(8, 32)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(128, 16)
        Me.chk06.TabIndex = 0
        Me.chk06.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.chk02)
        Me.GroupBox3.Controls.Add(Me.chk03)
        Me.GroupBox3.Controls.Add(Me.chk04)
        Me.GroupBox3.Controls.Add(Me.chk01)
        Me.GroupBox3.Controls.Add(Me.chk05)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(163, 316)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTAS"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(149, 8)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        '
        'chk02
        '
        Me.chk02.Location = New System.Drawing.Point(8, 48)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(128, 16)
        Me.chk02.TabIndex = 3
        Me.chk02.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        '
        'chk03
        '
        Me.chk03.Location = New System.Drawing.Point(8, 64)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(128, 16)
        Me.chk03.TabIndex = 2
        Me.chk03.Text = "Conceptos"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        '
        'chk04
        '
        Me.chk04.Location = New System.Drawing.Point(8, 80)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(128, 16)
        Me.chk04.TabIndex = 1
        Me.chk04.Text = "Ivas"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        '
        'chk01
        '
        Me.chk01.Location = New System.Drawing.Point(8, 32)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(128, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        '
        'chk05
        '
        Me.chk05.Location = New System.Drawing.Point(6, 123)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(128, 16)
        Me.chk05.TabIndex = 0
        Me.chk05.Text = "Facturar"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        '
        'lblVectorOpciones
        '
        Me.lblVectorOpciones.Location = New System.Drawing.Point(176, 424)
        Me.lblVectorOpciones.Name = "lblVectorOpciones"
        Me.lblVectorOpciones.Size = New System.Drawing.Size(16, 16)
        Me.lblVectorOpciones.TabIndex = 53
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(144, 424)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(16, 16)
        Me.lblNombre.TabIndex = 54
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
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 464)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpNumeroLicencia, Me.sbpNombreEmpresa, Me.sbpNumeroSupervisor, Me.sbpNombreSupervisor, Me.sbpServidor, Me.sbpLicenciaPc})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(715, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 64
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
        Me.sbpServidor.Width = 188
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
        Me.ToolStrip1.Size = New System.Drawing.Size(715, 44)
        Me.ToolStrip1.TabIndex = 213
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
        Me.PicLogo.Location = New System.Drawing.Point(16, 436)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 214
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesRFC
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(715, 480)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesRFC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA DE FACTURACION RFC"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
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
End Class
