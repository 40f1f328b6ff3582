Public Class frmSeg_OpcionesVip
    Private claExhibeLogo As New claseExhibeLogo
    Dim bolExisteRegistro As Boolean
    Dim bolError As Boolean
    Dim Respuesta
    Dim intI As Integer, intAno As Integer
    Dim intSistema As Integer, intMensaje As Integer
    Dim strVectorAnos As String, strAnos As String, strTemporal As String
    Dim strSistema As String, strUsuarioSistema As String
    Dim strVectorOpciones As String, strOpciones As String, strNombre As String
    Dim strDatos As String
    Dim intJ As Integer
    ''' <summary>
    ''' Fixed count of permission checkboxes; each position 1 to intMaxOpc of the option vector maps
    ''' to one checkbox.
    ''' </summary>
    Dim intMaxOpc As Integer = 23

    ''' <summary>
    ''' Indexes run 0 to intMaxOpc, but only slots 1 to intMaxOpc are filled and read, so index 0
    ''' stays Nothing.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmSeg_OpcionesVip_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "18"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' Pads the shared option string with "0" to exactly 200 characters; a trimmed value longer
        ' than 200 makes the StrDup count negative, which raises an error.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If
        ' Crea_controles must run before Exhibe_chkOpciones, or ctrlChk entries are still Nothing
        ' when they are read.
        Crea_controles()
        Exhibe_chkOpciones()
        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels(4).Text = modSvrSql
        sbaPrincipal.Panels(5).Text = mLicpc

        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight)

        CenterToScreen()

        Dim oLogoSierra As New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()

        Try
            ' On failure the empty Catch leaves the designer's picture unchanged.
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try

        ' exhibe icon principal...
        Try
            ' As with the logo, a failure leaves the form's default icon.
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Uses the Mid statement to overwrite characters in place, touching only positions 1 to
    ''' intMaxOpc; positions 24 to 200 keep whatever was loaded.
    ''' </summary>
    Private Sub Cargar_VectorOpciones()
        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked = True Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next
    End Sub

    Private Sub Exhibe_chkOpciones()
        For intJ = 1 To intMaxOpc
            ' For example, a vector starting "101" checks boxes 1 and 3 and clears box 2.
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next
    End Sub

    Private Sub Crea_controles()


        ' The array index is the character position in the vector, so reordering these lines
        ' changes which permission each position grants.
        ctrlChk(1) = chkAltaClientes
        ctrlChk(2) = chkAltaCiudades
        ctrlChk(3) = chkAltaEstados
        ctrlChk(4) = chkAltaGrupos
        ctrlChk(5) = chkAltaLocalizaciones
        ctrlChk(6) = chkCatalogoClientes
        ctrlChk(7) = chkCatalogoCiudades
        ctrlChk(8) = chkCatalogoEstados
        ctrlChk(9) = chkCatalogoGrupos
        ctrlChk(10) = chkCatalogoLocalizaciones
        ctrlChk(11) = chkRepDetalle
        ctrlChk(12) = chkRepResumen
        ctrlChk(13) = chkRepConsumos
        ctrlChk(14) = chkRepPuntosUtilizados
        ctrlChk(15) = chkRepRecompensas
        ctrlChk(16) = chkParametros
        ctrlChk(17) = chkCierreAnual
        ctrlChk(18) = chkRegistrarConsumos
        ctrlChk(19) = chkDiasRegistrados
        ctrlChk(20) = chkConsultarSeguridad
        ctrlChk(21) = chkBorrarSeguridad
        ctrlChk(22) = chkAnosAnteriores
        ctrlChk(23) = chkBorrarPuntos
    End Sub

    ''' <summary>
    ''' Only checks all boxes on screen; nothing is stored until Guardar is pressed.
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click

        ' Copies the checkbox states into the vector before it is written back to the shared
        ' modOpciones; closing the form any other way leaves modOpciones unchanged.
        Cargar_VectorOpciones()
        '--- SALVAMOS EL VECTOR DE OPCIONES
        modOpciones = strVectorOpciones
        Me.Close()
    End Sub

End Class
