''' <summary>
''' Edits a string of '0'/'1' option flags through 41 check boxes. On load, the shared option string
''' is padded with zeros to 200 characters, the boxes are bound to array slots 1 to 41, and each box
''' is checked when the character at its slot number is "1". Saving writes the box states back into
''' positions 1 to 41 and stores the whole string in the shared value before closing. The auditing
''' box depends on position 29 of a separate authorization string.
''' </summary>
Public Class frmSeg_OpcionesPru

    Dim claExhibeLogo As New claseExhibeLogo

#Region "Declaracion de variables"

    Private bolExisteRegistro As Boolean
    Private bolError As Boolean
    Private Respuesta As Object

    Private intI As Integer
    Private intAno As Integer
    Private intSistema As Integer
    Private intMensaje As Integer

    Private strVectorAnos, strAnos, strTemporal As String
    Private strSistema As String
    Private strUsuarioSistema As String

    Private strVectorOpciones, strOpciones, strNombre, strDatos As String
    Private intJ As Integer

    ''' <summary>
    ''' Index 0 is never used.
    ''' </summary>
    Private intMaxOpc As Integer = 41
    ''' <summary>
    ''' Upper bound intMaxOpc gives slots 0 to 41, so slot i lines up with character i of the option
    ''' string.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As System.Windows.Forms.CheckBox

#End Region

    Private Sub frmSeg_OpcionesPru_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "11"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' A trimmed value of 12 characters gets 188 zeros, so every later Mid call on positions 1
        ' to 41 finds a character.
        strVectorOpciones = modOpciones.Trim() & StrDup(200 - Len(modOpciones.Trim()), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If
        ' Slots stay Nothing until Crea_controles fills them, so it must run before
        ' Exhibe_chkOpciones reads them.
        Crea_controles()
        Exhibe_chkOpciones()

        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels(4).Text = modSvrSql
        sbaPrincipal.Panels(5).Text = mLicpc

        'desactivacion de auditoria
        If Mid(modAutorizaciones, 29, 1) = "0" Then
            chkAud.Enabled = False
        End If

        Dim oResizeForm As New claseResizeForm
        Call oResizeForm.ResizeForm(Me, mWidht, mHeight)
        Me.CenterToScreen()

        Dim oLogoSierra As New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()

        ' A missing logo or icon is ignored so the form still opens.
        Try
            Me.PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception

        End Try

        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Mid statement replaces one character in place, so the string keeps its length and
    ''' positions 42 to 200 keep their loaded values.
    ''' </summary>
    Private Sub Cargar_VectorOpciones()
        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next
    End Sub

    Private Sub Exhibe_chkOpciones()
        For intJ = 1 To intMaxOpc
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' The slot number is the string position each box controls, so reordering these lines would
    ''' move stored permissions to other boxes.
    ''' </summary>
    Private Sub Crea_controles()
        ctrlChk(1) = chkAltMp
        ctrlChk(2) = chkAltMo
        ctrlChk(3) = chkAltEq
        ctrlChk(4) = chkAltBas
        ctrlChk(5) = chkAltRec
        ctrlChk(6) = chkAltPv
        ctrlChk(7) = chkAltGpo
        ctrlChk(8) = chkAltSel
        ctrlChk(9) = chkAltIva

        ctrlChk(10) = chkRepInsMp
        ctrlChk(11) = chkRepInsMo
        ctrlChk(12) = chkRepInsEq
        ctrlChk(13) = chkRepBasAna
        ctrlChk(14) = chkRepBasRes
        ctrlChk(15) = chkRepAnaBas
        ctrlChk(16) = chkRepRecAna
        ctrlChk(17) = chkRepRecAnaCto
        ctrlChk(18) = chkRepRecCuAna
        ctrlChk(19) = chkRepRecCuRes
        ctrlChk(20) = chkRepRecCd
        ctrlChk(21) = chkRepRecAm
        ctrlChk(22) = chkRepRecPv
        ctrlChk(23) = chkRepRecSp
        ctrlChk(24) = chkRepRecAr
        ctrlChk(25) = chkRepRecRv
        ctrlChk(26) = chkRepRecPlu
        ctrlChk(27) = chkRepPluSinRec
        ctrlChk(28) = chkRepGpo
        ctrlChk(29) = chkRepSel
        ctrlChk(30) = chkRepIva

        ctrlChk(31) = chkManPar
        ctrlChk(32) = chkManSi
        ctrlChk(33) = chkManSb
        ctrlChk(34) = chkManMv
        ctrlChk(35) = chkModTip
        ctrlChk(36) = chkManAp
        ctrlChk(37) = chkConsultarSeguridad
        ctrlChk(38) = chkBorrarSeguridad
        ctrlChk(39) = chkAnosAnteriores
        ctrlChk(40) = chkAltDupRec
        ctrlChk(41) = chkAud


    End Sub


    ''' <summary>
    ''' The full 200-character string is stored, including positions no box edits.
    ''' </summary>
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Call Cargar_VectorOpciones()
        modOpciones = strVectorOpciones
        Close()
    End Sub

    ''' <summary>
    ''' Only the boxes change here; nothing is stored until Guardar. Slot 41, the auditing box,
    ''' stays unchecked when position 29 of the authorization string is "0".
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
            If intJ = 41 Then
                If Mid(modAutorizaciones, 29, 1) = "0" Then
                    ctrlChk(intJ).Checked = False
                End If
            End If
        Next


    End Sub
End Class
