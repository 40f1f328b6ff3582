<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesVEN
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesVEN))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chk24 = New System.Windows.Forms.CheckBox()
        Me.chk23 = New System.Windows.Forms.CheckBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.chk21 = New System.Windows.Forms.CheckBox()
        Me.chk22 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.chk20 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.chk07 = New System.Windows.Forms.CheckBox()
        Me.chk06 = New System.Windows.Forms.CheckBox()
        Me.chk02 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.chk08 = New System.Windows.Forms.CheckBox()
        Me.chk03 = New System.Windows.Forms.CheckBox()
        Me.chk05 = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.chk04 = New System.Windows.Forms.CheckBox()
        Me.chk01 = New System.Windows.Forms.CheckBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.chk27 = New System.Windows.Forms.CheckBox()
        Me.chk26 = New System.Windows.Forms.CheckBox()
        Me.chk25 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chk16 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk19 = New System.Windows.Forms.CheckBox()
        Me.chk18 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.chk17 = New System.Windows.Forms.CheckBox()
        Me.chk15 = New System.Windows.Forms.CheckBox()
        Me.chk14 = New System.Windows.Forms.CheckBox()
        Me.chk13 = New System.Windows.Forms.CheckBox()
        Me.chk10 = New System.Windows.Forms.CheckBox()
        Me.chk11 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chk12 = New System.Windows.Forms.CheckBox()
        Me.chk09 = New System.Windows.Forms.CheckBox()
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
        Me.GroupBox13.SuspendLayout()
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
        Me.GroupBox2.Controls.Add(Me.GroupBox13)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox12)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(632, 348)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label2)
        Me.GroupBox13.Controls.Add(Me.chk24)
        Me.GroupBox13.Controls.Add(Me.chk23)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.chk21)
        Me.GroupBox13.Controls.Add(Me.chk22)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.chk20)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(314, 19)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(144, 317)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "MANTENIMIENTO"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 105)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Cotizaciones"
        '
        'chk24
        '
        Me.chk24.Location = New System.Drawing.Point(10, 145)
        Me.chk24.Name = "chk24"
        Me.chk24.Size = New System.Drawing.Size(128, 16)
        Me.chk24.TabIndex = 28
        Me.chk24.Text = "&Cotizar"
        Me.ToolTip1.SetToolTip(Me.chk24, "Autorizar opción")
        '
        'chk23
        '
        Me.chk23.Location = New System.Drawing.Point(10, 123)
        Me.chk23.Name = "chk23"
        Me.chk23.Size = New System.Drawing.Size(128, 16)
        Me.chk23.TabIndex = 27
        Me.chk23.Text = "&Alta de insumos"
        Me.ToolTip1.SetToolTip(Me.chk23, "Autorizar opción")
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(10, 90)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox15.TabIndex = 26
        Me.GroupBox15.TabStop = False
        '
        'chk21
        '
        Me.chk21.Location = New System.Drawing.Point(8, 46)
        Me.chk21.Name = "chk21"
        Me.chk21.Size = New System.Drawing.Size(128, 16)
        Me.chk21.TabIndex = 21
        Me.chk21.Text = "Borrar Folios"
        Me.ToolTip1.SetToolTip(Me.chk21, "Autorizar opción")
        '
        'chk22
        '
        Me.chk22.Location = New System.Drawing.Point(8, 68)
        Me.chk22.Name = "chk22"
        Me.chk22.Size = New System.Drawing.Size(128, 16)
        Me.chk22.TabIndex = 20
        Me.chk22.Text = "Modificar venta"
        Me.ToolTip1.SetToolTip(Me.chk22, "Autorizar opción")
        '
        'GroupBox16
        '
        Me.GroupBox16.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox16.TabIndex = 19
        Me.GroupBox16.TabStop = False
        '
        'chk20
        '
        Me.chk20.Location = New System.Drawing.Point(8, 16)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(128, 16)
        Me.chk20.TabIndex = 0
        Me.chk20.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chk20, "Autorizar opción")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Controls.Add(Me.chk07)
        Me.GroupBox5.Controls.Add(Me.chk06)
        Me.GroupBox5.Controls.Add(Me.chk02)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
        Me.GroupBox5.Controls.Add(Me.chk08)
        Me.GroupBox5.Controls.Add(Me.chk03)
        Me.GroupBox5.Controls.Add(Me.chk05)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.chk04)
        Me.GroupBox5.Controls.Add(Me.chk01)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(144, 323)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "ALTAS"
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(10, 197)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox9.TabIndex = 27
        Me.GroupBox9.TabStop = False
        '
        'chk07
        '
        Me.chk07.Location = New System.Drawing.Point(10, 175)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(128, 16)
        Me.chk07.TabIndex = 26
        Me.chk07.Text = "Comision pagada"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        '
        'chk06
        '
        Me.chk06.Location = New System.Drawing.Point(10, 153)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(128, 16)
        Me.chk06.TabIndex = 25
        Me.chk06.Text = "Comision generada"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        '
        'chk02
        '
        Me.chk02.Location = New System.Drawing.Point(8, 46)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(128, 16)
        Me.chk02.TabIndex = 24
        Me.chk02.Text = "Pagos Convenidos"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(8, 131)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox7.TabIndex = 23
        Me.GroupBox7.TabStop = False
        '
        'chk08
        '
        Me.chk08.Location = New System.Drawing.Point(10, 216)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(128, 16)
        Me.chk08.TabIndex = 22
        Me.chk08.Text = "Status de facturado"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        '
        'chk03
        '
        Me.chk03.Location = New System.Drawing.Point(8, 68)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(128, 16)
        Me.chk03.TabIndex = 21
        Me.chk03.Text = "Pagos Realizados"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        '
        'chk05
        '
        Me.chk05.Location = New System.Drawing.Point(8, 109)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(128, 16)
        Me.chk05.TabIndex = 20
        Me.chk05.Text = "Pedido/Series"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox6.TabIndex = 19
        Me.GroupBox6.TabStop = False
        '
        'chk04
        '
        Me.chk04.Location = New System.Drawing.Point(8, 90)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(128, 16)
        Me.chk04.TabIndex = 2
        Me.chk04.Text = "Facturado"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        '
        'chk01
        '
        Me.chk01.Location = New System.Drawing.Point(8, 16)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(128, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Registrar ventas"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.GroupBox8)
        Me.GroupBox12.Controls.Add(Me.chk27)
        Me.GroupBox12.Controls.Add(Me.chk26)
        Me.GroupBox12.Controls.Add(Me.chk25)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox12.Location = New System.Drawing.Point(464, 19)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(160, 317)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "SEGURIDAD"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(8, 85)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox8.TabIndex = 75
        Me.GroupBox8.TabStop = False
        '
        'chk27
        '
        Me.chk27.ForeColor = System.Drawing.Color.Red
        Me.chk27.Location = New System.Drawing.Point(8, 63)
        Me.chk27.Name = "chk27"
        Me.chk27.Size = New System.Drawing.Size(144, 16)
        Me.chk27.TabIndex = 74
        Me.chk27.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk27, "Autorizar opción")
        '
        'chk26
        '
        Me.chk26.ForeColor = System.Drawing.Color.Red
        Me.chk26.Location = New System.Drawing.Point(8, 41)
        Me.chk26.Name = "chk26"
        Me.chk26.Size = New System.Drawing.Size(128, 16)
        Me.chk26.TabIndex = 3
        Me.chk26.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk26, "Autorizar opción")
        '
        'chk25
        '
        Me.chk25.ForeColor = System.Drawing.Color.Red
        Me.chk25.Location = New System.Drawing.Point(8, 19)
        Me.chk25.Name = "chk25"
        Me.chk25.Size = New System.Drawing.Size(128, 16)
        Me.chk25.TabIndex = 0
        Me.chk25.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk25, "Autorizar opción")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chk16)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.chk19)
        Me.GroupBox1.Controls.Add(Me.chk18)
        Me.GroupBox1.Controls.Add(Me.GroupBox11)
        Me.GroupBox1.Controls.Add(Me.GroupBox10)
        Me.GroupBox1.Controls.Add(Me.chk17)
        Me.GroupBox1.Controls.Add(Me.chk15)
        Me.GroupBox1.Controls.Add(Me.chk14)
        Me.GroupBox1.Controls.Add(Me.chk13)
        Me.GroupBox1.Controls.Add(Me.chk10)
        Me.GroupBox1.Controls.Add(Me.chk11)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.chk12)
        Me.GroupBox1.Controls.Add(Me.chk09)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(162, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(144, 323)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "REPORTES"
        '
        'chk16
        '
        Me.chk16.Location = New System.Drawing.Point(8, 175)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(128, 16)
        Me.chk16.TabIndex = 31
        Me.chk16.Text = "Saldos vencidos"
        Me.ToolTip1.SetToolTip(Me.chk16, "Autorizar opción")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 254)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Ventas Anuales"
        '
        'chk19
        '
        Me.chk19.Location = New System.Drawing.Point(25, 301)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(98, 16)
        Me.chk19.TabIndex = 29
        Me.chk19.Text = "Total"
        Me.ToolTip1.SetToolTip(Me.chk19, "Autorizar opción")
        '
        'chk18
        '
        Me.chk18.Location = New System.Drawing.Point(25, 279)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(111, 16)
        Me.chk18.TabIndex = 28
        Me.chk18.Text = "Por Grupo"
        Me.ToolTip1.SetToolTip(Me.chk18, "Autorizar opción")
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(10, 243)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox11.TabIndex = 27
        Me.GroupBox11.TabStop = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(9, 197)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox10.TabIndex = 26
        Me.GroupBox10.TabStop = False
        '
        'chk17
        '
        Me.chk17.Location = New System.Drawing.Point(8, 216)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(128, 16)
        Me.chk17.TabIndex = 25
        Me.chk17.Text = "Comisiones"
        Me.ToolTip1.SetToolTip(Me.chk17, "Autorizar opción")
        '
        'chk15
        '
        Me.chk15.Location = New System.Drawing.Point(8, 153)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(128, 16)
        Me.chk15.TabIndex = 24
        Me.chk15.Text = "Pedido"
        Me.ToolTip1.SetToolTip(Me.chk15, "Autorizar opción")
        '
        'chk14
        '
        Me.chk14.Location = New System.Drawing.Point(8, 131)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(128, 16)
        Me.chk14.TabIndex = 23
        Me.chk14.Text = "Edo Cta c/Facturado"
        Me.ToolTip1.SetToolTip(Me.chk14, "Autorizar opción")
        '
        'chk13
        '
        Me.chk13.Location = New System.Drawing.Point(8, 109)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(128, 16)
        Me.chk13.TabIndex = 22
        Me.chk13.Text = "Facturado"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        '
        'chk10
        '
        Me.chk10.Location = New System.Drawing.Point(8, 46)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(128, 16)
        Me.chk10.TabIndex = 21
        Me.chk10.Text = "Ventas"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        '
        'chk11
        '
        Me.chk11.Location = New System.Drawing.Point(8, 68)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(128, 16)
        Me.chk11.TabIndex = 20
        Me.chk11.Text = "Estado de cuenta"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox4.TabIndex = 19
        Me.GroupBox4.TabStop = False
        '
        'chk12
        '
        Me.chk12.Location = New System.Drawing.Point(8, 90)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(128, 16)
        Me.chk12.TabIndex = 2
        Me.chk12.Text = "Facturación"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        '
        'chk09
        '
        Me.chk09.Location = New System.Drawing.Point(8, 16)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(128, 16)
        Me.chk09.TabIndex = 0
        Me.chk09.Text = "Folios"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 461)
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
        Me.PicLogo.Location = New System.Drawing.Point(14, 433)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 215
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesVEN
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(646, 477)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesVEN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA DE VENTAS"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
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
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chk11 As System.Windows.Forms.CheckBox
    Friend WithEvents chk12 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents chk26 As System.Windows.Forms.CheckBox
    Friend WithEvents chk25 As System.Windows.Forms.CheckBox
    Friend WithEvents chk10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chk08 As System.Windows.Forms.CheckBox
    Friend WithEvents chk03 As System.Windows.Forms.CheckBox
    Friend WithEvents chk05 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chk04 As System.Windows.Forms.CheckBox
    Friend WithEvents chk01 As System.Windows.Forms.CheckBox
    Friend WithEvents chk14 As System.Windows.Forms.CheckBox
    Friend WithEvents chk13 As System.Windows.Forms.CheckBox
    Friend WithEvents chk15 As System.Windows.Forms.CheckBox
    Friend WithEvents chk27 As System.Windows.Forms.CheckBox
    Friend WithEvents chk02 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents chk07 As System.Windows.Forms.CheckBox
    Friend WithEvents chk06 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents chk21 As System.Windows.Forms.CheckBox
    Friend WithEvents chk22 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents chk20 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents chk17 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chk19 As System.Windows.Forms.CheckBox
    Friend WithEvents chk18 As System.Windows.Forms.CheckBox
    Friend WithEvents chk16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chk24 As System.Windows.Forms.CheckBox
    Friend WithEvents chk23 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
End Class
