' Lets the user edit a shared string of '0'/'1' option flags through thirteen checkboxes. On load
' it pads modOpciones with '0' characters to 200, binds the checkboxes into an array, and ticks
' each box whose position holds '1'. Save writes the box states back into positions 1 to 13 and
' publishes the string to modOpciones before closing.
Option Explicit On 
Option Strict Off

Imports System.Data.SqlClient

Public Class frmSeg_OpcionesIde
    Dim claExhibeLogo As New claseExhibeLogo()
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
    Dim intMaxOpc As Integer = 13
    ''' <summary>
    ''' Indices run 0 to 13; slot 0 stays unused so slot n matches chk0n and string position n.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox
    
    Private Sub frmSeg_OpcionesIde_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "24"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' Example: "101" becomes "101" followed by 197 zeros, so every Mid position read later
        ' exists.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")

        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, ("0"))
        End If

        ' Must run before Exhibe_chkOpciones, since array slots stay Nothing until filled here.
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
        Dim oLogoSierra As claseLogoSierra
        oLogoSierra = New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' A failure loading the logo image or icon is swallowed, so the form still opens.
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try
        Try
            Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Cargar_VectorOpciones()

        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked = True Then
                ' The Mid statement overwrites one character in place; positions 14 to 200 keep
                ' what modOpciones held.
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
    End Sub

    ''' <summary>
    ''' Only ticks the boxes; the flags change only when Save is clicked.
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Cargar_VectorOpciones()
        ' The shared modOpciones changes only on this path; closing the form any other way leaves
        ' it untouched.
        modOpciones = strVectorOpciones

        Close()


    End Sub
End Class
