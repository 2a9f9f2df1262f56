Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleInventarioRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExistAntUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExistAntU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExistAntU2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExistAntU2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NroLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroLinea
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NroLoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NroUnicoLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroUnicoL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NumeroDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrecioUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RefereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefere
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SignoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSigno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoOpIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOpI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TaraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DetalleInventarioRow
            Get
                Return CType(Me.Rows(index),DetalleInventarioRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleInventarioRowChanging As DetalleInventarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleInventarioRowChanged As DetalleInventarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleInventarioRowDeleting As DetalleInventarioRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DetalleInventarioRowDeleted As DetalleInventarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDetalleInventarioRow(ByVal row As DetalleInventarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDetalleInventarioRow( _
                    ByVal NumeroD_2 As String,  _
                    ByVal TipoOpI_2 As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal CantidadA As Decimal,  _
                    ByVal CantidadU As Decimal,  _
                    ByVal CantidadUA As Decimal,  _
                    ByVal CodItem As String,  _
                    ByVal CodMeca As String,  _
                    ByVal CodUbic As String,  _
                    ByVal CodUbic2 As String,  _
                    ByVal Costo As Decimal,  _
                    ByVal Descrip1 As String,  _
                    ByVal Descto As Decimal,  _
                    ByVal DEsLote As Short,  _
                    ByVal DEsSeri As Short,  _
                    ByVal EsExento As Short,  _
                    ByVal EsPesa As Short,  _
                    ByVal EsServ As Short,  _
                    ByVal EsUnid As Short,  _
                    ByVal ExistAnt As Decimal,  _
                    ByVal ExistAnt2 As Decimal,  _
                    ByVal FechaE As Date,  _
                    ByVal ExistAntU As Decimal,  _
                    ByVal ExistAntU2 As Decimal,  _
                    ByVal FechaL As Date,  _
                    ByVal FechaV As Date,  _
                    ByVal NroLinea As Integer,  _
                    ByVal NroLote As String,  _
                    ByVal NroUnicoL As Integer,  _
                    ByVal NumeroD As String,  _
                    ByVal Precio As Decimal,  _
                    ByVal PrecioU As Decimal,  _
                    ByVal Refere As String,  _
                    ByVal Signo As Short,  _
                    ByVal Status As String,  _
                    ByVal TipoOpI As String,  _
                    ByVal Tara As Decimal,  _
                    ByVal TotalItem As Decimal) As DetalleInventarioRow
            Dim rowDetalleInventarioRow As DetalleInventarioRow = CType(Me.NewRow,DetalleInventarioRow)
            Dim columnValuesArray() As Object = New Object() {NumeroD_2, TipoOpI_2, Cantidad, CantidadA, CantidadU, CantidadUA, CodItem, CodMeca, CodUbic, CodUbic2, Costo, Descrip1, Descto, DEsLote, DEsSeri, EsExento, EsPesa, EsServ, EsUnid, ExistAnt, ExistAnt2, FechaE, ExistAntU, ExistAntU2, FechaL, FechaV, NroLinea, NroLote, NroUnicoL, NumeroD, Precio, PrecioU, Refere, Signo, Status, TipoOpI, Tara, TotalItem}
            rowDetalleInventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDetalleInventarioRow)
            Return rowDetalleInventarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DetalleInventarioDataTable = CType(MyBase.Clone,DetalleInventarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DetalleInventarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNumeroD_2 = MyBase.Columns("NumeroD_2")
            Me.columnTipoOpI_2 = MyBase.Columns("TipoOpI_2")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnCantidadA = MyBase.Columns("CantidadA")
            Me.columnCantidadU = MyBase.Columns("CantidadU")
            Me.columnCantidadUA = MyBase.Columns("CantidadUA")
            Me.columnCodItem = MyBase.Columns("CodItem")
            Me.columnCodMeca = MyBase.Columns("CodMeca")
            Me.columnCodUbic = MyBase.Columns("CodUbic")
            Me.columnCodUbic2 = MyBase.Columns("CodUbic2")
            Me.columnCosto = MyBase.Columns("Costo")
            Me.columnDescrip1 = MyBase.Columns("Descrip1")
            Me.columnDescto = MyBase.Columns("Descto")
            Me.columnDEsLote = MyBase.Columns("DEsLote")
            Me.columnDEsSeri = MyBase.Columns("DEsSeri")
            Me.columnEsExento = MyBase.Columns("EsExento")
            Me.columnEsPesa = MyBase.Columns("EsPesa")
            Me.columnEsServ = MyBase.Columns("EsServ")
            Me.columnEsUnid = MyBase.Columns("EsUnid")
            Me.columnExistAnt = MyBase.Columns("ExistAnt")
            Me.columnExistAnt2 = MyBase.Columns("ExistAnt2")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnExistAntU = MyBase.Columns("ExistAntU")
            Me.columnExistAntU2 = MyBase.Columns("ExistAntU2")
            Me.columnFechaL = MyBase.Columns("FechaL")
            Me.columnFechaV = MyBase.Columns("FechaV")
            Me.columnNroLinea = MyBase.Columns("NroLinea")
            Me.columnNroLote = MyBase.Columns("NroLote")
            Me.columnNroUnicoL = MyBase.Columns("NroUnicoL")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnPrecioU = MyBase.Columns("PrecioU")
            Me.columnRefere = MyBase.Columns("Refere")
            Me.columnSigno = MyBase.Columns("Signo")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTipoOpI = MyBase.Columns("TipoOpI")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnTotalItem = MyBase.Columns("TotalItem")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNumeroD_2 = New Global.System.Data.DataColumn("NumeroD_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD_2)
            Me.columnTipoOpI_2 = New Global.System.Data.DataColumn("TipoOpI_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOpI_2)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnCantidadA = New Global.System.Data.DataColumn("CantidadA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadA)
            Me.columnCantidadU = New Global.System.Data.DataColumn("CantidadU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadU)
            Me.columnCantidadUA = New Global.System.Data.DataColumn("CantidadUA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadUA)
            Me.columnCodItem = New Global.System.Data.DataColumn("CodItem", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodItem)
            Me.columnCodMeca = New Global.System.Data.DataColumn("CodMeca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodMeca)
            Me.columnCodUbic = New Global.System.Data.DataColumn("CodUbic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic)
            Me.columnCodUbic2 = New Global.System.Data.DataColumn("CodUbic2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic2)
            Me.columnCosto = New Global.System.Data.DataColumn("Costo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto)
            Me.columnDescrip1 = New Global.System.Data.DataColumn("Descrip1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip1)
            Me.columnDescto = New Global.System.Data.DataColumn("Descto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescto)
            Me.columnDEsLote = New Global.System.Data.DataColumn("DEsLote", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEsLote)
            Me.columnDEsSeri = New Global.System.Data.DataColumn("DEsSeri", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEsSeri)
            Me.columnEsExento = New Global.System.Data.DataColumn("EsExento", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsExento)
            Me.columnEsPesa = New Global.System.Data.DataColumn("EsPesa", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsPesa)
            Me.columnEsServ = New Global.System.Data.DataColumn("EsServ", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsServ)
            Me.columnEsUnid = New Global.System.Data.DataColumn("EsUnid", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsUnid)
            Me.columnExistAnt = New Global.System.Data.DataColumn("ExistAnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistAnt)
            Me.columnExistAnt2 = New Global.System.Data.DataColumn("ExistAnt2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistAnt2)
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnExistAntU = New Global.System.Data.DataColumn("ExistAntU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistAntU)
            Me.columnExistAntU2 = New Global.System.Data.DataColumn("ExistAntU2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistAntU2)
            Me.columnFechaL = New Global.System.Data.DataColumn("FechaL", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaL)
            Me.columnFechaV = New Global.System.Data.DataColumn("FechaV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaV)
            Me.columnNroLinea = New Global.System.Data.DataColumn("NroLinea", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroLinea)
            Me.columnNroLote = New Global.System.Data.DataColumn("NroLote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroLote)
            Me.columnNroUnicoL = New Global.System.Data.DataColumn("NroUnicoL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroUnicoL)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnPrecioU = New Global.System.Data.DataColumn("PrecioU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioU)
            Me.columnRefere = New Global.System.Data.DataColumn("Refere", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefere)
            Me.columnSigno = New Global.System.Data.DataColumn("Signo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigno)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTipoOpI = New Global.System.Data.DataColumn("TipoOpI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOpI)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnTotalItem = New Global.System.Data.DataColumn("TotalItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItem)
            Me.columnNumeroD_2.AllowDBNull = false
            Me.columnNumeroD_2.MaxLength = 20
            Me.columnTipoOpI_2.AllowDBNull = false
            Me.columnTipoOpI_2.MaxLength = 1
            Me.columnCantidad.AllowDBNull = false
            Me.columnCantidadA.AllowDBNull = false
            Me.columnCantidadU.AllowDBNull = false
            Me.columnCantidadUA.AllowDBNull = false
            Me.columnCodItem.MaxLength = 15
            Me.columnCodMeca.MaxLength = 10
            Me.columnCodUbic.MaxLength = 10
            Me.columnCodUbic2.MaxLength = 10
            Me.columnCosto.AllowDBNull = false
            Me.columnDescrip1.MaxLength = 100
            Me.columnDescto.AllowDBNull = false
            Me.columnDEsLote.AllowDBNull = false
            Me.columnDEsSeri.AllowDBNull = false
            Me.columnEsExento.AllowDBNull = false
            Me.columnEsPesa.AllowDBNull = false
            Me.columnEsServ.AllowDBNull = false
            Me.columnEsUnid.AllowDBNull = false
            Me.columnExistAnt.AllowDBNull = false
            Me.columnExistAnt2.AllowDBNull = false
            Me.columnExistAntU.AllowDBNull = false
            Me.columnExistAntU2.AllowDBNull = false
            Me.columnNroLinea.AllowDBNull = false
            Me.columnNroLote.MaxLength = 20
            Me.columnNroUnicoL.AllowDBNull = false
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnPrecio.AllowDBNull = false
            Me.columnPrecioU.AllowDBNull = false
            Me.columnRefere.MaxLength = 100
            Me.columnSigno.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnTipoOpI.AllowDBNull = false
            Me.columnTipoOpI.MaxLength = 1
            Me.columnTara.AllowDBNull = false
            Me.columnTotalItem.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDetalleInventarioRow() As DetalleInventarioRow
            Return CType(Me.NewRow,DetalleInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleInventarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DetalleInventarioRowChangedEvent) Is Nothing) Then
                RaiseEvent DetalleInventarioRowChanged(Me, New DetalleInventarioRowChangeEvent(CType(e.Row,DetalleInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DetalleInventarioRowChangingEvent) Is Nothing) Then
                RaiseEvent DetalleInventarioRowChanging(Me, New DetalleInventarioRowChangeEvent(CType(e.Row,DetalleInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DetalleInventarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent DetalleInventarioRowDeleted(Me, New DetalleInventarioRowChangeEvent(CType(e.Row,DetalleInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DetalleInventarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent DetalleInventarioRowDeleting(Me, New DetalleInventarioRowChangeEvent(CType(e.Row,DetalleInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDetalleInventarioRow(ByVal row As DetalleInventarioRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
