#Region "Imports"
Imports System.Data.SqlClient
Imports Microsoft.Win32

Imports System.Management
#End Region
Partial Public Class frmSeg_MenuPrincipal
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Controles"

    '====================================================================================== LOAD
    Private Sub frmSeg_MenuPrincipal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' bolLoad is set while Load runs and cleared at its end.
        bolLoad = True
        ' Runs before anything below reads modSvrSql or modstrCnnBDSEG.
        Lee_Configuracion()

        '________________________________________________ conexión con el servidor
        frmMsgConecSql = New frmSeg_MsgConecSql
        ' The message form stays up only while the connection is tried and is closed in Finally.
        frmMsgConecSql.Show("Conectando con " & modSvrSql & " ...")
        cnnBDSEG = New SqlConnection(modstrCnnBDSEG)
        ' This connection only tests the server: it is closed at once, and the error text is kept
        ' in strMensaje to show after the message form is gone.
        Try
            cnnBDSEG.Open()
            bolError = False
        Catch ex As Exception
            bolError = True
            strMensaje = ex.Message
        Finally
            cnnBDSEG.Close()
            frmMsgConecSql.Close()
        End Try
        If bolError Then
            MessageBox.Show("No se pudo conectar con el servidor " & modSvrSql & ":" & Chr(13) & strMensaje, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' Closing from Load ends the program's main screen before it is shown.
            Me.Close()
            Exit Sub
        End If

        '________________________________________________ acceso del supervisor
        frmAcceso = New frmSeg_Acceso
        ' Any result but OK, Cancel or closing the dialog alike, counts as refused.
        bolAccesoAutorizado = frmAcceso.ShowDialog() = DialogResult.OK
        frmAcceso.Dispose()
        If Not bolAccesoAutorizado Then
            Me.Close()
            Exit Sub
        End If
        ' The supervisor's key and name are copied from the module fields the sign-in dialog
        ' filled.
        strClaveSupervisor = modClaveUsuarioAcceso
        strNombreSupervisor = modNombreUsuarioAcceso
        ' An empty name when the licence has no commercial name registered.
        modNombreEmpresa = Lee_NombreEmpresa(modClaveLicencia)
        strVersion = My.Application.Info.Version.ToString

        TssLicSie.Text = modClaveLicencia
        TssEmp.Text = modNombreEmpresa
        TssUsu.Text = modClaveUsuarioAcceso
        TssNom.Text = modNombreUsuarioAcceso
        TssVer.Text = strVersion
        TssIns.Text = modSvrSql
        TssLicPc.Text = mLicpc

        ' The sign-in is logged as an E entry only after it was accepted.
        strTipo = "E"
        strActividad = "Acceso al sistema de seguridad"
        Registra_seguridad()

        ' The button is added here with its handler passed directly, which is why
        ' TablaToolStripButton_Click has no Handles clause.
        ToolStrip1.Items.Add(New ToolStripButton("&Tabla", Nothing, AddressOf TablaToolStripButton_Click, "TablaToolStripButton") With {.ToolTipText = "Tabla de minutos"})
        ' MsgErr must be filled before ValidaCampos can use MsgErr(0).
        Msg_Error()
        ' Crea_controles must run before Proceso_cancelar, because Inicializar_Campos writes
        ' strOpc and Exhibe_Sistemas reads ctrlSis, and both arrays are sized there.
        Crea_controles()

        Dim oResizeForm As New claseResizeForm
        ' mWidht and mHeight are the screen size the form was laid out for; ResizeForm scales the
        ' form without letting it outgrow the working area.
        oResizeForm.ResizeForm(Me, mWidht, mHeight)
        Me.CenterToScreen()
        Dim oLogoSierra As New claseLogoSierra
        oLogoSierra.clase_ExhibeLogo()
        ' An exception while assigning the logo or the icon is ignored so that Load goes on.
        Try
            PicLogo.Image = oLogoSierra.clase_picLogo1c
        Catch ex As Exception
        End Try
        Try
            Me.Icon = oLogoSierra.clase_icon
        Catch ex As Exception
        End Try
        ' Starts with an empty record and the cursor in the key box.
        Proceso_cancelar()
        bolLoad = False
    End Sub

    Private Sub frmSeg_MenuPrincipal_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' El nombre comercial puede cambiar en frmSeg_NombreComercial
        TssEmp.Text = modNombreEmpresa
    End Sub

    '============================================================================= CLAVE DE USUARIO
    Private Sub txtClaveUsuario_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtClaveUsuario.KeyPress
        ' Sólo números y teclas de control
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtClaveUsuario_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtClaveUsuario.KeyDown
        ' Enter with an empty key does nothing; otherwise the typed user is loaded.
        If e.KeyCode = Keys.Enter AndAlso txtClaveUsuario.Text.Trim <> "" Then
            Exhibe_Usuario()
        End If
    End Sub

    Private Sub txtZonOfi_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles txtZon1.KeyDown, txtZon2.KeyDown, txtZon3.KeyDown, txtZon4.KeyDown, txtZon5.KeyDown, txtZon6.KeyDown, txtZon7.KeyDown, txtZon8.KeyDown, txtOfi1.KeyDown, txtOfi2.KeyDown, txtOfi3.KeyDown, txtOfi4.KeyDown, txtOfi5.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            ' Enter or Down moves to the next control in tab order, wrapping past the last one.
            Me.SelectNextControl(sender, True, True, True, True)
        End If
    End Sub

    '============================================================================= CONSULTAR USUARIOS
    Private Sub ConsultarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsultarToolStripButton.Click, mnuConsultarUsuarios.Click
        Cursor.Current = Cursors.WaitCursor
        frmConsultarUsuarios = New frmSeg_ConsultarUsuarios
        frmConsultarUsuarios.ShowDialog()
        frmConsultarUsuarios.Dispose()
        Cursor.Current = Cursors.Default
        ' A non-empty modClaveUsuario after the dialog is taken as the chosen user, put in the key
        ' box and loaded.
        If modClaveUsuario <> "" Then
            txtClaveUsuario.Text = modClaveUsuario
            Exhibe_Usuario()
        End If
    End Sub

    '============================================================================= EXHIBE USUARIO
    Private Sub Exhibe_Usuario()
        ' The key is saved because Inicializar_Campos empties the key box, and put back right
        ' after it.
        strClave = txtClaveUsuario.Text.Trim
        Inicializar_Campos()
        txtClaveUsuario.Text = strClave
        ' Stays False when no row matches, so the screen then stands for a new user with the typed
        ' key.
        bolExisteUsuario = False
        Try
            cnnBDSEG = New SqlConnection(modstrCnnBDSEG)
            cnnBDSEG.Open()
            strUsuarios = "SELECT * FROM SegUsuarios WHERE SegUsuarios_ClaveUsuario = @Clave"
            cmdUsuarios = New SqlCommand(strUsuarios, cnnBDSEG)
            cmdUsuarios.Parameters.AddWithValue("@Clave", strClave)
            darUsuarios = cmdUsuarios.ExecuteReader()
            If darUsuarios.Read() Then
                bolExisteUsuario = True
                ' Only the first matching row is read.
                txtNombreUsuario.Text = darUsuarios("SegUsuarios_NombreUsuario").ToString.Trim
                txtNombreCorto.Text = darUsuarios("SegUsuarios_NombreCorto").ToString.Trim
                txtPassword.Text = darUsuarios("SegUsuarios_Password").ToString.Trim
                txtObservaciones.Text = darUsuarios("SegUsuarios_Observaciones").ToString.Trim
                ' Valor_Bit turns a NULL bit column into False.
                chkStatusActivo.Checked = Valor_Bit(darUsuarios("SegUsuarios_StatusActivo"))
                ' The authorizations, the year vector, the zones and the offices are kept
                ' untrimmed because each value's place in them is fixed by character position.
                strAutorizacionesUsuario = darUsuarios("SegUsuarios_Autorizaciones").ToString
                strVectorAnos = darUsuarios("SegUsuarios_VectorAnos").ToString
                strSft = darUsuarios("SegUsuarios_ActSft").ToString.Trim
                strZon = darUsuarios("SegUsuarios_Zonas").ToString
                chkZon.Checked = Valor_Bit(darUsuarios("SegUsuarios_SoloZonas"))
                strOfi = darUsuarios("SegUsuarios_Oficinas").ToString
                chkOfi.Checked = Valor_Bit(darUsuarios("SegUsuarios_SoloOficinas"))
                chkMisReg.Checked = Valor_Bit(darUsuarios("SegUsuarios_MisRegistros"))
            End If
            darUsuarios.Close()

            '____________________________________________ opciones de cada sistema
            strOpciones = "SELECT * FROM SegOpciones WHERE SegOpciones_UsuarioSistema LIKE @Patron"
            cmdOpciones = New SqlCommand(strOpciones, cnnBDSEG)
            cmdOpciones.Parameters.AddWithValue("@Patron", strClave & "__")
            darOpciones = cmdOpciones.ExecuteReader()
            While darOpciones.Read()
                strUsuarioSistema = darOpciones("SegOpciones_UsuarioSistema").ToString.Trim
                ' The last two characters are the system number: 1214 gives 14.
                intJ = CInt(Strings.Right(strUsuarioSistema, 2))
                ' A system number above 47 is skipped.
                If intJ <= intMaxSistemas Then strOpc(intJ) = darOpciones("SegOpciones_Opciones").ToString
            End While
            darOpciones.Close()
        Catch ex As Exception
            MessageBox.Show("Error al leer el usuario: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        Finally
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try

        ' The check boxes and zone and office boxes are refreshed even when the read failed,
        ' showing whatever was loaded.
        Exhibe_Sistemas()
        Exhibe_ZonOfi()
        txtNombreUsuario.Focus()
    End Sub

    Private Function Valor_Bit(ByVal objValor As Object) As Boolean
        ' AndAlso keeps CBool from being applied to DBNull.
        Return Not IsDBNull(objValor) AndAlso CBool(objValor)
    End Function

    '============================================================================= GUARDAR
    Private Sub GuardarToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuardarToolStripButton.Click
        ' Nothing is read or written until the key and name are filled in.
        If Not ValidaCampos() Then Exit Sub
        strClave = txtClaveUsuario.Text.Trim
        ' The positional strings are rebuilt from the check boxes and text boxes before the
        ' parameters below read them.
        Cargar_Sistemas()
        Cargar_ZonOfi()
        Cursor.Current = Cursors.WaitCursor

        ' Existence is checked in the database at save time, so typing the key of an existing user
        ' and saving updates that row instead of inserting a second one.
        bolExisteUsuario = CInt(Lee_Escalar("SELECT COUNT(*) FROM SegUsuarios WHERE SegUsuarios_ClaveUsuario = @Clave", New SqlParameter("@Clave", strClave))) > 0
        If bolExisteUsuario Then
            strDatos = "UPDATE SegUsuarios SET SegUsuarios_NombreUsuario = @Nombre, SegUsuarios_NombreCorto = @Corto," & _
                       " SegUsuarios_Password = @Password, SegUsuarios_Observaciones = @Observaciones," & _
                       " SegUsuarios_StatusActivo = @Status, SegUsuarios_Autorizaciones = @Autorizaciones," & _
                       " SegUsuarios_VectorAnos = @Anos, SegUsuarios_ActSft = @Sft, SegUsuarios_Zonas = @Zonas," & _
                       " SegUsuarios_SoloZonas = @SoloZonas, SegUsuarios_Oficinas = @Oficinas," & _
                       " SegUsuarios_SoloOficinas = @SoloOficinas, SegUsuarios_MisRegistros = @MisReg" & _
                       " WHERE SegUsuarios_ClaveUsuario = @Clave"
            ' Only the prefix of the log text is set here; the key and name are added after every
            ' write has succeeded.
            strTipo = "M"
            strActividad = "Modificación de usuario: "
        Else
            strDatos = "INSERT INTO SegUsuarios (SegUsuarios_ClaveUsuario, SegUsuarios_NombreUsuario, SegUsuarios_NombreCorto," & _
                       " SegUsuarios_Password, SegUsuarios_Observaciones, SegUsuarios_StatusActivo, SegUsuarios_Autorizaciones," & _
                       " SegUsuarios_VectorAnos, SegUsuarios_ActSft, SegUsuarios_Zonas, SegUsuarios_SoloZonas," & _
                       " SegUsuarios_Oficinas, SegUsuarios_SoloOficinas, SegUsuarios_MisRegistros)" & _
                       " VALUES (@Clave, @Nombre, @Corto, @Password, @Observaciones, @Status, @Autorizaciones," & _
                       " @Anos, @Sft, @Zonas, @SoloZonas, @Oficinas, @SoloOficinas, @MisReg)"
            strTipo = "A"
            strActividad = "Alta de usuario: "
        End If
        ' Actualiza_datos runs whatever SQL is in strDatos, so strDatos must be set before each
        ' call, as above.
        bolError = Not Actualiza_datos(New SqlParameter("@Clave", strClave), _
                        New SqlParameter("@Nombre", txtNombreUsuario.Text.Trim), _
                        New SqlParameter("@Corto", ValorParam(txtNombreCorto.Text)), _
                        New SqlParameter("@Password", ValorParam(txtPassword.Text)), _
                        New SqlParameter("@Observaciones", ValorParam(txtObservaciones.Text)), _
                        New SqlParameter("@Status", chkStatusActivo.Checked), _
                        New SqlParameter("@Autorizaciones", strAutorizacionesUsuario), _
                        New SqlParameter("@Anos", ValorParam(strVectorAnos)), _
                        New SqlParameter("@Sft", strSft), _
                        New SqlParameter("@Zonas", strZon), _
                        New SqlParameter("@SoloZonas", chkZon.Checked), _
                        New SqlParameter("@Oficinas", strOfi), _
                        New SqlParameter("@SoloOficinas", chkOfi.Checked), _
                        New SqlParameter("@MisReg", chkMisReg.Checked))

        '________________________________________________ opciones de cada sistema
        If Not bolError Then
            ' The user's options are replaced as a whole: every row with the key plus two
            ' characters is deleted, then one row is inserted for each system with non-empty
            ' options.
            strDatos = "DELETE FROM SegOpciones WHERE SegOpciones_UsuarioSistema LIKE @Patron"
            bolError = Not Actualiza_datos(New SqlParameter("@Patron", strClave & "__"))
        End If
        For intJ = 1 To intMaxSistemas
            ' The loop stops at the first failed write, and an earlier failure skips it entirely.
            If bolError Then Exit For
            If strOpc(intJ) <> "" Then
                strDatos = "INSERT INTO SegOpciones (SegOpciones_UsuarioSistema, SegOpciones_Opciones) VALUES (@UsuarioSistema, @Opciones)"
                ' Format "00" gives key 12 and system 5 the code 1205, the same form
                ' Exhibe_Usuario reads back.
                bolError = Not Actualiza_datos(New SqlParameter("@UsuarioSistema", strClave & Format(intJ, "00")), _
                                               New SqlParameter("@Opciones", strOpc(intJ)))
            End If
        Next
        Cursor.Current = Cursors.Default
        ' When any write failed there is no log entry and no beep; the error was already shown by
        ' Actualiza_datos.
        If bolError Then Exit Sub

        ' For example "Alta de usuario: 12 " followed by the name.
        strActividad = strActividad & strClave & " " & txtNombreUsuario.Text.Trim
        Registra_seguridad()
        bolExisteUsuario = True
        Beep()
    End Sub

    Private Function ValidaCampos() As Boolean
        ' Earlier marks are cleared so that only the current error shows.
        ErrorProv.SetError(txtClaveUsuario, "")
        ErrorProv.SetError(txtNombreUsuario, "")
        ' The key is checked before the name, and the first empty one gets the mark and the focus.
        For Each txtCampo As TextBox In New TextBox() {txtClaveUsuario, txtNombreUsuario}
            If txtCampo.Text.Trim = "" Then
                Beep()
                ErrorProv.SetError(txtCampo, MsgErr(0))
                txtCampo.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    Private Sub Msg_Error()
        ' Room for indexes 0 to 10, of which only 0 to 2 are filled.
        ReDim MsgErr(10)
        MsgErr(0) = "Este campo requiere información"
        MsgErr(1) = "No se permite la comilla"
        MsgErr(2) = "Sólo números"
    End Sub

    '============================================================================= NUEVO Y BORRAR
    Private Sub Proceso_cancelar()
        Inicializar_Campos()
        bolExisteUsuario = False
        ' The record is marked as new, so Proceso_borrar and Guardar start from an empty key.
        txtClaveUsuario.Focus()
    End Sub

    Private Sub Proceso_borrar()
        strClave = txtClaveUsuario.Text.Trim
        ' With no key there is nothing to delete and no question is asked.
        If strClave = "" Then Exit Sub
        Beep()
        Respuesta = MessageBox.Show("¿ Desea borrar el usuario " & strClave & " " & txtNombreUsuario.Text.Trim & " ?" & Chr(13) & Chr(13) & _
                                    "Confirmar...", "Borrar...", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        ' The default button is No, so Enter on the question cancels.
        If Respuesta <> MsgBoxResult.Yes Then Exit Sub

        strDatos = "DELETE FROM SegUsuarios WHERE SegUsuarios_ClaveUsuario = @Clave"
        ' The options are deleted only after the user row was; a failure deleting the options is
        ' shown but the removal is still logged.
        If Not Actualiza_datos(New SqlParameter("@Clave", strClave)) Then Exit Sub
        strDatos = "DELETE FROM SegOpciones WHERE SegOpciones_UsuarioSistema LIKE @Patron"
        Actualiza_datos(New SqlParameter("@Patron", strClave & "__"))

        strTipo = "B"
        strActividad = "Baja de usuario: " & strClave & " " & txtNombreUsuario.Text.Trim
        Registra_seguridad()
        ' The screen is cleared after the removal.
        Proceso_cancelar()
    End Sub

    Private Sub Inicializar_Campos()
        txtClaveUsuario.Text = ""
        txtNombreUsuario.Text = ""
        txtNombreCorto.Text = ""
        txtPassword.Text = ""
        txtObservaciones.Text = ""
        ' A new record defaults to active, with software update A and no systems, zones or
        ' offices.
        chkStatusActivo.Checked = True
        strAutorizacionesUsuario = ""
        strVectorAnos = ""
        strSft = "A"
        strZon = ""
        strOfi = ""
        chkZon.Checked = False
        chkOfi.Checked = False
        chkMisReg.Checked = False
        ' Index 0 is cleared too, though no system uses it.
        For intJ = 0 To intMaxSistemas
            strOpc(intJ) = ""
        Next
        ErrorProv.SetError(txtClaveUsuario, "")
        ErrorProv.SetError(txtNombreUsuario, "")
        ' The check boxes and zone and office boxes are refreshed from the emptied strings, which
        ' leaves them unchecked and blank.
        Exhibe_Sistemas()
        Exhibe_ZonOfi()
    End Sub

    '============================================================================= ACCESO A DATOS
    Private Function Actualiza_datos(ByVal ParamArray parDatos() As SqlParameter) As Boolean
        Try
            ' Each call opens its own connection and disposes it in Finally, so none stays open
            ' between calls.
            cnnBDSEG = New SqlConnection(modstrCnnBDSEG)
            cnnBDSEG.Open()
            cmdDatos = New SqlCommand(strDatos, cnnBDSEG)
            ' An SqlParameter can belong to only one command's collection, which is why every
            ' caller builds new parameters for each call.
            cmdDatos.Parameters.AddRange(parDatos)
            cmdDatos.ExecuteNonQuery()
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' There is no Catch: an error reaches the caller after Finally has closed the connection.
    ''' </summary>
    Private Function Lee_Escalar(ByVal strSql As String, ByVal ParamArray parDatos() As SqlParameter) As Object
        cnnBDSEG = New SqlConnection(modstrCnnBDSEG)
        Try
            cnnBDSEG.Open()
            cmdDatos = New SqlCommand(strSql, cnnBDSEG)
            cmdDatos.Parameters.AddRange(parDatos)
            ' The value is read before Finally closes the connection.
            Return cmdDatos.ExecuteScalar()
        Finally
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try
    End Function

    ' Nombre comercial registrado para la licencia; vacío si no lo tiene
    Private Function Lee_NombreEmpresa(ByVal strLic As String) As String
        ' Convert.ToString turns Nothing (no licence row) and DBNull (a NULL name) into "", so the
        ' result is never Nothing.
        Return Convert.ToString(Lee_Escalar("SELECT SegLicencias_NombreComercial FROM SegLicencias WHERE SegLicencias_ClaveLicencia = @Licencia", _
                                            New SqlParameter("@Licencia", strLic))).Trim
    End Function

    Private Function ValorParam(ByVal strValor As String) As Object
        ' ______________________________________________________   valor vacío se pasa como NULL
        If strValor Is Nothing OrElse strValor.Trim = "" Then Return DBNull.Value
        ' A non-blank value is passed trimmed.
        Return strValor.Trim
    End Function

#End Region


End Class
