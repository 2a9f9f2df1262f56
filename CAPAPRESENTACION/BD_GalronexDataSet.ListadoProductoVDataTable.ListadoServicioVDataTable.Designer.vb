Option Strict Off
Option Explicit On

Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class ListadoProductoVDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListadoProductoVRow)

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ListadoProductoVRowChanging As ListadoProductoVRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ListadoProductoVRowChanged As ListadoProductoVRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ListadoProductoVRowDeleting As ListadoProductoVRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event ListadoProductoVRowDeleted As ListadoProductoVRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddListadoProductoVRow(ByVal row As ListadoProductoVRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddListadoProductoVRow(ByVal CLAVE As String, ByVal DESCRIPCION As String, _
                                                         ByVal CATEGORIA As String, ByVal UNIDAD As String, _
                                                         ByVal PRECIOFINAL As Decimal, _
                                                         ByVal ExistenTotal As Decimal, ByVal CODINST As Integer, _
                                                         ByVal CostAct As Decimal, ByVal ExDecimal As Short, _
                                                         ByVal CodUbic As Integer, ByVal Precio1 As Decimal, _
                                                         ByVal PrecioU2 As Decimal, ByVal CantMenudeo As Decimal, _
                                                         ByVal PrecioU3 As Decimal, ByVal CantMayoreo As Decimal, _
                                                         ByVal porcentaje As Decimal, ByVal bloqueo As Integer, _
                                                         ByVal EXISTEN As Double, ByVal EsOferta As Short, _
                                                         ByVal Precio2 As Decimal, _
                                                         ByVal Precio3 As Decimal) As ListadoProductoVRow
            Dim rowListadoProductoVRow As ListadoProductoVRow = CType(Me.NewRow, ListadoProductoVRow)
            Dim columnValuesArray() As Object = New Object() {CLAVE, DESCRIPCION, CATEGORIA, UNIDAD, PRECIOFINAL, _
                                                              ExistenTotal, CODINST, CostAct, ExDecimal, CodUbic, _
                                                              Precio1, PrecioU2, CantMenudeo, PrecioU3, _
                                                              CantMayoreo, porcentaje, bloqueo, EXISTEN, EsOferta, _
                                                              Precio2, Precio3}
            rowListadoProductoVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListadoProductoVRow)
            Return rowListadoProductoVRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListadoProductoVDataTable = CType(MyBase.Clone, ListadoProductoVDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListadoProductoVDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnCLAVE = MyBase.Columns("CLAVE")
            Me.columnDESCRIPCION = MyBase.Columns("DESCRIPCION")
            Me.columnCATEGORIA = MyBase.Columns("CATEGORIA")
            Me.columnUNIDAD = MyBase.Columns("UNIDAD")
            Me.columnPRECIOFINAL = MyBase.Columns("PRECIOFINAL")
            Me.columnExistenTotal = MyBase.Columns("ExistenTotal")
            Me.columnCODINST = MyBase.Columns("CODINST")
            Me.columnCostAct = MyBase.Columns("CostAct")
            Me.columnExDecimal = MyBase.Columns("ExDecimal")
            Me.columnCodUbic = MyBase.Columns("CodUbic")
            Me.columnPrecio1 = MyBase.Columns("Precio1")
            Me.columnPrecioU2 = MyBase.Columns("PrecioU2")
            Me.columnCantMenudeo = MyBase.Columns("CantMenudeo")
            Me.columnPrecioU3 = MyBase.Columns("PrecioU3")
            Me.columnCantMayoreo = MyBase.Columns("CantMayoreo")
            Me.columnporcentaje = MyBase.Columns("porcentaje")
            Me.columnbloqueo = MyBase.Columns("bloqueo")
            Me.columnEXISTEN = MyBase.Columns("EXISTEN")
            Me.columnEsOferta = MyBase.Columns("EsOferta")
            Me.columnPrecio2 = MyBase.Columns("Precio2")
            Me.columnPrecio3 = MyBase.Columns("Precio3")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnCLAVE = New Global.System.Data.DataColumn("CLAVE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLAVE)
            Me.columnDESCRIPCION = New Global.System.Data.DataColumn("DESCRIPCION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPCION)
            Me.columnCATEGORIA = New Global.System.Data.DataColumn("CATEGORIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORIA)
            Me.columnUNIDAD = New Global.System.Data.DataColumn("UNIDAD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIDAD)
            Me.columnPRECIOFINAL = New Global.System.Data.DataColumn("PRECIOFINAL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRECIOFINAL)
            Me.columnExistenTotal = New Global.System.Data.DataColumn("ExistenTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExistenTotal)
            Me.columnCODINST = New Global.System.Data.DataColumn("CODINST", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODINST)
            Me.columnCostAct = New Global.System.Data.DataColumn("CostAct", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostAct)
            Me.columnExDecimal = New Global.System.Data.DataColumn("ExDecimal", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExDecimal)
            Me.columnCodUbic = New Global.System.Data.DataColumn("CodUbic", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUbic)
            Me.columnPrecio1 = New Global.System.Data.DataColumn("Precio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio1)
            Me.columnPrecioU2 = New Global.System.Data.DataColumn("PrecioU2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioU2)
            Me.columnCantMenudeo = New Global.System.Data.DataColumn("CantMenudeo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantMenudeo)
            Me.columnPrecioU3 = New Global.System.Data.DataColumn("PrecioU3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioU3)
            Me.columnCantMayoreo = New Global.System.Data.DataColumn("CantMayoreo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantMayoreo)
            Me.columnporcentaje = New Global.System.Data.DataColumn("porcentaje", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnporcentaje)
            Me.columnbloqueo = New Global.System.Data.DataColumn("bloqueo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbloqueo)
            Me.columnEXISTEN = New Global.System.Data.DataColumn("EXISTEN", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXISTEN)
            Me.columnEsOferta = New Global.System.Data.DataColumn("EsOferta", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsOferta)
            Me.columnPrecio2 = New Global.System.Data.DataColumn("Precio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio2)
            Me.columnPrecio3 = New Global.System.Data.DataColumn("Precio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio3)
            Me.columnCLAVE.AllowDBNull = False
            Me.columnCLAVE.MaxLength = 35
            Me.columnDESCRIPCION.MaxLength = 900
            Me.columnCATEGORIA.MaxLength = 400
            Me.columnUNIDAD.MaxLength = 3
            Me.columnPRECIOFINAL.ReadOnly = True
            Me.columnExistenTotal.AllowDBNull = False
            Me.columnCODINST.AllowDBNull = False
            Me.columnCostAct.AllowDBNull = False
            Me.columnExDecimal.AllowDBNull = False
            Me.columnCodUbic.AllowDBNull = False
            Me.columnPrecio1.ReadOnly = True
            Me.columnPrecioU2.AllowDBNull = False
            Me.columnPrecioU3.AllowDBNull = False
            Me.columnporcentaje.ReadOnly = True
            Me.columnEXISTEN.ReadOnly = True
            Me.columnEsOferta.AllowDBNull = False
            Me.columnPrecio2.ReadOnly = True
            Me.columnPrecio3.ReadOnly = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewListadoProductoVRow() As ListadoProductoVRow
            Return CType(Me.NewRow, ListadoProductoVRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListadoProductoVRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListadoProductoVRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListadoProductoVRowChangedEvent) Is Nothing) Then
                RaiseEvent ListadoProductoVRowChanged(Me, New ListadoProductoVRowChangeEvent(CType(e.Row, ListadoProductoVRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListadoProductoVRowChangingEvent) Is Nothing) Then
                RaiseEvent ListadoProductoVRowChanging(Me, New ListadoProductoVRowChangeEvent(CType(e.Row, ListadoProductoVRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListadoProductoVRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListadoProductoVRowDeleted(Me, New ListadoProductoVRowChangeEvent(CType(e.Row, ListadoProductoVRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListadoProductoVRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListadoProductoVRowDeleting(Me, New ListadoProductoVRowChangeEvent(CType(e.Row, ListadoProductoVRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemoveListadoProductoVRow(ByVal row As ListadoProductoVRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "ListadoProductoVDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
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
    <Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class ListadoServicioVDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListadoServicioVRow)

        Private columnCLAVE As Global.System.Data.DataColumn

        Private columnDESCRIPCION As Global.System.Data.DataColumn

        Private columnCATEGORIA As Global.System.Data.DataColumn

        Private columnUNIDAD As Global.System.Data.DataColumn

        Private columnPRECIOFINAL As Global.System.Data.DataColumn

        Private columnPrecio1 As Global.System.Data.DataColumn

        Private columnEXISTEN As Global.System.Data.DataColumn

        Private columnExistenTotal As Global.System.Data.DataColumn

        Private columnCODINST As Global.System.Data.DataColumn

        Private columnCostAct As Global.System.Data.DataColumn

        Private columnExDecimal As Global.System.Data.DataColumn

        Private columnColumn1 As Global.System.Data.DataColumn

        Private columnPrecioU2 As Global.System.Data.DataColumn

        Private columnCantMenudeo As Global.System.Data.DataColumn

        Private columnPrecioU3 As Global.System.Data.DataColumn

        Private columnCantMayoreo As Global.System.Data.DataColumn

        Private columnporcentaje As Global.System.Data.DataColumn

        Private columnbloqueo As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "ListadoServicioV"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CLAVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLAVE
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property DESCRIPCIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESCRIPCION
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CATEGORIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORIA
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property UNIDADColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIDAD
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property PRECIOFINALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRECIOFINAL
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio1
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property EXISTENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEXISTEN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property ExistenTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExistenTotal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CODINSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODINST
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public ReadOnly Property CostActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostAct
            End Get
        End Property

    End Class

End Class
