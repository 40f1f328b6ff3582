''' <summary>
''' Lets the user choose an operating year from 2000 to 2099 for each of 45 numbered systems, each
''' with its own combo box. On load, the combo boxes are placed in an array indexed by system
''' number, filled with the years, set from a shared fixed-width year string and enabled according
''' to a shared authorization string. Saving checks every box, rebuilds the year string in the same
''' layout, writes it back to the shared variable and closes the form. Crea_controles must run
''' before any other routine, because they all reach the combo boxes through ctrlCmb.
''' </summary>
Public Class frmSeg_AnoOperacion
    Inherits System.Windows.Forms.Form
    Dim claExhibeLogo As New claseExhibeLogo

    Dim bolExisteRegistro, bolError As Boolean
    Dim Respuesta As Object
    Dim intI, intAno, intSistema, intMensaje As Integer
    Dim strVectorAnos, strAnos, strAno, strTemporal, strAutorizaciones As String
    Dim MsgErr(10) As String
    Dim intJ As Integer
    Dim intMaxSistemas As Integer = 45
    ''' <summary>
    ''' Valid indices run from 0 to 45, but every loop starts at 1, so slot 0 is never filled or
    ''' read.
    ''' </summary>
    Dim ctrlCmb(intMaxSistemas) As ComboBox
    Dim strCmb As String
    Private Sub frmSeg_AnoOperacion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        strVectorAnos = Space(200)
        ' Default year for any system whose slot in the year string comes back empty.
        strAno = "2000"

        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso

        Msg_Error()
        ' Must come before Carga_Anos, Exhibe_Anos and Activar_sistemas, which all index ctrlCmb.
        Crea_controles()
        Carga_Anos()
        strVectorAnos = modVectorAnos
        Exhibe_Anos()
        strAutorizaciones = modAutorizaciones
        Activar_sistemas()

        'Establecer la posicion del formulario de acuerdo a la resolucion de pantalla
        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight)
        Me.CenterToScreen()

        Dim oLogoSierra As claseLogoSierra = New claseLogoSierra()
        oLogoSierra.clase_ExhibeLogo()
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try
    End Sub
    Private Function ValidaCampos() As Boolean
        ' Disabled boxes are checked too. The loop stops at the first box that fails, after
        ' clearing the errors on the boxes before it.
        For intJ = 1 To intMaxSistemas
            If ctrlCmb(intJ).Text = "" Then
                Beep()
                ErrorProv.SetError(ctrlCmb(intJ), MsgErr(0))
                Return False
            Else
                ErrorProv.SetError(ctrlCmb(intJ), "")
            End If
            If Not IsNumeric(ctrlCmb(intJ).Text) Then
                Beep()
                ErrorProv.SetError(ctrlCmb(intJ), MsgErr(2))
                Return False
            Else
                ErrorProv.SetError(ctrlCmb(intJ), "")
            End If
        Next
        Return True
    End Function
    Private Sub Carga_Anos()
        intI = 0
        ' Each of the 45 boxes receives the same 100 year strings.
        For intAno = 2000 To 2099
            For intJ = 1 To intMaxSistemas
                ctrlCmb(intJ).Items.Add(intAno.ToString)
            Next
        Next intAno
    End Sub
    Private Sub Exhibe_Anos()
        For intJ = 1 To intMaxSistemas
            ' System n reads four characters starting at position 4(n-1)+1; for example, system 3
            ' reads characters 9 to 12. A slot past the end of the string comes back empty and
            ' gets the default year, but a slot of four spaces is not empty and is shown as is.
            ctrlCmb(intJ).Text = Mid(strVectorAnos, 1 + ((intJ - 1) * 4), 4)
            If ctrlCmb(intJ).Text = "" Then ctrlCmb(intJ).Text = strAno
        Next intJ
    End Sub
    Private Sub Cargar_VectorAnos()
        strVectorAnos = Space(200)
        For intJ = 1 To intMaxSistemas
            ' The Mid statement overwrites in place without changing the string's length, so a
            ' text shorter than four characters leaves the rest of its slot as spaces. System 45
            ' fills characters 177 to 180, and characters 181 to 200 stay blank.
            Mid(strVectorAnos, 1 + ((intJ - 1) * 4), 4) = ctrlCmb(intJ).Text
        Next intJ
    End Sub
    Private Function PreparaStr(ByVal strValor As String) As String
        ' A blank value yields the bare word NULL. Otherwise single quotes are doubled and the
        ' trimmed text is quoted, so O'Neil becomes 'O''Neil'.
        If strValor.Trim = "" Then Return "NULL"
        strValor = Replace(strValor, "'", "''")
        Return "'" & strValor.Trim & "'"
    End Function
    Private Sub Activar_sistemas()
        For intJ = 1 To intMaxSistemas
            ' Character n of the authorization string enables system n only when it is "1"; a
            ' missing character counts as disabled.
            If Mid(strAutorizaciones, intJ, 1) = "1" Then
                ctrlCmb(intJ).Enabled = True
            Else
                ctrlCmb(intJ).Enabled = False
            End If
        Next intJ
    End Sub
    Private Sub Msg_Error()
        MsgErr(0) = "Este campo requiere información"
        MsgErr(1) = "No se permite la comilla"
        MsgErr(2) = "Sólo números"
    End Sub
    Private Sub Crea_controles()
        ' Only the array index ties a box to its four-character slot and its authorization flag,
        ' so the order of these assignments does not matter.
        ctrlCmb(25) = cmbPos
        ctrlCmb(17) = cmbANV
        ctrlCmb(18) = cmbVIP
        ctrlCmb(28) = cmbCer
        ctrlCmb(20) = cmbRFC
        ctrlCmb(27) = cmbCnr
        ctrlCmb(21) = cmbCSD
        ctrlCmb(10) = cmbBra
        ctrlCmb(24) = cmbAJR
        ctrlCmb(30) = cmbAvt
        ctrlCmb(45) = cmbPdv
        ctrlCmb(11) = cmbPRU
        ctrlCmb(14) = cmbINV
        ctrlCmb(12) = cmbCOM
        ctrlCmb(15) = cmbIar
        ctrlCmb(23) = cmbANR
        ctrlCmb(22) = cmbPDP
        ctrlCmb(13) = cmbORD
        ctrlCmb(19) = cmbFAC
        ctrlCmb(16) = cmbPRE
        ctrlCmb(29) = cmbAud
        ctrlCmb(1) = cmbCNT
        ctrlCmb(2) = cmbchp
        ctrlCmb(3) = cmbCXC
        ctrlCmb(4) = cmbCXP
        ctrlCmb(5) = cmbCBA
        ctrlCmb(6) = cmbNOM
        ctrlCmb(8) = cmbACT
        ctrlCmb(9) = cmbAFI
        ctrlCmb(7) = cmbEys
        ctrlCmb(26) = cmbSEG
        ctrlCmb(31) = cmbBak
        ctrlCmb(32) = cmbPol
        ctrlCmb(33) = cmbDot
        ctrlCmb(34) = cmbBkz
        ctrlCmb(35) = cmb35
        ctrlCmb(36) = cmb36
        ctrlCmb(37) = cmbTel
        ctrlCmb(38) = cmbVen
        ctrlCmb(39) = cmbLic
        ctrlCmb(40) = cmbSol
        ctrlCmb(41) = cmb41
        ctrlCmb(42) = cmb42
        ctrlCmb(43) = cmb43
        ctrlCmb(44) = cmb44
    End Sub
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        ' Nothing is written back unless every box passes validation.
        If Not ValidaCampos() Then Exit Sub
        Cargar_VectorAnos()
        modVectorAnos = strVectorAnos
        Me.Close()
    End Sub

    Private Sub ActualizarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActualizarToolStripButton.Click
        Respuesta = MessageBox.Show("¿ Desea actualizar todos los sistemas al " & Today.Year.ToString & " ?" & vbCr & vbCr & "Confirmar...", "Actualizar.", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        If Respuesta = MsgBoxResult.Yes Then
            For intJ = 1 To intMaxSistemas
                ' Every box is set, including disabled ones, and the current year matches only if
                ' it is one of the listed strings from 2000 to 2099.
                ctrlCmb(intJ).SelectedItem = Today.Year.ToString
            Next
        End If
    End Sub
End Class
