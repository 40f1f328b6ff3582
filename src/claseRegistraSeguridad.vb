Imports System.Data.SqlClient

''' <summary>
''' Writes one row of the security log (SegSeguridad): date and time, the supervisor's number and
''' name, the type of activity (A alta, M modificación, B baja, R reporte, P proceso, E entrada)
''' and its description.
''' </summary>
Public Class claseRegistraSeguridad
    Public NumeroUsuario As String
    Public NombreUsuario As String
    Public Tipo As String
    Public Actividad As String

    Public Sub Registra_Seguridad()
        Dim cnnBDSEG As New SqlConnection(modstrCnnBDSEG)
        Dim strSeg As String = "INSERT INTO SegSeguridad (SegSeguridad_Fecha, SegSeguridad_Hora, SegSeguridad_NumeroUsuario," & _
                               " SegSeguridad_NombreUsuario, SegSeguridad_Tipo, SegSeguridad_Actividad)" & _
                               " VALUES (@Fecha, @Hora, @Numero, @Nombre, @Tipo, @Actividad)"
        Try
            cnnBDSEG.Open()
            Dim cmdSeg As New SqlCommand(strSeg, cnnBDSEG)
            cmdSeg.Parameters.AddWithValue("@Fecha", Today)
            cmdSeg.Parameters.AddWithValue("@Hora", Format(Now, "HH:mm:ss"))
            cmdSeg.Parameters.AddWithValue("@Numero", NumeroUsuario)
            cmdSeg.Parameters.AddWithValue("@Nombre", NombreUsuario)
            cmdSeg.Parameters.AddWithValue("@Tipo", Tipo)
            cmdSeg.Parameters.AddWithValue("@Actividad", Left(Actividad, 250))
            cmdSeg.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Error al registrar seguridad: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try
    End Sub
End Class
