Option Explicit On

Imports System.Drawing
Imports System.Data.SqlClient
Imports System.io
Imports System.IO.Directory
Imports System.text
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Win32
Imports ClsLibFuncionesGlobales

Public Class frmSeg_OpcionesPre
    Inherits System.Windows.Forms.Form

    '*************************************************************************************************************
    'PROPOSITO: Formulario para que el ADMINISTRADOR DEL SISTEMA autorice o denegue las opciones 
    '           del sistema    
    '*************************************************************************************************************

    Dim claExhibeLogo As New claseExhibeLogo

    Dim bolExisteRegistro, bolError As Boolean
    Dim Respuesta As Object
    Dim intI, intAno, intSistema, intMensaje As Integer
    Dim strVectorAnos, strAnos, strTemporal As String
    Dim strSistema, strUsuarioSistema, strVectorOpciones, strOpciones, strNombre, strDatos As String
    Dim intJ As Integer

    Dim intMaxOpc As Integer = 32     'Numero de opciones que tiene el modulo
    ''' <summary>
    ''' Slot 0 is never used, so slots 1 to 32 line up with the 1-based positions that Mid uses on
    ''' the option string.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox

    Private Sub frmSeg_OpcionesPre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Sistema
        strSistema = "16" 'Seguridad

        'Constinuye la clave del usuario normal y la clave con la que se cifran los datos técnicos
        'y el vector que identifica el grupo de opciones que regirán al usuario normal.
        strUsuarioSistema = modClaveUsuario & strSistema

        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")

        'Busca si el vector existe
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If

        ' Must run before Exhibe_chkOpciones, which reads ctrlChk and would hit empty slots
        ' otherwise.
        Crea_controles()
        'Exhibe las opciones del grupo
        Exhibe_chkOpciones()

        sbaPrincipal.Panels().Item(0).Text = modClaveLicencia
        sbaPrincipal.Panels().Item(1).Text = modNombreEmpresa
        sbaPrincipal.Panels().Item(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels().Item(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels().Item(4).Text = modSvrSql
        sbaPrincipal.Panels().Item(5).Text = mLicpc

        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight)

        Me.CenterToScreen()

        Dim oLogoSierra As claseLogoSierra
        oLogoSierra = New GalbeNo.claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' A missing logo or icon is ignored so the form still opens.
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try

    End Sub

    Private Sub Cargar_VectorOpciones()
        'Establece el vector de las opciones
        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next
    End Sub

    Private Sub Exhibe_chkOpciones()
        'Exhibe el estado de las opciones
        For intJ = 1 To intMaxOpc
            ' Any character other than "1", including a pad "0", shows the option as denied.
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next
    End Sub

    Private Sub Crea_controles()
        'Crea los indexadores para el arreglo de controles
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
    End Sub

    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        'Pasa todas las opciones al grupo
        For intJ = 1 To intMaxOpc
            ' Only ticks the boxes. Nothing is stored until Guardar is pressed.
            ctrlChk(intJ).Checked = True
        Next
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Cargar_VectorOpciones()
        ' Changes reach modOpciones only through this button. Closing the form any other way
        ' leaves the shared value untouched.
        modOpciones = strVectorOpciones
        Me.Close()
    End Sub

End Class
