Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CierreCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of CierreCajaRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event CierreCajaRowDeleted As CierreCajaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddCierreCajaRow(ByVal row As CierreCajaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCierreCajaRow( _
                    ByVal CodEsta As String,  _
                    ByVal CodUsua As String,  _
                    ByVal FechaE As Date,  _
                    ByVal FechaV As Date,  _
                    ByVal CodVend As String,  _
                    ByVal CancelEA As Decimal,  _
                    ByVal CancelE As Decimal,  _
                    ByVal CancelC As Decimal,  _
                    ByVal CancelT As Decimal,  _
                    ByVal CancelG As Decimal,  _
                    ByVal NotasA As String,  _
                    ByVal CancelEC As Decimal,  _
                    ByVal CancelCC As Decimal,  _
                    ByVal CancelDC As Decimal,  _
                    ByVal CancelTC As Decimal,  _
                    ByVal CancelVI As Decimal,  _
                    ByVal CancelVE As Decimal,  _
                    ByVal CancelVR As Decimal,  _
                    ByVal NotasC As String,  _
                    ByVal VentasEfectivo As Decimal,  _
                    ByVal AbonoCliente As Decimal,  _
                    ByVal EntradaEfectivo As Decimal,  _
                    ByVal SalidaEfectivo As Decimal,  _
                    ByVal DevolucionEfectivo As Decimal,  _
                    ByVal TotalCaja As Decimal,  _
                    ByVal VBVentaTotal As Decimal,  _
                    ByVal VBDescuentos As Decimal,  _
                    ByVal VBruta As Decimal,  _
                    ByVal VTarjeta As Decimal,  _
                    ByVal VCredito As Decimal,  _
                    ByVal VPuntos As Decimal,  _
                    ByVal VDevolucion As Decimal,  _
                    ByVal VTotal As Decimal,  _
                    ByVal CodUsua1 As String,  _
                    ByVal Descrip As String,  _
                    ByVal Email As String,  _
                    ByVal Movil As String,  _
                    ByVal IdUserNot As Integer,  _
                    ByVal Profile As String,  _
                    ByVal CodVend1 As String,  _
                    ByVal UsrDta1 As String,  _
                    ByVal UsrDta2 As String,  _
                    ByVal UsrDta3 As String,  _
                    ByVal UsrDta4 As String,  _
                    ByVal UsrDta5 As String,  _
                    ByVal SData1 As String,  _
                    ByVal SData2 As String,  _
                    ByVal SData3 As String,  _
                    ByVal Activo As Byte,  _
                    ByVal Descrip1 As String) As CierreCajaRow
            Dim rowCierreCajaRow As CierreCajaRow = CType(Me.NewRow,CierreCajaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CodEsta, CodUsua, FechaE, FechaV, CodVend, CancelEA, CancelE, CancelC, CancelT, CancelG, NotasA, CancelEC, CancelCC, CancelDC, CancelTC, CancelVI, CancelVE, CancelVR, NotasC, VentasEfectivo, AbonoCliente, EntradaEfectivo, SalidaEfectivo, DevolucionEfectivo, TotalCaja, VBVentaTotal, VBDescuentos, VBruta, VTarjeta, VCredito, VPuntos, VDevolucion, VTotal, CodUsua1, Descrip, Email, Movil, IdUserNot, Profile, CodVend1, UsrDta1, UsrDta2, UsrDta3, UsrDta4, UsrDta5, SData1, SData2, SData3, Activo, Descrip1}
            rowCierreCajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCierreCajaRow)
            Return rowCierreCajaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByNroTurno(ByVal NroTurno As Integer) As CierreCajaRow
            Return CType(Me.Rows.Find(New Object() {NroTurno}),CierreCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CierreCajaDataTable = CType(MyBase.Clone,CierreCajaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CierreCajaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNroTurno = MyBase.Columns("NroTurno")
            Me.columnCodEsta = MyBase.Columns("CodEsta")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnFechaV = MyBase.Columns("FechaV")
            Me.columnCodVend = MyBase.Columns("CodVend")
            Me.columnCancelEA = MyBase.Columns("CancelEA")
            Me.columnCancelE = MyBase.Columns("CancelE")
            Me.columnCancelC = MyBase.Columns("CancelC")
            Me.columnCancelT = MyBase.Columns("CancelT")
            Me.columnCancelG = MyBase.Columns("CancelG")
            Me.columnNotasA = MyBase.Columns("NotasA")
            Me.columnCancelEC = MyBase.Columns("CancelEC")
            Me.columnCancelCC = MyBase.Columns("CancelCC")
            Me.columnCancelDC = MyBase.Columns("CancelDC")
            Me.columnCancelTC = MyBase.Columns("CancelTC")
            Me.columnCancelVI = MyBase.Columns("CancelVI")
            Me.columnCancelVE = MyBase.Columns("CancelVE")
            Me.columnCancelVR = MyBase.Columns("CancelVR")
            Me.columnNotasC = MyBase.Columns("NotasC")
            Me.columnVentasEfectivo = MyBase.Columns("VentasEfectivo")
            Me.columnAbonoCliente = MyBase.Columns("AbonoCliente")
            Me.columnEntradaEfectivo = MyBase.Columns("EntradaEfectivo")
            Me.columnSalidaEfectivo = MyBase.Columns("SalidaEfectivo")
            Me.columnDevolucionEfectivo = MyBase.Columns("DevolucionEfectivo")
            Me.columnTotalCaja = MyBase.Columns("TotalCaja")
            Me.columnVBVentaTotal = MyBase.Columns("VBVentaTotal")
            Me.columnVBDescuentos = MyBase.Columns("VBDescuentos")
            Me.columnVBruta = MyBase.Columns("VBruta")
            Me.columnVTarjeta = MyBase.Columns("VTarjeta")
            Me.columnVCredito = MyBase.Columns("VCredito")
            Me.columnVPuntos = MyBase.Columns("VPuntos")
            Me.columnVDevolucion = MyBase.Columns("VDevolucion")
            Me.columnVTotal = MyBase.Columns("VTotal")
            Me.columnCodUsua1 = MyBase.Columns("CodUsua1")
            Me.columnDescrip = MyBase.Columns("Descrip")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnMovil = MyBase.Columns("Movil")
            Me.columnIdUserNot = MyBase.Columns("IdUserNot")
            Me.columnProfile = MyBase.Columns("Profile")
            Me.columnCodVend1 = MyBase.Columns("CodVend1")
            Me.columnUsrDta1 = MyBase.Columns("UsrDta1")
            Me.columnUsrDta2 = MyBase.Columns("UsrDta2")
            Me.columnUsrDta3 = MyBase.Columns("UsrDta3")
            Me.columnUsrDta4 = MyBase.Columns("UsrDta4")
            Me.columnUsrDta5 = MyBase.Columns("UsrDta5")
            Me.columnSData1 = MyBase.Columns("SData1")
            Me.columnSData2 = MyBase.Columns("SData2")
            Me.columnSData3 = MyBase.Columns("SData3")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnDescrip1 = MyBase.Columns("Descrip1")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNroTurno = New Global.System.Data.DataColumn("NroTurno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroTurno)
            Me.columnCodEsta = New Global.System.Data.DataColumn("CodEsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEsta)
            Me.columnCodUsua = New Global.System.Data.DataColumn("CodUsua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua)
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnFechaV = New Global.System.Data.DataColumn("FechaV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaV)
            Me.columnCodVend = New Global.System.Data.DataColumn("CodVend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVend)
            Me.columnCancelEA = New Global.System.Data.DataColumn("CancelEA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelEA)
            Me.columnCancelE = New Global.System.Data.DataColumn("CancelE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelE)
            Me.columnCancelC = New Global.System.Data.DataColumn("CancelC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelC)
            Me.columnCancelT = New Global.System.Data.DataColumn("CancelT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelT)
            Me.columnCancelG = New Global.System.Data.DataColumn("CancelG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelG)
            Me.columnNotasA = New Global.System.Data.DataColumn("NotasA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotasA)
            Me.columnCancelEC = New Global.System.Data.DataColumn("CancelEC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelEC)
            Me.columnCancelCC = New Global.System.Data.DataColumn("CancelCC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelCC)
            Me.columnCancelDC = New Global.System.Data.DataColumn("CancelDC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelDC)
            Me.columnCancelTC = New Global.System.Data.DataColumn("CancelTC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelTC)
            Me.columnCancelVI = New Global.System.Data.DataColumn("CancelVI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelVI)
            Me.columnCancelVE = New Global.System.Data.DataColumn("CancelVE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelVE)
            Me.columnCancelVR = New Global.System.Data.DataColumn("CancelVR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCancelVR)
            Me.columnNotasC = New Global.System.Data.DataColumn("NotasC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotasC)
            Me.columnVentasEfectivo = New Global.System.Data.DataColumn("VentasEfectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentasEfectivo)
            Me.columnAbonoCliente = New Global.System.Data.DataColumn("AbonoCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonoCliente)
            Me.columnEntradaEfectivo = New Global.System.Data.DataColumn("EntradaEfectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradaEfectivo)
            Me.columnSalidaEfectivo = New Global.System.Data.DataColumn("SalidaEfectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalidaEfectivo)
            Me.columnDevolucionEfectivo = New Global.System.Data.DataColumn("DevolucionEfectivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevolucionEfectivo)
            Me.columnTotalCaja = New Global.System.Data.DataColumn("TotalCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCaja)
            Me.columnVBVentaTotal = New Global.System.Data.DataColumn("VBVentaTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBVentaTotal)
            Me.columnVBDescuentos = New Global.System.Data.DataColumn("VBDescuentos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBDescuentos)
            Me.columnVBruta = New Global.System.Data.DataColumn("VBruta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVBruta)
            Me.columnVTarjeta = New Global.System.Data.DataColumn("VTarjeta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTarjeta)
            Me.columnVCredito = New Global.System.Data.DataColumn("VCredito", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCredito)
            Me.columnVPuntos = New Global.System.Data.DataColumn("VPuntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVPuntos)
            Me.columnVDevolucion = New Global.System.Data.DataColumn("VDevolucion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVDevolucion)
            Me.columnVTotal = New Global.System.Data.DataColumn("VTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVTotal)
            Me.columnCodUsua1 = New Global.System.Data.DataColumn("CodUsua1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua1)
            Me.columnDescrip = New Global.System.Data.DataColumn("Descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMovil = New Global.System.Data.DataColumn("Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovil)
            Me.columnIdUserNot = New Global.System.Data.DataColumn("IdUserNot", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdUserNot)
            Me.columnProfile = New Global.System.Data.DataColumn("Profile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProfile)
            Me.columnCodVend1 = New Global.System.Data.DataColumn("CodVend1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVend1)
            Me.columnUsrDta1 = New Global.System.Data.DataColumn("UsrDta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrDta1)
            Me.columnUsrDta2 = New Global.System.Data.DataColumn("UsrDta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrDta2)
            Me.columnUsrDta3 = New Global.System.Data.DataColumn("UsrDta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrDta3)
            Me.columnUsrDta4 = New Global.System.Data.DataColumn("UsrDta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrDta4)
            Me.columnUsrDta5 = New Global.System.Data.DataColumn("UsrDta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsrDta5)
            Me.columnSData1 = New Global.System.Data.DataColumn("SData1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSData1)
            Me.columnSData2 = New Global.System.Data.DataColumn("SData2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSData2)
            Me.columnSData3 = New Global.System.Data.DataColumn("SData3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSData3)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnDescrip1 = New Global.System.Data.DataColumn("Descrip1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip1)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNroTurno}, true))
            Me.columnNroTurno.AutoIncrement = true
            Me.columnNroTurno.AutoIncrementSeed = -1
            Me.columnNroTurno.AutoIncrementStep = -1
            Me.columnNroTurno.AllowDBNull = false
            Me.columnNroTurno.ReadOnly = true
            Me.columnNroTurno.Unique = true
            Me.columnCodEsta.MaxLength = 30
            Me.columnCodUsua.MaxLength = 20
            Me.columnCodVend.MaxLength = 50
            Me.columnNotasA.MaxLength = 2147483647
            Me.columnNotasC.MaxLength = 2147483647
            Me.columnCodUsua1.AllowDBNull = false
            Me.columnCodUsua1.MaxLength = 10
            Me.columnDescrip.AllowDBNull = false
            Me.columnDescrip.MaxLength = 50
            Me.columnEmail.MaxLength = 100
            Me.columnMovil.MaxLength = 15
            Me.columnIdUserNot.AllowDBNull = false
            Me.columnProfile.MaxLength = 50
            Me.columnCodVend1.MaxLength = 15
            Me.columnUsrDta1.MaxLength = 2147483647
            Me.columnUsrDta2.MaxLength = 50
            Me.columnUsrDta3.MaxLength = 50
            Me.columnUsrDta4.MaxLength = 50
            Me.columnUsrDta5.MaxLength = 50
            Me.columnSData1.AllowDBNull = false
            Me.columnSData1.MaxLength = 2147483647
            Me.columnSData2.MaxLength = 250
            Me.columnSData3.MaxLength = 250
            Me.columnDescrip1.AllowDBNull = false
            Me.columnDescrip1.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCierreCajaRow() As CierreCajaRow
            Return CType(Me.NewRow,CierreCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CierreCajaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CierreCajaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CierreCajaRowChangedEvent) Is Nothing) Then
                RaiseEvent CierreCajaRowChanged(Me, New CierreCajaRowChangeEvent(CType(e.Row,CierreCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CierreCajaRowChangingEvent) Is Nothing) Then
                RaiseEvent CierreCajaRowChanging(Me, New CierreCajaRowChangeEvent(CType(e.Row,CierreCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CierreCajaRowDeletedEvent) Is Nothing) Then
                RaiseEvent CierreCajaRowDeleted(Me, New CierreCajaRowChangeEvent(CType(e.Row,CierreCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CierreCajaRowDeletingEvent) Is Nothing) Then
                RaiseEvent CierreCajaRowDeleting(Me, New CierreCajaRowChangeEvent(CType(e.Row,CierreCajaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCierreCajaRow(ByVal row As CierreCajaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BD_GalronexDataSet = New BD_GalronexDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CierreCajaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class EstadoCuentaClienteDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstadoCuentaClienteRow)
        
        Private columnCodClie As Global.System.Data.DataColumn
        
        Private columnDescrip As Global.System.Data.DataColumn
        
        Private columnRFC As Global.System.Data.DataColumn
        
        Private columnDomicilio As Global.System.Data.DataColumn
        
        Private columnMaximo As Global.System.Data.DataColumn
        
        Private columnAdeudo As Global.System.Data.DataColumn
        
        Private columnTIPO As Global.System.Data.DataColumn
        
        Private columnUSUARIO As Global.System.Data.DataColumn
        
        Private columnESTACION As Global.System.Data.DataColumn
        
        Private columnDOCUMENTONUMERO As Global.System.Data.DataColumn
        
        Private columnMONTOVENTA As Global.System.Data.DataColumn
        
        Private columnMONTOABONO As Global.System.Data.DataColumn
        
        Private columnSALDOACTUAL As Global.System.Data.DataColumn
        
        Private columnFECHAREGISTRO As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EstadoCuentaCliente"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodClie
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstadoCuentaClienteRowChanging As EstadoCuentaClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstadoCuentaClienteRowChanged As EstadoCuentaClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstadoCuentaClienteRowDeleting As EstadoCuentaClienteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EstadoCuentaClienteRowDeleted As EstadoCuentaClienteRowChangeEventHandler
        
    End Class
    
End Class
