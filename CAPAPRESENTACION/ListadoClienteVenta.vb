''' <summary>
''' The customers to pick one from (CLIENTE_LISTADO_V: "Publico General" first, then the customers
''' whose name, RFC or barcode hold the text). opcionlistadoCliente 0 (Principal2.Button63) puts
''' the customer on the sale; 1 (Principal2.PictureBox63) puts it in the customer history box
''' TextBox29 and loads the history.
''' </summary>
Public Class ListadoClienteVenta

    Private Sub ListadoClienteVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Listar_Clientes()
    End Sub

    Public Sub Listar_Clientes()
        Me.CLIENTE_LISTADO_VTableAdapter.Connection.ConnectionString = Datos.mm
        DataGridView1.DataSource = Me.CLIENTE_LISTADO_VTableAdapter.GetData(TextBox1.Text.Trim)
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            Select Case DataGridView1.Columns(i).Name
                Case "CodClie", "CLIENTE", "RFC", "SALDO PUNTOS"
                    DataGridView1.Columns(i).Visible = True
                    DataGridView1.Columns(i).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                Case Else
                    DataGridView1.Columns(i).Visible = False
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Takes the customer of the grid row where opcionlistadoCliente says, and closes.
    ''' </summary>
    Public Sub Seleccionar_Cliente(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Dim cliente As DataRow = CType(DataGridView1.Rows(fila).DataBoundItem, DataRowView).Row
        If opcionlistadoCliente = 1 Then
            Principal2.TextBox29.Text = Convert.ToString(cliente("CodClie"))
            Principal2.Historial_Cliente_Productos()
        Else
            Cliente_Venta(cliente)
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Puts a CLIENTE_LISTADO_V row on the sale: code and name, and in the hidden holders the
    ''' points' value (txtpuntos), the points (txtspuntos), the credit still available (txtsaldos:
    ''' limit less balance when the customer buys on credit, else 0) and the discount (txtdescuento).
    ''' MtnCliente uses it for the customer it has just added.
    ''' </summary>
    Public Shared Sub Cliente_Venta(cliente As DataRow)
        Principal2.txtcodigocliente.Text = Convert.ToString(cliente("CodClie"))
        Principal2.txtdescripcioncliente.Text = Convert.ToString(cliente("CLIENTE"))
        Principal2.txtpuntos.Text = Numero(cliente("SALDO PUNTOS"))
        Principal2.txtspuntos.Text = Numero(cliente("Column1"))
        If Convert.ToString(cliente("escredito")).Trim = "1" Then
            Principal2.txtsaldos.Text = Numero(cliente("limite")) - Numero(cliente("saldo"))
        Else
            Principal2.txtsaldos.Text = 0
        End If
        Principal2.txtdescuento.Text = Numero(cliente("Column2"))
    End Sub

    Private Shared Function Numero(valor As Object) As Decimal
        If IsDBNull(valor) Then
            Return 0
        End If
        Return CDec(valor)
    End Function

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Clientes()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Clientes()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Seleccionar_Cliente(e.RowIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN CLIENTE", MsgBoxStyle.Exclamation, "CLIENTES")
        Else
            Seleccionar_Cliente(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoClienteVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
