''' <summary>
''' A new customer, saved with VEN_REGISTROS option 30. Principal2.Button64 opens it with
''' opcionagregarmodificar = 2: the customer just saved is then put on the sale, as
''' ListadoClienteVenta does.
''' </summary>
Public Class MtnCliente

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text.Trim = "" Then
            MsgBox("INGRESE EL NOMBRE DEL CLIENTE", MsgBoxStyle.Exclamation, "CLIENTES")
            TextBox1.Focus()
            Exit Sub
        End If
        Guardar_Cliente()
    End Sub

    ''' <summary>
    ''' dato1 name, dato2 RFC, dato3 address, dato4 phone, dato5 credit ("1" yes, "0" no), dato6
    ''' credit limit, dato7 discount, dato8 barcode. The amounts go with a point as the decimal
    ''' separator (Str).
    ''' </summary>
    Public Sub Guardar_Cliente()
        Principal2.objentidade.OpcionRegistro = 30
        Principal2.objentidade.dato1 = TextBox1.Text.Trim
        Principal2.objentidade.dato2 = TextBox2.Text.Trim
        Principal2.objentidade.dato3 = TextBox3.Text.Trim
        Principal2.objentidade.dato4 = TextBox4.Text.Trim
        Principal2.objentidade.dato5 = IIf(CheckBox1.Checked, "1", "0")
        Principal2.objentidade.dato6 = Trim(Str(Val(TextBox5.Text)))
        Principal2.objentidade.dato7 = Trim(Str(Val(TextBox6.Text)))
        Principal2.objentidade.dato8 = TextBox7.Text.Trim
        Principal2.objnegocio.VEN_REGISTROS(Principal2.objentidade)

        If opcionagregarmodificar = 2 Then
            ' The newest customer with this name is the one just saved.
            Me.CLIENTE_LISTADO_VTableAdapter.Connection.ConnectionString = Datos.mm
            Dim nuevo As DataRow = Nothing
            For Each fila As DataRow In Me.CLIENTE_LISTADO_VTableAdapter.GetData(TextBox1.Text.Trim).Rows
                If Convert.ToString(fila("CLIENTE")) = TextBox1.Text.Trim Then
                    If nuevo Is Nothing OrElse CInt(fila("CodClie")) > CInt(nuevo("CodClie")) Then
                        nuevo = fila
                    End If
                End If
            Next
            If nuevo IsNot Nothing Then
                ListadoClienteVenta.Cliente_Venta(nuevo)
            End If
        End If
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub MtnCliente_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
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
