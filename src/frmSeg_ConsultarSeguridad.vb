''' <summary>
''' Consulta del registro de seguridad, lo más reciente primero.
''' </summary>
Public Class frmSeg_ConsultarSeguridad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After the table name the arguments come in triples of field, heading and width, so the first
    ''' triple, SegSeguridad_Fecha, is column style 0.
    ''' </summary>
    Friend grdSeguridad As DataGrid = Crea_Grid("SegSeguridad", _
        "SegSeguridad_Fecha", "Fecha", "75", "SegSeguridad_Hora", "Hora", "60", _
        "SegSeguridad_NumeroUsuario", "Usuario", "50", "SegSeguridad_NombreUsuario", "Nombre", "150", _
        "SegSeguridad_Tipo", "Tipo", "35", "SegSeguridad_Actividad", "Actividad", "380")
    Dim davSeguridad As DataView

    Public Sub New()
        MyBase.New()
        Text = "Consulta de registros de seguridad"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(780, 560)
        Controls.Add(grdSeguridad)
        Crea_Barras(Me)
        ' Column 0 is the date field, shown as day/month/year without its time.
        CType(grdSeguridad.TableStyles(0).GridColumnStyles(0), DataGridTextBoxColumn).Format = "dd/MM/yyyy"
    End Sub

    Private Sub frmSeg_ConsultarSeguridad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Date then time, both descending, puts the latest entry first; Hora is written as
            ' HH:mm:ss text, so within one day it sorts in time order.
            davSeguridad = Lee_Tabla("SELECT * FROM SegSeguridad ORDER BY SegSeguridad_Fecha DESC, SegSeguridad_Hora DESC", "SegSeguridad")
            grdSeguridad.DataSource = davSeguridad
        Catch ex As Exception
            MessageBox.Show("Error al exhibir grid: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
        ' Runs even when loading failed, leaving the grid empty.
        Presenta_Forma(Me, grdSeguridad)
    End Sub
End Class
