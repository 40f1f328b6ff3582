Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form


    Private Sub NombreToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreToolStripButton1.Click
        ' The wait cursor covers building the form and is reset once the dialog closes.
        Cursor.Current = Cursors.WaitCursor
        Dim objfrmSeg_NombreComercial As New frmSeg_NombreComercial
        objfrmSeg_NombreComercial.ShowDialog()
        ' Each dialog is built fresh, shown modally and disposed afterwards, so it keeps nothing
        ' between openings beyond what it leaves in shared fields.
        objfrmSeg_NombreComercial.Dispose()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SeguridadReporteToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguridadReporteToolStripButton1.Click
        'GENERA EL REPORTE DE AUDITORIA O DE SEGUIMIENTO
        Dim objfrmRepSeg As New frmSeg_RepSeg
        ' The report form is created and disposed on every click, like the other dialogs of this
        ' bar.
        objfrmRepSeg.ShowDialog()
        objfrmRepSeg.Dispose()
    End Sub

    Private Sub NuevoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripButton.Click
        ' New starts over by cancelling the current record.
        Proceso_cancelar()
    End Sub

    Private Sub BorrarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripButton.Click
        ' Proceso_borrar asks for confirmation and does nothing when the key box is empty.
        Proceso_borrar()

    End Sub

    Private Sub SeguridadConsultarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguridadConsultarToolStripButton.Click
        ' The shared field is reassigned on each click, so it always holds the form opened last.
        frmConsultarSeguridad = New frmSeg_ConsultarSeguridad
        frmConsultarSeguridad.ShowDialog()
        frmConsultarSeguridad.Dispose()
    End Sub

    Private Sub SeguridadBorrarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguridadBorrarToolStripButton.Click
        frmBorrarSeguridad = New frmSeg_BorrarSeguridad
        frmBorrarSeguridad.ShowDialog()
        frmBorrarSeguridad.Dispose()
    End Sub

    ''' <summary>
    ''' No Handles clause: Load passes this method to the Tabla button it adds to ToolStrip1 at run
    ''' time.
    ''' </summary>
    Private Sub TablaToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim objfrmAltaTabla As New frmSeg_AltaTabla
        objfrmAltaTabla.ShowDialog()
        objfrmAltaTabla.Dispose()
    End Sub

    Private Sub ManualToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManualToolStripButton.Click
        ' Exhibe_Manual reports a missing file or a failure to open it with its own message.
        claManUsu = New claseManualUsuario
        claManUsu.Exhibe_Manual()
    End Sub

    Private Sub AcercaDeToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AcercaDeToolStripButton1.Click
        ' strVersion and modNombreEmpresa are filled in Load after the sign-in, so this shows the
        ' values read then.
        MessageBox.Show(Me.Text & Chr(13) & Chr(13) & _
                        "Versión: " & strVersion & Chr(13) & _
                        "Licencia: " & modClaveLicencia & Chr(13) & _
                        "Empresa: " & modNombreEmpresa & Chr(13) & _
                        "Servidor: " & modSvrSql, "Acerca de", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
