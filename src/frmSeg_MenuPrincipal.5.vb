Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form


    Private Sub NombreToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NombreToolStripButton1.Click
        Cursor.Current = Cursors.WaitCursor
        Dim objfrmSeg_NombreComercial As New frmSeg_NombreComercial
        objfrmSeg_NombreComercial.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so dispose it here.
        objfrmSeg_NombreComercial.Dispose()
        Cursor.Current = Cursors.Default

    End Sub

    Private Sub SeguridadReporteToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguridadReporteToolStripButton1.Click
        'GENERA EL REPORTE DE AUDITORIA O DE SEGUIMIENTO
        Dim objfrmRepSeg As New frmSeg_RepSeg
        objfrmRepSeg.ShowDialog()
    End Sub

    Private Sub NuevoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripButton.Click
        ' New starts over by cancelling the current record.
        Proceso_cancelar()
    End Sub

    ''' <summary>
    ''' Wired to BorrarToolStripButton, so this runs the delete of the current record.
    ''' </summary>
    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripButton.Click
        Proceso_borrar()

    End Sub

End Class
