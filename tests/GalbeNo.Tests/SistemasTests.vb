Imports GalbeNo

''' <summary>
''' Checks that per-system settings edited from the user screen are saved with the user and return
''' when the same key is searched again. These settings are the option vectors, operation years,
''' zones, offices and flags. Key 55 is the scratch user, and each modal subform is driven by an
''' EnModal handler set up before the button that opens it.
''' </summary>
Public Class SistemasTests
    Public Sub New()
        Lee_Configuracion()
    End Sub

    <Fact>
    Public Sub Autorizaciones_opciones_anos_zonas_y_oficinas_se_guardan_con_el_usuario()
        Using frm = AbreMenu()
            Busca(frm, "55")
            frm.txtNombreUsuario.Text = "AUTORIZADO"
            frm.chkIDE.Checked = True
            frm.chkRec.Checked = True
            EnModal(Sub(f)
                        Oprime(f, "AutorizaToolStripButton")
                        Oprime(f, "GuardarToolStripButton")
                    End Sub)
            frm.btnIDE.PerformClick()
            ' Autoriza in the IDE options form left the first 13 of the 200 positions set.
            Assert.Equal(StrDup(13, "1") & StrDup(187, "0"), modOpciones)
            EnModal(Sub(f)
                        CType(f, frmSeg_AnoOperacion).cmbAJR.Text = "2026"
                        Oprime(f, "GuardarToolStripButton")
                    End Sub)
            Oprime(frm, "AñoOperacionToolStripButton")
            frm.txtZon2.Text = "Z2"
            frm.txtOfi5.Text = "O5"
            frm.chkZon.Checked = True
            frm.chkMisReg.Checked = True
            frm.btnActSft.PerformClick()
            Oprime(frm, "GuardarToolStripButton")
            ' Nuevo clears the screen, so everything checked after the second search comes from
            ' what Guardar stored.
            Oprime(frm, "NuevoToolStripButton")

            Busca(frm, "55")
            Assert.True(frm.chkIDE.Checked)
            Assert.True(frm.chkRec.Checked)
            Assert.False(frm.chkINV.Checked)
            Assert.Equal("Z2", frm.txtZon2.Text)
            Assert.Equal("O5", frm.txtOfi5.Text)
            Assert.True(frm.chkZon.Checked)
            Assert.False(frm.chkOfi.Checked)
            Assert.True(frm.chkMisReg.Checked)
            Assert.Equal("I", frm.btnActSft.Text)
            ' The subforms are only closed here, so modOpciones and modVectorAnos show what was
            ' loaded for user 55.
            EnModal(Sub(f) f.Close())
            frm.btnIDE.PerformClick()
            Assert.Equal(StrDup(13, "1") & StrDup(187, "0"), modOpciones)
            EnModal(Sub(f) f.Close())
            Oprime(frm, "AñoOperacionToolStripButton")
            Assert.Equal("2026", Mid(modVectorAnos, 93, 4))
        End Using
    End Sub

    <Fact>
    Public Sub Un_sistema_sin_pantalla_de_opciones_lo_avisa_y_no_cambia_nada()
        Using frm = AbreMenu()
            Busca(frm, "1")
            ' A sentinel that must survive the notice for a system without an options form.
            modOpciones = "sin cambio"
            Responde(DialogResult.OK)
            frm.btnCNT.PerformClick()
            Assert.Equal("Opciones", strModal)
            Assert.Equal("sin cambio", modOpciones)
        End Using
    End Sub

    <Fact>
    Public Sub Los_anos_y_la_auditoria_siguen_a_la_licencia()
        Dim strLicencia As String = modAutorizaciones
        ' Only position 24 is set, which enables cmbAJR but not cmbCNT and leaves chkAud disabled;
        ' also setting position 29 enables chkAud.
        modAutorizaciones = StrDup(23, "0") & "1" & StrDup(176, "0")
        modVectorAnos = ""
        Using frm As New frmSeg_AnoOperacion
            frm.Show()
            Assert.True(frm.cmbAJR.Enabled)
            Assert.False(frm.cmbCNT.Enabled)
        End Using
        modOpciones = ""
        Using frm As New frmSeg_OpcionesPru
            frm.Show()
            Assert.False(frm.chkAud.Enabled)
        End Using
        Mid(modAutorizaciones, 29, 1) = "1"
        Using frm As New frmSeg_OpcionesPru
            frm.Show()
            Assert.True(frm.chkAud.Enabled)
        End Using
        ' Restored so later tests, which run one at a time, see the configured licence vector.
        modAutorizaciones = strLicencia
    End Sub
End Class
