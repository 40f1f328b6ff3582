Imports System.Data.SqlClient

''' <summary>
''' Shows the first 58 characters of the shared string modOpciones as check boxes and writes the
''' ticks back as "1" or "0". Load pads the string to 200 characters and wires the boxes into
''' ctrlChk before reading the string into them. Autoriza only changes the boxes, and Guardar copies
''' them into the string and closes the form. Every step works on the form-level strVectorOpciones,
''' so nothing reaches modOpciones before Guardar.
''' </summary>
Public Class frmSeg_OpcionesPOL
    Dim claExhibeLogo As New claseExhibeLogo
    Dim bolExisteRegistro, bolError As Boolean, Respuesta
    Dim intI, intAno, intSistema, intMensaje As Integer
    Dim strVectorAnos, strAnos As String, strTemporal As String, strSistema, strUsuarioSistema As String
    Dim strVectorOpciones, strOpciones As String
    Dim strNombre As String
    Dim strDatos As String
    Dim intJ As Integer
    ''' <summary>
    ''' Sets both the array size and the bounds of every loop. Raising it needs a matching chkNN box
    ''' and an assignment in Crea_controles, or the loops hit a Nothing slot.
    ''' </summary>
    Dim intMaxOpc As Integer = 58
    ''' <summary>
    ''' Slots 1 to 58 match the string positions. Slot 0 stays empty.
    ''' </summary>
    Dim ctrlChk(intMaxOpc) As CheckBox

    Private Sub frmSeg_OpcionesPOL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strSistema = "32"
        strUsuarioSistema = modClaveUsuario + strSistema
        ' Pads with zeros to exactly 200 characters, so "101" becomes "101" followed by 197 zeros.
        ' The trimmed value must be at most 200 characters long, or StrDup is given a negative
        ' count.
        strVectorOpciones = (modOpciones.Trim + StrDup(200 - Len(modOpciones.Trim), "0"))
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If
        ' Must run before Exhibe_chkOpciones, which reads through ctrlChk.
        Crea_controles()
        Exhibe_chkOpciones()
        ' Needs at least six panels in sbaPrincipal.
        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso
        sbaPrincipal.Panels(4).Text = modSvrSql
        sbaPrincipal.Panels(5).Text = mLicpc

        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight)

        ' Runs after the resize, so the form is centred at its final size.
        CenterToScreen()

        '---Evalua presencia de logo en la BD y lo carga si lo encuentra---
        Dim oLogoSierra As New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' If no logo can be loaded, the empty Catch leaves the picture as it is and the form still
        ' opens. The icon below is handled the same way.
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
                ' The Mid$ statement overwrites one character in place, so the string keeps its
                ' length of 200. Positions 1 to 58 always exist because of the padding in Load.
                Mid$(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid$(strVectorOpciones, intJ, 1) = "0"
            End If
        Next
    End Sub

    Private Sub Exhibe_chkOpciones()
        For intJ = 1 To intMaxOpc
            ' Only "1" ticks a box. Any other character, such as "2" or a space, shows it
            ' unticked, and the next save writes it back as "0".
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next
    End Sub

    Private Sub Crea_controles()
        ' Box chkNN always maps to character NN of the string, whatever group it sits in on
        ' screen. Renumbering a box moves which saved character it controls.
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
        ctrlChk(38) = chk38
        ctrlChk(39) = chk39
        ctrlChk(40) = chk40
        ctrlChk(41) = chk41
        ctrlChk(42) = chk42
        ctrlChk(43) = chk43
        ctrlChk(44) = chk44
        ctrlChk(45) = chk45
        ctrlChk(46) = chk46
        ctrlChk(47) = chk47
        ctrlChk(48) = chk48
        ctrlChk(49) = chk49
        ctrlChk(50) = chk50
        ctrlChk(51) = chk51
        ctrlChk(52) = chk52
        ctrlChk(53) = chk53
        ctrlChk(54) = chk54
        ctrlChk(55) = chk55
        ctrlChk(56) = chk56
        ctrlChk(57) = chk57
        ctrlChk(58) = chk58
    End Sub
 
    ''' <summary>
    ''' Ticks every box but saves nothing until Guardar is pressed.
    ''' </summary>
    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click
        For intJ = 1 To intMaxOpc
            ctrlChk(intJ).Checked = True
        Next
    End Sub

    ''' <summary>
    ''' Only this button copies the ticks back to modOpciones. Characters after position 58 are kept
    ''' as loaded.
    ''' </summary>
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        Me.Cargar_VectorOpciones()
        ' Stores the full 200-character string, so the padding zeros become part of modOpciones
        ' even if the loaded value was shorter.
        modOpciones = strVectorOpciones
        ' Closing the form any other way drops the unsaved ticks.
        Me.Close()
    End Sub

End Class
