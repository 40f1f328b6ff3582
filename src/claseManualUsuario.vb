Imports System.IO

''' <summary>
''' Abre el manual del usuario, que acompaña al programa en su carpeta, con el visor del sistema.
''' </summary>
Public Class claseManualUsuario
    Public strManual As String = Path.Combine(Application.StartupPath, "ManualSeguridad.txt")

    Public Sub Exhibe_Manual()
        If Not File.Exists(strManual) Then
            MessageBox.Show("No se encontró el manual del usuario:" & Chr(13) & strManual, "Manual", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            ' En Unix el visor del escritorio abre el documento
            If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", """" & strManual & """") Else Process.Start(strManual)
        Catch ex As Exception
            MessageBox.Show("No se pudo abrir el manual: " & ex.Message, "Manual", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Class
