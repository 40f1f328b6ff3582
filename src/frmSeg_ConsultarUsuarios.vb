' A lookup form that loads every row of the SegUsuarios table into a grid so the user can pick one
' user. Picking copies that row's user key into the shared modClaveUsuario and closes the form.
' Load clears modClaveUsuario first, so a caller that reads it after the form closes gets an empty
' string unless a row was picked. Exhibe_grid binds the grid to the davUsuarios view.
' Asigna_campos reads from that same view, and the print button hands it to the report form.
Imports System.Data.SqlClient
Public Class frmSeg_ConsultarUsuarios

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Dim claExhibeLogo As New claseExhibeLogo
    Dim cnnBDSEG As New SqlConnection
    Dim dapUsuarios As New SqlDataAdapter
    Dim dasUsuarios As New DataSet
    Dim cmdUsuarios As New SqlCommand
    Dim strUsuarios As String
    Dim davUsuarios As New DataView
    Dim datUsuarios As New DataTable
    Dim intMensaje As Integer
    Dim intRenglon As Integer = -1
    Dim intCol As Integer = -1
    Dim intColAnt As Integer = -1
    Dim strColSort As String
    Dim claRegSeg As New claseRegistraSeguridad

    Private Sub frmSeg_ConsultarUsuarios_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The key is cleared before anything else, so closing the form without a pick returns an
        ' empty key.
        modClaveUsuario = ""
        sbaPrincipal.Panels(0).Text = modClaveLicencia
        sbaPrincipal.Panels(1).Text = modNombreEmpresa
        sbaPrincipal.Panels(2).Text = modClaveUsuarioAcceso
        sbaPrincipal.Panels(3).Text = modNombreUsuarioAcceso

        Exhibe_grid()
        Tool_tips()
        modStrSort = ""

        Dim oLogoSierra As claseLogoSierra

        Dim oResizeForm As New claseResizeForm
        oResizeForm.ResizeForm(Me, mWidht, mHeight)
        mGrd = Me.grdUsuarios
        oResizeForm.ResizeGrid()
        Me.CenterToScreen()

        'declarar instancia la clase
        oLogoSierra = New claseLogoSierra
        'instanciar el método de la clase
        oLogoSierra.clase_ExhibeLogo()

        'si el logo existe en la PC
        Try
            ' Any failure loading the logo or the icon is swallowed, leaving the form's existing
            ' image and icon in place.
            Me.PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception

        End Try

        'si el logo existe en la PC
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' This handler runs on both Click and DoubleClick. A CurrentRowIndex of -1 means the grid has
    ''' no current row, so nothing is selected; otherwise the whole current row is highlighted.
    ''' </summary>
    Private Sub grdUsuarios_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdUsuarios.DoubleClick, grdUsuarios.Click
        If grdUsuarios.CurrentRowIndex <> -1 Then
            grdUsuarios.Select(grdUsuarios.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' With no current row the form stays open; otherwise the key is copied out before closing.
    ''' </summary>
    Private Sub grdUsuarios_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdUsuarios.DoubleClick
        If grdUsuarios.CurrentRowIndex <> -1 Then
            Asigna_campos()
            Me.Close()
        End If
    End Sub

    Private Sub grdUsuarios_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdUsuarios.CurrentCellChanged
        If grdUsuarios.CurrentRowIndex <> -1 Then
            grdUsuarios.Select(grdUsuarios.CurrentRowIndex)
        End If
    End Sub

    ''' <summary>
    ''' The grid's current row index is applied to davUsuarios, the view the grid is bound to, so
    ''' current row 2 takes the third row of that view. With no current row, modClaveUsuario keeps
    ''' its previous value.
    ''' </summary>
    Private Sub Asigna_campos()
        If grdUsuarios.CurrentRowIndex = -1 Then
            Exit Sub
        End If
        modClaveUsuario = davUsuarios(grdUsuarios.CurrentRowIndex)("SegUsuarios_ClaveUsuario").ToString
    End Sub


    Private Sub Tool_tips()

        'Establecer los mensajes de tooltips
        ToolTip1.SetToolTip(grdUsuarios, "Doble click en registro para insertar" + Chr(13) + "Click en columna para ordenar")

    End Sub

    Private Sub Exhibe_mensaje()
        'esta subrutina exhibe los mensajes de error
        Select Case intMensaje
            Case 1
                MessageBox.Show("Campo sin información", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Case 2
                MessageBox.Show("No se permite doble click", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Select
    End Sub

    Private Sub Exhibe_grid()
        'Conectarse a la base de datos
        Try
            ' The shared connection string is used to load all columns and rows of SegUsuarios
            ' into a fresh DataSet, whose default view becomes the grid's data source.
            cnnBDSEG.ConnectionString = modstrCnnBDSEG
            cnnBDSEG.Open()
            strUsuarios = "SELECT * FROM SegUsuarios "

            dapUsuarios.SelectCommand = New SqlCommand(strUsuarios, cnnBDSEG)
            dasUsuarios = New DataSet
            dapUsuarios.Fill(dasUsuarios, "SegUsuarios")

            If Not dasUsuarios Is Nothing Then
                davUsuarios = dasUsuarios.Tables("SegUsuarios").DefaultView
                grdUsuarios.DataSource = davUsuarios
            End If

        Catch ex As Exception
            ' On failure the grid is left unbound, and the number and description come from the VB
            ' Err object.
            MessageBox.Show("Error al exhibir grid:" & Err.Number & " " & Err.Description, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            ' The connection is closed whether the load succeeded or failed.
            dapUsuarios.Dispose()
            dasUsuarios.Dispose()
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try
    End Sub


    Private Sub InsertarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertarToolStripButton.Click

        ' If no row is current, the form closes with modClaveUsuario still empty from load.
        Asigna_campos()

        'cerrar forma
        Me.Close()

    End Sub

    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        ' The report form reaches the grid's rows through the shared modDataView.
        modDataView = davUsuarios
        Dim frm As New frmSeg_ImpReportes
        'indicar el shared variable con el reporte a ejecutar
        modRep = 1
        frm.ShowDialog()

        'registra seguridad
        strTipo = "R"
        strActividad = "Reporte: Catálogo de usuarios"
        Registra_seguridad()
    End Sub

End Class
