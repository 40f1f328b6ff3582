''' <summary>
''' Borra los registros de seguridad hasta la fecha que elige el supervisor, después de confirmar.
''' </summary>
Public Class frmSeg_BorrarSeguridad
    Inherits System.Windows.Forms.Form

    Friend dtpFecha As New DateTimePicker With {.Format = DateTimePickerFormat.Short, .Location = New Point(150, 50), .Width = 110}
    Friend WithEvents BorrarToolStripButton As New ToolStripButton("&Borrar") With {.Name = "BorrarToolStripButton"}
    ''' <summary>
    ''' The MessageBox answer is kept here and compared with MsgBoxResult.Yes, which has the same
    ''' numeric value as DialogResult.Yes.
    ''' </summary>
    Dim Respuesta As Object

    Public Sub New()
        MyBase.New()
        Text = "Borrar registros de seguridad"
        StartPosition = FormStartPosition.CenterScreen
        FormBorderStyle = FormBorderStyle.FixedDialog
        ClientSize = New Size(320, 120)
        Controls.Add(dtpFecha)
        Controls.Add(New Label With {.Text = "Borrar hasta el", .Location = New Point(20, 54), .AutoSize = True})
        Crea_Barras(Me, BorrarToolStripButton)
    End Sub

    Private Sub frmSeg_BorrarSeguridad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Presenta_Forma(Me, Nothing)
    End Sub

    Private Sub BorrarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BorrarToolStripButton.Click
        ' strFecha is only for the question and the log text; the DELETE uses the picker's date
        ' value itself.
        Dim strFecha As String = Format(dtpFecha.Value, "dd/MM/yyyy")
        Beep()
        ' The default button is No (Button2), so pressing Enter on the question cancels the
        ' deletion.
        Respuesta = MessageBox.Show("¿ Desea borrar los registros de seguridad hasta el " & strFecha & " ?" & Chr(13) & Chr(13) & "Confirmar...", _
                                    "Borrar...", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        If Respuesta <> MsgBoxResult.Yes Then Exit Sub
        Try
            Using cnnBDSEG As New SqlClient.SqlConnection(modstrCnnBDSEG)
                cnnBDSEG.Open()
                ' With dtpFecha.Value.Date, the time part is midnight, so rows dated on the chosen
                ' day itself are removed too; claseRegistraSeguridad writes SegSeguridad_Fecha
                ' from Today, which carries no time of day.
                Dim cmdSeguridad As New SqlClient.SqlCommand("DELETE FROM SegSeguridad WHERE SegSeguridad_Fecha <= @Fecha", cnnBDSEG)
                cmdSeguridad.Parameters.AddWithValue("@Fecha", dtpFecha.Value.Date)
                cmdSeguridad.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On a failed delete the form stays open and nothing is logged.
            Exit Sub
        End Try
        ' The clearing is logged as a B entry only after the DELETE succeeded, and the form closes
        ' afterwards.
        strTipo = "B"
        strActividad = "Se borraron los registros de seguridad hasta el " & strFecha
        Registra_seguridad()
        Close()
    End Sub
End Class
