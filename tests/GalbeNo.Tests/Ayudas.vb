Imports System.Data.SqlClient
Imports GalbeNo

' Ayudas de las pruebas: responder el cuadro modal que abra la forma y leer la base de seguridad.
Module Ayudas
    ' Contesta con dlgRespuesta la próxima ventana modal (un MessageBox o una forma con ShowDialog)
    Sub Responde(dlgRespuesta As DialogResult)
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms
                                     If frm.Modal Then
                                         tmr.Stop()
                                         frm.DialogResult = dlgRespuesta
                                         Exit For
                                     End If
                                 Next
                             End Sub
        tmr.Start()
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
