Option Strict Off
Option Explicit On

Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EncabesadoInventarioPDataTable
        Inherits Global.System.Data.TypedTableBase(Of EncabesadoInventarioPRow)
        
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
        Public ReadOnly Property TIPOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutori
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodEstaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEsta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodOperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodSucuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSucu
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
        Public ReadOnly Property EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpresa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContacto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property telefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntelefono
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property direcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndirecion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodUsuaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodUsua
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaE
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
        Public ReadOnly Property MontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Notas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NroUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroUnico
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
        Public ReadOnly Property OrdenCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrdenC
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
        Public ReadOnly Property TipoComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCom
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EncabesadoInventarioPRow
            Get
                Return CType(Me.Rows(index),EncabesadoInventarioPRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EncabesadoInventarioPRowChanging As EncabesadoInventarioPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EncabesadoInventarioPRowChanged As EncabesadoInventarioPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EncabesadoInventarioPRowDeleting As EncabesadoInventarioPRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EncabesadoInventarioPRowDeleted As EncabesadoInventarioPRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEncabesadoInventarioPRow(ByVal row As EncabesadoInventarioPRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEncabesadoInventarioPRow( _
                    ByVal TIPO As String,  _
                    ByVal Autori As String,  _
                    ByVal CodEsta As String,  _
                    ByVal CodOper As String,  _
                    ByVal CodSucu As String,  _
                    ByVal CodUbic As String,  _
                    ByVal Empresa As String,  _
                    ByVal Contacto As String,  _
                    ByVal telefono As String,  _
                    ByVal direcion As String,  _
                    ByVal CodUsua As String,  _
                    ByVal Usuario As String,  _
                    ByVal FechaE As Date,  _
                    ByVal FechaV As Date,  _
                    ByVal Monto As Decimal,  _
                    ByVal Notas1 As String,  _
                    ByVal NumeroD As String,  _
                    ByVal OrdenC As String,  _
                    ByVal Signo As Short,  _
                    ByVal Status As String,  _
                    ByVal TipoCom As String) As EncabesadoInventarioPRow
            Dim rowEncabesadoInventarioPRow As EncabesadoInventarioPRow = CType(Me.NewRow,EncabesadoInventarioPRow)
            Dim columnValuesArray() As Object = New Object() {TIPO, Autori, CodEsta, CodOper, CodSucu, CodUbic, Empresa, Contacto, telefono, direcion, CodUsua, Usuario, FechaE, FechaV, Monto, Notas1, Nothing, NumeroD, OrdenC, Signo, Status, TipoCom}
            rowEncabesadoInventarioPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEncabesadoInventarioPRow)
            Return rowEncabesadoInventarioPRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EncabesadoInventarioPDataTable = CType(MyBase.Clone,EncabesadoInventarioPDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EncabesadoInventarioPDataTable()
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
            Me.columnEmpresa = MyBase.Columns("Empresa")
            Me.columnContacto = MyBase.Columns("Contacto")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columndirecion = MyBase.Columns("direcion")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnFechaV = MyBase.Columns("FechaV")
            Me.columnMonto = MyBase.Columns("Monto")
            Me.columnNotas1 = MyBase.Columns("Notas1")
            Me.columnNroUnico = MyBase.Columns("NroUnico")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnOrdenC = MyBase.Columns("OrdenC")
            Me.columnSigno = MyBase.Columns("Signo")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTipoCom = MyBase.Columns("TipoCom")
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
            Me.columnEmpresa = New Global.System.Data.DataColumn("Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpresa)
            Me.columnContacto = New Global.System.Data.DataColumn("Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContacto)
            Me.columntelefono = New Global.System.Data.DataColumn("telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefono)
            Me.columndirecion = New Global.System.Data.DataColumn("direcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndirecion)
            Me.columnCodUsua = New Global.System.Data.DataColumn("CodUsua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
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
            Me.columnSigno = New Global.System.Data.DataColumn("Signo", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSigno)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTipoCom = New Global.System.Data.DataColumn("TipoCom", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCom)
            Me.columnTIPO.ReadOnly = true
            Me.columnTIPO.MaxLength = 17
            Me.columnAutori.ReadOnly = true
            Me.columnAutori.MaxLength = 1
            Me.columnCodEsta.MaxLength = 10
            Me.columnCodOper.MaxLength = 10
            Me.columnCodSucu.AllowDBNull = false
            Me.columnCodSucu.MaxLength = 5
            Me.columnCodUbic.MaxLength = 10
            Me.columnEmpresa.MaxLength = 100
            Me.columnContacto.MaxLength = 100
            Me.columntelefono.MaxLength = 50
            Me.columndirecion.MaxLength = 2147483647
            Me.columnCodUsua.MaxLength = 10
            Me.columnUsuario.AllowDBNull = false
            Me.columnUsuario.MaxLength = 50
            Me.columnMonto.AllowDBNull = false
            Me.columnNotas1.MaxLength = 60
            Me.columnNroUnico.AutoIncrement = true
            Me.columnNroUnico.AutoIncrementSeed = -1
            Me.columnNroUnico.AutoIncrementStep = -1
            Me.columnNroUnico.AllowDBNull = false
            Me.columnNroUnico.ReadOnly = true
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnOrdenC.MaxLength = 30
            Me.columnSigno.AllowDBNull = false
            Me.columnStatus.MaxLength = 2
            Me.columnTipoCom.AllowDBNull = false
            Me.columnTipoCom.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewEncabesadoInventarioPRow() As EncabesadoInventarioPRow
            Return CType(Me.NewRow,EncabesadoInventarioPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EncabesadoInventarioPRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EncabesadoInventarioPRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EncabesadoInventarioPRowChangedEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioPRowChanged(Me, New EncabesadoInventarioPRowChangeEvent(CType(e.Row,EncabesadoInventarioPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EncabesadoInventarioPRowChangingEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioPRowChanging(Me, New EncabesadoInventarioPRowChangeEvent(CType(e.Row,EncabesadoInventarioPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EncabesadoInventarioPRowDeletedEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioPRowDeleted(Me, New EncabesadoInventarioPRowChangeEvent(CType(e.Row,EncabesadoInventarioPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EncabesadoInventarioPRowDeletingEvent) Is Nothing) Then
                RaiseEvent EncabesadoInventarioPRowDeleting(Me, New EncabesadoInventarioPRowChangeEvent(CType(e.Row,EncabesadoInventarioPRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveEncabesadoInventarioPRow(ByVal row As EncabesadoInventarioPRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
