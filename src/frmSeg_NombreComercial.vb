Imports System.Data.SqlClient

''' <summary>
''' Nombre comercial de las licencias: lista las licencias y da de alta o cambia el nombre de una.
''' El de la licencia en uso pasa a modNombreEmpresa.
''' </summary>
Public Class frmSeg_NombreComercial
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Crea_Grid reads the columns in threes (field, header, width given as text and turned into a
    ''' number by CInt), so this makes two columns 120 and 330 wide; the style applies only because
    ''' its table name "SegLicencias" matches the name Exhibe_grid passes to Lee_Tabla.
    ''' </summary>
    Friend grdLicencias As DataGrid = Crea_Grid("SegLicencias", _
        "SegLicencias_ClaveLicencia", "Licencia", "120", "SegLicencias_NombreComercial", "Nombre comercial", "330")
    Friend txtLicencia As New TextBox With {.MaxLength = 20, .Location = New Point(120, 8), .Width = 150}
    Friend txtNombre As New TextBox With {.MaxLength = 60, .Location = New Point(120, 34), .Width = 330}
    Friend WithEvents GuardarToolStripButton As New ToolStripButton("&Guardar") With {.Name = "GuardarToolStripButton"}
    ''' <summary>
    ''' Replaced on every reload, and the grid's current row number is used directly as the row
    ''' index into this view.
    ''' </summary>
    Dim davLicencias As DataView

    Public Sub New()
        MyBase.New()
        Text = "Nombre comercial de licencias"
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(480, 420)
        Dim pnlDatos As New Panel With {.Dock = DockStyle.Top, .Height = 64}
        pnlDatos.Controls.AddRange(New Control() {txtLicencia, txtNombre, _
            New Label With {.Text = "Licencia", .Location = New Point(10, 11), .AutoSize = True}, _
            New Label With {.Text = "Nombre comercial", .Location = New Point(10, 37), .AutoSize = True}})
        Controls.Add(grdLicencias)
        ' The panel is added after the grid, so it and the bars Crea_Barras adds next are docked
        ' first, and the Fill grid takes only the space left.
        Controls.Add(pnlDatos)
        ' The status bar copies the licence and company name as they are now, so a name saved on
        ' this screen does not change it.
        Crea_Barras(Me, GuardarToolStripButton)
        ' Wired by hand because grdLicencias is not declared WithEvents.
        AddHandler grdLicencias.Click, AddressOf grdLicencias_Click
    End Sub

    Private Sub frmSeg_NombreComercial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Exhibe_grid()
        txtLicencia.Text = modClaveLicencia
        txtNombre.Text = modNombreEmpresa
        Presenta_Forma(Me, grdLicencias)
    End Sub

    Private Sub Exhibe_grid()
        Try
            davLicencias = Lee_Tabla("SELECT * FROM SegLicencias ORDER BY SegLicencias_ClaveLicencia", "SegLicencias")
            grdLicencias.DataSource = davLicencias
        Catch ex As Exception
            MessageBox.Show("Error al exhibir grid: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End Try
    End Sub

    Private Sub grdLicencias_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The index is -1 when no row is current, for example when the table is empty.
        If grdLicencias.CurrentRowIndex = -1 Then Exit Sub
        grdLicencias.Select(grdLicencias.CurrentRowIndex)
        txtLicencia.Text = davLicencias(grdLicencias.CurrentRowIndex)("SegLicencias_ClaveLicencia").ToString.Trim
        txtNombre.Text = davLicencias(grdLicencias.CurrentRowIndex)("SegLicencias_NombreComercial").ToString.Trim
    End Sub

    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        ' A blank key is refused, and the trimmed key is what gets saved and compared with
        ' modClaveLicencia.
        Dim strLicencia As String = txtLicencia.Text.Trim
        If strLicencia = "" Then
            Beep()
            MessageBox.Show("Capture la licencia", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Try
            Using cnnBDSEG As New SqlConnection(modstrCnnBDSEG)
                cnnBDSEG.Open()
                ' The update runs first. If no row has the key, ExecuteNonQuery returns 0 and the
                ' same command and parameters are reused for the INSERT. An existing key is logged
                ' as "M", a new one as "A".
                Dim cmdLic As New SqlCommand("UPDATE SegLicencias SET SegLicencias_NombreComercial = @Nombre WHERE SegLicencias_ClaveLicencia = @Licencia", cnnBDSEG)
                cmdLic.Parameters.AddWithValue("@Nombre", txtNombre.Text.Trim)
                cmdLic.Parameters.AddWithValue("@Licencia", strLicencia)
                strTipo = "M"
                If cmdLic.ExecuteNonQuery() = 0 Then
                    cmdLic.CommandText = "INSERT INTO SegLicencias (SegLicencias_ClaveLicencia, SegLicencias_NombreComercial) VALUES (@Licencia, @Nombre)"
                    cmdLic.ExecuteNonQuery()
                    strTipo = "A"
                End If
            End Using
        Catch ex As Exception
            ' On failure the method returns before the shared name, the log or the grid are
            ' touched.
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Only the licence in use changes the shared name that later screens show through
        ' Crea_Barras.
        If strLicencia = modClaveLicencia Then modNombreEmpresa = txtNombre.Text.Trim
        strActividad = "Nombre comercial de la licencia " & strLicencia & ": " & txtNombre.Text.Trim
        Registra_seguridad()
        ' Reloads the grid so that a newly inserted licence appears in it.
        Exhibe_grid()
    End Sub
End Class
