Option Strict Off
Option Explicit On

Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DetalleInventarioPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleInventarioPRow)
        
        Private columnNumeroD_2 As Global.System.Data.DataColumn
        
        Private columnTipoOpI_2 As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnCantidadA As Global.System.Data.DataColumn
        
        Private columnCantidadU As Global.System.Data.DataColumn
        
        Private columnCantidadUA As Global.System.Data.DataColumn
        
        Private columnCodItem As Global.System.Data.DataColumn
        
        Private columnCodUbic As Global.System.Data.DataColumn
        
        Private columnCosto As Global.System.Data.DataColumn
        
        Private columnDescrip1 As Global.System.Data.DataColumn
        
        Private columnDescto As Global.System.Data.DataColumn
        
        Private columnDEsLote As Global.System.Data.DataColumn
        
        Private columnDEsSeri As Global.System.Data.DataColumn
        
        Private columnEsExento As Global.System.Data.DataColumn
        
        Private columnEsPesa As Global.System.Data.DataColumn
        
        Private columnEsServ As Global.System.Data.DataColumn
        
        Private columnEsUnid As Global.System.Data.DataColumn
        
        Private columnExistAnt As Global.System.Data.DataColumn
        
        Private columnFechaE As Global.System.Data.DataColumn
        
        Private columnExistAntU As Global.System.Data.DataColumn
        
        Private columnFechaL As Global.System.Data.DataColumn
        
        Private columnFechaV As Global.System.Data.DataColumn
        
        Private columnNroLinea As Global.System.Data.DataColumn
        
        Private columnNroLote As Global.System.Data.DataColumn
        
        Private columnNroUnicoL As Global.System.Data.DataColumn
        
        Private columnNumeroD As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnPrecioU As Global.System.Data.DataColumn
        
        Private columnRefere As Global.System.Data.DataColumn
        
        Private columnSigno As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnTipoCom As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnTotalItem As Global.System.Data.DataColumn
        
        Private columnCodProve As Global.System.Data.DataColumn
        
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
            Me.columnCodUbic = MyBase.Columns("CodUbic")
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
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnExistAntU = MyBase.Columns("ExistAntU")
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
            Me.columnTipoCom = MyBase.Columns("TipoCom")
            Me.columnTara = MyBase.Columns("Tara")
            Me.columnTotalItem = MyBase.Columns("TotalItem")
            Me.columnCodProve = MyBase.Columns("CodProve")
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
            Me.columnCodUbic = New Global.System.Data.DataColumn("CodUbic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic)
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
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnExistAntU = New Global.System.Data.DataColumn("ExistAntU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistAntU)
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
            Me.columnTipoCom = New Global.System.Data.DataColumn("TipoCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCom)
            Me.columnTara = New Global.System.Data.DataColumn("Tara", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTara)
            Me.columnTotalItem = New Global.System.Data.DataColumn("TotalItem", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalItem)
            Me.columnCodProve = New Global.System.Data.DataColumn("CodProve", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProve)
            Me.columnNumeroD_2.AllowDBNull = false
            Me.columnNumeroD_2.MaxLength = 20
            Me.columnTipoOpI_2.AllowDBNull = false
            Me.columnTipoOpI_2.MaxLength = 1
            Me.columnCantidad.AllowDBNull = false
            Me.columnCantidadA.AllowDBNull = false
            Me.columnCantidadU.AllowDBNull = false
            Me.columnCantidadUA.AllowDBNull = false
            Me.columnCodItem.MaxLength = 15
            Me.columnCodUbic.MaxLength = 10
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
            Me.columnExistAntU.AllowDBNull = false
            Me.columnNroLinea.AllowDBNull = false
            Me.columnNroLote.MaxLength = 20
            Me.columnNroUnicoL.AllowDBNull = false
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnPrecio.AllowDBNull = false
            Me.columnPrecioU.AllowDBNull = false
            Me.columnRefere.MaxLength = 15
            Me.columnSigno.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnTipoCom.AllowDBNull = false
            Me.columnTipoCom.MaxLength = 1
            Me.columnTara.AllowDBNull = false
            Me.columnTotalItem.AllowDBNull = false
            Me.columnCodProve.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDetalleInventarioPRow() As DetalleInventarioPRow
            Return CType(Me.NewRow,DetalleInventarioPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DetalleInventarioPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DetalleInventarioPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DetalleInventarioPRowChanged(Me, New DetalleInventarioPRowChangeEvent(CType(e.Row,DetalleInventarioPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DetalleInventarioPRowChanging(Me, New DetalleInventarioPRowChangeEvent(CType(e.Row,DetalleInventarioPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DetalleInventarioPRowDeleted(Me, New DetalleInventarioPRowChangeEvent(CType(e.Row,DetalleInventarioPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DetalleInventarioPRowDeleting(Me, New DetalleInventarioPRowChangeEvent(CType(e.Row,DetalleInventarioPRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDetalleInventarioPRow(ByVal row As DetalleInventarioPRow)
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
            attribute2.FixedValue = "DetalleInventarioPDataTable"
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
    Partial Public Class ListadoProductoPromDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListadoProductoPromRow)
        
        Private columnCLAVE As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnCATEGORIA As Global.System.Data.DataColumn
        
        Private columnUNIDAD As Global.System.Data.DataColumn
        
        Private columnEXISTEN As Global.System.Data.DataColumn
        
        Private columnCODINST As Global.System.Data.DataColumn
        
        Private columnCostAct As Global.System.Data.DataColumn
        
        Private columnPrecio1 As Global.System.Data.DataColumn
        
        Private columnExDecimal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ListadoProductoProm"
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
        Public ReadOnly Property CLAVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLAVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIDAD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EXISTENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXISTEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CODINSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODINST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExDecimalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExDecimal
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ListadoProductoPromRow
            Get
                Return CType(Me.Rows(index),ListadoProductoPromRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListadoProductoPromRowChanging As ListadoProductoPromRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListadoProductoPromRowChanged As ListadoProductoPromRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ListadoProductoPromRowDeleting As ListadoProductoPromRowChangeEventHandler
        
    End Class
    
End Class
