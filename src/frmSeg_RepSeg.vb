''' <summary>
''' Reporte de seguridad: los registros entre dos fechas, exhibidos por frmSeg_ImpReportes.
''' </summary>
Public Class frmSeg_RepSeg
    Inherits System.Windows.Forms.Form

    Friend dtpDesde As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(80, 50), .Width = 110}
    Friend dtpHasta As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(260, 50), .Width = 110}
    Friend WithEvents ReporteToolStripButton As New ToolStripButton("&Reporte") With {.Name = "ReporteToolStripButton"}

    Public Sub New()
        MyBase.New()
        Text = "Reporte de seguridad"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(400, 120)
        Controls.AddRange(New Control() {dtpDesde, dtpHasta})
        Controls.Add(New Label With {.Text = "Desde", .Location = New Point(20, 54), .AutoSize = True})
        Controls.Add(New Label With {.Text = "Hasta", .Location = New Point(210, 54), .AutoSize = True})
        Crea_Barras(Me, ReporteToolStripButton)
    End Sub

    Private Sub frmSeg_RepSeg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Presenta_Forma(Me, Nothing)
    End Sub

    Private Sub ReporteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReporteToolStripButton.Click
        Try
            ' Both limits are passed as dates with the time removed, and BETWEEN includes both
            ' ends. From 1/03 to 3/03 gives the rows of those three days. If Desde is later than
            ' Hasta, no rows come back and the report still opens empty.
            modDataView = Lee_Tabla("SELECT * FROM SegSeguridad WHERE SegSeguridad_Fecha BETWEEN @Desde AND @Hasta" & _
                                    " ORDER BY SegSeguridad_Fecha, SegSeguridad_Hora", "SegSeguridad", _
                                    New SqlClient.SqlParameter("@Desde", dtpDesde.Value.Date), _
                                    New SqlClient.SqlParameter("@Hasta", dtpHasta.Value.Date))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' frmSeg_ImpReportes takes its rows from modDataView and chooses its report from modRep,
        ' so both must be set before ShowDialog.
        modRep = 2
        Dim frm As New frmSeg_ImpReportes
        frm.ShowDialog()
        ' ShowDialog does not dispose the form when it closes, so it is disposed here.
        frm.Dispose()

        ' The report is logged only after the query worked and the dialog has closed.
        strTipo = "R"
        strActividad = "Reporte de seguridad del " & Format(dtpDesde.Value, "dd/MM/yyyy") & " al " & Format(dtpHasta.Value, "dd/MM/yyyy")
        Registra_seguridad()
    End Sub
End Class
