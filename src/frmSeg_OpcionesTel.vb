' Lets the user edit a 200-character string of "0"/"1" flags whose first eight positions map to
' checkboxes chk01 to chk08. On load, the shared modOpciones value is trimmed and padded with "0"
' into strVectorOpciones, and the checkboxes are linked and then set from it. Saving writes the
' box states back into the same string, copies it to modOpciones and closes the form.
#Region "Imports"
Imports ctrEntradaDatos.EntradaDatos
Imports System
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Windows.Forms.Form

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
#End Region

Public Class frmSeg_OpcionesTel
    Private claExhibeLogo As New claseExhibeLogo

    Private bolExisteRegistro As Boolean   'Determina si el cliente fue encontrado
    Private bolError As Boolean            'Determina si hubo un error al buscar un cliente
    Private Respuesta As Object            'Respuesta del mensaje

    Private intI As Integer
    Private intAno As Integer
    Private intSistema As Integer
    Private intMensaje As Integer           'Respuesta al mensaje emergente

    Private strVectorAnos As String            'Vector de capas autorizados para este usuario.
    Private strAnos As String

    Private strTemporal As String            'String temporal de uso general

    Private strSistema As String
    Private strUsuarioSistema As String
    Private strVectorOpciones As String
    Private strOpciones As String
    Private strNombre As String
    Private strDatos As String
    Private intJ As Integer

    Private intMaxOpc As Integer = 8             'Máximo de opciones del sistema
    ''' <summary>
    ''' Holds intMaxOpc + 1 = 9 slots; slot 0 stays empty so that index intJ matches the 1-based
    ''' character position used by Mid.
    ''' </summary>
    Private ctrlChk(intMaxOpc) As CheckBox     'Matriz de controles tipo checkBox

    Private Sub frmSeg_OpcionesTel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "37"

        'Clave de usuario y sistema a autorizar:
        strUsuarioSistema = modClaveUsuario & strSistema

        ' Pads to exactly 200 characters: "101" becomes "101" followed by 197 zeros. The trimmed
        ' modOpciones must be no longer than 200 characters, because a negative count passed to
        ' StrDup raises an error.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If

        ' The boxes must be linked into ctrlChk before Exhibe_chkOpciones reads them.
        Crea_controles()
        Exhibe_chkOpciones()

        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels(4).Text = modSvrSql
        sbaPrincipal.Panels(5).Text = mLicpc

        'Exhibe logo marca de agua
        Dim oResizeForm As New GalbeNo.claseResizeForm
        ' Scales the form to the shared mWidht/mHeight before centering it.
        oResizeForm.ResizeForm(Me, mWidht, mHeight)
        Me.CenterToScreen()

        Dim oLogoSierra As New GalbeNo.claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' If the logo image or icon can't be obtained, the error is ignored and the form keeps its
        ' current one.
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
        'El arreglo ctrlChk indica si las casillas están checadas

        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked Then
                ' The Mid statement replaces one character in place, so positions 9 to 200 keep
                ' their loaded values.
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
    End Sub

    ''' <summary>
    ''' Only ticks the boxes; nothing is stored until Guardar is pressed.
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click 'Autoriza todas las opciones del sistema
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Cargar_VectorOpciones()
        ' Closing the form any other way leaves modOpciones unchanged.
        modOpciones = strVectorOpciones
        Me.Close()
    End Sub

End Class
