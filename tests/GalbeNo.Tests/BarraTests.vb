' Tests the security forms against the application's database. Each test seeds SegSeguridad rows
' with Bitacora or Registra_seguridad, drives a form by pressing toolbar buttons with Oprime, and
' then checks the database, a bound grid or shared module variables. A modal window is handled by
' queuing a handler with EnModal, or an answer with Responde, before the press that opens it.
' strModal is then compared with the expected text. Printing is checked through a
' PreviewPrintController, through PDF files in ~/PDF, or through a script named xdg-open placed
' first on PATH.
Imports System.Drawing.Printing
Imports GalbeNo

Public Class BarraTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so the configuration and the SUPERVISOR user are
    ''' set again before each test.
    ''' </summary>
    Public Sub New()
        Lee_Configuracion()
        modClaveUsuarioAcceso = "1"
        modNombreUsuarioAcceso = "SUPERVISOR"
    End Sub

    ''' <summary>
    ''' Writes the row straight to the table with the given date at midnight, a fixed 10:00 hour,
    ''' user '1' and type 'P'. The texts are spliced into SQL literals, so callers pass texts with
    ''' no single quotes.
    ''' </summary>
    Sub Bitacora(strFecha As String, strActividad As String)
        Consulta("INSERT INTO SegSeguridad (SegSeguridad_Fecha, SegSeguridad_Hora, SegSeguridad_NumeroUsuario, SegSeguridad_Tipo, SegSeguridad_Actividad)" &
                 " VALUES ('" & strFecha & " 00:00:00', '10:00:00', '1', 'P', '" & strActividad & "')")
    End Sub

    ' Oprime el botón que abre frmSeg_ImpReportes y devuelve las páginas que su vista previa dibuja
    Function Paginas(frm As Form, strBoton As String) As Integer
        ' The controller keeps the pages in memory instead of sending them to a printer.
        ' GetPreviewPageInfo has one entry per page, so a one-page report returns 1.
        Dim ctlPrevia As New PreviewPrintController
        ' The handler is queued before the press because the button opens the report form modally.
        ' The handler prints and then closes the form so that Oprime can return.
        EnModal(Sub(f)
                    CType(f, frmSeg_ImpReportes).docReporte.PrintController = ctlPrevia
                    CType(f, frmSeg_ImpReportes).docReporte.Print()
                    f.Close()
                End Sub)
        Oprime(frm, strBoton)
        Return ctlPrevia.GetPreviewPageInfo().Length
    End Function

    <Fact>
    Public Sub ConsultarSeguridad_lista_lo_registrado_lo_mas_reciente_primero()
        Bitacora("2000-01-01", "Actividad antigua")
        strTipo = "P"
        strActividad = "Actividad para consultar"
        Registra_seguridad()
        Using frm As New frmSeg_ConsultarSeguridad
            frm.Show()
            Dim dv As DataView = frm.grdSeguridad.DataSource
            Assert.Contains("Actividad para consultar", dv.Cast(Of DataRowView).Select(Function(r) CStr(r("SegSeguridad_Actividad"))))
            ' The newest row comes first, so the row dated today leads and the 2000-01-01 row
            ' comes last.
            Assert.Equal(Today, dv(0)("SegSeguridad_Fecha"))
            Assert.Equal("Actividad antigua", dv(dv.Count - 1)("SegSeguridad_Actividad"))
        End Using
    End Sub

    <Fact>
    Public Sub BorrarSeguridad_borra_hasta_la_fecha_y_conserva_lo_posterior()
        Bitacora("2001-01-01", "Borrar esta")
        Bitacora("2001-01-03", "Conservar esta")
        Using frm As New frmSeg_BorrarSeguridad
            frm.Show()
            ' The cutoff 2001-01-02 falls between the two seeded dates, so only the 01 row is on
            ' or before it.
            frm.dtpFecha.Value = New Date(2001, 1, 2)
            ' The answer is queued before the press so that the confirmation is answered Yes.
            Responde(DialogResult.Yes)
            Oprime(frm, "BorrarToolStripButton")
        End Using
        Assert.Equal(0, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Actividad = 'Borrar esta'")))
        Assert.Equal(1, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Actividad = 'Conservar esta'")))
        ' The deletion logs its own row, which ends with the cutoff written day/month/year.
        Assert.Equal(1, CInt(Consulta("SELECT COUNT(*) FROM SegSeguridad WHERE SegSeguridad_Actividad LIKE '%hasta el 02/01/2001'")))
    End Sub

    <Fact>
    Public Sub RepSeg_reporta_solo_el_rango_elegido()
        Bitacora("2002-02-01", "Antes")
        Bitacora("2002-02-02", "Dentro")
        Bitacora("2002-02-03", "Despues")
        Dim intPaginas As Integer
        Using frm As New frmSeg_RepSeg
            frm.Show()
            ' Desde and Hasta are the same day, so only "Dentro" from 2002-02-02 fits; "Antes" and
            ' "Despues" lie one day outside.
            frm.dtpDesde.Value = New Date(2002, 2, 2)
            frm.dtpHasta.Value = New Date(2002, 2, 2)
            intPaginas = Paginas(frm, "ReporteToolStripButton")
        End Using
        Assert.Equal("Reporte de seguridad", strModal)
        Assert.Equal(1, intPaginas)
        Assert.Equal(1, modDataView.Count)
        Assert.Equal("Dentro", modDataView(0)("SegSeguridad_Actividad"))
    End Sub

    <Fact>
    Public Sub ConsultarUsuarios_imprime_el_catalogo()
        ' La impresora PDF de CUPS deja cada trabajo en ~/PDF
        Dim strSalida As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' Earlier runs may have left PDFs in the folder, so the test counts the new files; a
        ' missing folder counts as 0.
        Dim intAntes As Integer = If(IO.Directory.Exists(strSalida), IO.Directory.GetFiles(strSalida, "*.pdf").Length, 0)
        Using frm As New frmSeg_ConsultarUsuarios
            frm.Show()
            ' The first press opens a dialog; its own print button is pressed inside, and then it
            ' is closed.
            EnModal(Sub(f)
                        Oprime(f, "ImprimirToolStripButton")
                        f.Close()
                    End Sub)
            Oprime(frm, "ImprimirToolStripButton")
        End Using
        Assert.Equal("Catálogo de usuarios", strModal)
        ' The PDF appears after the call returns, so the test polls up to 300 times at 100 ms,
        ' about 30 seconds.
        For i = 1 To 300
            If IO.Directory.Exists(strSalida) AndAlso IO.Directory.GetFiles(strSalida, "*.pdf").Length > intAntes Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal(intAntes + 1, IO.Directory.GetFiles(strSalida, "*.pdf").Length)
    End Sub

    <Fact>
    Public Sub NombreComercial_guarda_el_nombre_de_la_licencia_en_uso()
        modClaveLicencia = "LIC-1"
        Using frm As New frmSeg_NombreComercial
            frm.Show()
            frm.txtNombre.Text = "EMPRESA DE PRUEBA"
            Oprime(frm, "GuardarToolStripButton")
        End Using
        Assert.Equal("EMPRESA DE PRUEBA", modNombreEmpresa)
        ' A fresh form reloads the grid, so the name is read back from the saved license row.
        Using frm As New frmSeg_NombreComercial
            frm.Show()
            Assert.Equal("EMPRESA DE PRUEBA", CType(frm.grdLicencias.DataSource, DataView)(0)("SegLicencias_NombreComercial"))
        End Using
        ' The module variables are reset so that later tests do not see this license or name.
        modClaveLicencia = ""
        modNombreEmpresa = ""
    End Sub

    <Fact>
    Public Sub La_ventana_principal_abre_la_tabla_el_manual_y_acerca_de()
        Using frm = AbreMenu()
            Dim tipo As Type = Nothing
            EnModal(Sub(f)
                        tipo = f.GetType()
                        f.Close()
                    End Sub)
            Oprime(frm, "TablaToolStripButton")
            Assert.Equal(GetType(frmSeg_AltaTabla), tipo)
            Responde(DialogResult.OK)
            Oprime(frm, "AcercaDeToolStripButton1")
            Assert.Equal("Acerca de", strModal)
        End Using
        ' The file does not exist, so Exhibe_Manual shows a dialog, which the queued OK answers.
        Dim claManual As New claseManualUsuario With {.strManual = "NoExiste.txt"}
        Responde(DialogResult.OK)
        claManual.Exhibe_Manual()
        Assert.Equal("Manual", strModal)
    End Sub

    <Fact>
    Public Sub El_manual_se_entrega_al_visor_del_escritorio()
        ' Un xdg-open de la prueba, primero en el PATH, anota el documento que recibe
        Dim strCarpeta As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
        Dim strAnotado As String = IO.Path.Combine(strCarpeta, "abierto")
        ' The script writes its argument to a .tmp file and renames it, so the poll never reads a
        ' half-written file.
        IO.File.WriteAllText(IO.Path.Combine(strCarpeta, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" > """ & strAnotado & ".tmp"" && mv """ & strAnotado & ".tmp"" """ & strAnotado & """" & vbLf)
        Process.Start("chmod", "+x """ & IO.Path.Combine(strCarpeta, "xdg-open") & """").WaitForExit()
        Dim strPath As String = Environment.GetEnvironmentVariable("PATH")
        ' The folder goes first on PATH, with ":" as the Unix separator, so this script is found
        ' before the system one.
        Environment.SetEnvironmentVariable("PATH", strCarpeta & ":" & strPath)
        Dim claManual As New claseManualUsuario With {.strManual = IO.Path.Combine(strCarpeta, "Manual del usuario.txt")}
        IO.File.WriteAllText(claManual.strManual, "Manual")
        ' The returned Timer is kept so that it can be stopped after the wait.
        Dim tmr As Timer = EnModal(Sub(f) f.Close())
        claManual.Exhibe_Manual()
        Environment.SetEnvironmentVariable("PATH", strPath)
        ' The test waits up to 100 × 100 ms, about 10 seconds, for the script to run.
        For i = 1 To 100
            If IO.File.Exists(strAnotado) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        tmr.Stop()
        ' TrimEnd drops the newline that echo adds.
        Assert.Equal(claManual.strManual, IO.File.ReadAllText(strAnotado).TrimEnd())
    End Sub
End Class
