Imports GalbeNo

''' <summary>
''' Drives the main security menu and the login form through AbreMenu, Busca and Oprime, then checks
''' both the screen fields and the rows in SegUsuarios and SegSeguridad. Log entries are told apart
''' by SegSeguridad_Tipo: the tests expect E on entry, A when a user is added and B when one is
''' deleted. Keys 77 and 78 serve as scratch users and are expected to be absent when each test
''' ends.
''' </summary>
Public Class MenuPrincipalTests
    Public Sub New()
        Lee_Configuracion()
    End Sub

    <Fact>
    Public Sub Inicio_firma_al_supervisor_llena_la_barra_y_registra_el_acceso()
        ' Counting only entry records keeps other tests' A and B rows out of the comparison.
        Dim intBitacora As Integer = Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Tipo = 'E'")
        Using frm = AbreMenu()
            Assert.Equal("1", modClaveUsuarioAcceso)
            Assert.Equal("SUPERVISOR", frm.TssNom.Text)
            Assert.Equal("127.0.0.1,14333", frm.TssIns.Text)
        End Using
        Assert.Equal(intBitacora + 1, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Tipo = 'E'")))
    End Sub

    <Fact>
    Public Sub Acceso_rechaza_una_contrasena_equivocada()
        ' Cleared first so the last assertion shows that a rejected login leaves no user signed
        ' in.
        modClaveUsuarioAcceso = ""
        Using frm As New frmSeg_Acceso
            frm.Show()
            frm.txtClaveUsuario.Text = "1"
            frm.txtPassword.Text = "otra"
            Responde(DialogResult.OK)
            frm.btnAceptar.PerformClick()
            Assert.Equal(DialogResult.None, frm.DialogResult)
            Assert.Equal("Acceso no autorizado", strModal)
        End Using
        Assert.Equal("", modClaveUsuarioAcceso)
    End Sub

    <Fact>
    Public Sub Busca_un_usuario_existente_y_uno_nuevo()
        Using frm = AbreMenu()
            Busca(frm, "1")
            Assert.Equal("SUPERVISOR", frm.txtNombreUsuario.Text)
            Assert.Equal("super", frm.txtPassword.Text)
            ' An unknown key keeps what was typed and clears the other fields, ready for a new
            ' user.
            Busca(frm, "9999")
            Assert.Equal("9999", frm.txtClaveUsuario.Text)
            Assert.Equal("", frm.txtNombreUsuario.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Guarda_un_usuario_nuevo_lo_lee_y_lo_borra()
        Using frm = AbreMenu()
            Busca(frm, "77")
            frm.txtNombreUsuario.Text = "USUARIO DE PRUEBA"
            frm.txtNombreCorto.Text = "PRUEBA"
            frm.txtObservaciones.Text = "Observación"
            Oprime(frm, "GuardarToolStripButton")
            Oprime(frm, "NuevoToolStripButton")
            Assert.Equal("", frm.txtNombreUsuario.Text)
            ' Reading back after Nuevo shows the values come from what was saved, not from fields
            ' still filled on screen.
            Busca(frm, "77")
            Assert.Equal("USUARIO DE PRUEBA", frm.txtNombreUsuario.Text)
            Assert.Equal("Observación", frm.txtObservaciones.Text)
            Assert.Equal("A", CStr(Consulta("SELECT SegSeguridad_Tipo FROM SegSeguridad WHERE SegSeguridad_Actividad LIKE 'Alta de usuario: 77 %'")))

            Responde(DialogResult.Yes)
            ' The confirmation is answered Yes beforehand; afterwards the key field is empty, the
            ' row is gone and exactly one B entry mentions key 77.
            Oprime(frm, "BorrarToolStripButton")
            Assert.Equal("", frm.txtClaveUsuario.Text)
        End Using
        Assert.Equal(0, CInt(Consulta("SELECT COUNT(*) FROM SegUsuarios WHERE SegUsuarios_ClaveUsuario = '77'")))
        Assert.Equal(1, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Tipo = 'B' AND SegSeguridad_Actividad LIKE '%: 77 %'")))
    End Sub

    <Fact>
    Public Sub Guardar_sin_nombre_no_guarda()
        Using frm = AbreMenu()
            Busca(frm, "78")
            Oprime(frm, "GuardarToolStripButton")
            ' A missing name only sets an ErrorProvider message on the name field, and nothing is
            ' written for key 78.
            Assert.NotEqual("", frm.ErrorProv.GetError(frm.txtNombreUsuario))
        End Using
        Assert.Equal(0, CInt(Consulta("SELECT COUNT(*) FROM SegUsuarios WHERE SegUsuarios_ClaveUsuario = '78'")))
    End Sub

    <Fact>
    Public Sub Consultar_trae_al_usuario_elegido()
        Dim strNombre As String = Nothing
        Using frm = AbreMenu()
            ' The handler is set up before Consultar opens the query form; it selects row 0, keeps
            ' that user's name and presses Insertar, after which the menu must show the same name.
            EnModal(Sub(f)
                        Dim frmConsulta As frmSeg_ConsultarUsuarios = f
                        frmConsulta.grdUsuarios.CurrentRowIndex = 0
                        strNombre = CType(frmConsulta.grdUsuarios.DataSource, DataView)(0)("SegUsuarios_NombreUsuario")
                        Oprime(frmConsulta, "InsertarToolStripButton")
                    End Sub)
            Oprime(frm, "ConsultarToolStripButton")
            Assert.Equal(strNombre, frm.txtNombreUsuario.Text)
        End Using
    End Sub
End Class
