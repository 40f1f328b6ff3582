<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSeg_OpcionesPru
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
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents chkBorrarSeguridad As System.Windows.Forms.CheckBox
    Friend WithEvents chkConsultarSeguridad As System.Windows.Forms.CheckBox
    Friend WithEvents chkAnosAnteriores As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents sbaPrincipal As System.Windows.Forms.StatusBar
    Friend WithEvents sbpNumeroLicencia As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreEmpresa As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNumeroSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpNombreSupervisor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpServidor As System.Windows.Forms.StatusBarPanel
    Friend WithEvents sbpLicenciaPc As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents lblNombre As System.Windows.Forms.Label
    Friend WithEvents lblVectorOpciones As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents imlToolBar As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents chkManPar As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepIva As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepSel As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecSp As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepAnaBas As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecRv As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecPlu As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecAr As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecPv As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecAm As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecCd As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecCuRes As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecCuAna As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecAnaCto As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepRecAna As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepBasAna As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepInsEq As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepInsMo As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepInsMp As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepBasRes As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltIva As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltGpo As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltPv As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltMo As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltEq As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltMp As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltBas As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltRec As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltSel As System.Windows.Forms.CheckBox
    Friend WithEvents chkManSi As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents chkManSb As System.Windows.Forms.CheckBox
    Friend WithEvents chkManMv As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents chkManAp As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAud As System.Windows.Forms.CheckBox
    Friend WithEvents chkAltDupRec As System.Windows.Forms.CheckBox
    Friend WithEvents chkRepGpo As System.Windows.Forms.CheckBox
    Friend WithEvents chkModTip As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AutorizaToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents GuardarToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PicLogo As System.Windows.Forms.PictureBox
    Friend WithEvents chkRepPluSinRec As System.Windows.Forms.CheckBox

    'El Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesPru))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.chkAltDupRec = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.chkAud = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.chkBorrarSeguridad = New System.Windows.Forms.CheckBox
        Me.chkConsultarSeguridad = New System.Windows.Forms.CheckBox
        Me.chkAnosAnteriores = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.chkModTip = New System.Windows.Forms.CheckBox
        Me.chkManAp = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.chkManMv = New System.Windows.Forms.CheckBox
        Me.chkManSb = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.chkManSi = New System.Windows.Forms.CheckBox
        Me.chkManPar = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.chkRepPluSinRec = New System.Windows.Forms.CheckBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.chkRepIva = New System.Windows.Forms.CheckBox
        Me.chkRepGpo = New System.Windows.Forms.CheckBox
        Me.chkRepSel = New System.Windows.Forms.CheckBox
        Me.chkRepRecSp = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkRepAnaBas = New System.Windows.Forms.CheckBox
        Me.chkRepRecRv = New System.Windows.Forms.CheckBox
        Me.chkRepRecPlu = New System.Windows.Forms.CheckBox
        Me.chkRepRecAr = New System.Windows.Forms.CheckBox
        Me.chkRepRecPv = New System.Windows.Forms.CheckBox
        Me.chkRepRecAm = New System.Windows.Forms.CheckBox
        Me.chkRepRecCd = New System.Windows.Forms.CheckBox
        Me.chkRepRecCuRes = New System.Windows.Forms.CheckBox
        Me.chkRepRecCuAna = New System.Windows.Forms.CheckBox
        Me.chkRepRecAnaCto = New System.Windows.Forms.CheckBox
        Me.chkRepRecAna = New System.Windows.Forms.CheckBox
        Me.chkRepBasAna = New System.Windows.Forms.CheckBox
        Me.chkRepInsEq = New System.Windows.Forms.CheckBox
        Me.chkRepInsMo = New System.Windows.Forms.CheckBox
        Me.chkRepInsMp = New System.Windows.Forms.CheckBox
        Me.chkRepBasRes = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.chkAltIva = New System.Windows.Forms.CheckBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.chkAltGpo = New System.Windows.Forms.CheckBox
        Me.chkAltPv = New System.Windows.Forms.CheckBox
        Me.chkAltMo = New System.Windows.Forms.CheckBox
        Me.chkAltEq = New System.Windows.Forms.CheckBox
        Me.chkAltMp = New System.Windows.Forms.CheckBox
        Me.chkAltBas = New System.Windows.Forms.CheckBox
        Me.chkAltRec = New System.Windows.Forms.CheckBox
        Me.chkAltSel = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sbaPrincipal = New System.Windows.Forms.StatusBar
        Me.sbpNumeroLicencia = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreEmpresa = New System.Windows.Forms.StatusBarPanel
        Me.sbpNumeroSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpNombreSupervisor = New System.Windows.Forms.StatusBarPanel
        Me.sbpServidor = New System.Windows.Forms.StatusBarPanel
        Me.sbpLicenciaPc = New System.Windows.Forms.StatusBarPanel
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblNombre = New System.Windows.Forms.Label
        Me.lblVectorOpciones = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PicLogo = New System.Windows.Forms.PictureBox
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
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
        Me.GroupBox2.Controls.Add(Me.PictureBox2)
        Me.GroupBox2.Controls.Add(Me.GroupBox13)
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox6)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(616, 504)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(464, 432)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(58, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 104
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Corregir todas las observaciones, es importante para controlar su costo.")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label14)
        Me.GroupBox13.Controls.Add(Me.chkAltDupRec)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(464, 184)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(144, 64)
        Me.GroupBox13.TabIndex = 63
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "MENUS"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Contextuales"
        '
        'chkAltDupRec
        '
        Me.chkAltDupRec.Location = New System.Drawing.Point(8, 32)
        Me.chkAltDupRec.Name = "chkAltDupRec"
        Me.chkAltDupRec.Size = New System.Drawing.Size(128, 16)
        Me.chkAltDupRec.TabIndex = 23
        Me.chkAltDupRec.Text = "Duplicar recetas"
        Me.ToolTip1.SetToolTip(Me.chkAltDupRec, "Autorizar opción")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.chkAud)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox11.Location = New System.Drawing.Point(464, 120)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(144, 40)
        Me.GroupBox11.TabIndex = 5
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "AUDITORIA"
        '
        'chkAud
        '
        Me.chkAud.Location = New System.Drawing.Point(8, 16)
        Me.chkAud.Name = "chkAud"
        Me.chkAud.Size = New System.Drawing.Size(128, 16)
        Me.chkAud.TabIndex = 0
        Me.chkAud.Text = "Auditoría de costos"
        Me.ToolTip1.SetToolTip(Me.chkAud, "Autorizar opción")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.chkBorrarSeguridad)
        Me.GroupBox7.Controls.Add(Me.chkConsultarSeguridad)
        Me.GroupBox7.Controls.Add(Me.chkAnosAnteriores)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(464, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(144, 72)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        '
        'chkBorrarSeguridad
        '
        Me.chkBorrarSeguridad.ForeColor = System.Drawing.Color.Red
        Me.chkBorrarSeguridad.Location = New System.Drawing.Point(8, 32)
        Me.chkBorrarSeguridad.Name = "chkBorrarSeguridad"
        Me.chkBorrarSeguridad.Size = New System.Drawing.Size(128, 16)
        Me.chkBorrarSeguridad.TabIndex = 3
        Me.chkBorrarSeguridad.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chkBorrarSeguridad, "Autorizar opción")
        '
        'chkConsultarSeguridad
        '
        Me.chkConsultarSeguridad.ForeColor = System.Drawing.Color.Red
        Me.chkConsultarSeguridad.Location = New System.Drawing.Point(8, 16)
        Me.chkConsultarSeguridad.Name = "chkConsultarSeguridad"
        Me.chkConsultarSeguridad.Size = New System.Drawing.Size(128, 16)
        Me.chkConsultarSeguridad.TabIndex = 0
        Me.chkConsultarSeguridad.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chkConsultarSeguridad, "Autorizar opción")
        '
        'chkAnosAnteriores
        '
        Me.chkAnosAnteriores.ForeColor = System.Drawing.Color.Red
        Me.chkAnosAnteriores.Location = New System.Drawing.Point(8, 48)
        Me.chkAnosAnteriores.Name = "chkAnosAnteriores"
        Me.chkAnosAnteriores.Size = New System.Drawing.Size(128, 16)
        Me.chkAnosAnteriores.TabIndex = 2
        Me.chkAnosAnteriores.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chkAnosAnteriores, "Autorizar opción")
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.chkModTip)
        Me.GroupBox6.Controls.Add(Me.chkManAp)
        Me.GroupBox6.Controls.Add(Me.GroupBox10)
        Me.GroupBox6.Controls.Add(Me.chkManMv)
        Me.GroupBox6.Controls.Add(Me.chkManSb)
        Me.GroupBox6.Controls.Add(Me.GroupBox4)
        Me.GroupBox6.Controls.Add(Me.chkManSi)
        Me.GroupBox6.Controls.Add(Me.chkManPar)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(312, 24)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(144, 152)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "MANTENIMIENTO"
        '
        'chkModTip
        '
        Me.chkModTip.Location = New System.Drawing.Point(8, 96)
        Me.chkModTip.Name = "chkModTip"
        Me.chkModTip.Size = New System.Drawing.Size(128, 16)
        Me.chkModTip.TabIndex = 18
        Me.chkModTip.Text = "Modificar tipo"
        Me.ToolTip1.SetToolTip(Me.chkModTip, "Autorizar opción")
        '
        'chkManAp
        '
        Me.chkManAp.Location = New System.Drawing.Point(8, 128)
        Me.chkManAp.Name = "chkManAp"
        Me.chkManAp.Size = New System.Drawing.Size(128, 16)
        Me.chkManAp.TabIndex = 17
        Me.chkManAp.Text = "Actualizar precios"
        Me.ToolTip1.SetToolTip(Me.chkManAp, "Autorizar opción")
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        '
        'chkManMv
        '
        Me.chkManMv.Location = New System.Drawing.Point(8, 80)
        Me.chkManMv.Name = "chkManMv"
        Me.chkManMv.Size = New System.Drawing.Size(128, 16)
        Me.chkManMv.TabIndex = 15
        Me.chkManMv.Text = "Modificar volumen"
        Me.ToolTip1.SetToolTip(Me.chkManMv, "Autorizar opción")
        '
        'chkManSb
        '
        Me.chkManSb.Location = New System.Drawing.Point(8, 64)
        Me.chkManSb.Name = "chkManSb"
        Me.chkManSb.Size = New System.Drawing.Size(128, 16)
        Me.chkManSb.TabIndex = 14
        Me.chkManSb.Text = "Sustituir básicos"
        Me.ToolTip1.SetToolTip(Me.chkManSb, "Autorizar opción")
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 32)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        '
        'chkManSi
        '
        Me.chkManSi.Location = New System.Drawing.Point(8, 48)
        Me.chkManSi.Name = "chkManSi"
        Me.chkManSi.Size = New System.Drawing.Size(128, 16)
        Me.chkManSi.TabIndex = 1
        Me.chkManSi.Text = "Sustituir insumos"
        Me.ToolTip1.SetToolTip(Me.chkManSi, "Autorizar opción")
        '
        'chkManPar
        '
        Me.chkManPar.Location = New System.Drawing.Point(8, 16)
        Me.chkManPar.Name = "chkManPar"
        Me.chkManPar.Size = New System.Drawing.Size(128, 16)
        Me.chkManPar.TabIndex = 0
        Me.chkManPar.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chkManPar, "Autorizar opción")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkRepPluSinRec)
        Me.GroupBox5.Controls.Add(Me.GroupBox17)
        Me.GroupBox5.Controls.Add(Me.chkRepIva)
        Me.GroupBox5.Controls.Add(Me.chkRepGpo)
        Me.GroupBox5.Controls.Add(Me.chkRepSel)
        Me.GroupBox5.Controls.Add(Me.chkRepRecSp)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.chkRepAnaBas)
        Me.GroupBox5.Controls.Add(Me.chkRepRecRv)
        Me.GroupBox5.Controls.Add(Me.chkRepRecPlu)
        Me.GroupBox5.Controls.Add(Me.chkRepRecAr)
        Me.GroupBox5.Controls.Add(Me.chkRepRecPv)
        Me.GroupBox5.Controls.Add(Me.chkRepRecAm)
        Me.GroupBox5.Controls.Add(Me.chkRepRecCd)
        Me.GroupBox5.Controls.Add(Me.chkRepRecCuRes)
        Me.GroupBox5.Controls.Add(Me.chkRepRecCuAna)
        Me.GroupBox5.Controls.Add(Me.chkRepRecAnaCto)
        Me.GroupBox5.Controls.Add(Me.chkRepRecAna)
        Me.GroupBox5.Controls.Add(Me.chkRepBasAna)
        Me.GroupBox5.Controls.Add(Me.chkRepInsEq)
        Me.GroupBox5.Controls.Add(Me.chkRepInsMo)
        Me.GroupBox5.Controls.Add(Me.chkRepInsMp)
        Me.GroupBox5.Controls.Add(Me.chkRepBasRes)
        Me.GroupBox5.Controls.Add(Me.GroupBox1)
        Me.GroupBox5.Controls.Add(Me.GroupBox9)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(160, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(144, 472)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "REPORTES"
        '
        'chkRepPluSinRec
        '
        Me.chkRepPluSinRec.Location = New System.Drawing.Point(8, 384)
        Me.chkRepPluSinRec.Name = "chkRepPluSinRec"
        Me.chkRepPluSinRec.Size = New System.Drawing.Size(128, 16)
        Me.chkRepPluSinRec.TabIndex = 38
        Me.chkRepPluSinRec.Text = "Plus sin receta"
        Me.ToolTip1.SetToolTip(Me.chkRepPluSinRec, "Autorizar opción")
        '
        'GroupBox17
        '
        Me.GroupBox17.Location = New System.Drawing.Point(8, 400)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox17.TabIndex = 37
        Me.GroupBox17.TabStop = False
        '
        'chkRepIva
        '
        Me.chkRepIva.Location = New System.Drawing.Point(8, 448)
        Me.chkRepIva.Name = "chkRepIva"
        Me.chkRepIva.Size = New System.Drawing.Size(128, 16)
        Me.chkRepIva.TabIndex = 36
        Me.chkRepIva.Text = "Tablas de iva"
        Me.ToolTip1.SetToolTip(Me.chkRepIva, "Autorizar opción")
        '
        'chkRepGpo
        '
        Me.chkRepGpo.Location = New System.Drawing.Point(8, 416)
        Me.chkRepGpo.Name = "chkRepGpo"
        Me.chkRepGpo.Size = New System.Drawing.Size(128, 16)
        Me.chkRepGpo.TabIndex = 34
        Me.chkRepGpo.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chkRepGpo, "Autorizar opción")
        '
        'chkRepSel
        '
        Me.chkRepSel.Location = New System.Drawing.Point(8, 432)
        Me.chkRepSel.Name = "chkRepSel"
        Me.chkRepSel.Size = New System.Drawing.Size(128, 16)
        Me.chkRepSel.TabIndex = 35
        Me.chkRepSel.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chkRepSel, "Autorizar opción")
        '
        'chkRepRecSp
        '
        Me.chkRepRecSp.Location = New System.Drawing.Point(8, 320)
        Me.chkRepRecSp.Name = "chkRepRecSp"
        Me.chkRepRecSp.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecSp.TabIndex = 33
        Me.chkRepRecSp.Text = "Simulación precios"
        Me.ToolTip1.SetToolTip(Me.chkRepRecSp, "Autorizar opción")
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Costos unitarios"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 176)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "Recetas"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 16)
        Me.Label3.TabIndex = 29
        Me.Label3.Text = "Básicos"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Insumos"
        '
        'chkRepAnaBas
        '
        Me.chkRepAnaBas.Location = New System.Drawing.Point(8, 144)
        Me.chkRepAnaBas.Name = "chkRepAnaBas"
        Me.chkRepAnaBas.Size = New System.Drawing.Size(128, 16)
        Me.chkRepAnaBas.TabIndex = 27
        Me.chkRepAnaBas.Text = "Analizar básicos"
        Me.ToolTip1.SetToolTip(Me.chkRepAnaBas, "Autorizar opción")
        '
        'chkRepRecRv
        '
        Me.chkRepRecRv.Location = New System.Drawing.Point(8, 352)
        Me.chkRepRecRv.Name = "chkRepRecRv"
        Me.chkRepRecRv.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecRv.TabIndex = 23
        Me.chkRepRecRv.Text = "Recetas a verificar"
        Me.ToolTip1.SetToolTip(Me.chkRepRecRv, "Autorizar opción")
        '
        'chkRepRecPlu
        '
        Me.chkRepRecPlu.Location = New System.Drawing.Point(8, 368)
        Me.chkRepRecPlu.Name = "chkRepRecPlu"
        Me.chkRepRecPlu.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecPlu.TabIndex = 22
        Me.chkRepRecPlu.Text = "Catálogo de plus"
        Me.ToolTip1.SetToolTip(Me.chkRepRecPlu, "Autorizar opción")
        '
        'chkRepRecAr
        '
        Me.chkRepRecAr.Location = New System.Drawing.Point(8, 336)
        Me.chkRepRecAr.Name = "chkRepRecAr"
        Me.chkRepRecAr.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecAr.TabIndex = 21
        Me.chkRepRecAr.Text = "Analizar recetas"
        Me.ToolTip1.SetToolTip(Me.chkRepRecAr, "Autorizar opción")
        '
        'chkRepRecPv
        '
        Me.chkRepRecPv.Location = New System.Drawing.Point(8, 304)
        Me.chkRepRecPv.Name = "chkRepRecPv"
        Me.chkRepRecPv.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecPv.TabIndex = 20
        Me.chkRepRecPv.Text = "Precios de venta"
        Me.ToolTip1.SetToolTip(Me.chkRepRecPv, "Autorizar opción")
        '
        'chkRepRecAm
        '
        Me.chkRepRecAm.Location = New System.Drawing.Point(8, 288)
        Me.chkRepRecAm.Name = "chkRepRecAm"
        Me.chkRepRecAm.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecAm.TabIndex = 18
        Me.chkRepRecAm.Text = "Análisis márgenes"
        Me.ToolTip1.SetToolTip(Me.chkRepRecAm, "Autorizar opción")
        '
        'chkRepRecCd
        '
        Me.chkRepRecCd.Location = New System.Drawing.Point(8, 272)
        Me.chkRepRecCd.Name = "chkRepRecCd"
        Me.chkRepRecCd.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecCd.TabIndex = 17
        Me.chkRepRecCd.Text = "Costos directos"
        Me.ToolTip1.SetToolTip(Me.chkRepRecCd, "Autorizar opción")
        '
        'chkRepRecCuRes
        '
        Me.chkRepRecCuRes.Location = New System.Drawing.Point(24, 256)
        Me.chkRepRecCuRes.Name = "chkRepRecCuRes"
        Me.chkRepRecCuRes.Size = New System.Drawing.Size(104, 16)
        Me.chkRepRecCuRes.TabIndex = 16
        Me.chkRepRecCuRes.Text = "Resumen"
        Me.ToolTip1.SetToolTip(Me.chkRepRecCuRes, "Autorizar opción")
        '
        'chkRepRecCuAna
        '
        Me.chkRepRecCuAna.Location = New System.Drawing.Point(24, 240)
        Me.chkRepRecCuAna.Name = "chkRepRecCuAna"
        Me.chkRepRecCuAna.Size = New System.Drawing.Size(112, 16)
        Me.chkRepRecCuAna.TabIndex = 15
        Me.chkRepRecCuAna.Text = "Analítico"
        Me.ToolTip1.SetToolTip(Me.chkRepRecCuAna, "Autorizar opción")
        '
        'chkRepRecAnaCto
        '
        Me.chkRepRecAnaCto.Location = New System.Drawing.Point(8, 208)
        Me.chkRepRecAnaCto.Name = "chkRepRecAnaCto"
        Me.chkRepRecAnaCto.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecAnaCto.TabIndex = 14
        Me.chkRepRecAnaCto.Text = "Análisis de costos"
        Me.ToolTip1.SetToolTip(Me.chkRepRecAnaCto, "Autorizar opción")
        '
        'chkRepRecAna
        '
        Me.chkRepRecAna.Location = New System.Drawing.Point(8, 192)
        Me.chkRepRecAna.Name = "chkRepRecAna"
        Me.chkRepRecAna.Size = New System.Drawing.Size(128, 16)
        Me.chkRepRecAna.TabIndex = 13
        Me.chkRepRecAna.Text = "Analítico"
        Me.ToolTip1.SetToolTip(Me.chkRepRecAna, "Autorizar opción")
        '
        'chkRepBasAna
        '
        Me.chkRepBasAna.Location = New System.Drawing.Point(8, 112)
        Me.chkRepBasAna.Name = "chkRepBasAna"
        Me.chkRepBasAna.Size = New System.Drawing.Size(128, 16)
        Me.chkRepBasAna.TabIndex = 6
        Me.chkRepBasAna.Text = "Analítico"
        Me.ToolTip1.SetToolTip(Me.chkRepBasAna, "Autorizar opción")
        '
        'chkRepInsEq
        '
        Me.chkRepInsEq.Location = New System.Drawing.Point(8, 64)
        Me.chkRepInsEq.Name = "chkRepInsEq"
        Me.chkRepInsEq.Size = New System.Drawing.Size(128, 16)
        Me.chkRepInsEq.TabIndex = 5
        Me.chkRepInsEq.Text = "Equipo"
        Me.ToolTip1.SetToolTip(Me.chkRepInsEq, "Autorizar opción")
        '
        'chkRepInsMo
        '
        Me.chkRepInsMo.Location = New System.Drawing.Point(8, 48)
        Me.chkRepInsMo.Name = "chkRepInsMo"
        Me.chkRepInsMo.Size = New System.Drawing.Size(128, 16)
        Me.chkRepInsMo.TabIndex = 4
        Me.chkRepInsMo.Text = "Mano de obra"
        Me.ToolTip1.SetToolTip(Me.chkRepInsMo, "Autorizar opción")
        '
        'chkRepInsMp
        '
        Me.chkRepInsMp.Location = New System.Drawing.Point(8, 32)
        Me.chkRepInsMp.Name = "chkRepInsMp"
        Me.chkRepInsMp.Size = New System.Drawing.Size(128, 16)
        Me.chkRepInsMp.TabIndex = 0
        Me.chkRepInsMp.Text = "Materia prima"
        Me.ToolTip1.SetToolTip(Me.chkRepInsMp, "Autorizar opción")
        '
        'chkRepBasRes
        '
        Me.chkRepBasRes.Location = New System.Drawing.Point(8, 128)
        Me.chkRepBasRes.Name = "chkRepBasRes"
        Me.chkRepBasRes.Size = New System.Drawing.Size(128, 16)
        Me.chkRepBasRes.TabIndex = 7
        Me.chkRepBasRes.Text = "Resumen"
        Me.ToolTip1.SetToolTip(Me.chkRepBasRes, "Autorizar opción")
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox8)
        Me.GroupBox3.Controls.Add(Me.chkAltIva)
        Me.GroupBox3.Controls.Add(Me.GroupBox15)
        Me.GroupBox3.Controls.Add(Me.GroupBox14)
        Me.GroupBox3.Controls.Add(Me.chkAltGpo)
        Me.GroupBox3.Controls.Add(Me.chkAltPv)
        Me.GroupBox3.Controls.Add(Me.chkAltMo)
        Me.GroupBox3.Controls.Add(Me.chkAltEq)
        Me.GroupBox3.Controls.Add(Me.chkAltMp)
        Me.GroupBox3.Controls.Add(Me.chkAltBas)
        Me.GroupBox3.Controls.Add(Me.chkAltRec)
        Me.GroupBox3.Controls.Add(Me.chkAltSel)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(8, 24)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(144, 240)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTAS"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(8, 80)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox8.TabIndex = 21
        Me.GroupBox8.TabStop = False
        '
        'chkAltIva
        '
        Me.chkAltIva.Location = New System.Drawing.Point(8, 208)
        Me.chkAltIva.Name = "chkAltIva"
        Me.chkAltIva.Size = New System.Drawing.Size(128, 16)
        Me.chkAltIva.TabIndex = 20
        Me.chkAltIva.Text = "Tablas de iva"
        Me.ToolTip1.SetToolTip(Me.chkAltIva, "Autorizar opción")
        '
        'GroupBox15
        '
        Me.GroupBox15.Location = New System.Drawing.Point(8, 160)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(8, 128)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(128, 8)
        Me.GroupBox14.TabIndex = 18
        Me.GroupBox14.TabStop = False
        '
        'chkAltGpo
        '
        Me.chkAltGpo.Location = New System.Drawing.Point(8, 176)
        Me.chkAltGpo.Name = "chkAltGpo"
        Me.chkAltGpo.Size = New System.Drawing.Size(128, 16)
        Me.chkAltGpo.TabIndex = 16
        Me.chkAltGpo.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chkAltGpo, "Autorizar opción")
        '
        'chkAltPv
        '
        Me.chkAltPv.Location = New System.Drawing.Point(8, 144)
        Me.chkAltPv.Name = "chkAltPv"
        Me.chkAltPv.Size = New System.Drawing.Size(128, 16)
        Me.chkAltPv.TabIndex = 15
        Me.chkAltPv.Text = "Precios de venta"
        Me.ToolTip1.SetToolTip(Me.chkAltPv, "Autorizar opción")
        '
        'chkAltMo
        '
        Me.chkAltMo.Location = New System.Drawing.Point(8, 48)
        Me.chkAltMo.Name = "chkAltMo"
        Me.chkAltMo.Size = New System.Drawing.Size(112, 16)
        Me.chkAltMo.TabIndex = 3
        Me.chkAltMo.Text = " Mano de obra"
        Me.ToolTip1.SetToolTip(Me.chkAltMo, "Autorizar opción")
        '
        'chkAltEq
        '
        Me.chkAltEq.Location = New System.Drawing.Point(8, 64)
        Me.chkAltEq.Name = "chkAltEq"
        Me.chkAltEq.Size = New System.Drawing.Size(112, 16)
        Me.chkAltEq.TabIndex = 2
        Me.chkAltEq.Text = "Equipo"
        Me.ToolTip1.SetToolTip(Me.chkAltEq, "Autorizar opción")
        '
        'chkAltMp
        '
        Me.chkAltMp.Location = New System.Drawing.Point(8, 32)
        Me.chkAltMp.Name = "chkAltMp"
        Me.chkAltMp.Size = New System.Drawing.Size(112, 16)
        Me.chkAltMp.TabIndex = 0
        Me.chkAltMp.Text = "Materia prima"
        Me.ToolTip1.SetToolTip(Me.chkAltMp, "Autorizar opción")
        '
        'chkAltBas
        '
        Me.chkAltBas.Location = New System.Drawing.Point(8, 96)
        Me.chkAltBas.Name = "chkAltBas"
        Me.chkAltBas.Size = New System.Drawing.Size(128, 16)
        Me.chkAltBas.TabIndex = 0
        Me.chkAltBas.Text = "Básicos"
        Me.ToolTip1.SetToolTip(Me.chkAltBas, "Autorizar opción")
        '
        'chkAltRec
        '
        Me.chkAltRec.Location = New System.Drawing.Point(8, 112)
        Me.chkAltRec.Name = "chkAltRec"
        Me.chkAltRec.Size = New System.Drawing.Size(128, 16)
        Me.chkAltRec.TabIndex = 1
        Me.chkAltRec.Text = "Recetas"
        Me.ToolTip1.SetToolTip(Me.chkAltRec, "Autorizar opción")
        '
        'chkAltSel
        '
        Me.chkAltSel.Location = New System.Drawing.Point(8, 192)
        Me.chkAltSel.Name = "chkAltSel"
        Me.chkAltSel.Size = New System.Drawing.Size(128, 16)
        Me.chkAltSel.TabIndex = 17
        Me.chkAltSel.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chkAltSel, "Autorizar opción")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Insumos"
        '
        'sbaPrincipal
        '
        Me.sbaPrincipal.Location = New System.Drawing.Point(0, 598)
        Me.sbaPrincipal.Name = "sbaPrincipal"
        Me.sbaPrincipal.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.sbpNumeroLicencia, Me.sbpNombreEmpresa, Me.sbpNumeroSupervisor, Me.sbpNombreSupervisor, Me.sbpServidor, Me.sbpLicenciaPc})
        Me.sbaPrincipal.ShowPanels = True
        Me.sbaPrincipal.Size = New System.Drawing.Size(630, 16)
        Me.sbaPrincipal.SizingGrip = False
        Me.sbaPrincipal.TabIndex = 76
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
        'imlToolBar
        '
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        Me.imlToolBar.Images.SetKeyName(1, "")
        Me.imlToolBar.Images.SetKeyName(2, "")
        '
        'lblNombre
        '
        Me.lblNombre.Location = New System.Drawing.Point(548, 579)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(16, 16)
        Me.lblNombre.TabIndex = 74
        '
        'lblVectorOpciones
        '
        Me.lblVectorOpciones.Location = New System.Drawing.Point(580, 579)
        Me.lblVectorOpciones.Name = "lblVectorOpciones"
        Me.lblVectorOpciones.Size = New System.Drawing.Size(16, 16)
        Me.lblVectorOpciones.TabIndex = 73
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.AutorizaToolStripButton, Me.GuardarToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(630, 44)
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
        Me.PicLogo.Location = New System.Drawing.Point(8, 580)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 213
        Me.PicLogo.TabStop = False
        '
        'frmSeg_OpcionesPru
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(630, 614)
        Me.Controls.Add(Me.PicLogo)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.sbaPrincipal)
        Me.Controls.Add(Me.lblNombre)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesPru"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA DE COSTOS"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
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
