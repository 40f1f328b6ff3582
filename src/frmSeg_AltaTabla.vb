' Shows the rows of the view vwTabla in a grid and lets the user change the minutes value of one
' row, or reset every row to zero, in table SegTabla. Clicking a grid row copies its system and
' type keys and its minutes into the form and enables txtMin. Pressing Enter or Down in txtMin
' sends the update, records it in the security log, then clears the fields and reloads the grid.
' Methods pass state through fields: strDatos must hold the SQL before Actualiza_datos runs, and
' strTipo and strActividad must be set before Registra_seguridad. Each database method sets the
' connection string, opens the connection and closes it again.
Option Explicit On 

Imports System
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data
Imports System.Data.SqlClient
Imports System.Management

Public Class frmSeg_AltaTabla

    '____________________________________________________________________ DECLARACION DE VARIABLES: PDV
    Dim cnnBDPdv As New SqlConnection
    ''' <summary>
    ''' Shared by Exhibe_Loc and Actualiza_datos, which each reset its connection string and open it
    ''' before use, so a call never finds it already open.
    ''' </summary>
    Dim cnnBDLoc As New SqlConnection
    Dim cnnBDSum As New SqlConnection
    '
    Dim dapPdv As New SqlDataAdapter
    Dim cmdPdv As New SqlCommand
    Dim darPdv As SqlDataReader
    Dim dasPdv As New DataSet
    Dim davPdv As New DataView
    Dim datPdv As New DataTable
    Dim strPdv As String
    '
    Dim cmdSum As New SqlCommand
    Dim strSum As String
    '
    Dim dapLoc As New SqlDataAdapter
    Dim cmdLoc As New SqlCommand
    Dim darLoc As SqlDataReader
    Dim dasLoc As New DataSet
    Dim davLoc As New DataView
    Dim datLoc As New DataTable
    Dim strLoc As String
    '
    Dim strDatos As String
    Dim cmdDatos As New SqlCommand
    '
    Dim Respuesta As Object

    Dim bolExiste As Boolean
    ''' <summary>
    ''' intSum receives the sale count read by Leer_Ventas and is tested by ValidaBaja.
    ''' </summary>
    Dim intI, intK, intSum As Integer
    '
    Dim strCveBtn As String
    Dim strPanX As String
    ''' <summary>
    ''' Key passed to the sales count in Leer_Ventas; a blank value is sent as NULL by ValorParam.
    ''' </summary>
    Dim strLocX As String
    Dim strBtnX As String
    Dim strPluX As String
    Dim strImgX As String
    Dim strTxtX As String
    Dim strMsg As String
    Dim intNegBlaX, intNorNegX, intTamLetX As Integer

    Dim bLoad As Boolean = True
    '====================================================================================== LOAD
    Private Sub frmSeg_AltaTabla_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fields are cleared and txtMin is disabled before the grid loads, so nothing can be
        ' edited until a row is picked.
        Call Inicializar_Campos()
        '
        Call Exhibe_Loc()
        bLoad = False
        '________________________________________________________ RESUELVE LOGO, ICONO Y RESOLUCION
        Dim oLogoSierra As claseLogoSierra
        Dim oResizeForm As New claseResizeForm
        ' ResizeGrid takes no argument, so the grid to resize is handed over through mGrd before
        ' the call.
        oResizeForm.ResizeForm(Me, mWidht, mHeight)

        mGrd = Me.grdLoc    ' grid a resolver, si hay mas de uno
        oResizeForm.ResizeGrid()
        Me.CenterToScreen()

        oLogoSierra = New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' A missing logo or icon only leaves the default image or icon; loading carries on.
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
            'si no se encuentra el logo, non fa nada
        End Try
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
            'si no se encuentra icono, non fa nada
        End Try
        '
        txtMin.Focus()
    End Sub
    '============================================================================= KEY DOWN
    Private Sub txtMin_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtMin.KeyDown
        ' KeyPress swallows Enter, so the update is started here on KeyDown, which still sees
        ' Enter.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            Call Actualizar_Registro()
        End If
    End Sub
    '============================================================================= KEY PRESS MIN
    Private Sub txtMin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMin.KeyPress
        ' Enter, Tab and Escape are marked handled so they add no character to the text box.
        If e.KeyChar = ChrW(13) Or e.KeyChar = ChrW(9) Or e.KeyChar = ChrW(27) Then
            e.Handled = True
            Exit Sub
        End If
        ' Only digits, control keys, '.' and '-' get through, so "12.5" or "-3" can be typed but
        ' letters cannot.
        If Not Char.IsNumber(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) AndAlso e.KeyChar <> "." AndAlso e.KeyChar <> "-" Then
            e.Handled = True
        End If
    End Sub
    '========================================================================================== CLICK
    Private Sub grdLoc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles grdLoc.Click, grdLoc.DoubleClick
        ' CurrentRowIndex is -1 when the grid has no current row, and reading davLoc with that
        ' index would fail.
        If grdLoc.CurrentRowIndex = -1 Then Exit Sub
        grdLoc.Select(grdLoc.CurrentRowIndex)
        txtMin.Enabled = True
        ' The grid's data source is davLoc, so the grid row index selects the same row in the
        ' view.
        lblSis.Text = davLoc.Item(grdLoc.CurrentRowIndex)("aSis").ToString.Trim
        lblNomSis.Text = davLoc.Item(grdLoc.CurrentRowIndex)("aNomSis").ToString.Trim
        lblTip.Text = davLoc.Item(grdLoc.CurrentRowIndex)("aTip").ToString.Trim
        lblNomTip.Text = davLoc.Item(grdLoc.CurrentRowIndex)("aNomTip").ToString.Trim
        ' The "##0.00" format gives two decimals, so 5 shows as "5.00" and 0.5 as "0.50".
        txtMin.Text = Format(davLoc.Item(grdLoc.CurrentRowIndex)("aMin"), "##0.00")
        txtMin.Focus()
    End Sub
    '===================================================================================== VALIDA BAJA DE LOCALIZACION
    Private Function ValidaBaja() As Boolean
        ' Returns False and warns the user when the count of sales for strLocX is above zero, and
        ' returns True otherwise.
        Call Leer_Ventas()
        If intSum > 0 Then
            Beep()
            MessageBox.Show("Ya se registró venta con esta localización.", "No autorizado...", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        Else
            Return True
        End If
    End Function
    '=============================================================================================== LEER SI HAY VENTAS REGISTRADAS
    Private Sub Leer_Ventas()
        cnnBDSum.ConnectionString = modstrCnnBDSEG
        cnnBDSum.Open()

        ' Counts the vwCdx rows whose aLoc matches the key; the parameter keeps the value out of
        ' the SQL text.
        strSum = "SELECT COUNT(aCon) FROM vwCdx WHERE aLoc = @Loc"
        cmdSum = New SqlCommand(strSum, cnnBDSum)
        cmdSum.Parameters.AddWithValue("@Loc", ValorParam(strLocX))

        Try
            intSum = cmdSum.ExecuteScalar
        Catch ex As Exception
            ' A failed query counts as zero sales, so ValidaBaja then returns True.
            intSum = 0
        End Try
        'Cierra la conexión y libera los recursos
        cnnBDSum.Close()
        cnnBDSum.Dispose()
    End Sub
    '=============================================================================================== EXHIBE LOCALIZACIONES
    Private Sub Exhibe_Loc()
        Try
            cnnBDLoc.ConnectionString = modstrCnnBDSEG
            cnnBDLoc.Open()

            strLoc = "SELECT * FROM vwTabla "

            dapLoc.SelectCommand = New SqlClient.SqlCommand(strLoc, cnnBDLoc)

            dasLoc = New DataSet
            ' A new DataSet is built on each call, so the grid always shows a fresh read and not
            ' rows added to an old set.
            dapLoc.Fill(dasLoc, "tabLoc")

            If Not dasLoc Is Nothing Then
                davLoc = dasLoc.Tables("tabLoc").DefaultView
                grdLoc.DataSource = davLoc
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            'Libera los recursos
            dapLoc.Dispose()
            dasLoc.Dispose()

            'Cierra la conexión y libera los recursos
            cnnBDLoc.Close()
            cnnBDLoc.Dispose()
        End Try
        '
        lblReg.Text = davLoc.Count.ToString
    End Sub
    '=============================================================================================== ACTUALIZAR REGISTRO
    Private Sub Actualizar_Registro()
        Try
            ' The row is found by both keys together, Sis and Tip, as shown in the labels after a
            ' grid click.
            strDatos = "UPDATE SegTabla" & _
                     " SET SegTabla_Min = @Min" & _
                     " WHERE SegTabla_Sis = @Sis" & _
                     " AND SegTabla_Tip = @Tip"
            ' Actualiza_datos shows its own errors; a failed update is not logged and its fields stay.
            If Not Actualiza_datos(New SqlParameter("@Min", ValorParam(txtMin.Text)), _
                                 New SqlParameter("@Sis", ValorParam(lblSis.Text)), _
                                 New SqlParameter("@Tip", ValorParam(lblTip.Text))) Then Exit Sub
            '
            strMsg = lblSis.Text & "  " & lblNomSis.Text & "  " & lblTip.Text & "  " & lblNomTip.Text & "  " & txtMin.Text
            ' strTipo and strActividad are not declared in this class; Registra_seguridad reads
            ' them, so they are set just before that call.
            strTipo = "M"
            strActividad = "Modificación tabla:  " & strMsg
            Call Registra_seguridad()
            '
            Call Inicializar_Campos()
            Call Exhibe_Loc()
            Beep()

        Catch ex As Exception        ' Atrapar los errores
            Beep()
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    '============================================================================================= ACTUALIZA DATOS
    Private Function Actualiza_datos(ByVal ParamArray parDatos() As SqlParameter) As Boolean
        '                             ACTUALIZACIÓN DE DATOS
        Try
            cnnBDLoc.ConnectionString = modstrCnnBDSEG
            cnnBDLoc.Open()

            ' strDatos must already hold the statement; the caller sets it before calling.
            cmdDatos = New SqlCommand(strDatos, cnnBDLoc)
            cmdDatos.Parameters.AddRange(parDatos)
            cmdDatos.ExecuteNonQuery()
            ' The result is True only after ExecuteNonQuery returns; when an exception is caught
            ' the function keeps its default False.
            Actualiza_datos = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally

            'Libera los recursos
            cmdDatos.Dispose()

            'Cierra la conexión y libera los recursos
            cnnBDLoc.Close()
            cnnBDLoc.Dispose()
        End Try
    End Function
    '============================================================================================= INICIALIZAR_CAMPOS
    Private Sub Inicializar_Campos()
        '
        lblSis.Text = ""
        lblNomSis.Text = ""
        lblTip.Text = ""
        lblNomTip.Text = ""
        txtMin.Text = ""
        txtMin.Enabled = False

    End Sub
    '===================================================================================================== PREPARA STRING
    Private Function PreparaStr(ByVal strValor As String) As String
        ' ______________________________________________________   rutina para insertar apostrofos
        If strValor.Trim = "" Then
            ' A blank value becomes the literal NULL; otherwise quotes are doubled and the text is
            ' wrapped, so "O'Neil" gives 'O''Neil' and "0" gives '0'.
            Return "NULL"
        End If
        strValor = Replace(strValor, "'", "''")
        Return ("'" & strValor.Trim & "'")

    End Function
    '===================================================================================================== VALOR DE PARAMETRO
    Private Function ValorParam(ByVal strValor As String) As Object
        ' ______________________________________________________   valor vacío se pasa como NULL
        If strValor Is Nothing OrElse strValor.Trim = "" Then
            ' Nothing or a blank string becomes DBNull.Value, so "  7 " is sent as "7" and "" as
            ' NULL.
            Return DBNull.Value
        End If
        Return strValor.Trim

    End Function
    '===============================================================================================BOTON DE CONSULTARLOCALIZACIONES
    Private Sub ConsultarLocalizacionesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultarLocalizacionesToolStripMenuItem.Click
        Cursor.Current = Cursors.WaitCursor
        Cursor.Current = Cursors.Default
    End Sub
    '============================================================================================ REGISTRAR SEGURIDAD
    Sub Registra_seguridad()
        ' Fills the shared claRegSeg object with the current user and the activity, then lets it
        ' write the log entry.
        claRegSeg.NumeroUsuario = modClaveUsuarioAcceso
        claRegSeg.NombreUsuario = modNombreUsuarioAcceso.Trim
        claRegSeg.Tipo = strTipo
        claRegSeg.Actividad = strActividad.Trim
        claRegSeg.Registra_Seguridad()
    End Sub
    '        _____________________________________________________________    BOTON DE NUEVO
    Private Sub NuevoToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NuevoToolStripButton.Click
        Cursor.Current = Cursors.WaitCursor
        ' Drops any row being edited and reloads the grid from the database.
        Inicializar_Campos()
        Exhibe_Loc()
        Cursor.Current = Cursors.Default
    End Sub
    '        _____________________________________________________________    BOTON DE PONER EN CERO TODOS LOS TIEMPOS
    Private Sub IniciarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IniciarToolStripButton.Click
        Beep()
        ' Button2, which is No, is the default button, so pressing Enter does not reset the table.
        Respuesta = MessageBox.Show("¿ Desea poner ceros en toda la tabla ? " + Chr(13) + Chr(13) + _
                                    "Confirmar...", _
                                    "Inicializar...", _
                                     MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question, _
                                     MessageBoxDefaultButton.Button2)
        ' DialogResult.Yes and MsgBoxResult.Yes have the same value, so this comparison matches
        ' the Yes button.
        If Respuesta = MsgBoxResult.Yes Then
            ' With no WHERE clause the update sets the minutes of every row in SegTabla to zero.
            strDatos = "UPDATE SegTabla" & _
                    " SET SegTabla_Min = " + PreparaStr("0")
            ' Called with no parameters, since the value is written into the SQL text by
            ' PreparaStr.
            If Not Actualiza_datos() Then Exit Sub
            '
            strTipo = "P"
            strActividad = "Se inicializó tabla de minutos."
            Call Registra_seguridad()
            '
            Call Exhibe_Loc()
            Beep()
        End If

    End Sub

End Class
