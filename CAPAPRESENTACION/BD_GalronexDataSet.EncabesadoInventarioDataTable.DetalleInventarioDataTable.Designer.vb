Option Strict Off
Option Explicit On

Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EncabesadoInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of EncabesadoInventarioRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EncabesadoInventarioRowDeleted As EncabesadoInventarioRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEncabesadoInventarioRow(ByVal row As EncabesadoInventarioRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEncabesadoInventarioRow( _
                    ByVal TIPO As String,  _
                    ByVal Autori As String,  _
                    ByVal CodEsta As String,  _
                    ByVal CodOper As String,  _
                    ByVal CodSucu As String,  _
                    ByVal CodUbic As String,  _
                    ByVal Alamcen1 As String,  _
                    ByVal CodUbic2 As String,  _
                    ByVal CodUsua As String,  _
                    ByVal FechaE As Date,  _
                    ByVal FechaV As Date,  _
                    ByVal Monto As Decimal,  _
                    ByVal Notas1 As String,  _
                    ByVal NumeroD As String,  _
                    ByVal OrdenC As String,  _
                    ByVal Respon As String,  _
                    ByVal Signo As Short,  _
                    ByVal Status As String,  _
                    ByVal TipoOpI As String,  _
                    ByVal UsoInterno As Short,  _
                    ByVal UsoMat As String,  _
                    ByVal Usuario As String,  _
                    ByVal ALMACEN2 As String) As EncabesadoInventarioRow
            Dim rowEncabesadoInventarioRow As EncabesadoInventarioRow = CType(Me.NewRow,EncabesadoInventarioRow)
            Dim columnValuesArray() As Object = New Object() {TIPO, Autori, CodEsta, CodOper, CodSucu, CodUbic, Alamcen1, CodUbic2, CodUsua, FechaE, FechaV, Monto, Notas1, Nothing, NumeroD, OrdenC, Respon, Signo, Status, TipoOpI, UsoInterno, UsoMat, Usuario, ALMACEN2}
            rowEncabesadoInventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEncabesadoInventarioRow)
            Return rowEncabesadoInventarioRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EncabesadoInventarioDataTable = CType(MyBase.Clone,EncabesadoInventarioDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EncabesadoInventarioDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTIPO = MyBase.Columns("TIPO")
            Me.columnAutori = MyBase.Columns("Autori")
            Me.columnCodEsta = MyBase.Columns("CodEsta")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnCodSucu = MyBase.Columns("CodSucu")
            Me.columnCodUbic = MyBase.Columns("CodUbic")
            Me.columnAlamcen1 = MyBase.Columns("Alamcen1")
            Me.columnCodUbic2 = MyBase.Columns("CodUbic2")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnFechaV = MyBase.Columns("FechaV")
            Me.columnMonto = MyBase.Columns("Monto")
            Me.columnNotas1 = MyBase.Columns("Notas1")
            Me.columnNroUnico = MyBase.Columns("NroUnico")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnOrdenC = MyBase.Columns("OrdenC")
            Me.columnRespon = MyBase.Columns("Respon")
            Me.columnSigno = MyBase.Columns("Signo")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTipoOpI = MyBase.Columns("TipoOpI")
            Me.columnUsoInterno = MyBase.Columns("UsoInterno")
            Me.columnUsoMat = MyBase.Columns("UsoMat")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnALMACEN2 = MyBase.Columns("ALMACEN2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTIPO = New Global.System.Data.DataColumn("TIPO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPO)
            Me.columnAutori = New Global.System.Data.DataColumn("Autori", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutori)
            Me.columnCodEsta = New Global.System.Data.DataColumn("CodEsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEsta)
            Me.columnCodOper = New Global.System.Data.DataColumn("CodOper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOper)
            Me.columnCodSucu = New Global.System.Data.DataColumn("CodSucu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSucu)
            Me.columnCodUbic = New Global.System.Data.DataColumn("CodUbic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic)
            Me.columnAlamcen1 = New Global.System.Data.DataColumn("Alamcen1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlamcen1)
            Me.columnCodUbic2 = New Global.System.Data.DataColumn("CodUbic2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic2)
            Me.columnCodUsua = New Global.System.Data.DataColumn("CodUsua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua)
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnFechaV = New Global.System.Data.DataColumn("FechaV", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaV)
            Me.columnMonto = New Global.System.Data.DataColumn("Monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonto)
            Me.columnNotas1 = New Global.System.Data.DataColumn("Notas1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas1)
            Me.columnNroUnico = New Global.System.Data.DataColumn("NroUnico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroUnico)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnOrdenC = New Global.System.Data.DataColumn("OrdenC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrdenC)
            Me.columnRespon = New Global.System.Data.DataColumn("Respon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespon)
            Me.columnSigno = New Global.System.Data.DataColumn("Signo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigno)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTipoOpI = New Global.System.Data.DataColumn("TipoOpI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOpI)
            Me.columnUsoInterno = New Global.System.Data.DataColumn("UsoInterno", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoInterno)
            Me.columnUsoMat = New Global.System.Data.DataColumn("UsoMat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsoMat)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnALMACEN2 = New Global.System.Data.DataColumn("ALMACEN2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnALMACEN2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodSucu, Me.columnNumeroD, Me.columnTipoOpI}, false))
            Me.columnTIPO.ReadOnly = true
            Me.columnTIPO.MaxLength = 20
            Me.columnAutori.MaxLength = 40
            Me.columnCodEsta.MaxLength = 10
            Me.columnCodOper.MaxLength = 10
            Me.columnCodSucu.AllowDBNull = false
            Me.columnCodSucu.MaxLength = 5
            Me.columnCodUbic.MaxLength = 10
            Me.columnAlamcen1.MaxLength = 40
            Me.columnCodUbic2.MaxLength = 10
            Me.columnCodUsua.MaxLength = 10
            Me.columnMonto.AllowDBNull = false
            Me.columnNotas1.MaxLength = 2147483647
            Me.columnNroUnico.AutoIncrement = true
            Me.columnNroUnico.AutoIncrementSeed = -1
            Me.columnNroUnico.AutoIncrementStep = -1
            Me.columnNroUnico.AllowDBNull = false
            Me.columnNroUnico.ReadOnly = true
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnOrdenC.MaxLength = 30
            Me.columnRespon.MaxLength = 40
            Me.columnSigno.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnTipoOpI.AllowDBNull = false
            Me.columnTipoOpI.MaxLength = 1
            Me.columnUsoInterno.AllowDBNull = false
            Me.columnUsoMat.MaxLength = 40
            Me.columnUsuario.AllowDBNull = false
            Me.columnUsuario.MaxLength = 50
            Me.columnALMACEN2.MaxLength = 40
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEncabesadoInventarioRow() As EncabesadoInventarioRow
            Return CType(Me.NewRow,EncabesadoInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EncabesadoInventarioRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EncabesadoInventarioRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EncabesadoInventarioRowChangedEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioRowChanged(Me, New EncabesadoInventarioRowChangeEvent(CType(e.Row,EncabesadoInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EncabesadoInventarioRowChangingEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioRowChanging(Me, New EncabesadoInventarioRowChangeEvent(CType(e.Row,EncabesadoInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EncabesadoInventarioRowDeletedEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioRowDeleted(Me, New EncabesadoInventarioRowChangeEvent(CType(e.Row,EncabesadoInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EncabesadoInventarioRowDeletingEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioRowDeleting(Me, New EncabesadoInventarioRowChangeEvent(CType(e.Row,EncabesadoInventarioRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEncabesadoInventarioRow(ByVal row As EncabesadoInventarioRow)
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
            attribute2.FixedValue = "EncabesadoInventarioDataTable"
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
    Partial Public Class DetalleInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DetalleInventarioRow)
        
        Private columnNumeroD_2 As Global.System.Data.DataColumn
        
        Private columnTipoOpI_2 As Global.System.Data.DataColumn
        
        Private columnCantidad As Global.System.Data.DataColumn
        
        Private columnCantidadA As Global.System.Data.DataColumn
        
        Private columnCantidadU As Global.System.Data.DataColumn
        
        Private columnCantidadUA As Global.System.Data.DataColumn
        
        Private columnCodItem As Global.System.Data.DataColumn
        
        Private columnCodMeca As Global.System.Data.DataColumn
        
        Private columnCodUbic As Global.System.Data.DataColumn
        
        Private columnCodUbic2 As Global.System.Data.DataColumn
        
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
        
        Private columnExistAnt2 As Global.System.Data.DataColumn
        
        Private columnFechaE As Global.System.Data.DataColumn
        
        Private columnExistAntU As Global.System.Data.DataColumn
        
        Private columnExistAntU2 As Global.System.Data.DataColumn
        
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
        
        Private columnTipoOpI As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnTotalItem As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DetalleInventario"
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
        Public ReadOnly Property NumeroD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoOpI_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOpI_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CantidadAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CantidadUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CantidadUAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadUA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodItemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodItem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodMecaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodMeca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodUbicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUbic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodUbic2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUbic2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CostoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Descrip1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesctoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEsLoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEsLote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEsSeriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEsSeri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EsExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsExento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EsPesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsPesa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EsServColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsServ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EsUnidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsUnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExistAntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExistAnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExistAnt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExistAnt2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaE
            End Get
        End Property
        
    End Class
    
End Class
