Partial Public Class Principal2

    ''' <summary>
    ''' Login2 has already put the user, the permission row (DataGridView24) and the open shift on
    ''' this form. Load creates the objects every handler uses and fills the header (user,
    ''' station, date, company), the next ticket number, the saved theme and printers, and leaves
    ''' the cursor in the product box.
    ''' </summary>
    Private Sub Principal2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        objnegocio = New CAPA_NEGOCIO.Ventas
        objentidade = New CAPA_ENTIDAD.Ventas

        Label22.Text = SystemInformation.ComputerName
        Label20.Text = Date.Now.ToString("dd/MM/yyyy")
        Label5.Text = Date.Now.ToString("HH:mm")

        Try
            SACONFTableAdapter.Connection.ConnectionString = Datos.mm
            SACONFTableAdapter.Fill(BD_GalronexDataSet.SACONF)
            If BD_GalronexDataSet.SACONF.Rows.Count > 0 Then
                Dim empresa As DataRow = BD_GalronexDataSet.SACONF.Rows(0)
                Label1.Text = Convert.ToString(empresa("Descrip"))
                Label40.Text = Convert.ToString(empresa("Direc1")) & " " & Convert.ToString(empresa("Direc2"))
                Label41.Text = Trim(Convert.ToString(empresa("Telef")) & "   " & Convert.ToString(empresa("RIF")))
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "EMPRESA")
        End Try

        ' The saved options: printers, theme, ticket notes and the rest of Configuracion > General.
        Cargar_Opciones()
        ' An empty sale with the configured notes and the next ticket number.
        Nueva_Venta()

        TabControl1.SelectedIndex = 0
        Me.ActiveControl = TxtCodigoBarra
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Shows the number the next ticket will take (VEN_LISTADOS option 93) in Label77, as
    ''' "TICKET N° : 0000001".
    ''' </summary>
    Public Sub Mostrar_Numero_Ticket()
        objentidade.OpcionListado = 93
        objentidade.Buscar = "A"
        objnegocio.VEN_CAPTURA(objentidade)
        Dim numero As Integer
        If Not Integer.TryParse(objentidade.ValorSalida, numero) Then
            numero = 1
        End If
        Label77.Text = "TICKET N° : " & numero.ToString("0000000")
    End Sub
End Class
