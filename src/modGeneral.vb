''' <summary>
''' Values shared by every screen of the system: the supervisor signed in, the licence, the
''' connection, the user and vectors handed between the main window and its screens, and the
''' report that frmSeg_ImpReportes prints.
''' </summary>
Module modGeneral
    Public modOpciones As String = ""
    Public modClaveUsuario As String = ""
    Public modClaveUsuarioAcceso As String = ""
    Public modNombreUsuarioAcceso As String = ""
    Public modClaveLicencia As String = ""
    Public modNombreEmpresa As String = ""
    Public modSvrSql As String = ""
    Public mLicpc As String = ""
    ' Resolución de pantalla para la que se diseñaron las formas
    Public mWidht As Integer = 1024
    Public mHeight As Integer = 768
    Public mGrd As DataGrid
    Public modstrCnnBDSEG As String = ""
    ' Sistemas autorizados por la licencia: sin licencia leída, ninguno
    Public modAutorizaciones As String = StrDup(200, "0")
    Public modVectorAnos As String = ""
    Public modStrSort As String = ""
    Public modDataView As DataView
    Public modRep As Integer
    Public strTipo As String = ""
    Public strActividad As String = ""
    Public claRegSeg As New claseRegistraSeguridad

    ' La conexión a la base de seguridad y su servidor salen de la configuración del programa
    Sub Lee_Configuracion()
        modstrCnnBDSEG = Configuration.ConfigurationManager.ConnectionStrings("BDSEG").ConnectionString
        modSvrSql = New SqlClient.SqlConnectionStringBuilder(modstrCnnBDSEG).DataSource
    End Sub

    Sub Registra_seguridad()
        claRegSeg.NumeroUsuario = modClaveUsuarioAcceso
        claRegSeg.NombreUsuario = modNombreUsuarioAcceso.Trim
        claRegSeg.Tipo = strTipo
        claRegSeg.Actividad = strActividad.Trim
        claRegSeg.Registra_Seguridad()
    End Sub
End Module
