Imports System.Drawing.Printing

''' <summary>
''' Muestra en vista previa el reporte modRep con los renglones de modDataView (1 catálogo de
''' usuarios, 2 reporte de seguridad) y lo imprime.
''' </summary>
Public Class frmSeg_ImpReportes
    Inherits System.Windows.Forms.Form

    Friend WithEvents docReporte As New PrintDocument
    ''' <summary>
    ''' Zoom 1 shows the pages at full size; the user scrolls to see the rest.
    ''' </summary>
    Friend ppcReporte As New PrintPreviewControl With {.Dock = DockStyle.Fill, .Zoom = 1}
    Friend WithEvents ImprimirToolStripButton As New ToolStripButton("&Imprimir") With {.Name = "ImprimirToolStripButton"}
    Friend strTitulo As String
    Friend strColumnas() As String
    ''' <summary>
    ''' Index of the next row of modDataView to print; it carries over between PrintPage calls so
    ''' each page continues where the last one stopped.
    ''' </summary>
    Dim intRenglon As Integer

    Public Sub New()
        MyBase.New()
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(900, 700)
        Controls.Add(ppcReporte)
        Crea_Barras(Me, ImprimirToolStripButton)
    End Sub

    Private Sub frmSeg_ImpReportes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Columnas de cada reporte: nombre en modDataView, encabezado y ancho en centésimas de pulgada
        Select Case modRep
            Case 1
                strTitulo = "Catálogo de usuarios"
                strColumnas = New String() {"SegUsuarios_ClaveUsuario", "Usuario", "70", "SegUsuarios_NombreUsuario", "Nombre del usuario", "330", _
                                            "SegUsuarios_NombreCorto", "Nombre corto", "150", "SegUsuarios_StatusActivo", "Status", "60"}
            Case 2
                strTitulo = "Reporte de seguridad"
                strColumnas = New String() {"SegSeguridad_Fecha", "Fecha", "80", "SegSeguridad_Hora", "Hora", "65", "SegSeguridad_NumeroUsuario", "Usuario", "55", _
                                            "SegSeguridad_NombreUsuario", "Nombre", "140", "SegSeguridad_Tipo", "Tipo", "35", "SegSeguridad_Actividad", "Actividad", "400"}
        End Select
        Text = strTitulo
        docReporte.DocumentName = strTitulo
        ' Once the preview control has the document it renders it, which runs BeginPrint and then
        ' PrintPage once per page.
        ppcReporte.Document = docReporte
        Presenta_Forma(Me, Nothing)
    End Sub

    Private Sub docReporte_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles docReporte.BeginPrint
        ' The same document is printed twice, by the preview and again by
        ' ImprimirToolStripButton_Click; without this reset the second run would start past the
        ' last row and print only headings.
        intRenglon = 0
    End Sub

    Private Sub docReporte_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles docReporte.PrintPage
        Dim fntTitulo As New Font("Arial", 14, FontStyle.Bold)
        Dim fntTexto As New Font("Arial", 8)
        ' Each page starts at the top margin, and sngY moves down as lines are drawn.
        Dim sngY As Single = e.MarginBounds.Top
        ' A row is the text height plus 2 units of spacing.
        Dim sngAlto As Single = fntTexto.GetHeight(e.Graphics) + 2
        e.Graphics.DrawString(strTitulo, fntTitulo, Brushes.Black, e.MarginBounds.Left, sngY)
        e.Graphics.DrawString(modNombreEmpresa & "   " & Format(Now, "dd/MM/yyyy HH:mm"), fntTexto, Brushes.Black, e.MarginBounds.Left, sngY + fntTitulo.GetHeight(e.Graphics))
        ' Skips the title, the company line and one blank row: the title height plus two row
        ' heights.
        sngY += fntTitulo.GetHeight(e.Graphics) + sngAlto * 2
        ' Passing Nothing makes Renglon draw the headings instead of data.
        Renglon(e, sngY, fntTexto, Nothing)
        ' The rule is drawn one row below the top of the headings, and data rows start half a row
        ' further down so they clear it.
        e.Graphics.DrawLine(Pens.Black, e.MarginBounds.Left, sngY + sngAlto, e.MarginBounds.Right, sngY + sngAlto)
        sngY += sngAlto * 1.5F
        ' A row is drawn only while data remains and the whole row still ends above the bottom
        ' margin; otherwise it waits for the next page.
        While intRenglon < modDataView.Count AndAlso sngY + sngAlto < e.MarginBounds.Bottom
            Renglon(e, sngY, fntTexto, modDataView(intRenglon))
            intRenglon += 1
            sngY += sngAlto
        End While
        ' Asking for another page makes PrintPage run again, repeating the title and headings and
        ' continuing from intRenglon.
        e.HasMorePages = intRenglon < modDataView.Count
    End Sub

    ' Los encabezados, o un renglón del reporte
    Private Sub Renglon(ByVal e As PrintPageEventArgs, ByVal sngY As Single, ByVal fnt As Font, ByVal drv As DataRowView)
        Dim sngX As Single = e.MarginBounds.Left
        ' Step 3 walks the triples: intI is the field, intI + 1 the heading, intI + 2 the width.
        For intI As Integer = 0 To strColumnas.Length - 1 Step 3
            Dim strTexto As String = strColumnas(intI + 1)
            If drv IsNot Nothing Then
                ' Dates print as day/month/year; any other value prints as its trimmed ToString.
                strTexto = If(TypeOf drv(strColumnas(intI)) Is Date, Format(drv(strColumnas(intI)), "dd/MM/yyyy"), drv(strColumnas(intI)).ToString.Trim)
            End If
            ' Drawing into a rectangle of the column's width and one line's height clips text that
            ' does not fit instead of running into the next column.
            e.Graphics.DrawString(strTexto, fnt, Brushes.Black, New RectangleF(sngX, sngY, CSng(strColumnas(intI + 2)), fnt.GetHeight(e.Graphics)))
            ' For the security report the widths 80, 65, 55, 140, 35 and 400 put the columns at
            ' Left + 0, 80, 145, 200, 340 and 375, 7.75 inches in all.
            sngX += CSng(strColumnas(intI + 2))
        Next
    End Sub

    Private Sub ImprimirToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImprimirToolStripButton.Click
        ' Se imprimen las imágenes de las páginas que dibuja la vista previa: así salen en Mono como
        ' en pantalla, y la vista previa conserva las suyas
        Dim ctlPrevia As New PreviewPrintController
        Dim docPaginas As New PrintDocument With {.DocumentName = strTitulo}
        Dim intPagina As Integer = 0
        AddHandler docPaginas.PrintPage, Sub(s As Object, ev As PrintPageEventArgs)
                                             ' Page intPagina of the recorded images is stretched
                                             ' over the whole printed page.
                                             ev.Graphics.DrawImage(ctlPrevia.GetPreviewPageInfo()(intPagina).Image, ev.PageBounds)
                                             intPagina += 1
                                             ' With three recorded pages this prints pages 0, 1
                                             ' and 2 and stops after the third.
                                             ev.HasMorePages = intPagina < ctlPrevia.GetPreviewPageInfo().Length
                                         End Sub
        Try
            ' Printing docReporte through ctlPrevia reruns BeginPrint and PrintPage into images;
            ' docPaginas then sends those images to the printer in its default settings.
            docReporte.PrintController = ctlPrevia
            docReporte.Print()
            docPaginas.Print()
        Catch ex As Exception
            MessageBox.Show("No se pudo imprimir: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
