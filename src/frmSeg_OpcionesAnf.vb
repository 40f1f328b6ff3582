' Lets the user grant or revoke up to 24 options, which are kept as a 200-character string of
' "1"/"0" flags in the shared modOpciones value. On load, the string is padded with "0" to 200
' characters, the 24 checkboxes are placed in a 1-based array, and each checkbox is set from the
' character at its position. Crea_controles must run before Exhibe_chkOpciones, because the array
' holds nothing until then. Saving copies the checkbox states back into the string and writes it
' to modOpciones, so closing the form any other way leaves modOpciones unchanged.
#Region "Imports"
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
#End Region

Public Class frmSeg_OpcionesAnf

#Region "Declaraciones"
    Private claExhibeLogo As New claseExhibeLogo
    Private bolExisteRegistro As Boolean
    Private bolError As Boolean
    Private Respuesta As Object
    Private intI As Integer
    Private intAno As Integer
    Private intSistema As Integer
    Private intMensaje As Integer
    Private strVectorAnos As String
    Private strAnos As String
    Private strTemporal As String
    Private strSistema As String
    Private strUsuarioSistema As String
    Private strVectorOpciones As String
    Private strOpciones As String
    Private strNombre As String
    Private strDatos As String
    Private intJ As Integer
    ''' <summary>
    ''' Sets the number of checkboxes. Index 0 of ctrlChk is left empty so that each array index
    ''' matches the 1-based Mid position of its flag.
    ''' </summary>
    Private intMaxOpc As Integer = 24
    Private ctrlChk(intMaxOpc) As CheckBox
#End Region

    Private Sub frmSeg_OpcionesAnf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '//Elementos del sistema.
        strSistema = "09"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' Padding keeps the working string at exactly 200 characters, so the Mid writes at
        ' positions 1 to 24 never fall past its end. The trimmed modOpciones is expected to be at
        ' most 200 characters, since StrDup does not accept a negative count.
        strVectorOpciones = modOpciones.Trim & StrDup((200 - Len(modOpciones.Trim)), "0")

        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If

        Crea_controles()
        Exhibe_chkOpciones()

        '//Barra de estado.
        With sbaPrincipal
            .Panels.Item(0).Text = modClaveLicencia
            .Panels.Item(1).Text = modNombreEmpresa
            .Panels.Item(2).Text = modClaveUsuarioAcceso
            .Panels.Item(3).Text = modNombreUsuarioAcceso
            .Panels.Item(4).Text = modSvrSql
            .Panels.Item(5).Text = mLicpc
        End With

        Dim oResizeForm As New claseResizeForm

        With oResizeForm
            .ResizeForm(Me, mWidht, mHeight)
        End With
        ' Centering comes after the resize, so it uses the form's final size.
        Me.CenterToScreen()

        Dim oLogoSierra As New claseLogoSierra

        '//Cargar el logo desde la clase.
        With oLogoSierra
            .clase_ExhibeLogo()
        End With


        '//El siguiente evento toma el logo de la clase.
        Try
            ' Any exception here is swallowed, so the form still opens without the logo or the
            ' icon.
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try

        '//El siguiente evento toma el icono de la clase.
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try

    End Sub
    Private Sub Cargar_VectorOpciones()

        For intJ = 1 To intMaxOpc

            If ctrlChk(intJ).Checked = True Then
                ' The Mid statement replaces one character in place, so positions 25 to 200 keep
                ' whatever flags they already held.
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If

        Next

    End Sub
    Private Sub Exhibe_chkOpciones()

        For intJ = 1 To intMaxOpc
            ' Any character other than "1" leaves the box unchecked; for example, a string
            ' starting "0100" checks only chk02 among the first four.
            If (Mid(strVectorOpciones, intJ, 1)) = "1" Then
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

    End Sub

    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        '//Marcar todas las opciones como autorizadas.
        For intJ = 1 To intMaxOpc
            ' This only changes the checkboxes; nothing is stored until Guardar is pressed.
            ctrlChk(intJ).Checked = True
        Next

    End Sub
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        '//Guardar el vector de opciones.
        Cargar_VectorOpciones()
        modOpciones = strVectorOpciones
        Me.Close()

    End Sub
End Class
