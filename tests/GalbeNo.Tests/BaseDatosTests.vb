Imports GalbeNo

''' <summary>
''' Runs security forms against the configured database while acting as the supervisor, whose key
''' and name the constructor sets after reading the configuration. Tests count SegSeguridad rows
''' before acting and compare afterwards to tell whether a log entry was written. Results depend on
''' shared data, such as the supervisor under key 1 and PDP in the first row of the table grid.
''' </summary>
Public Class BaseDatosTests
    Public Sub New()
        Lee_Configuracion()
        modClaveUsuarioAcceso = "1"
        modNombreUsuarioAcceso = "SUPERVISOR"
    End Sub

    <Fact>
    Public Sub ConsultarUsuarios_lista_al_supervisor_e_Insertar_entrega_su_clave()
        Using frm As New frmSeg_ConsultarUsuarios
            frm.Show()
            Dim dv As DataView = frm.grdUsuarios.DataSource
            ' With the filter on, row 0 of the view is the supervisor, so the index set below
            ' selects that user for Insertar.
            dv.RowFilter = "SegUsuarios_ClaveUsuario = '1'"
            Assert.Equal("SUPERVISOR", dv(0)("SegUsuarios_NombreUsuario"))
            frm.grdUsuarios.CurrentRowIndex = 0
            Oprime(frm, "InsertarToolStripButton")
        End Using
        ' Checked after disposal, so the chosen key must outlive the form.
        Assert.Equal("1", modClaveUsuario)
    End Sub

    <Fact>
    Public Sub AltaTabla_guarda_los_minutos_registra_seguridad_e_Iniciar_pone_ceros()
        Dim intBitacora As Integer = Consulta("SELECT COUNT(*) FROM SegSeguridad")
        Using frm As New frmSeg_AltaTabla
            frm.Show()
            Assert.Equal("PDP", frm.grdLoc.Item(0, 0))
            frm.grdLoc.CurrentRowIndex = 0
            Dispara(frm.grdLoc, "OnClick", EventArgs.Empty)
            frm.txtMin.Text = "12.5"
            Dispara(frm.txtMin, "OnKeyDown", New KeyEventArgs(Keys.Enter))
            Assert.Equal(12.5, CDbl(Consulta("SELECT aMin FROM vwTabla WHERE aSis = 'PDP'")))
            Assert.Equal(intBitacora + 1, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad")))
            ' The Yes answer is queued before Iniciar is pressed, and the check after the block
            ' expects every SegTabla_Min back at zero.
            Responde(DialogResult.Yes)
            Oprime(frm, "IniciarToolStripButton")
        End Using
        Assert.Equal(0, CInt(Consulta("SELECT COUNT(*) FROM SegTabla WHERE SegTabla_Min <> 0")))
    End Sub

    <Fact>
    Public Sub AltaTabla_no_registra_la_modificacion_que_no_se_guardo()
        Dim strCnn As String = modstrCnnBDSEG
        Dim intBitacora As Integer = Consulta("SELECT COUNT(*) FROM SegSeguridad")
        Using frm As New frmSeg_AltaTabla
            frm.Show()
            frm.grdLoc.CurrentRowIndex = 0
            Dispara(frm.grdLoc, "OnClick", EventArgs.Empty)
            frm.txtMin.Text = "7.5"
            ' La conexión se pierde durante la actualización y vuelve al cerrar su aviso de error
            modstrCnnBDSEG = strCnn.Replace(",14333", ",1") & ";Connect Timeout=1"
            ' Restoring strCnn inside the handler puts the working connection string back before
            ' the log is counted, and the test passes only if the failed save added no
            ' SegSeguridad row.
            EnModal(Sub(f)
                        modstrCnnBDSEG = strCnn
                        f.DialogResult = DialogResult.OK
                    End Sub)
            Dispara(frm.txtMin, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        End Using
        Assert.Equal(intBitacora, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad")))
    End Sub
End Class
