''' <summary>
''' The services (ListadoServicioV: products with no stock rows) to pick one for the sale,
''' opened by Principal2's Button36 "Servicios". The picked one goes to
''' Principal2.Agregar_Servicio.
''' </summary>
Public Class ListadoServicioVenta

    Private Sub ListadoServicioVenta_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        Listar_Servicios()
    End Sub

    ''' <summary>
    ''' The services whose key, category or description hold the text; CLAVE, DESCRIPCION,
    ''' CATEGORIA, UNIDAD and Precio1 are shown.
    ''' </summary>
    Public Sub Listar_Servicios()
        Dim adaptador As New BD_GalronexDataSetTableAdapters.ListadoServicioVTableAdapter
        adaptador.Connection.ConnectionString = Datos.mm
        DataGridView1.DataSource = adaptador.GetData(TextBox1.Text.Trim)
        For i As Integer = 0 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(i).Visible = (i <= 3 Or DataGridView1.Columns(i).Name = "Precio1")
        Next
    End Sub

    ''' <summary>
    ''' Adds the service of the row to the sale and closes.
    ''' </summary>
    Public Sub Seleccionar_Servicio(fila As Integer)
        If fila < 0 Or fila >= DataGridView1.RowCount Then
            Exit Sub
        End If
        Dim mensaje As String = Principal2.Agregar_Servicio(Convert.ToString(DataGridView1.Rows(fila).Cells(0).Value))
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "SERVICIOS")
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub TextBox1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyDown
        If e.KeyData = Keys.Enter Then
            Listar_Servicios()
        End If
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Listar_Servicios()
    End Sub

    Private Sub DataGridView1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        Seleccionar_Servicio(e.RowIndex)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("SELECCIONE UN SERVICIO", MsgBoxStyle.Exclamation, "SERVICIOS")
        Else
            Seleccionar_Servicio(DataGridView1.CurrentRow.Index)
        End If
    End Sub

    Private Sub ListadoServicioVenta_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
