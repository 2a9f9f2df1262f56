Partial Public Class Principal2

    ' ---------------------------------------------------------------------------------------
    ' CAJA: the documents that finish a sale. A sale (TipoFac A), return (B), quote (F) or held
    ' ticket (E) is saved with one call per row of txtsaldoDataGrid, the header values repeated:
    ' the first call (EncabeDetalle 1) creates the header with the next number of its type, the
    ' others add their line to the last document of that type saved by this station (Label22);
    ' the number it took is read back with VEN_LISTADOS3 option 2. Return mode (TIPOVENTA 2,
    ' Label77 "DEVOLUCION ..."): the grid holds the lines of the ticket LblnumeroO with the
    ' quantity that can still be returned in cell 24; Nueva_Venta (Cancelar) shows the ticket
    ' number in Label77 again, which ends it.
    ' ---------------------------------------------------------------------------------------

    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        If txtsaldoDataGrid.RowCount > 0 Then
            If Es_Devolucion() Then
                Terminar_Devolucion()
            Else
                CobrarVenta.ShowDialog()
            End If
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' The payment of COBRAR (CobrarVenta): refused with the reason when Validar_Pago refuses it;
    ''' otherwise the sale is saved (what is not paid in cash or card stays as the customer's
    ''' credit), Datos.numerodedocumento takes its number, the ticket prints and the screen is
    ''' left for a new ticket. Returns "" when done.
    ''' </summary>
    Public Function Cobrar_Venta(ByVal efectivo As Decimal, ByVal tarjeta As Decimal, ByVal credito As Decimal) As String
        Dim mensaje As String = Validar_Pago(efectivo, tarjeta, credito)
        If mensaje <> "" Then
            Return mensaje
        End If
        Dim vuelto As Decimal = efectivo + tarjeta + credito - Total_Venta()
        Datos.numerodedocumento = Guardar_Documento("A", efectivo, vuelto, tarjeta)
        Imprimir_Ticket()
        Terminar_Documento()
        Return ""
    End Function

    ''' <summary>
    ''' Checks a payment of the sale's total (Label82): amounts not negative, credit only up to
    ''' the customer's available credit (Credito_Disponible), card and credit not above the total
    ''' (the change comes out of the cash), and cash + card + credit not short of the total.
    ''' Returns "" when the payment is accepted, otherwise why not.
    ''' </summary>
    Public Function Validar_Pago(ByVal efectivo As Decimal, ByVal tarjeta As Decimal, ByVal credito As Decimal) As String
        Dim total As Decimal = Total_Venta()
        If txtsaldoDataGrid.RowCount = 0 Then
            Return "NO HAY PRODUCTOS EN LA VENTA"
        End If
        If efectivo < 0 Or tarjeta < 0 Or credito < 0 Then
            Return "INGRESE MONTOS VALIDOS"
        End If
        If credito > 0 And Credito_Disponible() <= 0 Then
            Return "EL CLIENTE NO TIENE CREDITO"
        End If
        If credito > Credito_Disponible() And credito > 0 Then
            Return "EL CREDITO DISPONIBLE DEL CLIENTE ES " & Credito_Disponible().ToString("##,##0.00")
        End If
        If tarjeta + credito > total Then
            Return "LA TARJETA Y EL CREDITO NO PUEDEN PASAR EL TOTAL"
        End If
        If efectivo + tarjeta + credito < total Then
            Return "EL PAGO NO CUBRE EL TOTAL, FALTAN " & (total - efectivo - tarjeta - credito).ToString("##,##0.00")
        End If
        Return ""
    End Function

    ''' <summary>
    ''' The credit the sale's customer still has (txtsaldos, limit less balance, as
    ''' ListadoClienteVenta puts it); 0 for "Publico General".
    ''' </summary>
    Public Function Credito_Disponible() As Decimal
        If txtcodigocliente.Text.Trim = "0" Or Not IsNumeric(txtsaldos.Text) Then
            Return 0
        End If
        Return CDec(txtsaldos.Text)
    End Function

    Private Function Total_Venta() As Decimal
        Return CDec(Label82.Text)
    End Function

    Private Function Numero_Celda(ByVal valor As Object) As Decimal
        If IsNumeric(valor) Then
            Return CDec(valor)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Saves the grid as a document of type tipo (A, B, F or E) with the customer, seller, user,
    ''' station, shift, warehouse, totals, notes and amount in words of the screen, and returns
    ''' the number it took. A temporary product (no key) goes as "TEMPORAL", which moves no stock.
    ''' </summary>
    Private Function Guardar_Documento(ByVal tipo As String, ByVal efectivo As Decimal, ByVal vuelto As Decimal, ByVal tarjeta As Decimal) As String
        Dim costo As Decimal = 0
        For Each fila As DataGridViewRow In txtsaldoDataGrid.Rows
            costo = costo + Numero_Celda(fila.Cells(13).Value)
        Next
        Dim notas As String = ""
        For Each nota As String In New String() {txtnota1.Text, txtnota2.Text, txtnota3.Text, txtnota4.Text, txtnota5.Text}
            If nota.Trim <> "" Then
                notas = notas & nota.Trim & vbCrLf
            End If
        Next
        Dim vendedor As String = Label171.Text.Trim
        If vendedor = "0" Or vendedor = "" Then
            vendedor = codventxt.Text.Trim
        End If
        Dim total As Decimal = Total_Venta()
        For i As Integer = 0 To txtsaldoDataGrid.RowCount - 1
            Dim fila As DataGridViewRow = txtsaldoDataGrid.Rows(i)
            If i = 0 Then
                objentidade.EncabeDetalle = 1
            Else
                objentidade.EncabeDetalle = 0
            End If
            objentidade.CostoTotal = costo
            objentidade.Estacion = Label22.Text.Trim
            objentidade.codusua = codusutxt.Text.Trim
            objentidade.codvend = vendedor
            objentidade.codclie = txtcodigocliente.Text.Trim
            objentidade.desclie = txtdescripcioncliente.Text.Trim
            objentidade.CodUbiGeneral = TxtCodubicacion.Text.Trim
            objentidade.MontoBase = CDec(Label80.Text)
            objentidade.MontoImpuesto = CDec(Label81.Text)
            objentidade.MontoNeto = total
            objentidade.efectivo = efectivo
            objentidade.vuelto = vuelto
            objentidade.tarjeta = tarjeta
            objentidade.cheque = 0
            objentidade.descuento = 0
            objentidade.MontoLetra = Numero_Letras(total)
            objentidade.Periodo = Date.Now.ToString("yyyyMM")
            objentidade.Notas = notas
            If tipo = "B" Then
                objentidade.ONumero = LblnumeroO.Text.Trim
            Else
                objentidade.ONumero = ""
            End If
            objentidade.TipoD = lbltipoD.Text.Trim
            objentidade.NroTurno = Val(txtturnocodigo.Text)
            objentidade.NumeroTicket = lblNumeroD.Text.Trim
            If IsDBNull(fila.Cells(0).Value) Or fila.Cells(0).Value Is Nothing Then
                objentidade.CodProd = "TEMPORAL"
            Else
                objentidade.CodProd = Convert.ToString(fila.Cells(0).Value)
            End If
            objentidade.CodUbicaProd = Convert.ToString(fila.Cells(9).Value)
            objentidade.cantidad = Numero_Celda(fila.Cells(4).Value)
            objentidade.DescripProd = Convert.ToString(fila.Cells(1).Value)
            objentidade.MontoProd = Numero_Celda(fila.Cells(5).Value)
            objentidade.MontoTotalProd = Numero_Celda(fila.Cells(6).Value)
            objentidade.MontoSinImpuesto = Math.Round(Numero_Celda(fila.Cells(4).Value) * Numero_Celda(fila.Cells(7).Value), 2)
            objentidade.nrolinea = i + 1
            objentidade.ExDecimal = Numero_Celda(fila.Cells(8).Value)
            objentidade.ProdServicio = Numero_Celda(fila.Cells(12).Value)
            Select Case tipo
                Case "A"
                    objnegocio.GUARDAD_VENTA(objentidade)
                Case "B"
                    objnegocio.GUARDAD_DEVOLUCION(objentidade)
                Case "F"
                    objnegocio.GUARDAD_COTISACION(objentidade)
                Case Else
                    objnegocio.GUARDAD_DOCUMENTO_ESPERA(objentidade)
            End Select
        Next
        objentidade.OpcionListado = 2
        objentidade.dato1 = tipo
        objentidade.dato2 = Label22.Text.Trim
        objnegocio.VEN_CAPTURAS_3(objentidade)
        Return objentidade.ValorSalida
    End Function

    ''' <summary>
    ''' An amount in words for @MontoLetra: "CIENTO VEINTE 50/100".
    ''' </summary>
    Public Function Numero_Letras(ByVal monto As Decimal) As String
        monto = Math.Round(Math.Abs(monto), 2)
        Dim entero As Long = Math.Truncate(monto)
        Dim centavos As Integer = (monto - entero) * 100
        Return Letras(entero) & " " & centavos.ToString("00") & "/100"
    End Function

    Private Function Letras(ByVal n As Long) As String
        Dim unidades() As String = {"CERO", "UNO", "DOS", "TRES", "CUATRO", "CINCO", "SEIS", "SIETE", "OCHO", "NUEVE",
                                    "DIEZ", "ONCE", "DOCE", "TRECE", "CATORCE", "QUINCE", "DIECISEIS", "DIECISIETE", "DIECIOCHO", "DIECINUEVE",
                                    "VEINTE", "VEINTIUNO", "VEINTIDOS", "VEINTITRES", "VEINTICUATRO", "VEINTICINCO", "VEINTISEIS", "VEINTISIETE", "VEINTIOCHO", "VEINTINUEVE"}
        Dim decenas() As String = {"", "", "", "TREINTA", "CUARENTA", "CINCUENTA", "SESENTA", "SETENTA", "OCHENTA", "NOVENTA"}
        Dim centenas() As String = {"", "CIENTO", "DOSCIENTOS", "TRESCIENTOS", "CUATROCIENTOS", "QUINIENTOS", "SEISCIENTOS", "SETECIENTOS", "OCHOCIENTOS", "NOVECIENTOS"}
        Dim resto As String = ""
        If n < 30 Then
            Return unidades(n)
        ElseIf n < 100 Then
            If n Mod 10 > 0 Then
                resto = " Y " & unidades(n Mod 10)
            End If
            Return decenas(n \ 10) & resto
        ElseIf n = 100 Then
            Return "CIEN"
        ElseIf n < 1000 Then
            If n Mod 100 > 0 Then
                resto = " " & Letras(n Mod 100)
            End If
            Return centenas(n \ 100) & resto
        ElseIf n < 1000000 Then
            If n Mod 1000 > 0 Then
                resto = " " & Letras(n Mod 1000)
            End If
            If n \ 1000 = 1 Then
                Return "MIL" & resto
            End If
            Return Letras_Un(n \ 1000) & " MIL" & resto
        End If
        If n Mod 1000000 > 0 Then
            resto = " " & Letras(n Mod 1000000)
        End If
        If n \ 1000000 = 1 Then
            Return "UN MILLON" & resto
        End If
        Return Letras_Un(n \ 1000000) & " MILLONES" & resto
    End Function

    ' Before MIL and MILLONES "UNO" is said "UN" (VEINTIUN MIL).
    Private Function Letras_Un(ByVal n As Long) As String
        Dim texto As String = Letras(n)
        If texto.EndsWith("UNO") Then
            texto = texto.Substring(0, texto.Length - 1)
        End If
        Return texto
    End Function

    ''' <summary>
    ''' Prints the sale Datos.numerodedocumento as the configuration says: the A4 layout
    ''' (ReporteTicket2, A4 printer) when only the A4 printer is in use (CheckBox25 without
    ''' CheckBox24), the ticket with the logo (ReporteTicketL) when CheckBox39 "Mostrar Logo en
    ''' Ticket" is on, otherwise ReporteTicket.
    ''' </summary>
    Public Sub Imprimir_Ticket()
        If CheckBox25.Checked And Not CheckBox24.Checked Then
            ReporteTicket2.reporte_Boleta(1)
        ElseIf CheckBox39.Checked Then
            ReporteTicketL.reporte_Boleta(1)
        Else
            ReporteTicket.reporte_Boleta(1)
        End If
    End Sub

    ''' <summary>
    ''' Leaves the cash screen for a new ticket (Nueva_Venta) and out of return mode.
    ''' </summary>
    Public Sub Terminar_Documento()
        TIPOVENTA = 0
        LblnumeroO.Text = "0"
        Nueva_Venta()
    End Sub

    Private Sub Button41_Click(sender As System.Object, e As System.EventArgs) Handles Button41.Click
        Dim mensaje As String = Guardar_Cotizacion()
        If mensaje <> "" Then
            MsgBox(mensaje, MsgBoxStyle.Exclamation, "COTIZACION")
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Saves the grid as a quote (no stock moves), prints it (ReporteCotizacion2, type F) and
    ''' leaves the screen for a new ticket. Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Guardar_Cotizacion() As String
        If txtsaldoDataGrid.RowCount = 0 Then
            Return "NO HAY PRODUCTOS EN LA VENTA"
        End If
        Datos.numerodedocumento = Guardar_Documento("F", 0, 0, 0)
        ReporteCotizacion2.reporte_Boleta(1)
        Terminar_Documento()
        Return ""
    End Function

    Private Sub Button40_Click(sender As System.Object, e As System.EventArgs) Handles Button40.Click
        If Es_Devolucion() Then
            Terminar_Devolucion()
        ElseIf txtsaldoDataGrid.RowCount > 0 Then
            MsgBox("TERMINE O CANCELE LA VENTA ANTES DE UNA DEVOLUCION", MsgBoxStyle.Exclamation, "DEVOLUCION")
        Else
            Dim numero As String = InputBox("NUMERO DEL TICKET A DEVOLVER", "DEVOLUCION")
            If numero.Trim <> "" Then
                Dim mensaje As String = Cargar_Devolucion(numero)
                If mensaje <> "" Then
                    MsgBox(mensaje, MsgBoxStyle.Exclamation, "DEVOLUCION")
                End If
            End If
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' True while the grid holds a return (Cargar_Devolucion), not yet saved or cancelled.
    ''' </summary>
    Public Function Es_Devolucion() As Boolean
        Return TIPOVENTA = 2 And txtsaldoDataGrid.RowCount > 0 And Label77.Text.StartsWith("DEVOLUCION")
    End Function

    ''' <summary>
    ''' Return mode: loads the lines of sale ticket numero with the quantity that can still be
    ''' returned (cell 4, cell 11 so Cambiar_Cantidad allows no more, and cell 24), at the price
    ''' sold ("G"), and the ticket's customer. Returns "" when done, otherwise why not (the sale
    ''' has rows, unknown ticket, nothing left to return).
    ''' </summary>
    Public Function Cargar_Devolucion(ByVal numero As String) As String
        numero = Convert.ToString(numero).Trim
        If txtsaldoDataGrid.RowCount > 0 Then
            Return "TERMINE O CANCELE LA VENTA ANTES DE UNA DEVOLUCION"
        End If
        If Not IsNumeric(numero) OrElse CDec(numero) < 1 OrElse CDec(numero) <> Math.Truncate(CDec(numero)) Then
            Return "INGRESE UN NUMERO DE TICKET VALIDO"
        End If
        numero = CLng(numero).ToString
        Dim lineas As DataTable = Lineas_Documento("A", numero)
        If lineas.Rows.Count = 0 Then
            Return "EL TICKET N° " & numero & " NO EXISTE"
        End If
        For Each l As DataRow In lineas.Rows
            If l("DEVOLVER") > 0 Then
                Agregar_Linea(l, l("DEVOLVER"), l("DEVOLVER"), "G", l("DEVOLVER"))
            End If
        Next
        If txtsaldoDataGrid.RowCount = 0 Then
            Return "EL TICKET N° " & numero & " YA FUE DEVUELTO"
        End If
        txtcodigocliente.Text = Convert.ToString(lineas.Rows(0)("CODCLIE"))
        txtdescripcioncliente.Text = Convert.ToString(lineas.Rows(0)("CLIENTE"))
        TIPOVENTA = 2
        LblnumeroO.Text = numero
        Label77.Text = "DEVOLUCION : " & CLng(numero).ToString("0000000")
        Calcular_Totales()
        Return ""
    End Function

    ''' <summary>
    ''' The lines of document numero of type tipo, in the grid's order (VEN_LISTADOS3 option 120).
    ''' </summary>
    Private Function Lineas_Documento(ByVal tipo As String, ByVal numero As String) As DataTable
        objentidade.OpcionListado = 120
        objentidade.dato1 = tipo
        objentidade.dato2 = numero
        Return objnegocio.VEN_LISTADO_3(objentidade)
    End Function

    ''' <summary>
    ''' Adds a saved line (VEN_LISTADOS3 option 120) to the grid with a quantity, the stock it may
    ''' not pass (cell 11), the price mark (cell 22) and the quantity it may return (cell 24).
    ''' </summary>
    Private Sub Agregar_Linea(ByVal l As DataRow, ByVal cantidad As Decimal, ByVal existencia As Decimal, ByVal oferta As String, ByVal devolver As Decimal)
        ' Shown as the sale shows it ("2", not "2.0000").
        cantidad = CDec(cantidad.ToString("0.####"))
        txtsaldoDataGrid.Rows.Add(l("CLAVE"), l("DESCRIPCION"), l("CATEGORIA"), l("UNIDAD"), cantidad, l("PRECIO"), 0, l("PRECIOBASE"),
                                  l("ExDecimal"), l("CodUbic"), Nothing, existencia, l("ProdServ"), Math.Round(l("COSTO") * cantidad, 2),
                                  l("PrecioU2"), l("CantMenudeo"), l("PrecioU3"), l("CantMayoreo"), l("porcentaje"),
                                  l("PrecioPro"), l("bloqueo"), l("EsOferta"), oferta, l("DEsVence"), devolver)
        Dim fila As DataGridViewRow = txtsaldoDataGrid.Rows(txtsaldoDataGrid.RowCount - 1)
        fila.Tag = l("Precio1")
        fila.Cells(6).Value = Math.Round(cantidad * fila.Cells(5).Value, 2)
    End Sub

    Private Sub Terminar_Devolucion()
        If MsgBox("¿GUARDAR LA DEVOLUCION DEL TICKET N° " & LblnumeroO.Text & "?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "DEVOLUCION") = MsgBoxResult.Yes Then
            Dim mensaje As String = Guardar_Devolucion()
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Exclamation, "DEVOLUCION")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the return in the grid against its ticket (ONumero LblnumeroO; its stock comes
    ''' back, the amount goes back in cash), prints it (ReporteDevolucion, type B) and leaves the
    ''' screen for a new ticket. A row above what its ticket can still return is refused.
    ''' Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Guardar_Devolucion() As String
        If Not Es_Devolucion() Then
            Return "NO HAY UNA DEVOLUCION EN CURSO"
        End If
        For Each fila As DataGridViewRow In txtsaldoDataGrid.Rows
            If Numero_Celda(fila.Cells(4).Value) > Numero_Celda(fila.Cells(24).Value) Then
                Return "DE " & Convert.ToString(fila.Cells(1).Value) & " SOLO SE PUEDEN DEVOLVER " & Numero_Celda(fila.Cells(24).Value)
            End If
        Next
        Datos.numerodedocumento = Guardar_Documento("B", Total_Venta(), 0, 0)
        ReporteDevolucion.reporte_Boleta(1)
        Terminar_Documento()
        Return ""
    End Function

    Private Sub Button57_Click(sender As System.Object, e As System.EventArgs) Handles Button57.Click
        If txtsaldoDataGrid.RowCount > 0 Then
            Dim mensaje As String = Guardar_Espera()
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Exclamation, "TICKET ESPERA")
            Else
                MsgBox("EL TICKET QUEDO EN ESPERA CON EL N° " & NumeroDE, MsgBoxStyle.Information, "TICKET ESPERA")
            End If
        Else
            ListadoDocumentoVenta.OpcionDocumento = 1
            ListadoDocumentoVenta.ShowDialog()
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Puts the sale on hold: saved as a held ticket (type E, no stock moves; its number in
    ''' NumeroDE) and the screen left for a new ticket. Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Guardar_Espera() As String
        If txtsaldoDataGrid.RowCount = 0 Then
            Return "NO HAY PRODUCTOS EN LA VENTA"
        End If
        If Es_Devolucion() Then
            Return "UNA DEVOLUCION NO SE PUEDE PONER EN ESPERA"
        End If
        NumeroDE = Guardar_Documento("E", 0, 0, 0)
        Terminar_Documento()
        Return ""
    End Function

    ''' <summary>
    ''' Brings held ticket numero back to the empty sale (its lines, at their prices, and its
    ''' customer) and deletes it from the held tickets. Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Recuperar_Espera(ByVal numero As String) As String
        If txtsaldoDataGrid.RowCount > 0 Then
            Return "TERMINE O CANCELE LA VENTA ANTES DE RECUPERAR UN TICKET"
        End If
        numero = Convert.ToString(numero).Trim
        Dim lineas As DataTable = Lineas_Documento("E", numero)
        If lineas.Rows.Count = 0 Then
            Return "EL TICKET EN ESPERA N° " & numero & " NO EXISTE"
        End If
        For Each l As DataRow In lineas.Rows
            ' A line held at its promotional price keeps the mark that refuses another price.
            Agregar_Linea(l, l("CANTIDAD"), l("EXISTEN"), IIf(l("PrecioPro") > 0 And l("PRECIO") = l("PrecioPro"), "G", ""), 0)
        Next
        txtcodigocliente.Text = Convert.ToString(lineas.Rows(0)("CODCLIE"))
        txtdescripcioncliente.Text = Convert.ToString(lineas.Rows(0)("CLIENTE"))
        objentidade.OpcionRegistro = 122
        objentidade.dato1 = numero
        objnegocio.VEN_REGISTROS(objentidade)
        NumeroDE = numero
        txtsaldoDataGrid.CurrentCell = txtsaldoDataGrid.Rows(txtsaldoDataGrid.RowCount - 1).Cells(1)
        Calcular_Totales()
        Return ""
    End Function

    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click
        ListadoDocumentoVenta.OpcionDocumento = 0
        ListadoDocumentoVenta.ShowDialog()
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Prints saved document numero again through its own report form: a ticket (A) as
    ''' Imprimir_Ticket, a return (B) ReporteDevolucion, a quote (F) ReporteCotizacion2.
    ''' </summary>
    Public Sub Reimprimir_Documento(ByVal tipo As String, ByVal numero As String)
        Datos.numerodedocumento = Convert.ToString(numero).Trim
        Select Case tipo
            Case "A"
                Imprimir_Ticket()
            Case "B"
                ReporteDevolucion.reporte_Boleta(1)
            Case "F"
                ReporteCotizacion2.reporte_Boleta(1)
        End Select
    End Sub

    Private Sub Button58_Click(sender As System.Object, e As System.EventArgs) Handles Button58.Click
        AbonoCliente.ShowDialog()
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' A customer's payment on account: an amount above 0 and not above the customer's balance
    ''' (VEN_LISTADOS option 121), saved with GUARDAD_ABONO in the open shift; the balance drops
    ''' by it. Returns "" when done, otherwise why not.
    ''' </summary>
    Public Function Guardar_Abono(ByVal codigo As String, ByVal nombre As String, ByVal monto As String) As String
        monto = Convert.ToString(monto).Trim
        If Not IsNumeric(monto) OrElse CDec(monto) <= 0 Then
            Return "INGRESE UN MONTO VALIDO"
        End If
        objentidade.OpcionListado = 121
        objentidade.Buscar = codigo
        objnegocio.VEN_CAPTURA(objentidade)
        Dim saldo As Decimal = 0
        If IsNumeric(objentidade.ValorSalida) Then
            saldo = CDec(objentidade.ValorSalida)
        End If
        If CDec(monto) > saldo Then
            Return "EL ABONO NO PUEDE PASAR EL SALDO DEL CLIENTE (" & saldo.ToString("##,##0.00") & ")"
        End If
        objentidade.Estacion = Label22.Text.Trim
        objentidade.codusua = codusutxt.Text.Trim
        objentidade.codvend = codventxt.Text.Trim
        objentidade.codclie = codigo
        objentidade.desclie = nombre
        objentidade.MontoBase = CDec(monto)
        objentidade.MontoLetra = Numero_Letras(CDec(monto))
        objentidade.Notas = "ABONO"
        objentidade.NroTurno = Val(txtturnocodigo.Text)
        objnegocio.GUARDAD_ABONO(objentidade)
        Return ""
    End Function

    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click
        Entrada_Salida_Efectivo(1, "ENTRADA DE EFECTIVO")
    End Sub

    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        Entrada_Salida_Efectivo(-1, "SALIDA DE EFECTIVO")
    End Sub

    Private Sub Entrada_Salida_Efectivo(ByVal signo As Integer, ByVal titulo As String)
        Dim monto As String = InputBox("MONTO", titulo)
        If monto.Trim <> "" Then
            Dim motivo As String = InputBox("MOTIVO", titulo)
            Dim mensaje As String = Movimiento_Efectivo(signo, monto, motivo)
            If mensaje <> "" Then
                MsgBox(mensaje, MsgBoxStyle.Exclamation, titulo)
            Else
                MsgBox("MOVIMIENTO GUARDADO", MsgBoxStyle.Information, titulo)
            End If
        End If
        TxtCodigoBarra.Focus()
    End Sub

    ''' <summary>
    ''' Cash put into (signo 1) or taken out of (signo -1) the drawer in the open shift, with its
    ''' reason (VEN_REGISTROS option 120); the cash close counts it. Returns "" when done,
    ''' otherwise why not.
    ''' </summary>
    Public Function Movimiento_Efectivo(ByVal signo As Integer, ByVal monto As String, ByVal motivo As String) As String
        monto = Convert.ToString(monto).Trim
        If Not IsNumeric(monto) OrElse CDec(monto) <= 0 Then
            Return "INGRESE UN MONTO VALIDO"
        End If
        If Convert.ToString(motivo).Trim = "" Then
            Return "INGRESE EL MOTIVO"
        End If
        objentidade.OpcionRegistro = 120
        objentidade.dato1 = Val(txtturnocodigo.Text).ToString
        objentidade.dato2 = CDec(monto).ToString(Globalization.CultureInfo.InvariantCulture)
        objentidade.dato3 = motivo.Trim.ToUpper
        objentidade.dato4 = signo.ToString
        objentidade.dato5 = codusutxt.Text.Trim
        objentidade.dato6 = Label22.Text.Trim
        objentidade.dato7 = TxtCodubicacion.Text.Trim
        objnegocio.VEN_REGISTROS(objentidade)
        Return ""
    End Function

    Private Sub Button37_Click(sender As System.Object, e As System.EventArgs) Handles Button37.Click
        ' The inventory entry (type O) of Inventario > Entrada.
        Abrir_Movimiento_Inventario("O")
    End Sub

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If txtsaldoDataGrid.RowCount > 0 Then
            MsgBox("TERMINE O CANCELE LA VENTA ANTES DEL CIERRE DE CAJA", MsgBoxStyle.Exclamation, "CIERRE DE CAJA")
            Exit Sub
        End If
        If MsgBox("¿DESEA CERRAR LA CAJA (TURNO N° " & txtturnocodigo.Text & ")?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "CIERRE DE CAJA") = MsgBoxResult.Yes Then
            Cerrar_Caja()
            ' The session ends; the next login opens a new shift.
            Me.Hide()
            Login2.Show()
        End If
    End Sub

    ''' <summary>
    ''' Closes the open shift txtturnocodigo (VEN_REGISTROS option 121: its totals from the
    ''' shift's sales, returns, payments and cash movements) and prints its cash close
    ''' (ReporteCierreCaja, Datos.reportenumerodeturno / reportecodigousuario).
    ''' </summary>
    Public Sub Cerrar_Caja()
        objentidade.OpcionRegistro = 121
        objentidade.dato1 = Val(txtturnocodigo.Text).ToString
        objnegocio.VEN_REGISTROS(objentidade)
        Datos.reportenumerodeturno = Val(txtturnocodigo.Text).ToString
        Datos.reportecodigousuario = codusutxt.Text.Trim
        ReporteCierreCaja.reporte_Boleta(1)
    End Sub
End Class
