''' <summary>
''' Imprime un reporte sin vista previa: Imprime en la impresora de tickets y Imprime1 en la impresora A4,
''' las dos tomadas de la configuracion guardada que tiene Principal2; sin nombre, la impresora predeterminada.
''' </summary>
Public Class Impresor

    Private reporte As Microsoft.Reporting.WinForms.LocalReport
    Private pagina As Integer

    ''' <summary>
    ''' Pone en reporte el archivo .rdlc de ..\..\Reportes, tomado desde la carpeta del programa, cuando existe;
    ''' si no, el reporte se queda con la definicion incrustada que ya tiene (la del disenador del formulario).
    ''' </summary>
    Public Shared Sub Definir_Reporte(ByVal reporte As Microsoft.Reporting.WinForms.LocalReport, ByVal archivo As String)
        Dim ruta As String = IO.Path.Combine(Application.StartupPath, "..\..\Reportes\" & archivo)
        If IO.File.Exists(ruta) Then reporte.ReportPath = ruta
    End Sub

    Public Sub Imprime(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        Imprimir(report, Principal2.txtNombreImpresora.Text)
    End Sub

    Public Sub Imprime1(ByVal report As Microsoft.Reporting.WinForms.LocalReport)
        Imprimir(report, Principal2.cboImpresoraA4.Text)
    End Sub

    Private Sub Imprimir(ByVal report As Microsoft.Reporting.WinForms.LocalReport, ByVal impresora As String)
        reporte = report
        pagina = 0
        Using documento As New System.Drawing.Printing.PrintDocument
            ' Sin nombre, o con uno que no esta instalado (como el texto inicial "NombreImpresora"), queda la
            ' impresora predeterminada.
            If impresora <> "" AndAlso System.Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String)().Contains(impresora) Then
                documento.PrinterSettings.PrinterName = impresora
            End If
            ' Sin ventana de progreso: el ticket sale directo a la impresora.
            documento.PrintController = New System.Drawing.Printing.StandardPrintController
            AddHandler documento.PrintPage, AddressOf ImprimePagina
            documento.Print()
        End Using
    End Sub

    Private Sub ImprimePagina(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim paginas As Integer = reporte.Render(e.Graphics, e.MarginBounds, pagina)
        pagina += 1
        e.HasMorePages = pagina < paginas
    End Sub

End Class
