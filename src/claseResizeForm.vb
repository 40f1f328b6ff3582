''' <summary>
''' Scales a form designed for a screen of intWidth x intHeight to the screen in use, and the
''' columns of the grid in mGrd by the same horizontal factor, without growing past the screen.
''' </summary>
Public Class claseResizeForm
    Dim sngX As Single = 1
    Dim sngY As Single = 1

    Public Sub ResizeForm(ByVal frm As Form, ByVal intWidth As Integer, ByVal intHeight As Integer)
        Dim recPantalla As Rectangle = Screen.PrimaryScreen.WorkingArea
        ' Nunca más grande que la pantalla (la fuente del sistema ya pudo agrandar la forma)
        sngX = Math.Min(recPantalla.Width / intWidth, recPantalla.Width / frm.Width)
        sngY = Math.Min(recPantalla.Height / intHeight, recPantalla.Height / frm.Height)
        frm.Scale(New SizeF(sngX, sngY))
    End Sub

    Public Sub ResizeGrid()
        If mGrd Is Nothing Then Exit Sub
        For Each tabEstilo As DataGridTableStyle In mGrd.TableStyles
            For Each colEstilo As DataGridColumnStyle In tabEstilo.GridColumnStyles
                colEstilo.Width = CInt(colEstilo.Width * sngX)
            Next
        Next
    End Sub
End Class
