''' <summary>
''' Edits the first three flags of a 200-character options string held in modOpciones, with one
''' checkbox per character, where "1" means ticked and any other character means unticked. On load
''' the string is padded into strVectorOpciones, the checkboxes are bound into ctrlChk and set from
''' it, and the status bar, size, logo and icon are filled in. Autoriza ticks every box, and Guardar
''' copies the box states back into the string before storing it in modOpciones.
''' </summary>
Public Class FRMSeg_OpcionesLIC
    Dim claExhibeLogo As New claseExhibeLogo

    Dim bolExisteRegistro As Boolean
    Dim bolError As Boolean
    Dim Respuesta As Object
    Dim intI As Integer
    Dim intAno As Integer
    Dim intSistema As Integer
    Dim intMensaje As Integer
    Dim strVectorAnos As String
    Dim strAnos As String
    Dim strTemporal As String
    Dim strSistema As String
    Dim strUsuarioSistema As String
    Dim strVectorOpciones As String
    Dim strOpciones As String
    Dim strNombre As String
    Dim strDatos As String
    Dim intJ As Integer

    Dim intMaxOpc As Integer = 3
    ''' <summary>
    ''' Index 0 stays unused so each index matches its 1-based position in the options string.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox

    Private Sub FRMSeg_OpcionesLIC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        strSistema = "40"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' Pads the trimmed options with "0" up to 200 characters, so "101" becomes "101" followed
        ' by 197 zeros; the Mid calls later read and write only positions 1 to intMaxOpc of this
        ' copy.
        strVectorOpciones = modOpciones.Trim() & StrDup(200 - Len(modOpciones.Trim()), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If

        ' Must run before Exhibe_chkOpciones, or the ctrlChk entries are still Nothing.
        Call Crea_controles()
        Call Exhibe_chkOpciones()

        Me.sbaPrincipal.Panels(0).Text = modClaveLicencia
        Me.sbaPrincipal.Panels(1).Text = modNombreEmpresa
        Me.sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        Me.sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso


        Me.sbaPrincipal.Panels(4).Text = modSvrSql
        Me.sbaPrincipal.Panels(5).Text = mLicpc

        '// Autoajustar si es de titulo o de sub menu
        Dim oResizeForm As New claseResizeForm
        ' mWidht and mHeight give the target size, and centring runs afterwards so the position
        ' uses the resized dimensions.
        oResizeForm.ResizeForm(Me, mWidht, mHeight)
        Me.CenterToScreen()


        '// Logo
        Dim oLogoSierra As claseLogoSierra
        oLogoSierra = New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()

        '// Logo image
        Try
            ' If the logo getter throws, the assignment is skipped and the picture box keeps its
            ' current image.
            Me.PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception

        End Try
        '// icono
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception

        End Try


    End Sub

    Private Sub Cargar_VectorOpciones()

        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked = True Then
                ' The Mid statement overwrites one character in place, so positions after
                ' intMaxOpc keep whatever was loaded.
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If

        Next intJ

    End Sub
    Private Sub Exhibe_chkOpciones()

        For intJ = 1 To intMaxOpc
            ' Any character other than "1", including the "0" padding, leaves the box unticked.
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next intJ

    End Sub
    Private Sub Crea_controles()

        ctrlChk(1) = chk01
        ctrlChk(2) = chk02
        ctrlChk(3) = chk03

    End Sub

    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click

        ' Only ticks the boxes; nothing is stored until Guardar.
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next intJ

    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click

        Call Cargar_VectorOpciones()
        ' Closing the form any other way leaves modOpciones unchanged.
        modOpciones = strVectorOpciones
        Me.Close()

    End Sub

End Class
