''' <summary>
''' Lets the user toggle three option flags and writes them back into the global modOpciones string
''' of '0'/'1' characters. On load, the string is padded with '0' to 200 characters, and its first
''' three characters set the checkboxes chk01 to chk03. The save button reads the checkboxes back
''' into those positions and closes the form. Every other position is carried through unchanged.
''' </summary>
Public Class frmSeg_OpcionesSol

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

	Dim intJ As Integer
	Dim intMaxOpc As Integer = 3
	''' <summary>
	''' Declares slots 0 to 3; slot 0 is never filled, so each index equals its character position
	''' in the flag string.
	''' </summary>
	Dim ctrlChk(intMaxOpc) As CheckBox

	Private Sub frmSeg_OpcionesSol_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

		strSistema = "37"
		strUsuarioSistema = modClaveUsuario & strSistema

		'Inicializa vector global de opciones
		strVectorOpciones = modOpciones.Trim & Microsoft.VisualBasic.StrDup(200 - Len(modOpciones.Trim), "0")
		If strVectorOpciones = "" Then
			strVectorOpciones = Microsoft.VisualBasic.StrDup(200, "0")
		End If

		' Must run before Exhibe_chkOpciones, since the array slots stay Nothing until filled.
		Call Crea_controles()
		Call Exhibe_chkOpciones()

		sbaPrincipal.Panels(0).Text = modClaveLicencia
		sbaPrincipal.Panels(1).Text = modNombreEmpresa
		sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
		sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
		sbaPrincipal.Panels(4).Text = modSvrSql
		sbaPrincipal.Panels(5).Text = mLicpc

		Dim oResizeForm As New claseResizeForm
		oResizeForm.ResizeForm(Me, mWidht, mHeight)

		Me.CenterToScreen()
		Dim oLogoSierra As New claseLogoSierra
		Call oLogoSierra.clase_ExhibeLogo()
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

		For intJ = 1 To intMaxOpc
			If ctrlChk(intJ).Checked = True Then
				' The Mid statement overwrites one character in place, keeping the string length
				' at 200.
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

		ctrlChk(1) = Me.chk01
		ctrlChk(2) = Me.chk02
		ctrlChk(3) = Me.chk03

	End Sub

	Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click

		For intJ = 1 To intMaxOpc
			' Only ticks the boxes; nothing reaches modOpciones until the save button is clicked.
			ctrlChk(intJ).Checked = True
		Next

	End Sub

	Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click

		Call Cargar_VectorOpciones()
		' The global changes only here, so closing the form any other way discards the edits.
		modOpciones = strVectorOpciones
		Me.Close()

	End Sub
End Class
