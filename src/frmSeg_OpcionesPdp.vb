' Lets the user edit a string of "0"/"1" option flags held in modOpciones by showing its first 33
' characters as checkboxes. On load the string is padded with "0" to 200 characters, the
' checkboxes are gathered into an array, and each box is set from its character. Saving writes the
' boxes back into that string, stores it in modOpciones and closes the form. Closing any other way
' leaves modOpciones unchanged.
Imports System.Windows.Forms.Form

Public Class frmSeg_OpcionesPdp
    Dim claExhibeLogo As New claseExhibeLogo
    Dim bolExisteRegistro, bolError As Boolean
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
    ''' <summary>
    ''' intMaxOpc is both the number of checkboxes and the highest flag position read or written;
    ''' positions after it are never touched.
    ''' </summary>
    Dim intJ As Integer, intMaxOpc As Integer = 33
    ''' <summary>
    ''' Sized 0 to 33, but only indices 1 to 33 are used, so index n matches character n of the
    ''' string.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox

    Private Sub frmSeg_OpcionesPdp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "22"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' For example, "101" becomes "101" followed by 197 zeros, so the loaded boxes are chk01
        ' and chk03 checked and all others clear.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - (Len(modOpciones.Trim)), "0")
        If strVectorOpciones = "" Then strVectorOpciones = StrDup(200, "0")
        ' Must run before Exhibe_chkOpciones, which reads the array and needs it filled.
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
        ' Logo and icon errors are ignored, so the form still opens without them.
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception

        End Try
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The Mid statement replaces single characters in place, so the string keeps its length and
    ''' positions 34 to 200 keep their loaded values.
    ''' </summary>
    Private Sub Cargar_VectorOpciones()
        For intJ = 1 To intMaxOpc ' Longitud del String de Opciones
            If ctrlChk(intJ).Checked = True Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next
    End Sub
    Private Sub Exhibe_chkOpciones()
        For intJ = 1 To intMaxOpc ' Longitud del String de Opciones
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next
    End Sub
    Private Sub Crea_controles()
        ctrlChk(1) = chk01
        ctrlChk(2) = chk02
        ctrlChk(3) = chk03
        ctrlChk(4) = chk04
        ctrlChk(5) = chk05
        ctrlChk(6) = chk06
        ctrlChk(7) = chk07
        ctrlChk(8) = chk08
        ctrlChk(9) = chk09
        ctrlChk(10) = chk10
        ctrlChk(11) = chk11
        ctrlChk(12) = chk12
        ctrlChk(13) = chk13
        ctrlChk(14) = chk14
        ctrlChk(15) = chk15
        ctrlChk(16) = chk16
        ctrlChk(17) = chk17
        ctrlChk(18) = chk18
        ctrlChk(19) = chk19
        ctrlChk(20) = chk20
        ctrlChk(21) = chk21
        ctrlChk(22) = chk22
        ctrlChk(23) = chk23
        ctrlChk(24) = chk24
        ctrlChk(25) = chk25
        ctrlChk(26) = chk26
        ctrlChk(27) = chk27
        ctrlChk(28) = chk28
        ctrlChk(29) = chk29
        ctrlChk(30) = chk30
        ctrlChk(31) = chk31
        ctrlChk(32) = chk32
        ctrlChk(33) = chk33

    End Sub

    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        ' Only checks the boxes. Nothing reaches modOpciones until Guardar is clicked.
        For intJ = 1 To intMaxOpc ' Longitud del String de Opciones
            ctrlChk(intJ).Checked = True
        Next
    End Sub
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Call Cargar_VectorOpciones()
        modOpciones = strVectorOpciones
        Me.Close()
    End Sub
End Class
