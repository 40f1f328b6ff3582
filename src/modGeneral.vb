''' <summary>
''' Values shared by every screen of the system: the supervisor signed in, the licence, the
''' connection, the user and vectors handed between the main window and its screens, and the
''' report that frmSeg_ImpReportes prints.
''' </summary>
Module modGeneral
    Public modOpciones As String = ""
    Public modClaveUsuario As String = ""
    Public modClaveUsuarioAcceso As String = ""
    Public modNombreUsuarioAcceso As String = ""
    Public modClaveLicencia As String = ""
    Public modNombreEmpresa As String = ""
    Public modSvrSql As String = ""
    Public mLicpc As String = ""
    ' Resolución de pantalla para la que se diseñaron las formas
    Public mWidht As Integer = 1024
    Public mHeight As Integer = 768
    Public mGrd As DataGrid
    Public modstrCnnBDSEG As String = ""
    ' Sistemas autorizados por la licencia: sin licencia leída, ninguno
    Public modAutorizaciones As String = StrDup(200, "0")
    Public modVectorAnos As String = ""
    Public modStrSort As String = ""
    Public modDataView As DataView
    Public modRep As Integer
    Public strTipo As String = ""
    Public strActividad As String = ""
    Public claRegSeg As New claseRegistraSeguridad

    ' La conexión a la base de seguridad y su servidor salen de la configuración del programa
    Sub Lee_Configuracion()
        modstrCnnBDSEG = Configuration.ConfigurationManager.ConnectionStrings("BDSEG").ConnectionString
        modSvrSql = New SqlClient.SqlConnectionStringBuilder(modstrCnnBDSEG).DataSource
    End Sub

    Sub Registra_seguridad()
        claRegSeg.NumeroUsuario = modClaveUsuarioAcceso
        claRegSeg.NombreUsuario = modNombreUsuarioAcceso.Trim
        claRegSeg.Tipo = strTipo
        claRegSeg.Actividad = strActividad.Trim
        claRegSeg.Registra_Seguridad()
    End Sub

    '______________________________________________________ partes comunes de las pantallas de la barra
    ' Barra de herramientas con sus botones, si los hay, y barra de estado: licencia, empresa,
    ' número y nombre del supervisor
    Sub Crea_Barras(ByVal frm As Form, ByVal ParamArray tsbBotones() As ToolStripItem)
        If tsbBotones.Length > 0 Then
            ' uno por uno: Mono no exhibe los que recibe el constructor de ToolStrip
            Dim tlsBarra As New ToolStrip
            For Each tsbBoton As ToolStripItem In tsbBotones
                tlsBarra.Items.Add(tsbBoton)
            Next
            frm.Controls.Add(tlsBarra)
        End If
        Dim sbaPrincipal As New StatusBar With {.ShowPanels = True, .SizingGrip = False}
        For Each strPanel As String In New String() {modClaveLicencia, modNombreEmpresa, modClaveUsuarioAcceso, modNombreUsuarioAcceso}
            sbaPrincipal.Panels.Add(New StatusBarPanel With {.Text = strPanel, .AutoSize = StatusBarPanelAutoSize.Contents})
        Next
        frm.Controls.Add(sbaPrincipal)
    End Sub

    ' Grid de sólo consulta con un estilo por columna: nombre, encabezado y ancho
    Function Crea_Grid(ByVal strTabla As String, ByVal ParamArray strColumnas() As String) As DataGrid
        Dim grd As New DataGrid With {.ReadOnly = True, .CaptionVisible = False, .Dock = DockStyle.Fill, .TabStop = False}
        Dim tbs As New DataGridTableStyle With {.MappingName = strTabla, .RowHeadersVisible = False, .HeaderBackColor = Color.DodgerBlue, .HeaderForeColor = SystemColors.Window}
        For intI As Integer = 0 To strColumnas.Length - 1 Step 3
            tbs.GridColumnStyles.Add(New DataGridTextBoxColumnNoActiveCell With {.MappingName = strColumnas(intI), .HeaderText = strColumnas(intI + 1), .Width = CInt(strColumnas(intI + 2))})
        Next
        grd.TableStyles.Add(tbs)
        Return grd
    End Function

    ' Ajusta la forma y su grid a la pantalla y exhibe el logo como icono
    Sub Presenta_Forma(ByVal frm As Form, ByVal grd As DataGrid)
        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(frm, mWidht, mHeight)
        mGrd = grd
        oResizeForm.ResizeGrid()
        Dim oLogoSierra As New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        If oLogoSierra.clase_icon IsNot Nothing Then frm.Icon = oLogoSierra.clase_icon
    End Sub

    ' Llena un DataSet con una consulta de la base de seguridad
    Function Lee_Tabla(ByVal strSql As String, ByVal strTabla As String, ByVal ParamArray parDatos() As SqlClient.SqlParameter) As DataView
        Dim dasDatos As New DataSet
        Using cnnBDSEG As New SqlClient.SqlConnection(modstrCnnBDSEG)
            Dim dapDatos As New SqlClient.SqlDataAdapter(strSql, cnnBDSEG)
            dapDatos.SelectCommand.Parameters.AddRange(parDatos)
            dapDatos.Fill(dasDatos, strTabla)
        End Using
        Return dasDatos.Tables(strTabla).DefaultView
    End Function
End Module
