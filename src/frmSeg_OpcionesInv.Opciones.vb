' Edits a 200-character string of option flags, one character per position, through a grid of
' checkboxes. On load it copies modOpciones into strVectorOpciones padded with "0", binds each
' checkbox to its position in the ctrlChk array, and sets each box from its character. Saving
' reverses that and writes the string back to modOpciones. Only positions 1 to intMaxOpc and 101
' to 200 are shown or written, so the characters between them pass through unchanged.
' Crea_controles has to run before either copy method, because both reach the checkboxes only
' through ctrlChk.
Partial Public Class frmSeg_OpcionesInv
    Inherits System.Windows.Forms.Form

    Private Sub frmSeg_OpcionesInv_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oLogoSierra As claseLogoSierra

        strSistema = "14"
        strUsuarioSistema = modClaveUsuario & strSistema
        ' Pads the trimmed stored flags with "0" to exactly 200 characters, so every position
        ' later read or written by Mid exists; for example "101" gets 197 zeros, and positions 4
        ' to 200 start unchecked. StrDup needs a non-negative count, so this relies on the trimmed
        ' modOpciones holding at most 200 characters.
        strVectorOpciones = modOpciones.Trim & StrDup(200 - Len(modOpciones.Trim), "0")
        If strVectorOpciones = "" Then
            strVectorOpciones = StrDup(200, "0")
        End If
        ' Crea_controles must come first, because Exhibe_chkOpciones reaches every checkbox
        ' through the ctrlChk slots that Crea_controles fills.
        Crea_controles()
        Exhibe_chkOpciones()


        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight) 'anchura y altura original
        ' Centering runs after the resize so that it uses the form's final size.
        CenterToScreen()

        oLogoSierra = New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' The picture and the icon each get their own Try, so a failure while loading the picture
        ' does not stop the icon from being set. Any exception is swallowed and leaves the form's
        ' default image or icon in place.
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
    ''' Copies checkbox states into the vector in two ranges: main options 1 to intMaxOpc, and the
    ''' block 101 to 200. Positions between intMaxOpc and 101 are never written, so they keep
    ''' whatever the caller passed in.
    ''' </summary>
    Private Sub Cargar_VectorOpciones()

        ' Used as a statement, Mid replaces one character in place, so the string keeps its
        ' 200-character length; checking chk03, for instance, sets character 3 to "1".
        For intJ = 1 To intMaxOpc
            If ctrlChk(intJ).Checked Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next

        For intJ = 101 To 200
            If ctrlChk(intJ).Checked Then
                Mid(strVectorOpciones, intJ, 1) = "1"
            Else
                Mid(strVectorOpciones, intJ, 1) = "0"
            End If
        Next

    End Sub

    Private Sub Exhibe_chkOpciones()

        ' A position counts as checked only when its character is exactly "1"; any other
        ' character, including a space, leaves the box unchecked. Crea_controles binds no checkbox
        ' above slot 86 in this range, so intMaxOpc must not exceed 86.
        For intJ = 1 To intMaxOpc
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next

        For intJ = 101 To 200
            If Mid(strVectorOpciones, intJ, 1) = "1" Then
                ctrlChk(intJ).Checked = True
            Else
                ctrlChk(intJ).Checked = False
            End If
        Next

    End Sub

    Private Sub Crea_controles()

        ' Binds each designer checkbox to the ctrlChk slot that matches its position in the flag
        ' string, so slot n always mirrors character n of strVectorOpciones.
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
        ctrlChk(59) = chk59
        ctrlChk(60) = chk60
        ctrlChk(61) = chk61
        ctrlChk(62) = chk62
        ctrlChk(63) = chk63
        ctrlChk(64) = chk64
        ctrlChk(65) = chk65
        ctrlChk(66) = chk66
        ctrlChk(67) = chk67
        ctrlChk(68) = chk68
        ctrlChk(69) = chk69
        ctrlChk(70) = chk70
        ctrlChk(71) = chk71
        ctrlChk(72) = chk72
        ctrlChk(73) = chk73
        ctrlChk(74) = chk74
        ctrlChk(75) = chk75
        ctrlChk(76) = chk76
        ctrlChk(77) = chk77
        ctrlChk(78) = chk78
        ctrlChk(79) = chk79
        ctrlChk(80) = chk80
        ctrlChk(81) = chk81
        ctrlChk(82) = chk82
        ctrlChk(83) = chk83
        ctrlChk(84) = chk84
        ctrlChk(85) = chk85
        ctrlChk(86) = chk86

        ' Slots 87 to 100 stay unbound. This block starts at 101 to match the second range that
        ' both copy loops walk.
        ctrlChk(101) = chk101
        ctrlChk(102) = chk102
        ctrlChk(103) = chk103
        ctrlChk(104) = chk104
        ctrlChk(105) = chk105
        ctrlChk(106) = chk106
        ctrlChk(107) = chk107
        ctrlChk(108) = chk108
        ctrlChk(109) = chk109
        ctrlChk(110) = chk110
        ctrlChk(111) = chk111
        ctrlChk(112) = chk112
        ctrlChk(113) = chk113
        ctrlChk(114) = chk114
        ctrlChk(115) = chk115
        ctrlChk(116) = chk116
        ctrlChk(117) = chk117
        ctrlChk(118) = chk118
        ctrlChk(119) = chk119
        ctrlChk(120) = chk120
        ctrlChk(121) = chk121
        ctrlChk(122) = chk122
        ctrlChk(123) = chk123
        ctrlChk(124) = chk124
        ctrlChk(125) = chk125
        ctrlChk(126) = chk126
        ctrlChk(127) = chk127
        ctrlChk(128) = chk128
        ctrlChk(129) = chk129
        ctrlChk(130) = chk130
        ctrlChk(131) = chk131
        ctrlChk(132) = chk132
        ctrlChk(133) = chk133
        ctrlChk(134) = chk134
        ctrlChk(135) = chk135
        ctrlChk(136) = chk136
        ctrlChk(137) = chk137
        ctrlChk(138) = chk138
        ctrlChk(139) = chk139
        ctrlChk(140) = chk140
        ctrlChk(141) = chk141
        ctrlChk(142) = chk142
        ctrlChk(143) = chk143
        ctrlChk(144) = chk144
        ctrlChk(145) = chk145
        ctrlChk(146) = chk146
        ctrlChk(147) = chk147
        ctrlChk(148) = chk148
        ctrlChk(149) = chk149
        ctrlChk(150) = chk150
        ctrlChk(151) = chk151
        ctrlChk(152) = chk152
        ctrlChk(153) = chk153
        ctrlChk(154) = chk154
        ctrlChk(155) = chk155
        ctrlChk(156) = chk156
        ctrlChk(157) = chk157
        ctrlChk(158) = chk158
        ctrlChk(159) = chk159
        ctrlChk(160) = chk160
        ctrlChk(161) = chk161
        ctrlChk(162) = chk162
        ctrlChk(163) = chk163
        ctrlChk(164) = chk164
        ctrlChk(165) = chk165
        ctrlChk(166) = chk166
        ctrlChk(167) = chk167
        ctrlChk(168) = chk168
        ctrlChk(169) = chk169
        ctrlChk(170) = chk170
        ctrlChk(171) = chk171
        ctrlChk(172) = chk172
        ctrlChk(173) = chk173
        ctrlChk(174) = chk174
        ctrlChk(175) = chk175
        ctrlChk(176) = chk176
        ctrlChk(177) = chk177
        ctrlChk(178) = chk178
        ctrlChk(179) = chk179
        ctrlChk(180) = chk180
        ctrlChk(181) = chk181
        ctrlChk(182) = chk182
        ctrlChk(183) = chk183
        ctrlChk(184) = chk184
        ctrlChk(185) = chk185
        ctrlChk(186) = chk186
        ctrlChk(187) = chk187
        ctrlChk(188) = chk188
        ctrlChk(189) = chk189
        ctrlChk(190) = chk190
        ctrlChk(191) = chk191
        ctrlChk(192) = chk192
        ctrlChk(193) = chk193
        ctrlChk(194) = chk194
        ctrlChk(195) = chk195
        ctrlChk(196) = chk196
        ctrlChk(197) = chk197
        ctrlChk(198) = chk198
        ctrlChk(199) = chk199
        ctrlChk(200) = chk200


    End Sub


    Private Sub AutorizaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutorizaToolStripButton.Click

        'Activar todas las opciones
        For intJ = 1 To intMaxOpc
            ' Only the main options 1 to intMaxOpc are checked here; boxes 101 to 200 keep their
            ' current state. Nothing is stored until the save button is clicked.
            ctrlChk(intJ).Checked = True
        Next

    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        'guardar el vector de opciones
        Cargar_VectorOpciones()
        ' This is the only place in the form that writes back to modOpciones, so closing the form
        ' any other way discards checkbox changes. Cargar_VectorOpciones runs first so that the
        ' saved string matches what is shown on screen.
        modOpciones = strVectorOpciones

        Me.Close()

    End Sub

End Class
