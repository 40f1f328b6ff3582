Partial Class frmSeg_OpcionesInv
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSeg_OpcionesInv))
        Me.imlToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.lblVectorOpciones = New System.Windows.Forms.Label
        Me.lblNombre = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chk59 = New System.Windows.Forms.CheckBox
        Me.chk58 = New System.Windows.Forms.CheckBox
        Me.chk62 = New System.Windows.Forms.CheckBox
        Me.chk08 = New System.Windows.Forms.CheckBox
        Me.chk07 = New System.Windows.Forms.CheckBox
        Me.chk06 = New System.Windows.Forms.CheckBox
        Me.chk05 = New System.Windows.Forms.CheckBox
        Me.chk02 = New System.Windows.Forms.CheckBox
        Me.chk03 = New System.Windows.Forms.CheckBox
        Me.chk04 = New System.Windows.Forms.CheckBox
        Me.chk01 = New System.Windows.Forms.CheckBox
        Me.chk12 = New System.Windows.Forms.CheckBox
        Me.chk11 = New System.Windows.Forms.CheckBox
        Me.chk10 = New System.Windows.Forms.CheckBox
        Me.chk09 = New System.Windows.Forms.CheckBox
        Me.chk13 = New System.Windows.Forms.CheckBox
        Me.chk15 = New System.Windows.Forms.CheckBox
        Me.chk14 = New System.Windows.Forms.CheckBox
        Me.chk19 = New System.Windows.Forms.CheckBox
        Me.chk18 = New System.Windows.Forms.CheckBox
        Me.chk17 = New System.Windows.Forms.CheckBox
        Me.chk16 = New System.Windows.Forms.CheckBox
        Me.chk20 = New System.Windows.Forms.CheckBox
        Me.chk21 = New System.Windows.Forms.CheckBox
        Me.chk25 = New System.Windows.Forms.CheckBox
        Me.chk24 = New System.Windows.Forms.CheckBox
        Me.chk23 = New System.Windows.Forms.CheckBox
        Me.chk22 = New System.Windows.Forms.CheckBox
        Me.chk29 = New System.Windows.Forms.CheckBox
        Me.chk28 = New System.Windows.Forms.CheckBox
        Me.chk27 = New System.Windows.Forms.CheckBox
        Me.chk26 = New System.Windows.Forms.CheckBox
        Me.chk30 = New System.Windows.Forms.CheckBox
        Me.chk31 = New System.Windows.Forms.CheckBox
        Me.chk33 = New System.Windows.Forms.CheckBox
        Me.chk32 = New System.Windows.Forms.CheckBox
        Me.chk36 = New System.Windows.Forms.CheckBox
        Me.chk35 = New System.Windows.Forms.CheckBox
        Me.chk34 = New System.Windows.Forms.CheckBox
        Me.chk38 = New System.Windows.Forms.CheckBox
        Me.chk37 = New System.Windows.Forms.CheckBox
        Me.chk41 = New System.Windows.Forms.CheckBox
        Me.chk40 = New System.Windows.Forms.CheckBox
        Me.chk39 = New System.Windows.Forms.CheckBox
        Me.chk46 = New System.Windows.Forms.CheckBox
        Me.chk57 = New System.Windows.Forms.CheckBox
        Me.chk45 = New System.Windows.Forms.CheckBox
        Me.chk44 = New System.Windows.Forms.CheckBox
        Me.chk43 = New System.Windows.Forms.CheckBox
        Me.chk63 = New System.Windows.Forms.CheckBox
        Me.chk64 = New System.Windows.Forms.CheckBox
        Me.chk65 = New System.Windows.Forms.CheckBox
        Me.chk66 = New System.Windows.Forms.CheckBox
        Me.chk67 = New System.Windows.Forms.CheckBox
        Me.chk70 = New System.Windows.Forms.CheckBox
        Me.chk71 = New System.Windows.Forms.CheckBox
        Me.chk68 = New System.Windows.Forms.CheckBox
        Me.chk72 = New System.Windows.Forms.CheckBox
        Me.chk73 = New System.Windows.Forms.CheckBox
        Me.chk74 = New System.Windows.Forms.CheckBox
        Me.chk69 = New System.Windows.Forms.CheckBox
        Me.chk75 = New System.Windows.Forms.CheckBox
        Me.chk42 = New System.Windows.Forms.CheckBox
        Me.chk76 = New System.Windows.Forms.CheckBox
        Me.chk60 = New System.Windows.Forms.CheckBox
        Me.chk61 = New System.Windows.Forms.CheckBox
        Me.chk77 = New System.Windows.Forms.CheckBox
        Me.chk56 = New System.Windows.Forms.CheckBox
        Me.chk55 = New System.Windows.Forms.CheckBox
        Me.chk54 = New System.Windows.Forms.CheckBox
        Me.chk53 = New System.Windows.Forms.CheckBox
        Me.chk52 = New System.Windows.Forms.CheckBox
        Me.chk51 = New System.Windows.Forms.CheckBox
        Me.chk49 = New System.Windows.Forms.CheckBox
        Me.chk48 = New System.Windows.Forms.CheckBox
        Me.chk47 = New System.Windows.Forms.CheckBox
        Me.chk50 = New System.Windows.Forms.CheckBox
        Me.chk78 = New System.Windows.Forms.CheckBox
        Me.chk79 = New System.Windows.Forms.CheckBox
        Me.chk80 = New System.Windows.Forms.CheckBox
        Me.chk81 = New System.Windows.Forms.CheckBox
        Me.chk82 = New System.Windows.Forms.CheckBox
        Me.chk83 = New System.Windows.Forms.CheckBox
        Me.chk84 = New System.Windows.Forms.CheckBox
        Me.chk85 = New System.Windows.Forms.CheckBox
        Me.chk86 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.PicLogo = New System.Windows.Forms.PictureBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.chk200 = New System.Windows.Forms.CheckBox
        Me.chk190 = New System.Windows.Forms.CheckBox
        Me.chk180 = New System.Windows.Forms.CheckBox
        Me.chk170 = New System.Windows.Forms.CheckBox
        Me.chk160 = New System.Windows.Forms.CheckBox
        Me.chk150 = New System.Windows.Forms.CheckBox
        Me.chk140 = New System.Windows.Forms.CheckBox
        Me.chk130 = New System.Windows.Forms.CheckBox
        Me.chk120 = New System.Windows.Forms.CheckBox
        Me.chk199 = New System.Windows.Forms.CheckBox
        Me.chk189 = New System.Windows.Forms.CheckBox
        Me.chk179 = New System.Windows.Forms.CheckBox
        Me.chk169 = New System.Windows.Forms.CheckBox
        Me.chk159 = New System.Windows.Forms.CheckBox
        Me.chk149 = New System.Windows.Forms.CheckBox
        Me.chk139 = New System.Windows.Forms.CheckBox
        Me.chk129 = New System.Windows.Forms.CheckBox
        Me.chk119 = New System.Windows.Forms.CheckBox
        Me.chk198 = New System.Windows.Forms.CheckBox
        Me.chk188 = New System.Windows.Forms.CheckBox
        Me.chk178 = New System.Windows.Forms.CheckBox
        Me.chk168 = New System.Windows.Forms.CheckBox
        Me.chk158 = New System.Windows.Forms.CheckBox
        Me.chk148 = New System.Windows.Forms.CheckBox
        Me.chk138 = New System.Windows.Forms.CheckBox
        Me.chk128 = New System.Windows.Forms.CheckBox
        Me.chk118 = New System.Windows.Forms.CheckBox
        Me.chk197 = New System.Windows.Forms.CheckBox
        Me.chk187 = New System.Windows.Forms.CheckBox
        Me.chk177 = New System.Windows.Forms.CheckBox
        Me.chk167 = New System.Windows.Forms.CheckBox
        Me.chk157 = New System.Windows.Forms.CheckBox
        Me.chk147 = New System.Windows.Forms.CheckBox
        Me.chk137 = New System.Windows.Forms.CheckBox
        Me.chk127 = New System.Windows.Forms.CheckBox
        Me.chk117 = New System.Windows.Forms.CheckBox
        Me.chk196 = New System.Windows.Forms.CheckBox
        Me.chk186 = New System.Windows.Forms.CheckBox
        Me.chk176 = New System.Windows.Forms.CheckBox
        Me.chk166 = New System.Windows.Forms.CheckBox
        Me.chk156 = New System.Windows.Forms.CheckBox
        Me.chk146 = New System.Windows.Forms.CheckBox
        Me.chk136 = New System.Windows.Forms.CheckBox
        Me.chk126 = New System.Windows.Forms.CheckBox
        Me.chk116 = New System.Windows.Forms.CheckBox
        Me.chk195 = New System.Windows.Forms.CheckBox
        Me.chk185 = New System.Windows.Forms.CheckBox
        Me.chk175 = New System.Windows.Forms.CheckBox
        Me.chk165 = New System.Windows.Forms.CheckBox
        Me.chk155 = New System.Windows.Forms.CheckBox
        Me.chk145 = New System.Windows.Forms.CheckBox
        Me.chk135 = New System.Windows.Forms.CheckBox
        Me.chk125 = New System.Windows.Forms.CheckBox
        Me.chk115 = New System.Windows.Forms.CheckBox
        Me.chk194 = New System.Windows.Forms.CheckBox
        Me.chk184 = New System.Windows.Forms.CheckBox
        Me.chk174 = New System.Windows.Forms.CheckBox
        Me.chk164 = New System.Windows.Forms.CheckBox
        Me.chk154 = New System.Windows.Forms.CheckBox
        Me.chk144 = New System.Windows.Forms.CheckBox
        Me.chk134 = New System.Windows.Forms.CheckBox
        Me.chk124 = New System.Windows.Forms.CheckBox
        Me.chk114 = New System.Windows.Forms.CheckBox
        Me.chk193 = New System.Windows.Forms.CheckBox
        Me.chk183 = New System.Windows.Forms.CheckBox
        Me.chk173 = New System.Windows.Forms.CheckBox
        Me.chk163 = New System.Windows.Forms.CheckBox
        Me.chk153 = New System.Windows.Forms.CheckBox
        Me.chk143 = New System.Windows.Forms.CheckBox
        Me.chk133 = New System.Windows.Forms.CheckBox
        Me.chk123 = New System.Windows.Forms.CheckBox
        Me.chk113 = New System.Windows.Forms.CheckBox
        Me.chk192 = New System.Windows.Forms.CheckBox
        Me.chk182 = New System.Windows.Forms.CheckBox
        Me.chk172 = New System.Windows.Forms.CheckBox
        Me.chk162 = New System.Windows.Forms.CheckBox
        Me.chk152 = New System.Windows.Forms.CheckBox
        Me.chk142 = New System.Windows.Forms.CheckBox
        Me.chk132 = New System.Windows.Forms.CheckBox
        Me.chk122 = New System.Windows.Forms.CheckBox
        Me.chk112 = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.chk110 = New System.Windows.Forms.CheckBox
        Me.chk109 = New System.Windows.Forms.CheckBox
        Me.chk108 = New System.Windows.Forms.CheckBox
        Me.chk107 = New System.Windows.Forms.CheckBox
        Me.chk106 = New System.Windows.Forms.CheckBox
        Me.chk105 = New System.Windows.Forms.CheckBox
        Me.chk104 = New System.Windows.Forms.CheckBox
        Me.chk103 = New System.Windows.Forms.CheckBox
        Me.chk102 = New System.Windows.Forms.CheckBox
        Me.chk191 = New System.Windows.Forms.CheckBox
        Me.chk181 = New System.Windows.Forms.CheckBox
        Me.chk171 = New System.Windows.Forms.CheckBox
        Me.chk161 = New System.Windows.Forms.CheckBox
        Me.chk151 = New System.Windows.Forms.CheckBox
        Me.chk141 = New System.Windows.Forms.CheckBox
        Me.chk131 = New System.Windows.Forms.CheckBox
        Me.chk121 = New System.Windows.Forms.CheckBox
        Me.chk111 = New System.Windows.Forms.CheckBox
        Me.chk101 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.AutorizaToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GuardarToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.GroupBox2.SuspendLayout()
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        'imlToolBar
        Me.imlToolBar.ImageStream = CType(resources.GetObject("imlToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.imlToolBar.Images.SetKeyName(0, "")
        Me.imlToolBar.Images.SetKeyName(1, "")
        Me.imlToolBar.Images.SetKeyName(2, "")
        'lblVectorOpciones
        Me.lblVectorOpciones.Location = New System.Drawing.Point(176, 424)
        Me.lblVectorOpciones.Name = "lblVectorOpciones"
        Me.lblVectorOpciones.Size = New System.Drawing.Size(16, 16)
        Me.lblVectorOpciones.TabIndex = 60
        'lblNombre
        Me.lblNombre.Location = New System.Drawing.Point(128, 608)
        Me.lblNombre.Name = "lblNombre"
        Me.lblNombre.Size = New System.Drawing.Size(16, 16)
        Me.lblNombre.TabIndex = 61
        'chk59
        Me.chk59.Location = New System.Drawing.Point(24, 88)
        Me.chk59.Name = "chk59"
        Me.chk59.Size = New System.Drawing.Size(144, 16)
        Me.chk59.TabIndex = 3
        Me.chk59.Text = "Reporte existencia pers"
        Me.ToolTip1.SetToolTip(Me.chk59, "Autorizar opción")
        'chk58
        Me.chk58.Location = New System.Drawing.Point(24, 72)
        Me.chk58.Name = "chk58"
        Me.chk58.Size = New System.Drawing.Size(128, 16)
        Me.chk58.TabIndex = 0
        Me.chk58.Text = "Definir período"
        Me.ToolTip1.SetToolTip(Me.chk58, "Autorizar opción")
        'chk62
        Me.chk62.Location = New System.Drawing.Point(40, 192)
        Me.chk62.Name = "chk62"
        Me.chk62.Size = New System.Drawing.Size(128, 16)
        Me.chk62.TabIndex = 2
        Me.chk62.Text = "Entrada"
        Me.ToolTip1.SetToolTip(Me.chk62, "Autorizar opción")
        'chk08
        Me.chk08.Location = New System.Drawing.Point(8, 144)
        Me.chk08.Name = "chk08"
        Me.chk08.Size = New System.Drawing.Size(128, 16)
        Me.chk08.TabIndex = 7
        Me.chk08.Text = "Inventarios Físicos"
        Me.ToolTip1.SetToolTip(Me.chk08, "Autorizar opción")
        'chk07
        Me.chk07.Location = New System.Drawing.Point(24, 128)
        Me.chk07.Name = "chk07"
        Me.chk07.Size = New System.Drawing.Size(136, 16)
        Me.chk07.TabIndex = 6
        Me.chk07.Text = "Ajustar diferencias"
        Me.ToolTip1.SetToolTip(Me.chk07, "Autorizar opción")
        'chk06
        Me.chk06.Location = New System.Drawing.Point(24, 112)
        Me.chk06.Name = "chk06"
        Me.chk06.Size = New System.Drawing.Size(128, 16)
        Me.chk06.TabIndex = 5
        Me.chk06.Text = "Resurtir inventarios"
        Me.ToolTip1.SetToolTip(Me.chk06, "Autorizar opción")
        'chk05
        Me.chk05.Location = New System.Drawing.Point(24, 96)
        Me.chk05.Name = "chk05"
        Me.chk05.Size = New System.Drawing.Size(128, 16)
        Me.chk05.TabIndex = 4
        Me.chk05.Text = "Traspasos"
        Me.ToolTip1.SetToolTip(Me.chk05, "Autorizar opción")
        'chk02
        Me.chk02.Location = New System.Drawing.Point(24, 48)
        Me.chk02.Name = "chk02"
        Me.chk02.Size = New System.Drawing.Size(128, 16)
        Me.chk02.TabIndex = 3
        Me.chk02.Text = "Notas de crédito"
        Me.ToolTip1.SetToolTip(Me.chk02, "Autorizar opción")
        'chk03
        Me.chk03.Location = New System.Drawing.Point(24, 64)
        Me.chk03.Name = "chk03"
        Me.chk03.Size = New System.Drawing.Size(128, 16)
        Me.chk03.TabIndex = 2
        Me.chk03.Text = "Salidas"
        Me.ToolTip1.SetToolTip(Me.chk03, "Autorizar opción")
        'chk04
        Me.chk04.Location = New System.Drawing.Point(24, 80)
        Me.chk04.Name = "chk04"
        Me.chk04.Size = New System.Drawing.Size(136, 16)
        Me.chk04.TabIndex = 1
        Me.chk04.Text = "Devoluciones"
        Me.ToolTip1.SetToolTip(Me.chk04, "Autorizar opción")
        'chk01
        Me.chk01.Location = New System.Drawing.Point(24, 32)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(128, 16)
        Me.chk01.TabIndex = 0
        Me.chk01.Text = "Entradas"
        Me.ToolTip1.SetToolTip(Me.chk01, "Autorizar opción")
        'chk12
        Me.chk12.Location = New System.Drawing.Point(24, 232)
        Me.chk12.Name = "chk12"
        Me.chk12.Size = New System.Drawing.Size(128, 16)
        Me.chk12.TabIndex = 14
        Me.chk12.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk12, "Autorizar opción")
        'chk11
        Me.chk11.Location = New System.Drawing.Point(24, 216)
        Me.chk11.Name = "chk11"
        Me.chk11.Size = New System.Drawing.Size(128, 16)
        Me.chk11.TabIndex = 13
        Me.chk11.Text = "Proveedores"
        Me.ToolTip1.SetToolTip(Me.chk11, "Autorizar opción")
        'chk10
        Me.chk10.Location = New System.Drawing.Point(24, 200)
        Me.chk10.Name = "chk10"
        Me.chk10.Size = New System.Drawing.Size(128, 16)
        Me.chk10.TabIndex = 12
        Me.chk10.Text = "Insumos"
        Me.ToolTip1.SetToolTip(Me.chk10, "Autorizar opción")
        'chk09
        Me.chk09.Location = New System.Drawing.Point(8, 160)
        Me.chk09.Name = "chk09"
        Me.chk09.Size = New System.Drawing.Size(128, 16)
        Me.chk09.TabIndex = 11
        Me.chk09.Text = "Máximos y Mínimos"
        Me.ToolTip1.SetToolTip(Me.chk09, "Autorizar opción")
        'chk13
        Me.chk13.Location = New System.Drawing.Point(24, 248)
        Me.chk13.Name = "chk13"
        Me.chk13.Size = New System.Drawing.Size(128, 16)
        Me.chk13.TabIndex = 15
        Me.chk13.Text = "Almacenes"
        Me.ToolTip1.SetToolTip(Me.chk13, "Autorizar opción")
        'chk15
        Me.chk15.Location = New System.Drawing.Point(24, 280)
        Me.chk15.Name = "chk15"
        Me.chk15.Size = New System.Drawing.Size(120, 16)
        Me.chk15.TabIndex = 18
        Me.chk15.Text = "Tablas de iva"
        Me.ToolTip1.SetToolTip(Me.chk15, "Autorizar opción")
        'chk14
        Me.chk14.Location = New System.Drawing.Point(24, 264)
        Me.chk14.Name = "chk14"
        Me.chk14.Size = New System.Drawing.Size(128, 16)
        Me.chk14.TabIndex = 17
        Me.chk14.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk14, "Autorizar opción")
        'chk19
        Me.chk19.Location = New System.Drawing.Point(16, 368)
        Me.chk19.Name = "chk19"
        Me.chk19.Size = New System.Drawing.Size(152, 16)
        Me.chk19.TabIndex = 25
        Me.chk19.Text = "Listado inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk19, "Autorizar opción")
        'chk18
        Me.chk18.Location = New System.Drawing.Point(8, 328)
        Me.chk18.Name = "chk18"
        Me.chk18.Size = New System.Drawing.Size(160, 16)
        Me.chk18.TabIndex = 24
        Me.chk18.Text = "Agrupaciones"
        Me.ToolTip1.SetToolTip(Me.chk18, "Autorizar opción")
        'chk17
        Me.chk17.Location = New System.Drawing.Point(8, 312)
        Me.chk17.Name = "chk17"
        Me.chk17.Size = New System.Drawing.Size(128, 16)
        Me.chk17.TabIndex = 23
        Me.chk17.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chk17, "Autorizar opción")
        'chk16
        Me.chk16.Location = New System.Drawing.Point(8, 296)
        Me.chk16.Name = "chk16"
        Me.chk16.Size = New System.Drawing.Size(128, 16)
        Me.chk16.TabIndex = 22
        Me.chk16.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chk16, "Autorizar opción")
        'chk20
        Me.chk20.Location = New System.Drawing.Point(16, 384)
        Me.chk20.Name = "chk20"
        Me.chk20.Size = New System.Drawing.Size(144, 16)
        Me.chk20.TabIndex = 26
        Me.chk20.Text = "Borrar inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk20, "Autorizar opción")
        'chk21
        Me.chk21.Location = New System.Drawing.Point(16, 400)
        Me.chk21.Name = "chk21"
        Me.chk21.Size = New System.Drawing.Size(152, 16)
        Me.chk21.TabIndex = 28
        Me.chk21.Text = "Capturar inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk21, "Autorizar opción")
        'chk25
        Me.chk25.Location = New System.Drawing.Point(24, 48)
        Me.chk25.Name = "chk25"
        Me.chk25.Size = New System.Drawing.Size(128, 16)
        Me.chk25.TabIndex = 32
        Me.chk25.Text = "Proveedores"
        Me.ToolTip1.SetToolTip(Me.chk25, "Autorizar opción")
        'chk24
        Me.chk24.Location = New System.Drawing.Point(24, 32)
        Me.chk24.Name = "chk24"
        Me.chk24.Size = New System.Drawing.Size(128, 16)
        Me.chk24.TabIndex = 31
        Me.chk24.Text = "Insumos"
        Me.ToolTip1.SetToolTip(Me.chk24, "Autorizar opción")
        'chk23
        Me.chk23.Location = New System.Drawing.Point(16, 432)
        Me.chk23.Name = "chk23"
        Me.chk23.Size = New System.Drawing.Size(128, 16)
        Me.chk23.TabIndex = 30
        Me.chk23.Text = "Ajustar diferencias"
        Me.ToolTip1.SetToolTip(Me.chk23, "Autorizar opción")
        'chk22
        Me.chk22.Location = New System.Drawing.Point(16, 416)
        Me.chk22.Name = "chk22"
        Me.chk22.Size = New System.Drawing.Size(144, 16)
        Me.chk22.TabIndex = 29
        Me.chk22.Text = "Reporte de diferencias"
        Me.ToolTip1.SetToolTip(Me.chk22, "Autorizar opción")
        'chk29
        Me.chk29.Location = New System.Drawing.Point(24, 112)
        Me.chk29.Name = "chk29"
        Me.chk29.Size = New System.Drawing.Size(128, 16)
        Me.chk29.TabIndex = 18
        Me.chk29.Text = "Tablas de Iva"
        Me.ToolTip1.SetToolTip(Me.chk29, "Autorizar opción")
        'chk28
        Me.chk28.Location = New System.Drawing.Point(24, 96)
        Me.chk28.Name = "chk28"
        Me.chk28.Size = New System.Drawing.Size(128, 16)
        Me.chk28.TabIndex = 17
        Me.chk28.Text = "Ciudades"
        Me.ToolTip1.SetToolTip(Me.chk28, "Autorizar opción")
        'chk27
        Me.chk27.Location = New System.Drawing.Point(24, 80)
        Me.chk27.Name = "chk27"
        Me.chk27.Size = New System.Drawing.Size(128, 16)
        Me.chk27.TabIndex = 16
        Me.chk27.Text = "Almacenes"
        Me.ToolTip1.SetToolTip(Me.chk27, "Autorizar opción")
        'chk26
        Me.chk26.Location = New System.Drawing.Point(24, 64)
        Me.chk26.Name = "chk26"
        Me.chk26.Size = New System.Drawing.Size(128, 16)
        Me.chk26.TabIndex = 15
        Me.chk26.Text = "Clientes"
        Me.ToolTip1.SetToolTip(Me.chk26, "Autorizar opción")
        'chk30
        Me.chk30.Location = New System.Drawing.Point(24, 128)
        Me.chk30.Name = "chk30"
        Me.chk30.Size = New System.Drawing.Size(128, 16)
        Me.chk30.TabIndex = 19
        Me.chk30.Text = "Grupos"
        Me.ToolTip1.SetToolTip(Me.chk30, "Autorizar opción")
        'chk31
        Me.chk31.Location = New System.Drawing.Point(24, 144)
        Me.chk31.Name = "chk31"
        Me.chk31.Size = New System.Drawing.Size(128, 16)
        Me.chk31.TabIndex = 20
        Me.chk31.Text = "Selecciones"
        Me.ToolTip1.SetToolTip(Me.chk31, "Autorizar opción")
        'chk33
        Me.chk33.Location = New System.Drawing.Point(8, 176)
        Me.chk33.Name = "chk33"
        Me.chk33.Size = New System.Drawing.Size(128, 16)
        Me.chk33.TabIndex = 22
        Me.chk33.Text = "Agrupaciones"
        Me.ToolTip1.SetToolTip(Me.chk33, "Autorizar opción")
        'chk32
        Me.chk32.Location = New System.Drawing.Point(8, 160)
        Me.chk32.Name = "chk32"
        Me.chk32.Size = New System.Drawing.Size(128, 16)
        Me.chk32.TabIndex = 21
        Me.chk32.Text = "Documentos"
        Me.ToolTip1.SetToolTip(Me.chk32, "Autorizar opción")
        'chk36
        Me.chk36.Location = New System.Drawing.Point(8, 224)
        Me.chk36.Name = "chk36"
        Me.chk36.Size = New System.Drawing.Size(128, 16)
        Me.chk36.TabIndex = 21
        Me.chk36.Text = "Lista de precios"
        Me.ToolTip1.SetToolTip(Me.chk36, "Autorizar opción")
        'chk35
        Me.chk35.Location = New System.Drawing.Point(8, 208)
        Me.chk35.Name = "chk35"
        Me.chk35.Size = New System.Drawing.Size(144, 16)
        Me.chk35.TabIndex = 20
        Me.chk35.Text = "Análisis de márgenes"
        Me.ToolTip1.SetToolTip(Me.chk35, "Autorizar opción")
        'chk34
        Me.chk34.Location = New System.Drawing.Point(8, 192)
        Me.chk34.Name = "chk34"
        Me.chk34.Size = New System.Drawing.Size(152, 16)
        Me.chk34.TabIndex = 19
        Me.chk34.Text = "Listado inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk34, "Autorizar opción")
        'chk38
        Me.chk38.Location = New System.Drawing.Point(24, 280)
        Me.chk38.Name = "chk38"
        Me.chk38.Size = New System.Drawing.Size(144, 16)
        Me.chk38.TabIndex = 24
        Me.chk38.Text = "Valuada a útimo costo"
        Me.ToolTip1.SetToolTip(Me.chk38, "Autorizar opción")
        'chk37
        Me.chk37.Location = New System.Drawing.Point(8, 240)
        Me.chk37.Name = "chk37"
        Me.chk37.Size = New System.Drawing.Size(128, 16)
        Me.chk37.TabIndex = 23
        Me.chk37.Text = "Cardex"
        Me.ToolTip1.SetToolTip(Me.chk37, "Autorizar opción")
        'chk41
        Me.chk41.Location = New System.Drawing.Point(24, 328)
        Me.chk41.Name = "chk41"
        Me.chk41.Size = New System.Drawing.Size(144, 16)
        Me.chk41.TabIndex = 28
        Me.chk41.Text = "Almacén personalizado"
        Me.ToolTip1.SetToolTip(Me.chk41, "Autorizar opción")
        'chk40
        Me.chk40.Location = New System.Drawing.Point(24, 312)
        Me.chk40.Name = "chk40"
        Me.chk40.Size = New System.Drawing.Size(128, 16)
        Me.chk40.TabIndex = 27
        Me.chk40.Text = "Valuada prom anual"
        Me.ToolTip1.SetToolTip(Me.chk40, "Autorizar opción")
        'chk39
        Me.chk39.Location = New System.Drawing.Point(24, 296)
        Me.chk39.Name = "chk39"
        Me.chk39.Size = New System.Drawing.Size(136, 16)
        Me.chk39.TabIndex = 26
        Me.chk39.Text = "Valuada a costo prom"
        Me.ToolTip1.SetToolTip(Me.chk39, "Autorizar opción")
        'chk46
        Me.chk46.Location = New System.Drawing.Point(8, 408)
        Me.chk46.Name = "chk46"
        Me.chk46.Size = New System.Drawing.Size(128, 16)
        Me.chk46.TabIndex = 30
        Me.chk46.Text = "Máximos y mínimos"
        Me.ToolTip1.SetToolTip(Me.chk46, "Autorizar opción")
        'chk57
        Me.chk57.Location = New System.Drawing.Point(8, 32)
        Me.chk57.Name = "chk57"
        Me.chk57.Size = New System.Drawing.Size(128, 16)
        Me.chk57.TabIndex = 42
        Me.chk57.Text = "Parámetros"
        Me.ToolTip1.SetToolTip(Me.chk57, "Autorizar opción")
        'chk45
        Me.chk45.Location = New System.Drawing.Point(8, 392)
        Me.chk45.Name = "chk45"
        Me.chk45.Size = New System.Drawing.Size(152, 16)
        Me.chk45.TabIndex = 45
        Me.chk45.Text = "Costo de inevntario físico"
        Me.ToolTip1.SetToolTip(Me.chk45, "Autorizar opción")
        'chk44
        Me.chk44.Location = New System.Drawing.Point(8, 376)
        Me.chk44.Name = "chk44"
        Me.chk44.Size = New System.Drawing.Size(144, 16)
        Me.chk44.TabIndex = 44
        Me.chk44.Text = "Rotación de inventarios"
        Me.ToolTip1.SetToolTip(Me.chk44, "Autorizar opción")
        'chk43
        Me.chk43.Location = New System.Drawing.Point(8, 360)
        Me.chk43.Name = "chk43"
        Me.chk43.Size = New System.Drawing.Size(128, 16)
        Me.chk43.TabIndex = 43
        Me.chk43.Text = "Diferencias"
        Me.ToolTip1.SetToolTip(Me.chk43, "Autorizar opción")
        'chk63
        Me.chk63.Location = New System.Drawing.Point(40, 208)
        Me.chk63.Name = "chk63"
        Me.chk63.Size = New System.Drawing.Size(128, 16)
        Me.chk63.TabIndex = 43
        Me.chk63.Text = "Salida"
        Me.ToolTip1.SetToolTip(Me.chk63, "Autorizar opción")
        'chk64
        Me.chk64.Location = New System.Drawing.Point(40, 224)
        Me.chk64.Name = "chk64"
        Me.chk64.Size = New System.Drawing.Size(112, 16)
        Me.chk64.TabIndex = 44
        Me.chk64.Text = "Traspaso"
        Me.ToolTip1.SetToolTip(Me.chk64, "Autorizar opción")
        'chk65
        Me.chk65.Location = New System.Drawing.Point(24, 240)
        Me.chk65.Name = "chk65"
        Me.chk65.Size = New System.Drawing.Size(128, 16)
        Me.chk65.TabIndex = 45
        Me.chk65.Text = "Folios"
        Me.ToolTip1.SetToolTip(Me.chk65, "Autorizar opción")
        'chk66
        Me.chk66.ForeColor = System.Drawing.Color.Red
        Me.chk66.Location = New System.Drawing.Point(24, 280)
        Me.chk66.Name = "chk66"
        Me.chk66.Size = New System.Drawing.Size(128, 16)
        Me.chk66.TabIndex = 47
        Me.chk66.Text = "Documentos"
        Me.ToolTip1.SetToolTip(Me.chk66, "Autorizar opción")
        'chk67
        Me.chk67.ForeColor = System.Drawing.Color.Red
        Me.chk67.Location = New System.Drawing.Point(24, 296)
        Me.chk67.Name = "chk67"
        Me.chk67.Size = New System.Drawing.Size(128, 16)
        Me.chk67.TabIndex = 48
        Me.chk67.Text = "Inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk67, "Autorizar opción")
        'chk70
        Me.chk70.ForeColor = System.Drawing.Color.Red
        Me.chk70.Location = New System.Drawing.Point(16, 78)
        Me.chk70.Name = "chk70"
        Me.chk70.Size = New System.Drawing.Size(128, 16)
        Me.chk70.TabIndex = 48
        Me.chk70.Text = "Consultar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk70, "Autorizar opción")
        'chk71
        Me.chk71.ForeColor = System.Drawing.Color.Red
        Me.chk71.Location = New System.Drawing.Point(16, 96)
        Me.chk71.Name = "chk71"
        Me.chk71.Size = New System.Drawing.Size(128, 16)
        Me.chk71.TabIndex = 49
        Me.chk71.Text = "Borrar seguridad"
        Me.ToolTip1.SetToolTip(Me.chk71, "Autorizar opción")
        'chk68
        Me.chk68.ForeColor = System.Drawing.Color.Red
        Me.chk68.Location = New System.Drawing.Point(16, 16)
        Me.chk68.Name = "chk68"
        Me.chk68.Size = New System.Drawing.Size(128, 16)
        Me.chk68.TabIndex = 50
        Me.chk68.Text = "Cierre anual"
        Me.ToolTip1.SetToolTip(Me.chk68, "Autorizar opción")
        'chk72
        Me.chk72.ForeColor = System.Drawing.Color.Red
        Me.chk72.Location = New System.Drawing.Point(16, 126)
        Me.chk72.Name = "chk72"
        Me.chk72.Size = New System.Drawing.Size(128, 16)
        Me.chk72.TabIndex = 51
        Me.chk72.Text = "Años anteriores"
        Me.ToolTip1.SetToolTip(Me.chk72, "Autorizar opción")
        'chk73
        Me.chk73.ForeColor = System.Drawing.Color.Red
        Me.chk73.Location = New System.Drawing.Point(8, 32)
        Me.chk73.Name = "chk73"
        Me.chk73.Size = New System.Drawing.Size(152, 16)
        Me.chk73.TabIndex = 0
        Me.chk73.Text = "Alta cuentas contables"
        Me.ToolTip1.SetToolTip(Me.chk73, "Autorizar opción")
        'chk74
        Me.chk74.ForeColor = System.Drawing.Color.Red
        Me.chk74.Location = New System.Drawing.Point(8, 48)
        Me.chk74.Name = "chk74"
        Me.chk74.Size = New System.Drawing.Size(160, 16)
        Me.chk74.TabIndex = 51
        Me.chk74.Text = "Modificar facturas compra"
        Me.ToolTip1.SetToolTip(Me.chk74, "Autorizar opción")
        'chk69
        Me.chk69.ForeColor = System.Drawing.Color.Red
        Me.chk69.Location = New System.Drawing.Point(16, 32)
        Me.chk69.Name = "chk69"
        Me.chk69.Size = New System.Drawing.Size(128, 16)
        Me.chk69.TabIndex = 54
        Me.chk69.Text = "Transferir Inv físico"
        Me.ToolTip1.SetToolTip(Me.chk69, "Autorizar opción")
        'chk75
        Me.chk75.ForeColor = System.Drawing.Color.Black
        Me.chk75.Location = New System.Drawing.Point(8, 64)
        Me.chk75.Name = "chk75"
        Me.chk75.Size = New System.Drawing.Size(140, 16)
        Me.chk75.TabIndex = 55
        Me.chk75.Text = "Alta tablas de iva"
        Me.ToolTip1.SetToolTip(Me.chk75, "Autorizar opción")
        'chk42
        Me.chk42.Location = New System.Drawing.Point(24, 344)
        Me.chk42.Name = "chk42"
        Me.chk42.Size = New System.Drawing.Size(144, 16)
        Me.chk42.TabIndex = 46
        Me.chk42.Text = "Con Ventas Pos"
        Me.ToolTip1.SetToolTip(Me.chk42, "Autorizar opción")
        'chk76
        Me.chk76.ForeColor = System.Drawing.Color.Black
        Me.chk76.Location = New System.Drawing.Point(8, 80)
        Me.chk76.Name = "chk76"
        Me.chk76.Size = New System.Drawing.Size(140, 16)
        Me.chk76.TabIndex = 56
        Me.chk76.Text = "Alta de zonas"
        Me.ToolTip1.SetToolTip(Me.chk76, "Autorizar opción")
        'chk60
        Me.chk60.Location = New System.Drawing.Point(34, 123)
        Me.chk60.Name = "chk60"
        Me.chk60.Size = New System.Drawing.Size(131, 16)
        Me.chk60.TabIndex = 51
        Me.chk60.Text = "Grupos a insumos"
        Me.ToolTip1.SetToolTip(Me.chk60, "Autorizar opción")
        'chk61
        Me.chk61.Location = New System.Drawing.Point(34, 138)
        Me.chk61.Name = "chk61"
        Me.chk61.Size = New System.Drawing.Size(131, 16)
        Me.chk61.TabIndex = 52
        Me.chk61.Text = "Seleccion a insumos"
        Me.ToolTip1.SetToolTip(Me.chk61, "Autorizar opción")
        'chk77
        Me.chk77.ForeColor = System.Drawing.Color.Red
        Me.chk77.Location = New System.Drawing.Point(8, 97)
        Me.chk77.Name = "chk77"
        Me.chk77.Size = New System.Drawing.Size(160, 16)
        Me.chk77.TabIndex = 57
        Me.chk77.Text = "Modificar ordenes compra"
        Me.ToolTip1.SetToolTip(Me.chk77, "Autorizar opción")
        'chk56
        Me.chk56.Location = New System.Drawing.Point(6, 611)
        Me.chk56.Name = "chk56"
        Me.chk56.Size = New System.Drawing.Size(152, 16)
        Me.chk56.TabIndex = 41
        Me.chk56.Text = "Consultar documentos"
        Me.ToolTip1.SetToolTip(Me.chk56, "Autorizar opción")
        'chk55
        Me.chk55.Location = New System.Drawing.Point(24, 594)
        Me.chk55.Name = "chk55"
        Me.chk55.Size = New System.Drawing.Size(128, 16)
        Me.chk55.TabIndex = 40
        Me.chk55.Text = "Traspasos"
        Me.ToolTip1.SetToolTip(Me.chk55, "Autorizar opción")
        'chk54
        Me.chk54.Location = New System.Drawing.Point(24, 578)
        Me.chk54.Name = "chk54"
        Me.chk54.Size = New System.Drawing.Size(144, 16)
        Me.chk54.TabIndex = 38
        Me.chk54.Text = "Movimiento almacenes"
        Me.ToolTip1.SetToolTip(Me.chk54, "Autorizar opción")
        'chk53
        Me.chk53.Location = New System.Drawing.Point(24, 563)
        Me.chk53.Name = "chk53"
        Me.chk53.Size = New System.Drawing.Size(128, 16)
        Me.chk53.TabIndex = 37
        Me.chk53.Text = "Salidas"
        Me.ToolTip1.SetToolTip(Me.chk53, "Autorizar opción")
        'chk52
        Me.chk52.Location = New System.Drawing.Point(24, 548)
        Me.chk52.Name = "chk52"
        Me.chk52.Size = New System.Drawing.Size(128, 16)
        Me.chk52.TabIndex = 36
        Me.chk52.Text = "Entradas"
        Me.ToolTip1.SetToolTip(Me.chk52, "Autorizar opción")
        'chk51
        Me.chk51.Location = New System.Drawing.Point(24, 532)
        Me.chk51.Name = "chk51"
        Me.chk51.Size = New System.Drawing.Size(128, 16)
        Me.chk51.TabIndex = 34
        Me.chk51.Text = "Inventario físico"
        Me.ToolTip1.SetToolTip(Me.chk51, "Autorizar opción")
        'chk49
        Me.chk49.Location = New System.Drawing.Point(24, 480)
        Me.chk49.Name = "chk49"
        Me.chk49.Size = New System.Drawing.Size(128, 16)
        Me.chk49.TabIndex = 33
        Me.chk49.Text = "Traspasos"
        Me.ToolTip1.SetToolTip(Me.chk49, "Autorizar opción")
        'chk48
        Me.chk48.Location = New System.Drawing.Point(24, 464)
        Me.chk48.Name = "chk48"
        Me.chk48.Size = New System.Drawing.Size(136, 16)
        Me.chk48.TabIndex = 32
        Me.chk48.Text = "Salidas"
        Me.ToolTip1.SetToolTip(Me.chk48, "Autorizar opción")
        'chk47
        Me.chk47.Location = New System.Drawing.Point(24, 448)
        Me.chk47.Name = "chk47"
        Me.chk47.Size = New System.Drawing.Size(128, 16)
        Me.chk47.TabIndex = 31
        Me.chk47.Text = "Entradas"
        Me.ToolTip1.SetToolTip(Me.chk47, "Autorizar opción")
        'chk50
        Me.chk50.Location = New System.Drawing.Point(8, 498)
        Me.chk50.Name = "chk50"
        Me.chk50.Size = New System.Drawing.Size(152, 16)
        Me.chk50.TabIndex = 47
        Me.chk50.Text = "Costo de Ventas"
        Me.ToolTip1.SetToolTip(Me.chk50, "Autorizar opción")
        'chk78
        Me.chk78.ForeColor = System.Drawing.Color.Black
        Me.chk78.Location = New System.Drawing.Point(8, 114)
        Me.chk78.Name = "chk78"
        Me.chk78.Size = New System.Drawing.Size(140, 16)
        Me.chk78.TabIndex = 58
        Me.chk78.Text = "Importar UPCs /  SKUs"
        Me.ToolTip1.SetToolTip(Me.chk78, "Autorizar opción")
        'chk79
        Me.chk79.ForeColor = System.Drawing.Color.Red
        Me.chk79.Location = New System.Drawing.Point(8, 130)
        Me.chk79.Name = "chk79"
        Me.chk79.Size = New System.Drawing.Size(144, 16)
        Me.chk79.TabIndex = 71
        Me.chk79.Text = "Borrar presupuestos"
        Me.ToolTip1.SetToolTip(Me.chk79, "Autorizar opción")
        'chk80
        Me.chk80.ForeColor = System.Drawing.Color.Black
        Me.chk80.Location = New System.Drawing.Point(8, 146)
        Me.chk80.Name = "chk80"
        Me.chk80.Size = New System.Drawing.Size(140, 16)
        Me.chk80.TabIndex = 72
        Me.chk80.Text = "Registrar requisiciones"
        Me.ToolTip1.SetToolTip(Me.chk80, "Autorizar opción")
        'chk81
        Me.chk81.ForeColor = System.Drawing.Color.Black
        Me.chk81.Location = New System.Drawing.Point(8, 19)
        Me.chk81.Name = "chk81"
        Me.chk81.Size = New System.Drawing.Size(160, 16)
        Me.chk81.TabIndex = 73
        Me.chk81.Text = "Modificar almacén"
        Me.ToolTip1.SetToolTip(Me.chk81, "Autorizar opción")
        'chk82
        Me.chk82.ForeColor = System.Drawing.Color.Black
        Me.chk82.Location = New System.Drawing.Point(8, 35)
        Me.chk82.Name = "chk82"
        Me.chk82.Size = New System.Drawing.Size(160, 16)
        Me.chk82.TabIndex = 74
        Me.chk82.Text = "Modificar mes"
        Me.ToolTip1.SetToolTip(Me.chk82, "Autorizar opción")
        'chk83
        Me.chk83.Location = New System.Drawing.Point(8, 51)
        Me.chk83.Name = "chk83"
        Me.chk83.Size = New System.Drawing.Size(159, 16)
        Me.chk83.TabIndex = 34
        Me.chk83.Text = "Alta de tabletas"
        Me.ToolTip1.SetToolTip(Me.chk83, "Autorizar opción")
        'chk84
        Me.chk84.Location = New System.Drawing.Point(8, 67)
        Me.chk84.Name = "chk84"
        Me.chk84.Size = New System.Drawing.Size(159, 16)
        Me.chk84.TabIndex = 41
        Me.chk84.Text = "Modificar status IF de Upc"
        Me.ToolTip1.SetToolTip(Me.chk84, "Autorizar opción")
        'chk85
        Me.chk85.ForeColor = System.Drawing.Color.Red
        Me.chk85.Location = New System.Drawing.Point(12, 318)
        Me.chk85.Name = "chk85"
        Me.chk85.Size = New System.Drawing.Size(140, 16)
        Me.chk85.TabIndex = 73
        Me.chk85.Text = "Eliminar insumos"
        Me.ToolTip1.SetToolTip(Me.chk85, "Autorizar opción")
        'chk86
        Me.chk86.ForeColor = System.Drawing.Color.Red
        Me.chk86.Location = New System.Drawing.Point(12, 340)
        Me.chk86.Name = "chk86"
        Me.chk86.Size = New System.Drawing.Size(140, 16)
        Me.chk86.TabIndex = 74
        Me.chk86.Text = "Mes auditado"
        Me.ToolTip1.SetToolTip(Me.chk86, "Autorizar opción")
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Window
        Me.GroupBox2.Controls.Add(Me.PicLogo)
        Me.GroupBox2.Controls.Add(Me.GroupBox10)
        Me.GroupBox2.Controls.Add(Me.GroupBox8)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
        Me.GroupBox2.Controls.Add(Me.GroupBox5)
        Me.GroupBox2.Controls.Add(Me.lblNombre)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 47)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(768, 667)
        Me.GroupBox2.TabIndex = 57
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Opciones autorizadas"
        'PicLogo
        Me.PicLogo.Image = CType(resources.GetObject("PicLogo.Image"), System.Drawing.Image)
        Me.PicLogo.Location = New System.Drawing.Point(8, 635)
        Me.PicLogo.Name = "PicLogo"
        Me.PicLogo.Size = New System.Drawing.Size(52, 22)
        Me.PicLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicLogo.TabIndex = 211
        Me.PicLogo.TabStop = False
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.Label36)
        Me.GroupBox10.Controls.Add(Me.chk200)
        Me.GroupBox10.Controls.Add(Me.chk190)
        Me.GroupBox10.Controls.Add(Me.chk180)
        Me.GroupBox10.Controls.Add(Me.chk170)
        Me.GroupBox10.Controls.Add(Me.chk160)
        Me.GroupBox10.Controls.Add(Me.chk150)
        Me.GroupBox10.Controls.Add(Me.chk140)
        Me.GroupBox10.Controls.Add(Me.chk130)
        Me.GroupBox10.Controls.Add(Me.chk120)
        Me.GroupBox10.Controls.Add(Me.chk199)
        Me.GroupBox10.Controls.Add(Me.chk189)
        Me.GroupBox10.Controls.Add(Me.chk179)
        Me.GroupBox10.Controls.Add(Me.chk169)
        Me.GroupBox10.Controls.Add(Me.chk159)
        Me.GroupBox10.Controls.Add(Me.chk149)
        Me.GroupBox10.Controls.Add(Me.chk139)
        Me.GroupBox10.Controls.Add(Me.chk129)
        Me.GroupBox10.Controls.Add(Me.chk119)
        Me.GroupBox10.Controls.Add(Me.chk198)
        Me.GroupBox10.Controls.Add(Me.chk188)
        Me.GroupBox10.Controls.Add(Me.chk178)
        Me.GroupBox10.Controls.Add(Me.chk168)
        Me.GroupBox10.Controls.Add(Me.chk158)
        Me.GroupBox10.Controls.Add(Me.chk148)
        Me.GroupBox10.Controls.Add(Me.chk138)
        Me.GroupBox10.Controls.Add(Me.chk128)
        Me.GroupBox10.Controls.Add(Me.chk118)
        Me.GroupBox10.Controls.Add(Me.chk197)
        Me.GroupBox10.Controls.Add(Me.chk187)
        Me.GroupBox10.Controls.Add(Me.chk177)
        Me.GroupBox10.Controls.Add(Me.chk167)
        Me.GroupBox10.Controls.Add(Me.chk157)
        Me.GroupBox10.Controls.Add(Me.chk147)
        Me.GroupBox10.Controls.Add(Me.chk137)
        Me.GroupBox10.Controls.Add(Me.chk127)
        Me.GroupBox10.Controls.Add(Me.chk117)
        Me.GroupBox10.Controls.Add(Me.chk196)
        Me.GroupBox10.Controls.Add(Me.chk186)
        Me.GroupBox10.Controls.Add(Me.chk176)
        Me.GroupBox10.Controls.Add(Me.chk166)
        Me.GroupBox10.Controls.Add(Me.chk156)
        Me.GroupBox10.Controls.Add(Me.chk146)
        Me.GroupBox10.Controls.Add(Me.chk136)
        Me.GroupBox10.Controls.Add(Me.chk126)
        Me.GroupBox10.Controls.Add(Me.chk116)
        Me.GroupBox10.Controls.Add(Me.chk195)
        Me.GroupBox10.Controls.Add(Me.chk185)
        Me.GroupBox10.Controls.Add(Me.chk175)
        Me.GroupBox10.Controls.Add(Me.chk165)
        Me.GroupBox10.Controls.Add(Me.chk155)
        Me.GroupBox10.Controls.Add(Me.chk145)
        Me.GroupBox10.Controls.Add(Me.chk135)
        Me.GroupBox10.Controls.Add(Me.chk125)
        Me.GroupBox10.Controls.Add(Me.chk115)
        Me.GroupBox10.Controls.Add(Me.chk194)
        Me.GroupBox10.Controls.Add(Me.chk184)
        Me.GroupBox10.Controls.Add(Me.chk174)
        Me.GroupBox10.Controls.Add(Me.chk164)
        Me.GroupBox10.Controls.Add(Me.chk154)
        Me.GroupBox10.Controls.Add(Me.chk144)
        Me.GroupBox10.Controls.Add(Me.chk134)
        Me.GroupBox10.Controls.Add(Me.chk124)
        Me.GroupBox10.Controls.Add(Me.chk114)
        Me.GroupBox10.Controls.Add(Me.chk193)
        Me.GroupBox10.Controls.Add(Me.chk183)
        Me.GroupBox10.Controls.Add(Me.chk173)
        Me.GroupBox10.Controls.Add(Me.chk163)
        Me.GroupBox10.Controls.Add(Me.chk153)
        Me.GroupBox10.Controls.Add(Me.chk143)
        Me.GroupBox10.Controls.Add(Me.chk133)
        Me.GroupBox10.Controls.Add(Me.chk123)
        Me.GroupBox10.Controls.Add(Me.chk113)
        Me.GroupBox10.Controls.Add(Me.chk192)
        Me.GroupBox10.Controls.Add(Me.chk182)
        Me.GroupBox10.Controls.Add(Me.chk172)
        Me.GroupBox10.Controls.Add(Me.chk162)
        Me.GroupBox10.Controls.Add(Me.chk152)
        Me.GroupBox10.Controls.Add(Me.chk142)
        Me.GroupBox10.Controls.Add(Me.chk132)
        Me.GroupBox10.Controls.Add(Me.chk122)
        Me.GroupBox10.Controls.Add(Me.chk112)
        Me.GroupBox10.Controls.Add(Me.Label35)
        Me.GroupBox10.Controls.Add(Me.chk110)
        Me.GroupBox10.Controls.Add(Me.chk109)
        Me.GroupBox10.Controls.Add(Me.chk108)
        Me.GroupBox10.Controls.Add(Me.chk107)
        Me.GroupBox10.Controls.Add(Me.chk106)
        Me.GroupBox10.Controls.Add(Me.chk105)
        Me.GroupBox10.Controls.Add(Me.chk104)
        Me.GroupBox10.Controls.Add(Me.chk103)
        Me.GroupBox10.Controls.Add(Me.chk102)
        Me.GroupBox10.Controls.Add(Me.chk191)
        Me.GroupBox10.Controls.Add(Me.chk181)
        Me.GroupBox10.Controls.Add(Me.chk171)
        Me.GroupBox10.Controls.Add(Me.chk161)
        Me.GroupBox10.Controls.Add(Me.chk151)
        Me.GroupBox10.Controls.Add(Me.chk141)
        Me.GroupBox10.Controls.Add(Me.chk131)
        Me.GroupBox10.Controls.Add(Me.chk121)
        Me.GroupBox10.Controls.Add(Me.chk111)
        Me.GroupBox10.Controls.Add(Me.chk101)
        Me.GroupBox10.Controls.Add(Me.Label34)
        Me.GroupBox10.Controls.Add(Me.Label33)
        Me.GroupBox10.Controls.Add(Me.Label32)
        Me.GroupBox10.Controls.Add(Me.Label31)
        Me.GroupBox10.Controls.Add(Me.Label30)
        Me.GroupBox10.Controls.Add(Me.Label29)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.Label26)
        Me.GroupBox10.Controls.Add(Me.Label25)
        Me.GroupBox10.Controls.Add(Me.Label24)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.Label17)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Location = New System.Drawing.Point(392, 463)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(176, 198)
        Me.GroupBox10.TabIndex = 75
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Almacenes no autorizados"
        Me.GroupBox10.Visible = False
        'Label36
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(2, 176)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(19, 13)
        Me.Label36.TabIndex = 120
        Me.Label36.Text = "10"
        'chk200
        Me.chk200.AutoSize = True
        Me.chk200.Location = New System.Drawing.Point(24, 176)
        Me.chk200.Name = "chk200"
        Me.chk200.Size = New System.Drawing.Size(15, 14)
        Me.chk200.TabIndex = 119
        Me.chk200.UseVisualStyleBackColor = True
        'chk190
        Me.chk190.AutoSize = True
        Me.chk190.Location = New System.Drawing.Point(24, 162)
        Me.chk190.Name = "chk190"
        Me.chk190.Size = New System.Drawing.Size(15, 14)
        Me.chk190.TabIndex = 118
        Me.chk190.UseVisualStyleBackColor = True
        'chk180
        Me.chk180.AutoSize = True
        Me.chk180.Location = New System.Drawing.Point(24, 148)
        Me.chk180.Name = "chk180"
        Me.chk180.Size = New System.Drawing.Size(15, 14)
        Me.chk180.TabIndex = 117
        Me.chk180.UseVisualStyleBackColor = True
        'chk170
        Me.chk170.AutoSize = True
        Me.chk170.Location = New System.Drawing.Point(24, 134)
        Me.chk170.Name = "chk170"
        Me.chk170.Size = New System.Drawing.Size(15, 14)
        Me.chk170.TabIndex = 116
        Me.chk170.UseVisualStyleBackColor = True
        'chk160
        Me.chk160.AutoSize = True
        Me.chk160.Location = New System.Drawing.Point(24, 120)
        Me.chk160.Name = "chk160"
        Me.chk160.Size = New System.Drawing.Size(15, 14)
        Me.chk160.TabIndex = 115
        Me.chk160.UseVisualStyleBackColor = True
        'chk150
        Me.chk150.AutoSize = True
        Me.chk150.Location = New System.Drawing.Point(24, 106)
        Me.chk150.Name = "chk150"
        Me.chk150.Size = New System.Drawing.Size(15, 14)
        Me.chk150.TabIndex = 114
        Me.chk150.UseVisualStyleBackColor = True
        'chk140
        Me.chk140.AutoSize = True
        Me.chk140.Location = New System.Drawing.Point(24, 92)
        Me.chk140.Name = "chk140"
        Me.chk140.Size = New System.Drawing.Size(15, 14)
        Me.chk140.TabIndex = 113
        Me.chk140.UseVisualStyleBackColor = True
        'chk130
        Me.chk130.AutoSize = True
        Me.chk130.Location = New System.Drawing.Point(24, 78)
        Me.chk130.Name = "chk130"
        Me.chk130.Size = New System.Drawing.Size(15, 14)
        Me.chk130.TabIndex = 112
        Me.chk130.UseVisualStyleBackColor = True
        'chk120
        Me.chk120.AutoSize = True
        Me.chk120.Location = New System.Drawing.Point(24, 64)
        Me.chk120.Name = "chk120"
        Me.chk120.Size = New System.Drawing.Size(15, 14)
        Me.chk120.TabIndex = 111
        Me.chk120.UseVisualStyleBackColor = True
        'chk199
        Me.chk199.AutoSize = True
        Me.chk199.Location = New System.Drawing.Point(152, 162)
        Me.chk199.Name = "chk199"
        Me.chk199.Size = New System.Drawing.Size(15, 14)
        Me.chk199.TabIndex = 110
        Me.chk199.UseVisualStyleBackColor = True
        'chk189
        Me.chk189.AutoSize = True
        Me.chk189.Location = New System.Drawing.Point(152, 148)
        Me.chk189.Name = "chk189"
        Me.chk189.Size = New System.Drawing.Size(15, 14)
        Me.chk189.TabIndex = 109
        Me.chk189.UseVisualStyleBackColor = True
        'chk179
        Me.chk179.AutoSize = True
        Me.chk179.Location = New System.Drawing.Point(152, 134)
        Me.chk179.Name = "chk179"
        Me.chk179.Size = New System.Drawing.Size(15, 14)
        Me.chk179.TabIndex = 108
        Me.chk179.UseVisualStyleBackColor = True
        'chk169
        Me.chk169.AutoSize = True
        Me.chk169.Location = New System.Drawing.Point(152, 120)
        Me.chk169.Name = "chk169"
        Me.chk169.Size = New System.Drawing.Size(15, 14)
        Me.chk169.TabIndex = 107
        Me.chk169.UseVisualStyleBackColor = True
        'chk159
        Me.chk159.AutoSize = True
        Me.chk159.Location = New System.Drawing.Point(152, 106)
        Me.chk159.Name = "chk159"
        Me.chk159.Size = New System.Drawing.Size(15, 14)
        Me.chk159.TabIndex = 106
        Me.chk159.UseVisualStyleBackColor = True
        'chk149
        Me.chk149.AutoSize = True
        Me.chk149.Location = New System.Drawing.Point(152, 92)
        Me.chk149.Name = "chk149"
        Me.chk149.Size = New System.Drawing.Size(15, 14)
        Me.chk149.TabIndex = 105
        Me.chk149.UseVisualStyleBackColor = True
        'chk139
        Me.chk139.AutoSize = True
        Me.chk139.Location = New System.Drawing.Point(152, 78)
        Me.chk139.Name = "chk139"
        Me.chk139.Size = New System.Drawing.Size(15, 14)
        Me.chk139.TabIndex = 104
        Me.chk139.UseVisualStyleBackColor = True
        'chk129
        Me.chk129.AutoSize = True
        Me.chk129.Location = New System.Drawing.Point(152, 64)
        Me.chk129.Name = "chk129"
        Me.chk129.Size = New System.Drawing.Size(15, 14)
        Me.chk129.TabIndex = 103
        Me.chk129.UseVisualStyleBackColor = True
        'chk119
        Me.chk119.AutoSize = True
        Me.chk119.Location = New System.Drawing.Point(152, 50)
        Me.chk119.Name = "chk119"
        Me.chk119.Size = New System.Drawing.Size(15, 14)
        Me.chk119.TabIndex = 102
        Me.chk119.UseVisualStyleBackColor = True
        'chk198
        Me.chk198.AutoSize = True
        Me.chk198.Location = New System.Drawing.Point(137, 162)
        Me.chk198.Name = "chk198"
        Me.chk198.Size = New System.Drawing.Size(15, 14)
        Me.chk198.TabIndex = 101
        Me.chk198.UseVisualStyleBackColor = True
        'chk188
        Me.chk188.AutoSize = True
        Me.chk188.Location = New System.Drawing.Point(137, 148)
        Me.chk188.Name = "chk188"
        Me.chk188.Size = New System.Drawing.Size(15, 14)
        Me.chk188.TabIndex = 100
        Me.chk188.UseVisualStyleBackColor = True
        'chk178
        Me.chk178.AutoSize = True
        Me.chk178.Location = New System.Drawing.Point(137, 134)
        Me.chk178.Name = "chk178"
        Me.chk178.Size = New System.Drawing.Size(15, 14)
        Me.chk178.TabIndex = 99
        Me.chk178.UseVisualStyleBackColor = True
        'chk168
        Me.chk168.AutoSize = True
        Me.chk168.Location = New System.Drawing.Point(137, 120)
        Me.chk168.Name = "chk168"
        Me.chk168.Size = New System.Drawing.Size(15, 14)
        Me.chk168.TabIndex = 98
        Me.chk168.UseVisualStyleBackColor = True
        'chk158
        Me.chk158.AutoSize = True
        Me.chk158.Location = New System.Drawing.Point(137, 106)
        Me.chk158.Name = "chk158"
        Me.chk158.Size = New System.Drawing.Size(15, 14)
        Me.chk158.TabIndex = 97
        Me.chk158.UseVisualStyleBackColor = True
        'chk148
        Me.chk148.AutoSize = True
        Me.chk148.Location = New System.Drawing.Point(137, 92)
        Me.chk148.Name = "chk148"
        Me.chk148.Size = New System.Drawing.Size(15, 14)
        Me.chk148.TabIndex = 96
        Me.chk148.UseVisualStyleBackColor = True
        'chk138
        Me.chk138.AutoSize = True
        Me.chk138.Location = New System.Drawing.Point(137, 78)
        Me.chk138.Name = "chk138"
        Me.chk138.Size = New System.Drawing.Size(15, 14)
        Me.chk138.TabIndex = 95
        Me.chk138.UseVisualStyleBackColor = True
        'chk128
        Me.chk128.AutoSize = True
        Me.chk128.Location = New System.Drawing.Point(137, 64)
        Me.chk128.Name = "chk128"
        Me.chk128.Size = New System.Drawing.Size(15, 14)
        Me.chk128.TabIndex = 94
        Me.chk128.UseVisualStyleBackColor = True
        'chk118
        Me.chk118.AutoSize = True
        Me.chk118.Location = New System.Drawing.Point(137, 50)
        Me.chk118.Name = "chk118"
        Me.chk118.Size = New System.Drawing.Size(15, 14)
        Me.chk118.TabIndex = 93
        Me.chk118.UseVisualStyleBackColor = True
        'chk197
        Me.chk197.AutoSize = True
        Me.chk197.Location = New System.Drawing.Point(123, 162)
        Me.chk197.Name = "chk197"
        Me.chk197.Size = New System.Drawing.Size(15, 14)
        Me.chk197.TabIndex = 92
        Me.chk197.UseVisualStyleBackColor = True
        'chk187
        Me.chk187.AutoSize = True
        Me.chk187.Location = New System.Drawing.Point(123, 148)
        Me.chk187.Name = "chk187"
        Me.chk187.Size = New System.Drawing.Size(15, 14)
        Me.chk187.TabIndex = 91
        Me.chk187.UseVisualStyleBackColor = True
        'chk177
        Me.chk177.AutoSize = True
        Me.chk177.Location = New System.Drawing.Point(123, 134)
        Me.chk177.Name = "chk177"
        Me.chk177.Size = New System.Drawing.Size(15, 14)
        Me.chk177.TabIndex = 90
        Me.chk177.UseVisualStyleBackColor = True
        'chk167
        Me.chk167.AutoSize = True
        Me.chk167.Location = New System.Drawing.Point(123, 120)
        Me.chk167.Name = "chk167"
        Me.chk167.Size = New System.Drawing.Size(15, 14)
        Me.chk167.TabIndex = 89
        Me.chk167.UseVisualStyleBackColor = True
        'chk157
        Me.chk157.AutoSize = True
        Me.chk157.Location = New System.Drawing.Point(123, 106)
        Me.chk157.Name = "chk157"
        Me.chk157.Size = New System.Drawing.Size(15, 14)
        Me.chk157.TabIndex = 88
        Me.chk157.UseVisualStyleBackColor = True
        'chk147
        Me.chk147.AutoSize = True
        Me.chk147.Location = New System.Drawing.Point(123, 92)
        Me.chk147.Name = "chk147"
        Me.chk147.Size = New System.Drawing.Size(15, 14)
        Me.chk147.TabIndex = 87
        Me.chk147.UseVisualStyleBackColor = True
        'chk137
        Me.chk137.AutoSize = True
        Me.chk137.Location = New System.Drawing.Point(123, 78)
        Me.chk137.Name = "chk137"
        Me.chk137.Size = New System.Drawing.Size(15, 14)
        Me.chk137.TabIndex = 86
        Me.chk137.UseVisualStyleBackColor = True
        'chk127
        Me.chk127.AutoSize = True
        Me.chk127.Location = New System.Drawing.Point(123, 64)
        Me.chk127.Name = "chk127"
        Me.chk127.Size = New System.Drawing.Size(15, 14)
        Me.chk127.TabIndex = 85
        Me.chk127.UseVisualStyleBackColor = True
        'chk117
        Me.chk117.AutoSize = True
        Me.chk117.Location = New System.Drawing.Point(123, 50)
        Me.chk117.Name = "chk117"
        Me.chk117.Size = New System.Drawing.Size(15, 14)
        Me.chk117.TabIndex = 84
        Me.chk117.UseVisualStyleBackColor = True
        'chk196
        Me.chk196.AutoSize = True
        Me.chk196.Location = New System.Drawing.Point(109, 162)
        Me.chk196.Name = "chk196"
        Me.chk196.Size = New System.Drawing.Size(15, 14)
        Me.chk196.TabIndex = 83
        Me.chk196.UseVisualStyleBackColor = True
        'chk186
        Me.chk186.AutoSize = True
        Me.chk186.Location = New System.Drawing.Point(109, 148)
        Me.chk186.Name = "chk186"
        Me.chk186.Size = New System.Drawing.Size(15, 14)
        Me.chk186.TabIndex = 82
        Me.chk186.UseVisualStyleBackColor = True
        'chk176
        Me.chk176.AutoSize = True
        Me.chk176.Location = New System.Drawing.Point(109, 134)
        Me.chk176.Name = "chk176"
        Me.chk176.Size = New System.Drawing.Size(15, 14)
        Me.chk176.TabIndex = 81
        Me.chk176.UseVisualStyleBackColor = True
        'chk166
        Me.chk166.AutoSize = True
        Me.chk166.Location = New System.Drawing.Point(109, 120)
        Me.chk166.Name = "chk166"
        Me.chk166.Size = New System.Drawing.Size(15, 14)
        Me.chk166.TabIndex = 80
        Me.chk166.UseVisualStyleBackColor = True
        'chk156
        Me.chk156.AutoSize = True
        Me.chk156.Location = New System.Drawing.Point(109, 106)
        Me.chk156.Name = "chk156"
        Me.chk156.Size = New System.Drawing.Size(15, 14)
        Me.chk156.TabIndex = 79
        Me.chk156.UseVisualStyleBackColor = True
        'chk146
        Me.chk146.AutoSize = True
        Me.chk146.Location = New System.Drawing.Point(109, 92)
        Me.chk146.Name = "chk146"
        Me.chk146.Size = New System.Drawing.Size(15, 14)
        Me.chk146.TabIndex = 78
        Me.chk146.UseVisualStyleBackColor = True
        'chk136
        Me.chk136.AutoSize = True
        Me.chk136.Location = New System.Drawing.Point(109, 78)
        Me.chk136.Name = "chk136"
        Me.chk136.Size = New System.Drawing.Size(15, 14)
        Me.chk136.TabIndex = 77
        Me.chk136.UseVisualStyleBackColor = True
        'chk126
        Me.chk126.AutoSize = True
        Me.chk126.Location = New System.Drawing.Point(109, 64)
        Me.chk126.Name = "chk126"
        Me.chk126.Size = New System.Drawing.Size(15, 14)
        Me.chk126.TabIndex = 76
        Me.chk126.UseVisualStyleBackColor = True
        'chk116
        Me.chk116.AutoSize = True
        Me.chk116.Location = New System.Drawing.Point(109, 50)
        Me.chk116.Name = "chk116"
        Me.chk116.Size = New System.Drawing.Size(15, 14)
        Me.chk116.TabIndex = 75
        Me.chk116.UseVisualStyleBackColor = True
        'chk195
        Me.chk195.AutoSize = True
        Me.chk195.Location = New System.Drawing.Point(95, 162)
        Me.chk195.Name = "chk195"
        Me.chk195.Size = New System.Drawing.Size(15, 14)
        Me.chk195.TabIndex = 74
        Me.chk195.UseVisualStyleBackColor = True
        'chk185
        Me.chk185.AutoSize = True
        Me.chk185.Location = New System.Drawing.Point(95, 148)
        Me.chk185.Name = "chk185"
        Me.chk185.Size = New System.Drawing.Size(15, 14)
        Me.chk185.TabIndex = 73
        Me.chk185.UseVisualStyleBackColor = True
        'chk175
        Me.chk175.AutoSize = True
        Me.chk175.Location = New System.Drawing.Point(95, 134)
        Me.chk175.Name = "chk175"
        Me.chk175.Size = New System.Drawing.Size(15, 14)
        Me.chk175.TabIndex = 72
        Me.chk175.UseVisualStyleBackColor = True
        'chk165
        Me.chk165.AutoSize = True
        Me.chk165.Location = New System.Drawing.Point(95, 120)
        Me.chk165.Name = "chk165"
        Me.chk165.Size = New System.Drawing.Size(15, 14)
        Me.chk165.TabIndex = 71
        Me.chk165.UseVisualStyleBackColor = True
        'chk155
        Me.chk155.AutoSize = True
        Me.chk155.Location = New System.Drawing.Point(95, 106)
        Me.chk155.Name = "chk155"
        Me.chk155.Size = New System.Drawing.Size(15, 14)
        Me.chk155.TabIndex = 70
        Me.chk155.UseVisualStyleBackColor = True
        'chk145
        Me.chk145.AutoSize = True
        Me.chk145.Location = New System.Drawing.Point(95, 92)
        Me.chk145.Name = "chk145"
        Me.chk145.Size = New System.Drawing.Size(15, 14)
        Me.chk145.TabIndex = 69
        Me.chk145.UseVisualStyleBackColor = True
        'chk135
        Me.chk135.AutoSize = True
        Me.chk135.Location = New System.Drawing.Point(95, 78)
        Me.chk135.Name = "chk135"
        Me.chk135.Size = New System.Drawing.Size(15, 14)
        Me.chk135.TabIndex = 68
        Me.chk135.UseVisualStyleBackColor = True
        'chk125
        Me.chk125.AutoSize = True
        Me.chk125.Location = New System.Drawing.Point(95, 64)
        Me.chk125.Name = "chk125"
        Me.chk125.Size = New System.Drawing.Size(15, 14)
        Me.chk125.TabIndex = 67
        Me.chk125.UseVisualStyleBackColor = True
        'chk115
        Me.chk115.AutoSize = True
        Me.chk115.Location = New System.Drawing.Point(95, 50)
        Me.chk115.Name = "chk115"
        Me.chk115.Size = New System.Drawing.Size(15, 14)
        Me.chk115.TabIndex = 66
        Me.chk115.UseVisualStyleBackColor = True
        'chk194
        Me.chk194.AutoSize = True
        Me.chk194.Location = New System.Drawing.Point(81, 162)
        Me.chk194.Name = "chk194"
        Me.chk194.Size = New System.Drawing.Size(15, 14)
        Me.chk194.TabIndex = 65
        Me.chk194.UseVisualStyleBackColor = True
        'chk184
        Me.chk184.AutoSize = True
        Me.chk184.Location = New System.Drawing.Point(81, 148)
        Me.chk184.Name = "chk184"
        Me.chk184.Size = New System.Drawing.Size(15, 14)
        Me.chk184.TabIndex = 64
        Me.chk184.UseVisualStyleBackColor = True
        'chk174
        Me.chk174.AutoSize = True
        Me.chk174.Location = New System.Drawing.Point(81, 134)
        Me.chk174.Name = "chk174"
        Me.chk174.Size = New System.Drawing.Size(15, 14)
        Me.chk174.TabIndex = 63
        Me.chk174.UseVisualStyleBackColor = True
        'chk164
        Me.chk164.AutoSize = True
        Me.chk164.Location = New System.Drawing.Point(81, 120)
        Me.chk164.Name = "chk164"
        Me.chk164.Size = New System.Drawing.Size(15, 14)
        Me.chk164.TabIndex = 62
        Me.chk164.UseVisualStyleBackColor = True
        'chk154
        Me.chk154.AutoSize = True
        Me.chk154.Location = New System.Drawing.Point(81, 106)
        Me.chk154.Name = "chk154"
        Me.chk154.Size = New System.Drawing.Size(15, 14)
        Me.chk154.TabIndex = 61
        Me.chk154.UseVisualStyleBackColor = True
        'chk144
        Me.chk144.AutoSize = True
        Me.chk144.Location = New System.Drawing.Point(81, 92)
        Me.chk144.Name = "chk144"
        Me.chk144.Size = New System.Drawing.Size(15, 14)
        Me.chk144.TabIndex = 60
        Me.chk144.UseVisualStyleBackColor = True
        'chk134
        Me.chk134.AutoSize = True
        Me.chk134.Location = New System.Drawing.Point(81, 78)
        Me.chk134.Name = "chk134"
        Me.chk134.Size = New System.Drawing.Size(15, 14)
        Me.chk134.TabIndex = 59
        Me.chk134.UseVisualStyleBackColor = True
        'chk124
        Me.chk124.AutoSize = True
        Me.chk124.Location = New System.Drawing.Point(81, 64)
        Me.chk124.Name = "chk124"
        Me.chk124.Size = New System.Drawing.Size(15, 14)
        Me.chk124.TabIndex = 58
        Me.chk124.UseVisualStyleBackColor = True
        'chk114
        Me.chk114.AutoSize = True
        Me.chk114.Location = New System.Drawing.Point(81, 50)
        Me.chk114.Name = "chk114"
        Me.chk114.Size = New System.Drawing.Size(15, 14)
        Me.chk114.TabIndex = 57
        Me.chk114.UseVisualStyleBackColor = True
        'chk193
        Me.chk193.AutoSize = True
        Me.chk193.Location = New System.Drawing.Point(67, 162)
        Me.chk193.Name = "chk193"
        Me.chk193.Size = New System.Drawing.Size(15, 14)
        Me.chk193.TabIndex = 56
        Me.chk193.UseVisualStyleBackColor = True
        'chk183
        Me.chk183.AutoSize = True
        Me.chk183.Location = New System.Drawing.Point(67, 148)
        Me.chk183.Name = "chk183"
        Me.chk183.Size = New System.Drawing.Size(15, 14)
        Me.chk183.TabIndex = 55
        Me.chk183.UseVisualStyleBackColor = True
        'chk173
        Me.chk173.AutoSize = True
        Me.chk173.Location = New System.Drawing.Point(67, 134)
        Me.chk173.Name = "chk173"
        Me.chk173.Size = New System.Drawing.Size(15, 14)
        Me.chk173.TabIndex = 54
        Me.chk173.UseVisualStyleBackColor = True
        'chk163
        Me.chk163.AutoSize = True
        Me.chk163.Location = New System.Drawing.Point(67, 120)
        Me.chk163.Name = "chk163"
        Me.chk163.Size = New System.Drawing.Size(15, 14)
        Me.chk163.TabIndex = 53
        Me.chk163.UseVisualStyleBackColor = True
        'chk153
        Me.chk153.AutoSize = True
        Me.chk153.Location = New System.Drawing.Point(67, 106)
        Me.chk153.Name = "chk153"
        Me.chk153.Size = New System.Drawing.Size(15, 14)
        Me.chk153.TabIndex = 52
        Me.chk153.UseVisualStyleBackColor = True
        'chk143
        Me.chk143.AutoSize = True
        Me.chk143.Location = New System.Drawing.Point(67, 92)
        Me.chk143.Name = "chk143"
        Me.chk143.Size = New System.Drawing.Size(15, 14)
        Me.chk143.TabIndex = 51
        Me.chk143.UseVisualStyleBackColor = True
        'chk133
        Me.chk133.AutoSize = True
        Me.chk133.Location = New System.Drawing.Point(67, 78)
        Me.chk133.Name = "chk133"
        Me.chk133.Size = New System.Drawing.Size(15, 14)
        Me.chk133.TabIndex = 50
        Me.chk133.UseVisualStyleBackColor = True
        'chk123
        Me.chk123.AutoSize = True
        Me.chk123.Location = New System.Drawing.Point(67, 64)
        Me.chk123.Name = "chk123"
        Me.chk123.Size = New System.Drawing.Size(15, 14)
        Me.chk123.TabIndex = 49
        Me.chk123.UseVisualStyleBackColor = True
        'chk113
        Me.chk113.AutoSize = True
        Me.chk113.Location = New System.Drawing.Point(67, 50)
        Me.chk113.Name = "chk113"
        Me.chk113.Size = New System.Drawing.Size(15, 14)
        Me.chk113.TabIndex = 48
        Me.chk113.UseVisualStyleBackColor = True
        'chk192
        Me.chk192.AutoSize = True
        Me.chk192.Location = New System.Drawing.Point(53, 162)
        Me.chk192.Name = "chk192"
        Me.chk192.Size = New System.Drawing.Size(15, 14)
        Me.chk192.TabIndex = 47
        Me.chk192.UseVisualStyleBackColor = True
        'chk182
        Me.chk182.AutoSize = True
        Me.chk182.Location = New System.Drawing.Point(53, 148)
        Me.chk182.Name = "chk182"
        Me.chk182.Size = New System.Drawing.Size(15, 14)
        Me.chk182.TabIndex = 46
        Me.chk182.UseVisualStyleBackColor = True
        'chk172
        Me.chk172.AutoSize = True
        Me.chk172.Location = New System.Drawing.Point(53, 134)
        Me.chk172.Name = "chk172"
        Me.chk172.Size = New System.Drawing.Size(15, 14)
        Me.chk172.TabIndex = 45
        Me.chk172.UseVisualStyleBackColor = True
        'chk162
        Me.chk162.AutoSize = True
        Me.chk162.Location = New System.Drawing.Point(53, 120)
        Me.chk162.Name = "chk162"
        Me.chk162.Size = New System.Drawing.Size(15, 14)
        Me.chk162.TabIndex = 44
        Me.chk162.UseVisualStyleBackColor = True
        'chk152
        Me.chk152.AutoSize = True
        Me.chk152.Location = New System.Drawing.Point(53, 106)
        Me.chk152.Name = "chk152"
        Me.chk152.Size = New System.Drawing.Size(15, 14)
        Me.chk152.TabIndex = 43
        Me.chk152.UseVisualStyleBackColor = True
        'chk142
        Me.chk142.AutoSize = True
        Me.chk142.Location = New System.Drawing.Point(53, 92)
        Me.chk142.Name = "chk142"
        Me.chk142.Size = New System.Drawing.Size(15, 14)
        Me.chk142.TabIndex = 42
        Me.chk142.UseVisualStyleBackColor = True
        'chk132
        Me.chk132.AutoSize = True
        Me.chk132.Location = New System.Drawing.Point(53, 78)
        Me.chk132.Name = "chk132"
        Me.chk132.Size = New System.Drawing.Size(15, 14)
        Me.chk132.TabIndex = 41
        Me.chk132.UseVisualStyleBackColor = True
        'chk122
        Me.chk122.AutoSize = True
        Me.chk122.Location = New System.Drawing.Point(53, 64)
        Me.chk122.Name = "chk122"
        Me.chk122.Size = New System.Drawing.Size(15, 14)
        Me.chk122.TabIndex = 40
        Me.chk122.UseVisualStyleBackColor = True
        'chk112
        Me.chk112.AutoSize = True
        Me.chk112.Location = New System.Drawing.Point(53, 50)
        Me.chk112.Name = "chk112"
        Me.chk112.Size = New System.Drawing.Size(15, 14)
        Me.chk112.TabIndex = 39
        Me.chk112.UseVisualStyleBackColor = True
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(24, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(13, 13)
        Me.Label35.TabIndex = 38
        Me.Label35.Text = "0"
        'chk110
        Me.chk110.AutoSize = True
        Me.chk110.Location = New System.Drawing.Point(24, 50)
        Me.chk110.Name = "chk110"
        Me.chk110.Size = New System.Drawing.Size(15, 14)
        Me.chk110.TabIndex = 37
        Me.chk110.UseVisualStyleBackColor = True
        'chk109
        Me.chk109.AutoSize = True
        Me.chk109.Location = New System.Drawing.Point(152, 36)
        Me.chk109.Name = "chk109"
        Me.chk109.Size = New System.Drawing.Size(15, 14)
        Me.chk109.TabIndex = 36
        Me.chk109.UseVisualStyleBackColor = True
        'chk108
        Me.chk108.AutoSize = True
        Me.chk108.Location = New System.Drawing.Point(137, 36)
        Me.chk108.Name = "chk108"
        Me.chk108.Size = New System.Drawing.Size(15, 14)
        Me.chk108.TabIndex = 35
        Me.chk108.UseVisualStyleBackColor = True
        'chk107
        Me.chk107.AutoSize = True
        Me.chk107.Location = New System.Drawing.Point(123, 36)
        Me.chk107.Name = "chk107"
        Me.chk107.Size = New System.Drawing.Size(15, 14)
        Me.chk107.TabIndex = 34
        Me.chk107.UseVisualStyleBackColor = True
        'chk106
        Me.chk106.AutoSize = True
        Me.chk106.Location = New System.Drawing.Point(109, 36)
        Me.chk106.Name = "chk106"
        Me.chk106.Size = New System.Drawing.Size(15, 14)
        Me.chk106.TabIndex = 33
        Me.chk106.UseVisualStyleBackColor = True
        'chk105
        Me.chk105.AutoSize = True
        Me.chk105.Location = New System.Drawing.Point(95, 36)
        Me.chk105.Name = "chk105"
        Me.chk105.Size = New System.Drawing.Size(15, 14)
        Me.chk105.TabIndex = 32
        Me.chk105.UseVisualStyleBackColor = True
        'chk104
        Me.chk104.AutoSize = True
        Me.chk104.Location = New System.Drawing.Point(81, 36)
        Me.chk104.Name = "chk104"
        Me.chk104.Size = New System.Drawing.Size(15, 14)
        Me.chk104.TabIndex = 31
        Me.chk104.UseVisualStyleBackColor = True
        'chk103
        Me.chk103.AutoSize = True
        Me.chk103.Location = New System.Drawing.Point(67, 36)
        Me.chk103.Name = "chk103"
        Me.chk103.Size = New System.Drawing.Size(15, 14)
        Me.chk103.TabIndex = 30
        Me.chk103.UseVisualStyleBackColor = True
        'chk102
        Me.chk102.AutoSize = True
        Me.chk102.Location = New System.Drawing.Point(53, 36)
        Me.chk102.Name = "chk102"
        Me.chk102.Size = New System.Drawing.Size(15, 14)
        Me.chk102.TabIndex = 29
        Me.chk102.UseVisualStyleBackColor = True
        'chk191
        Me.chk191.AutoSize = True
        Me.chk191.Location = New System.Drawing.Point(39, 162)
        Me.chk191.Name = "chk191"
        Me.chk191.Size = New System.Drawing.Size(15, 14)
        Me.chk191.TabIndex = 28
        Me.chk191.UseVisualStyleBackColor = True
        'chk181
        Me.chk181.AutoSize = True
        Me.chk181.Location = New System.Drawing.Point(40, 148)
        Me.chk181.Name = "chk181"
        Me.chk181.Size = New System.Drawing.Size(15, 14)
        Me.chk181.TabIndex = 27
        Me.chk181.UseVisualStyleBackColor = True
        'chk171
        Me.chk171.AutoSize = True
        Me.chk171.Location = New System.Drawing.Point(39, 134)
        Me.chk171.Name = "chk171"
        Me.chk171.Size = New System.Drawing.Size(15, 14)
        Me.chk171.TabIndex = 26
        Me.chk171.UseVisualStyleBackColor = True
        'chk161
        Me.chk161.AutoSize = True
        Me.chk161.Location = New System.Drawing.Point(39, 120)
        Me.chk161.Name = "chk161"
        Me.chk161.Size = New System.Drawing.Size(15, 14)
        Me.chk161.TabIndex = 25
        Me.chk161.UseVisualStyleBackColor = True
        'chk151
        Me.chk151.AutoSize = True
        Me.chk151.Location = New System.Drawing.Point(39, 106)
        Me.chk151.Name = "chk151"
        Me.chk151.Size = New System.Drawing.Size(15, 14)
        Me.chk151.TabIndex = 24
        Me.chk151.UseVisualStyleBackColor = True
        'chk141
        Me.chk141.AutoSize = True
        Me.chk141.Location = New System.Drawing.Point(39, 92)
        Me.chk141.Name = "chk141"
        Me.chk141.Size = New System.Drawing.Size(15, 14)
        Me.chk141.TabIndex = 23
        Me.chk141.UseVisualStyleBackColor = True
        'chk131
        Me.chk131.AutoSize = True
        Me.chk131.Location = New System.Drawing.Point(39, 78)
        Me.chk131.Name = "chk131"
        Me.chk131.Size = New System.Drawing.Size(15, 14)
        Me.chk131.TabIndex = 22
        Me.chk131.UseVisualStyleBackColor = True
        'chk121
        Me.chk121.AutoSize = True
        Me.chk121.Location = New System.Drawing.Point(39, 64)
        Me.chk121.Name = "chk121"
        Me.chk121.Size = New System.Drawing.Size(15, 14)
        Me.chk121.TabIndex = 21
        Me.chk121.UseVisualStyleBackColor = True
        'chk111
        Me.chk111.AutoSize = True
        Me.chk111.Location = New System.Drawing.Point(39, 50)
        Me.chk111.Name = "chk111"
        Me.chk111.Size = New System.Drawing.Size(15, 14)
        Me.chk111.TabIndex = 20
        Me.chk111.UseVisualStyleBackColor = True
        'chk101
        Me.chk101.AutoSize = True
        Me.chk101.Location = New System.Drawing.Point(39, 36)
        Me.chk101.Name = "chk101"
        Me.chk101.Size = New System.Drawing.Size(15, 14)
        Me.chk101.TabIndex = 19
        Me.chk101.UseVisualStyleBackColor = True
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(152, 19)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(13, 13)
        Me.Label34.TabIndex = 18
        Me.Label34.Text = "9"
        'Label33
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(137, 19)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(13, 13)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "8"
        'Label32
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(123, 19)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(13, 13)
        Me.Label32.TabIndex = 16
        Me.Label32.Text = "7"
        'Label31
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(109, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(13, 13)
        Me.Label31.TabIndex = 15
        Me.Label31.Text = "6"
        'Label30
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(95, 19)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(13, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "5"
        'Label29
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(82, 19)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(13, 13)
        Me.Label29.TabIndex = 13
        Me.Label29.Text = "4"
        'Label28
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(67, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(13, 13)
        Me.Label28.TabIndex = 12
        Me.Label28.Text = "3"
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(53, 19)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(13, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "2"
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 162)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(13, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "9"
        'Label25
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(8, 148)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 9
        Me.Label25.Text = "8"
        'Label24
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(8, 135)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(13, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "7"
        'Label23
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(8, 121)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(13, 13)
        Me.Label23.TabIndex = 7
        Me.Label23.Text = "6"
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(8, 107)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(13, 13)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "5"
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 93)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(13, 13)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "4"
        'Label20
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 79)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "3"
        'Label19
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(8, 65)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "2"
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(8, 51)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "1"
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(39, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "1"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 37)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "0"
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.chk84)
        Me.GroupBox8.Controls.Add(Me.chk83)
        Me.GroupBox8.Controls.Add(Me.chk82)
        Me.GroupBox8.Controls.Add(Me.chk81)
        Me.GroupBox8.Location = New System.Drawing.Point(576, 374)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(176, 88)
        Me.GroupBox8.TabIndex = 74
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Inventario físico SieIfi"
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.chk80)
        Me.GroupBox4.Controls.Add(Me.chk79)
        Me.GroupBox4.Controls.Add(Me.chk78)
        Me.GroupBox4.Controls.Add(Me.chk77)
        Me.GroupBox4.Controls.Add(Me.chk76)
        Me.GroupBox4.Controls.Add(Me.chk75)
        Me.GroupBox4.Controls.Add(Me.chk74)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.chk73)
        Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(576, 184)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(176, 184)
        Me.GroupBox4.TabIndex = 62
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "MENUS"
        'Label14
        Me.Label14.Location = New System.Drawing.Point(8, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Contextuales"
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.chk23)
        Me.GroupBox3.Controls.Add(Me.chk22)
        Me.GroupBox3.Controls.Add(Me.chk21)
        Me.GroupBox3.Controls.Add(Me.chk20)
        Me.GroupBox3.Controls.Add(Me.chk19)
        Me.GroupBox3.Controls.Add(Me.chk18)
        Me.GroupBox3.Controls.Add(Me.chk17)
        Me.GroupBox3.Controls.Add(Me.chk16)
        Me.GroupBox3.Controls.Add(Me.chk15)
        Me.GroupBox3.Controls.Add(Me.chk14)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.chk13)
        Me.GroupBox3.Controls.Add(Me.chk12)
        Me.GroupBox3.Controls.Add(Me.chk11)
        Me.GroupBox3.Controls.Add(Me.chk10)
        Me.GroupBox3.Controls.Add(Me.chk09)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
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
        Me.GroupBox3.Size = New System.Drawing.Size(176, 456)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "ALTAS"
        'Label12
        Me.Label12.Location = New System.Drawing.Point(8, 352)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 16)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Control diario"
        'Label11
        Me.Label11.Location = New System.Drawing.Point(8, 184)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Catálogos"
        'Label10
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "Movimientos"
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.chk86)
        Me.GroupBox9.Controls.Add(Me.chk85)
        Me.GroupBox9.Controls.Add(Me.chk61)
        Me.GroupBox9.Controls.Add(Me.chk60)
        Me.GroupBox9.Controls.Add(Me.Label15)
        Me.GroupBox9.Controls.Add(Me.Label8)
        Me.GroupBox9.Controls.Add(Me.chk67)
        Me.GroupBox9.Controls.Add(Me.chk66)
        Me.GroupBox9.Controls.Add(Me.Label4)
        Me.GroupBox9.Controls.Add(Me.chk65)
        Me.GroupBox9.Controls.Add(Me.chk64)
        Me.GroupBox9.Controls.Add(Me.chk63)
        Me.GroupBox9.Controls.Add(Me.chk57)
        Me.GroupBox9.Controls.Add(Me.Label13)
        Me.GroupBox9.Controls.Add(Me.Label2)
        Me.GroupBox9.Controls.Add(Me.Label3)
        Me.GroupBox9.Controls.Add(Me.chk58)
        Me.GroupBox9.Controls.Add(Me.chk59)
        Me.GroupBox9.Controls.Add(Me.chk62)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(392, 24)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(176, 368)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "MANTENIMIENTO"
        'Label15
        Me.Label15.Location = New System.Drawing.Point(21, 104)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Asignar"
        'Label8
        Me.Label8.Location = New System.Drawing.Point(8, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Mantenimiento"
        'Label4
        Me.Label4.Location = New System.Drawing.Point(8, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "Borrar"
        'Label13
        Me.Label13.Location = New System.Drawing.Point(24, 176)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(112, 16)
        Me.Label13.TabIndex = 35
        Me.Label13.Text = "Documentos"
        'Label2
        Me.Label2.Location = New System.Drawing.Point(8, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Modificar"
        'Label3
        Me.Label3.Location = New System.Drawing.Point(8, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Definir"
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.chk69)
        Me.GroupBox7.Controls.Add(Me.GroupBox1)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.chk72)
        Me.GroupBox7.Controls.Add(Me.chk68)
        Me.GroupBox7.Controls.Add(Me.chk71)
        Me.GroupBox7.Controls.Add(Me.chk70)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox7.Location = New System.Drawing.Point(576, 24)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(176, 154)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "SEGURIDAD"
        'GroupBox6
        Me.GroupBox6.Location = New System.Drawing.Point(16, 112)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(152, 8)
        Me.GroupBox6.TabIndex = 55
        Me.GroupBox6.TabStop = False
        'GroupBox1
        Me.GroupBox1.Location = New System.Drawing.Point(16, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 8)
        Me.GroupBox1.TabIndex = 53
        Me.GroupBox1.TabStop = False
        'Label9
        Me.Label9.Location = New System.Drawing.Point(13, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Seguridad"
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.chk50)
        Me.GroupBox5.Controls.Add(Me.chk42)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.chk33)
        Me.GroupBox5.Controls.Add(Me.chk32)
        Me.GroupBox5.Controls.Add(Me.chk31)
        Me.GroupBox5.Controls.Add(Me.chk30)
        Me.GroupBox5.Controls.Add(Me.chk29)
        Me.GroupBox5.Controls.Add(Me.chk28)
        Me.GroupBox5.Controls.Add(Me.chk27)
        Me.GroupBox5.Controls.Add(Me.chk26)
        Me.GroupBox5.Controls.Add(Me.chk24)
        Me.GroupBox5.Controls.Add(Me.chk25)
        Me.GroupBox5.Controls.Add(Me.chk34)
        Me.GroupBox5.Controls.Add(Me.chk35)
        Me.GroupBox5.Controls.Add(Me.chk36)
        Me.GroupBox5.Controls.Add(Me.chk37)
        Me.GroupBox5.Controls.Add(Me.chk38)
        Me.GroupBox5.Controls.Add(Me.chk39)
        Me.GroupBox5.Controls.Add(Me.chk40)
        Me.GroupBox5.Controls.Add(Me.chk41)
        Me.GroupBox5.Controls.Add(Me.chk43)
        Me.GroupBox5.Controls.Add(Me.chk44)
        Me.GroupBox5.Controls.Add(Me.chk45)
        Me.GroupBox5.Controls.Add(Me.chk46)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.chk47)
        Me.GroupBox5.Controls.Add(Me.chk48)
        Me.GroupBox5.Controls.Add(Me.chk49)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.chk51)
        Me.GroupBox5.Controls.Add(Me.chk52)
        Me.GroupBox5.Controls.Add(Me.chk53)
        Me.GroupBox5.Controls.Add(Me.chk54)
        Me.GroupBox5.Controls.Add(Me.chk55)
        Me.GroupBox5.Controls.Add(Me.chk56)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(200, 24)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(176, 637)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "REPORTES"
        'Label7
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Catálogos"
        'Label1
        Me.Label1.Location = New System.Drawing.Point(8, 264)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Existencias"
        'Label5
        Me.Label5.Location = New System.Drawing.Point(8, 432)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Movimiento de insumos"
        'Label6
        Me.Label6.Location = New System.Drawing.Point(5, 517)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 16)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "Anual"
        'ToolStrip1
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(22, 22)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.AutorizaToolStripButton, Me.GuardarToolStripButton})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(782, 44)
        Me.ToolStrip1.TabIndex = 210
        Me.ToolStrip1.Text = "ToolStrip1"
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 44)
        'AutorizaToolStripButton
        Me.AutorizaToolStripButton.Image = CType(resources.GetObject("AutorizaToolStripButton.Image"), System.Drawing.Image)
        Me.AutorizaToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AutorizaToolStripButton.Name = "AutorizaToolStripButton"
        Me.AutorizaToolStripButton.Size = New System.Drawing.Size(55, 41)
        Me.AutorizaToolStripButton.Text = "&Autoriza"
        Me.AutorizaToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.AutorizaToolStripButton.ToolTipText = "Autoriza todo"
        'GuardarToolStripButton
        Me.GuardarToolStripButton.Image = CType(resources.GetObject("GuardarToolStripButton.Image"), System.Drawing.Image)
        Me.GuardarToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GuardarToolStripButton.Name = "GuardarToolStripButton"
        Me.GuardarToolStripButton.Size = New System.Drawing.Size(53, 41)
        Me.GuardarToolStripButton.Text = "&Guardar"
        Me.GuardarToolStripButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'frmSeg_OpcionesInv
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(782, 715)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblVectorOpciones)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSeg_OpcionesInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema de Seguridad - Autorizar opciones del  SISTEMA DE INVENTARIOS"
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.PicLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
