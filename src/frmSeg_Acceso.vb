Imports System.Data.SqlClient

''' <summary>
''' Sign-in of the supervisor: the key and password of an active user of SegUsuarios. Accepted, it
''' leaves the key and name in modClaveUsuarioAcceso and modNombreUsuarioAcceso and closes with OK;
''' Cancelar closes with Cancel.
''' </summary>
Public Class frmSeg_Acceso
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The key box has no other handler here than the digit filter in txtClaveUsuario_KeyPress, and
    ''' MaxLength below caps it at four characters, so a key is up to four digits typed as text.
    ''' </summary>
    Friend WithEvents txtClaveUsuario As New TextBox
    Friend WithEvents txtPassword As New ControlTextBoxString.clase_TextBoxString
    Friend WithEvents btnAceptar As New Button
    Friend WithEvents btnCancelar As New Button

    ''' <summary>
    ''' These are form-level fields, but btnAceptar_Click builds a new connection on each try and
    ''' closes and disposes it in its Finally block, so no connection stays open between attempts.
    ''' </summary>
    Dim cnnBDSEG As New SqlConnection
    Dim cmdUsuarios As SqlCommand
    Dim darUsuarios As SqlDataReader
    Dim strUsuarios As String

    Public Sub New()
        MyBase.New()
        Text = "Acceso al sistema de seguridad"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        ClientSize = New Size(280, 120)
        Controls.Add(New Label With {.Text = "Usuario", .Location = New Point(16, 18), .AutoSize = True})
        Controls.Add(New Label With {.Text = "Contraseña", .Location = New Point(16, 48), .AutoSize = True})
        txtClaveUsuario.SetBounds(110, 15, 60, 20)
        txtClaveUsuario.MaxLength = 4
        txtPassword.SetBounds(110, 45, 150, 20)
        txtPassword.MaxLength = 10
        txtPassword.PasswordChar = "*"c
        btnAceptar.SetBounds(104, 82, 75, 25)
        btnAceptar.Text = "&Aceptar"
        btnCancelar.SetBounds(185, 82, 75, 25)
        btnCancelar.Text = "&Cancelar"
        ' Cancelar needs no Click handler: its DialogResult closes the modal form with Cancel,
        ' which frmSeg_MenuPrincipal reads as access refused and then closes itself.
        btnCancelar.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {txtClaveUsuario, txtPassword, btnAceptar, btnCancelar})
        ' Enter presses Aceptar and Escape presses Cancelar.
        AcceptButton = btnAceptar
        CancelButton = btnCancelar
    End Sub

    Private Sub txtClaveUsuario_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles txtClaveUsuario.KeyPress
        ' Control characters such as Backspace pass so the key can still be edited; every other
        ' non-digit keystroke is swallowed.
        If Not Char.IsDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then e.Handled = True
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        ' strNombre stays Nothing unless an active user matches, and the test after the Try block
        ' relies on that to tell a refused sign-in from an accepted one.
        Dim strNombre As String = Nothing
        Try
            cnnBDSEG = New SqlConnection(modstrCnnBDSEG)
            cnnBDSEG.Open()
            ' Key, password and active status are all checked in the query, so a row comes back
            ' only when all three match; the key is trimmed but the password is sent exactly as
            ' typed.
            strUsuarios = "SELECT SegUsuarios_NombreUsuario FROM SegUsuarios" & _
                          " WHERE SegUsuarios_ClaveUsuario = @Clave AND SegUsuarios_Password = @Password" & _
                          " AND SegUsuarios_StatusActivo = 1"
            cmdUsuarios = New SqlCommand(strUsuarios, cnnBDSEG)
            cmdUsuarios.Parameters.AddWithValue("@Clave", txtClaveUsuario.Text.Trim)
            cmdUsuarios.Parameters.AddWithValue("@Password", txtPassword.Text)
            darUsuarios = cmdUsuarios.ExecuteReader()
            ' Only the first row is read, and the name is trimmed before it is kept.
            If darUsuarios.Read() Then strNombre = darUsuarios("SegUsuarios_NombreUsuario").ToString.Trim
            darUsuarios.Close()
        Catch ex As Exception
            MessageBox.Show("Error al validar el acceso: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' Exit Sub inside Catch still runs Finally, so the connection is closed and the dialog
            ' stays open for another try.
            Exit Sub
        Finally
            cnnBDSEG.Close()
            cnnBDSEG.Dispose()
        End Try

        ' Reached when the query ran but returned no row.
        If strNombre Is Nothing Then
            Beep()
            MessageBox.Show("Usuario o contraseña incorrectos, o usuario inactivo", "Acceso no autorizado", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Clearing the password and focusing the key leaves the dialog open for another
            ' attempt.
            txtPassword.Text = ""
            txtClaveUsuario.Focus()
            Exit Sub
        End If
        ' These module fields are what the main menu copies into strClaveSupervisor and
        ' strNombreSupervisor after ShowDialog returns OK.
        modClaveUsuarioAcceso = txtClaveUsuario.Text.Trim
        modNombreUsuarioAcceso = strNombre
        ' Setting DialogResult on a modal form closes it and makes ShowDialog return OK.
        DialogResult = DialogResult.OK
    End Sub
End Class
