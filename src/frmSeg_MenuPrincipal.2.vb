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


#End Region

    Private Sub Proceso_cancelar()
    End Sub

    Private Sub Proceso_borrar()
    End Sub

End Class
