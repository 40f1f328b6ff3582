Public Class claseManualUsuario
End Class
