' Stand-in for Microsoft.Reporting.WinForms (the ReportViewer control and LocalReport): a plain viewer, not a
' report renderer. No .rdlc is read (ReportPath and ReportEmbeddedResource are kept as plain values);
' RefreshReport shows the report's parameters and the rows of each data source in read-only grids, and
' LocalReport.Render draws the same as plain text lines onto a printer page. Only the members the program uses.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local = 0
    End Enum

    Public Class ReportParameter
        Friend ReadOnly Nombre As String
        Friend ReadOnly Valor As String

        ' Callers also pass a Date; with Option Strict Off it reaches here as text.
        Public Sub New(name As String, value As String)
            Nombre = name
            Valor = value
        End Sub
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ' A DataTable, a BindingSource or a list of objects with properties.
        Public Property Value As Object

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataSourceValue As Object)
            Me.Name = name
            Me.Value = dataSourceValue
        End Sub

        ' The rows of Value as text, one column per field or property.
        Friend Function ComoTabla() As DataTable
            Dim tabla As New DataTable()
            If Value Is Nothing Then Return tabla
            Dim campos As PropertyDescriptorCollection = ListBindingHelper.GetListItemProperties(Value)
            For Each campo As PropertyDescriptor In campos
                tabla.Columns.Add(campo.Name, GetType(String))
            Next
            Dim filas As IEnumerable = TryCast(ListBindingHelper.GetList(Value), IEnumerable)
            If filas Is Nothing Then Return tabla
            For Each fila As Object In filas
                Dim valores(campos.Count - 1) As Object
                For i As Integer = 0 To campos.Count - 1
                    Dim v As Object = campos(i).GetValue(fila)
                    valores(i) = If(v Is Nothing OrElse TypeOf v Is DBNull, "", Convert.ToString(v))
                Next
                tabla.Rows.Add(valores)
            Next
            Return tabla
        End Function
    End Class

    Public NotInheritable Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)

        Friend Sub New()
        End Sub
    End Class

    Public Class LocalReport
        Implements IDisposable
        Private ReadOnly fuentes As New ReportDataSourceCollection()
        Friend ReadOnly Parametros As New List(Of ReportParameter)

        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return fuentes
            End Get
        End Property

        ' Nothing is held open here.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' A parameter set again under the same name replaces the earlier value.
        Public Sub SetParameters(parameter As ReportParameter)
            Parametros.RemoveAll(Function(p) p.Nombre = parameter.Nombre)
            Parametros.Add(parameter)
        End Sub

        ' The report as text lines: the parameters, then each data source (in the order added) with its
        ' column names and its rows.
        Friend Function Lineas() As List(Of String)
            Dim texto As New List(Of String)
            For Each p As ReportParameter In Parametros
                texto.Add(p.Nombre & ": " & p.Valor)
            Next
            For Each fuente As ReportDataSource In fuentes
                Dim tabla As DataTable = fuente.ComoTabla()
                texto.Add("")
                texto.Add(fuente.Name)
                Dim columnas As New List(Of String)
                For Each c As DataColumn In tabla.Columns
                    columnas.Add(c.ColumnName)
                Next
                texto.Add(String.Join(" | ", columnas))
                For Each fila As DataRow In tabla.Rows
                    texto.Add(String.Join(" | ", Array.ConvertAll(fila.ItemArray, Function(v) CStr(v))))
                Next
            Next
            Return texto
        End Function

        ' Stand-in for rendering the report into pages: draws page number "page" (from 0) of the report as
        ' plain text lines onto the printer page g, inside bounds (hundredths of an inch, as
        ' PrintPageEventArgs.MarginBounds gives them), and returns the number of pages. Lines wider than
        ' bounds are wrapped. The text is drawn as text, so the printed page keeps it (Mono's GDI+ plays no
        ' text back from a metafile page image). The layout is done in points and measured with
        ' MeasureString, the one unit in which Mono's printer Graphics places and sizes text as it measures it.
        Public Function Render(g As Graphics, bounds As Rectangle, page As Integer) As Integer
            Dim estado As Drawing2D.GraphicsState = g.Save()
            g.PageUnit = GraphicsUnit.Point
            g.PageScale = 1.0F
            Dim area As New RectangleF(bounds.X * 0.72F, bounds.Y * 0.72F, bounds.Width * 0.72F, bounds.Height * 0.72F)
            Using letra As New Font(FontFamily.GenericMonospace, 9.0F)
                Dim medida As SizeF = g.MeasureString(New String("M"c, 10), letra, PointF.Empty, StringFormat.GenericTypographic)
                Dim alto As Single = g.MeasureString("Ag", letra).Height
                Dim porLinea As Integer = Math.Max(1, CInt(Math.Floor(area.Width / (medida.Width / 10))))
                Dim porPagina As Integer = Math.Max(1, CInt(Math.Floor(area.Height / alto)))
                Dim renglones As New List(Of String)
                For Each linea As String In Lineas()
                    Do While linea.Length > porLinea
                        renglones.Add(linea.Substring(0, porLinea))
                        linea = linea.Substring(porLinea)
                    Loop
                    renglones.Add(linea)
                Next
                Dim y As Single = area.Top
                For i As Integer = page * porPagina To Math.Min(renglones.Count, (page + 1) * porPagina) - 1
                    g.DrawString(renglones(i), letra, Brushes.Black, area.Left, y, StringFormat.GenericTypographic)
                    y += alto
                Next
                g.Restore(estado)
                Return Math.Max(1, CInt(Math.Ceiling(renglones.Count / porPagina)))
            End Using
        End Function
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly informe As New LocalReport()
        Private ReadOnly hoja As New Panel()

        Public Sub New()
            hoja.Dock = DockStyle.Fill
            hoja.AutoScroll = True
            Controls.Add(hoja)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return informe
            End Get
        End Property

        Public Property ProcessingMode As ProcessingMode
        Public Property DocumentMapCollapsed As Boolean
        Public Property DocumentMapWidth As Integer
        Public Property ShowPageNavigationControls As Boolean = True

        ' Shows the parameters (name and value), then for each data source its name and its rows in a
        ' read-only grid.
        Public Sub RefreshReport()
            hoja.SuspendLayout()
            For Each c As Control In New ArrayList(hoja.Controls)
                c.Dispose()
            Next
            hoja.Controls.Clear()
            Dim y As Integer = 0
            Dim ancho As Integer = Math.Max(100, hoja.ClientSize.Width)
            Dim textos As New List(Of String)
            For Each p As ReportParameter In informe.Parametros
                textos.Add(p.Nombre & ": " & p.Valor)
            Next
            If textos.Count > 0 Then
                Dim etiqueta As New Label With {.AutoSize = True, .Location = New Point(0, y), .Text = String.Join(Environment.NewLine, textos)}
                hoja.Controls.Add(etiqueta)
                y += etiqueta.PreferredHeight + 4
            End If
            For Each fuente As ReportDataSource In informe.DataSources
                Dim titulo As New Label With {.AutoSize = True, .Location = New Point(0, y), .Text = fuente.Name}
                hoja.Controls.Add(titulo)
                y += titulo.PreferredHeight + 2
                Dim tabla As DataTable = fuente.ComoTabla()
                Dim grilla As New DataGridView With {
                    .ReadOnly = True,
                    .AllowUserToAddRows = False,
                    .AllowUserToDeleteRows = False,
                    .RowHeadersVisible = False,
                    .Location = New Point(0, y),
                    .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right}
                grilla.Size = New Size(ancho, grilla.ColumnHeadersHeight + tabla.Rows.Count * grilla.RowTemplate.Height + 3 + SystemInformation.HorizontalScrollBarHeight)
                grilla.DataSource = tabla
                hoja.Controls.Add(grilla)
                y += grilla.Height + 6
            Next
            hoja.ResumeLayout()
        End Sub
    End Class

End Namespace
