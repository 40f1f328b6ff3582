' Lets the user edit a string of option flags held in modOpciones, where each of the first 37
' characters is "1" or "0" and drives one checkbox. On load the string is padded to 200
' characters, the checkboxes are gathered into an array and set from it, and the status bar, size,
' position, logo and icon are filled in. Saving copies the checkbox states back into the string
' and stores it in modOpciones, and closing any other way leaves modOpciones untouched.
Option Strict Off
Option Explicit On 
Imports dllActualizaSsDat.modgeneral
Imports ControlTextBoxEntero
Imports ControlTextBoxString
Imports System.Data.SqlClient

Public Class frmSeg_OpcionesOrd
    Inherits System.Windows.Forms.Form
    Dim claExhibeLogo As New claseExhibeLogo
    Dim bolExisteRegistro As Boolean
    Dim bolError As Boolean
    Dim Respuesta As Object
    Dim intI, intAno, intSistema, intMensaje As Integer
    Dim strVectorAnos, strAnos, strTemporal As String
    Dim strSistema, strUsuarioSistema As String
    Dim strVectorOpciones, strOpciones, strNombre, strDatos As String
    Private intJ As Integer
    ''' <summary>
    ''' Index 0 is never used.
    ''' </summary>
    Private intMaxOpc As Integer = 37
    ''' <summary>
    ''' Holds 38 slots, 0 through 37, so checkbox n sits at index n and matches character n of the
    ''' flags string.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As System.Windows.Forms.CheckBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub frmSeg_OpcionesOrd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oResizeForm As claseResizeForm
        Dim oLogoSierra As claseLogoSierra

        strSistema = "13"
        ' The user key with the system number appended, so a key of "ABC" gives "ABC13".
        strUsuarioSistema = modClaveUsuario & strSistema

        ' Pads with zeros to 200 characters, so for "101" checkboxes 1 and 3 come up checked and
        ' all the others unchecked.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If

        ' Must run before Exhibe_chkOpciones, which reads ctrlChk and would find empty slots
        ' otherwise.
        Crea_controles()
        Exhibe_chkOpciones()

        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels(4).Text = modSvrSql
        sbaPrincipal.Panels(5).Text = mLicpc

        oResizeForm = New claseResizeForm

        oResizeForm.ResizeForm(Me, mWidht, mHeight)

        'Centra el formulario en el centro de la pantalla independientemente de la resolución usada
        Me.CenterToScreen()

        oLogoSierra = New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()

        'carga icono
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
    ''' Mid overwrites one character in place, so the string keeps its 200-character length and
    ''' characters 38 to 200 pass through unchanged.
    ''' </summary>
    Private Sub Cargar_VectorOpciones()
        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked = True Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next intJ
    End Sub
    ''' <summary>
    ''' Any character other than "1" leaves its checkbox clear.
    ''' </summary>
    Private Sub Exhibe_chkOpciones()
        For intJ = 1 To intMaxOpc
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
        ctrlChk(34) = chk34
        ctrlChk(35) = chk35
        ctrlChk(36) = chk36
        ctrlChk(37) = chk37
    End Sub

    ''' <summary>
    ''' Only ticks the boxes; nothing is stored until Guardar is pressed.
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next intJ
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Cargar_VectorOpciones()

        ' Stores the whole 200-character string, not just the 37 edited flags.
        modOpciones = strVectorOpciones
        Me.Close()
    End Sub

End Class
