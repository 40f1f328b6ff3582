Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form

    '============================================================================= SISTEMAS
    ' El índice de cada sistema es su posición en las autorizaciones del usuario y su espacio de
    ' 4 caracteres en el vector de años (frmSeg_AnoOperacion); con dos dígitos es su código en
    ' SegOpciones. Los índices 41 a 44 no tienen controles.
    Private Sub Crea_controles()
        ' Systems are 1 to 47; index 0 of each array is never bound to a control.
        intMaxSistemas = 47
        ' The three arrays are parallel: check box, options button and pending options text of one
        ' system share an index.
        ReDim ctrlSis(intMaxSistemas)
        ReDim ctrlOpc(intMaxSistemas)
        ReDim strOpc(intMaxSistemas)
        ctrlSis(1) = chkCNT : ctrlOpc(1) = btnCNT
        ctrlSis(2) = chkCHP : ctrlOpc(2) = btnCHP
        ctrlSis(3) = chkCXC : ctrlOpc(3) = btnCXC
        ctrlSis(4) = chkCXP : ctrlOpc(4) = btnCXP
        ctrlSis(5) = chkCBA : ctrlOpc(5) = btnCBA
        ctrlSis(6) = chkNOM : ctrlOpc(6) = btnNOM
        ctrlSis(7) = chkEyS : ctrlOpc(7) = btnEyS
        ctrlSis(8) = chkACT : ctrlOpc(8) = btnACT
        ctrlSis(9) = chkAFI : ctrlOpc(9) = btnAFI
        ctrlSis(10) = chkBRA : ctrlOpc(10) = btnBRA
        ctrlSis(11) = chkPRU : ctrlOpc(11) = btnPRU
        ctrlSis(12) = chkCOM : ctrlOpc(12) = btnCOM
        ctrlSis(13) = chkORD : ctrlOpc(13) = btnORD
        ctrlSis(14) = chkINV : ctrlOpc(14) = btnINV
        ctrlSis(15) = chkIAR : ctrlOpc(15) = btnIAR
        ctrlSis(16) = chkPRE : ctrlOpc(16) = btnPRE
        ctrlSis(17) = chkANV : ctrlOpc(17) = btnANV
        ctrlSis(18) = chkVIP : ctrlOpc(18) = btnVIP
        ctrlSis(19) = chkFAC : ctrlOpc(19) = btnFAC
        ctrlSis(20) = chkRFC : ctrlOpc(20) = btnRFC
        ctrlSis(21) = chkCSD : ctrlOpc(21) = btnCSD
        ctrlSis(22) = chkPDP : ctrlOpc(22) = btnPDP
        ctrlSis(23) = chkANR : ctrlOpc(23) = btnANR
        ctrlSis(24) = chkIDE : ctrlOpc(24) = btnIDE
        ctrlSis(25) = chkPOS : ctrlOpc(25) = btnPOS
        ctrlSis(26) = chkSEG : ctrlOpc(26) = btnSEG
        ctrlSis(27) = chkCNR : ctrlOpc(27) = btnCNR
        ctrlSis(28) = chkCER : ctrlOpc(28) = btnCER
        ctrlSis(29) = chkAUD : ctrlOpc(29) = btnAUD
        ctrlSis(30) = chkAvt : ctrlOpc(30) = btnAvt
        ctrlSis(31) = chkBak : ctrlOpc(31) = btnBak
        ctrlSis(32) = chkPOL : ctrlOpc(32) = btnPOL
        ctrlSis(33) = chkDot : ctrlOpc(33) = btnDot
        ctrlSis(34) = chkBkz : ctrlOpc(34) = btnBkz
        ctrlSis(35) = chk35 : ctrlOpc(35) = btn35
        ctrlSis(36) = chk36 : ctrlOpc(36) = btn36
        ctrlSis(37) = chkTel : ctrlOpc(37) = btnTel
        ctrlSis(38) = chkVen : ctrlOpc(38) = btnVen
        ctrlSis(39) = chkLic : ctrlOpc(39) = btnLic
        ctrlSis(40) = chkSol : ctrlOpc(40) = btnSol
        ' Indexes 41 to 44 stay Nothing, and every loop over ctrlSis or ctrlOpc skips Nothing
        ' entries.
        ctrlSis(45) = chkPdv : ctrlOpc(45) = btnPdv
        ctrlSis(46) = chkCrt : ctrlOpc(46) = btnCrt
        ctrlSis(47) = chkRec : ctrlOpc(47) = btnRec
        For intJ = 1 To intMaxSistemas
            ' All options buttons share one handler, which finds the system by the button's
            ' position in ctrlOpc.
            If ctrlOpc(intJ) IsNot Nothing Then AddHandler ctrlOpc(intJ).Click, AddressOf Opciones_Click
        Next
    End Sub

    ' La pantalla de opciones de cada sistema; Nothing si el sistema no tiene opciones por autorizar
    Private Function Forma_Opciones(ByVal intSistema As Integer) As Form
        ' Only these 15 systems have an options form; every other index returns Nothing.
        Select Case intSistema
            Case 9 : Return New frmSeg_OpcionesAnf
            Case 11 : Return New frmSeg_OpcionesPru
            Case 13 : Return New frmSeg_OpcionesOrd
            Case 14 : Return New frmSeg_OpcionesInv
            Case 16 : Return New frmSeg_OpcionesPre
            Case 18 : Return New frmSeg_OpcionesVip
            Case 20 : Return New frmSeg_OpcionesRFC
            Case 22 : Return New frmSeg_OpcionesPdp
            Case 24 : Return New frmSeg_OpcionesIde
            Case 32 : Return New frmSeg_OpcionesPOL
            Case 37 : Return New frmSeg_OpcionesTel
            Case 38 : Return New frmSeg_OpcionesVEN
            Case 39 : Return New FRMSeg_OpcionesLIC
            Case 40 : Return New frmSeg_OpcionesSol
            Case 45 : Return New frmSeg_OpcionesPDV
        End Select
        Return Nothing
    End Function

    Private Sub Opciones_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The button's index is its system number; btnINV sits at 14, so frmSeg_OpcionesInv opens.
        Dim intSistema As Integer = Array.IndexOf(ctrlOpc, sender)
        Dim frmOpciones As Form = Forma_Opciones(intSistema)
        If frmOpciones Is Nothing Then
            MessageBox.Show("El sistema " & ctrlSis(intSistema).Text.Trim & " no tiene opciones por autorizar.", "Opciones", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The options form works through modClaveUsuario and modOpciones: strOpc is copied in
        ' before the dialog and the edited text copied back after it.
        modClaveUsuario = txtClaveUsuario.Text.Trim
        modOpciones = strOpc(intSistema)
        frmOpciones.ShowDialog()
        frmOpciones.Dispose()
        ' The change stays in memory until Guardar writes it to SegOpciones.
        strOpc(intSistema) = modOpciones
    End Sub

    Private Sub Exhibe_Sistemas()
        For intJ = 1 To intMaxSistemas
            ' Character intJ of the authorizations string belongs to system intJ; "101" checks
            ' systems 1 and 3, and positions past the end give "" and stay unchecked.
            If ctrlSis(intJ) IsNot Nothing Then ctrlSis(intJ).Checked = Mid(strAutorizacionesUsuario, intJ, 1) = "1"
        Next
    End Sub

    Private Sub Cargar_Sistemas()
        ' Starting from 47 zeros makes every position exist, since the Mid statement only replaces
        ' characters and never lengthens the string; positions 41 to 44 stay "0".
        strAutorizacionesUsuario = StrDup(intMaxSistemas, "0")
        For intJ = 1 To intMaxSistemas
            If ctrlSis(intJ) IsNot Nothing AndAlso ctrlSis(intJ).Checked Then Mid(strAutorizacionesUsuario, intJ, 1) = "1"
        Next
    End Sub

    '============================================================================= AÑO DE OPERACIÓN
    Private Sub AñoOperacionToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AñoOperacionToolStripButton.Click
        ' The year vector is passed to frmSeg_AnoOperacion through modVectorAnos and read back
        ' after it closes, to be saved with Guardar.
        modVectorAnos = strVectorAnos
        frmAnoOperacion = New frmSeg_AnoOperacion
        frmAnoOperacion.ShowDialog()
        frmAnoOperacion.Dispose()
        strVectorAnos = modVectorAnos
    End Sub

    '============================================================================= ZONAS, OFICINAS Y ACTUALIZACIÓN DE SOFTWARE
    ' Zonas: 8 de 3 caracteres; oficinas: 5 de 3 caracteres
    Private Sub Exhibe_ZonOfi()
        ' Slot n starts at character 3(n - 1) + 1, so zone 3 is characters 7 to 9; a short or
        ' empty string gives empty boxes.
        txtZon1.Text = Mid(strZon, 1, 3).Trim : txtZon2.Text = Mid(strZon, 4, 3).Trim
        txtZon3.Text = Mid(strZon, 7, 3).Trim : txtZon4.Text = Mid(strZon, 10, 3).Trim
        txtZon5.Text = Mid(strZon, 13, 3).Trim : txtZon6.Text = Mid(strZon, 16, 3).Trim
        txtZon7.Text = Mid(strZon, 19, 3).Trim : txtZon8.Text = Mid(strZon, 22, 3).Trim
        txtOfi1.Text = Mid(strOfi, 1, 3).Trim : txtOfi2.Text = Mid(strOfi, 4, 3).Trim
        txtOfi3.Text = Mid(strOfi, 7, 3).Trim : txtOfi4.Text = Mid(strOfi, 10, 3).Trim
        txtOfi5.Text = Mid(strOfi, 13, 3).Trim
        Exhibe_Sft()
    End Sub

    Private Sub Cargar_ZonOfi()
        strZon = ""
        For Each txt As TextBox In New TextBox() {txtZon1, txtZon2, txtZon3, txtZon4, txtZon5, txtZon6, txtZon7, txtZon8}
            ' LSet pads or cuts each value to exactly 3 characters, so "12" becomes "12 " and
            ' strZon is always 24 characters and strOfi 15, matching the slots read by
            ' Exhibe_ZonOfi.
            strZon &= LSet(txt.Text.Trim, 3)
        Next
        strOfi = ""
        For Each txt As TextBox In New TextBox() {txtOfi1, txtOfi2, txtOfi3, txtOfi4, txtOfi5}
            strOfi &= LSet(txt.Text.Trim, 3)
        Next
    End Sub

    Private Sub btnActSft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActSft.Click
        ' A becomes I, and any other value becomes A.
        strSft = If(strSft = "A", "I", "A")
        Exhibe_Sft()
    End Sub

    Private Sub Exhibe_Sft()
        ' Any value but I, an empty one read from the database included, is shown and later saved
        ' as A.
        If strSft <> "I" Then strSft = "A"
        btnActSft.Text = strSft
        ToolTip1.SetToolTip(btnActSft, If(strSft = "A", "Actualización de software activa", "Actualización de software inactiva"))
    End Sub

End Class
