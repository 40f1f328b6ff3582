Imports System.Data.SqlClient
Imports GalbeNo

' Ayudas de las pruebas: actuar sobre la ventana modal que abra la forma, firmar como supervisor
' y leer la base de seguridad.
Module Ayudas
    ' Título de la última ventana modal atendida
    Public strModal As String

    ' Hace accion con la próxima ventana modal (un MessageBox o una forma abierta con ShowDialog);
    ' detener el reloj que devuelve deja de esperarla
    Function EnModal(accion As Action(Of Form)) As Timer
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms
                                     If frm.Modal Then
                                         tmr.Stop()
                                         strModal = frm.Text
                                         accion(frm)
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Return tmr
    End Function

    Sub Responde(dlgRespuesta As DialogResult)
        EnModal(Sub(frm) frm.DialogResult = dlgRespuesta)
    End Sub

    ' Abre la ventana principal; su Load conecta y pide el acceso, que se contesta con el supervisor
    Function AbreMenu() As frmSeg_MenuPrincipal
        EnModal(Sub(frm)
                    Dim frmAcceso As frmSeg_Acceso = frm
                    frmAcceso.txtClaveUsuario.Text = "1"
                    frmAcceso.txtPassword.Text = "super"
                    frmAcceso.btnAceptar.PerformClick()
                End Sub)
        Dim frmMenu As New frmSeg_MenuPrincipal
        frmMenu.Show()
        Return frmMenu
    End Function

    ' Teclea la clave y Enter en la ventana principal
    Sub Busca(frm As frmSeg_MenuPrincipal, strClave As String)
        frm.txtClaveUsuario.Text = strClave
        Dispara(frm.txtClaveUsuario, "OnKeyDown", New KeyEventArgs(Keys.Enter))
    End Sub

    ' Oprime el botón de la barra de herramientas de la forma que lleva ese nombre
    Sub Oprime(frm As Form, strBoton As String)
        For Each ctl As Control In frm.Controls
            If TypeOf ctl Is ToolStrip AndAlso CType(ctl, ToolStrip).Items.ContainsKey(strBoton) Then
                CType(ctl, ToolStrip).Items(strBoton).PerformClick()
                Exit Sub
            End If
        Next
        Throw New ArgumentException(strBoton)
    End Sub

    ' Provoca el evento de un control como lo haría el usuario: Dispara(grd, "OnClick", EventArgs.Empty)
    Sub Dispara(ctl As Control, strMetodo As String, e As EventArgs)
        ctl.GetType().GetMethod(strMetodo, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {e})
    End Sub

    Function Consulta(strSql As String) As Object
        Using cnn As New SqlConnection(modstrCnnBDSEG)
            cnn.Open()
            Return New SqlCommand(strSql, cnn).ExecuteScalar()
        End Using
    End Function
End Module
