''' <summary>
''' Price 1, 2 or 3 for the selected row of the sale, opened by Principal2's Button10 with the
''' row's product key in Label21. The chosen price becomes the row's unit price and the sale's
''' totals are recomputed.
''' </summary>
Public Class PreciosVenta12
    Dim precios(2) As Decimal

    Private Sub PreciosVenta12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Mostrar_Precios()
    End Sub

    ''' <summary>
    ''' VEN_LISTADOS option 30: the product's description and its prices Precio1, Precio2 and
    ''' Precio3. A price of 0 cannot be chosen.
    ''' </summary>
    Public Sub Mostrar_Precios()
        Principal2.objentidade.OpcionListado = 30
        Principal2.objentidade.Buscar = Label21.Text.Trim
        Dim tabla As DataTable = Principal2.objnegocio.VEN_LISTADO(Principal2.objentidade)
        Dim botones() As Button = {Button1, Button2, Button3}
        For i As Integer = 0 To 2
            precios(i) = 0
            If tabla.Rows.Count > 0 AndAlso Not IsDBNull(tabla.Rows(0)(i + 1)) Then
                precios(i) = tabla.Rows(0)(i + 1)
            End If
            botones(i).Text = "Precio " & (i + 1) & vbCrLf & precios(i).ToString("##,##0.00")
            botones(i).Enabled = precios(i) > 0
        Next
        If tabla.Rows.Count > 0 Then
            Label3.Text = Convert.ToString(tabla.Rows(0)("DESCRIPCION"))
        End If
    End Sub

    ''' <summary>
    ''' Puts price numero (1, 2 or 3) on the sale's current row as its unit price (cell 5);
    ''' Principal2.Importe_Fila recomputes the row's total and price without tax. The row's Tag,
    ''' its list price, takes the chosen price, so a later quantity change keeps it. Then the
    ''' totals are recomputed and the dialog closes.
    ''' </summary>
    Public Sub Asignar_Precio(numero As Integer)
        Dim fila As DataGridViewRow = Principal2.txtsaldoDataGrid.CurrentRow
        If fila Is Nothing Then
            Exit Sub
        End If
        Dim precio As Decimal = precios(numero - 1)
        fila.Tag = precio
        fila.Cells(5).Value = precio
        Principal2.Importe_Fila(fila)
        Principal2.Calcular_Totales()
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Asignar_Precio(1)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Asignar_Precio(2)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Asignar_Precio(3)
    End Sub

    Private Sub PreciosVenta12_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyData
            Case Keys.Escape
                Me.Close()
                Me.Dispose()
        End Select
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Me.Close()
        Me.Dispose()
    End Sub
End Class
