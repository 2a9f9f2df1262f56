Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class PRODUCTOSRow
        Inherits Global.System.Data.DataRow

        Private tablePRODUCTOS As PRODUCTOSDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsPorcentajeNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.PorcentajeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetPorcentajeNull()
            Me(Me.tablePRODUCTOS.PorcentajeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsFechaUVNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.FechaUVColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetFechaUVNull()
            Me(Me.tablePRODUCTOS.FechaUVColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsColumn1Null() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.Column1Column)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetColumn1Null()
            Me(Me.tablePRODUCTOS.Column1Column) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.ActivoColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetActivoNull()
            Me(Me.tablePRODUCTOS.ActivoColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsExDecimalNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.ExDecimalColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetExDecimalNull()
            Me(Me.tablePRODUCTOS.ExDecimalColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUnidadNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.UnidadColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUnidadNull()
            Me(Me.tablePRODUCTOS.UnidadColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsImagenNull() As Boolean
            Return Me.IsNull(Me.tablePRODUCTOS.ImagenColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetImagenNull()
            Me(Me.tablePRODUCTOS.ImagenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ListadoProductoIRow
        Inherits Global.System.Data.DataRow

        Private tableListadoProductoI As ListadoProductoIDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListadoProductoI = CType(Me.Table, ListadoProductoIDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CLAVE() As String
            Get
                Return CType(Me(Me.tableListadoProductoI.CLAVEColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableListadoProductoI.CLAVEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DESCRIPCION() As String
            Get
                Try
                    Return CType(Me(Me.tableListadoProductoI.DESCRIPCIONColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPCION' in table 'ListadoProductoI' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableListadoProductoI.DESCRIPCIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CATEGORIA() As String
            Get
                Try
                    Return CType(Me(Me.tableListadoProductoI.CATEGORIAColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORIA' in table 'ListadoProductoI' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableListadoProductoI.CATEGORIAColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UNIDAD() As String
            Get
                Try
                    Return CType(Me(Me.tableListadoProductoI.UNIDADColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIDAD' in table 'ListadoProductoI' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableListadoProductoI.UNIDADColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EXISTEN() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.EXISTENColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.EXISTENColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EXISTEN1() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.EXISTEN1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.EXISTEN1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CODINST() As Integer
            Get
                Return CType(Me(Me.tableListadoProductoI.CODINSTColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableListadoProductoI.CODINSTColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CostAct() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.CostActColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.CostActColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Precio1() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.Precio1Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.Precio1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ExDecimal() As Short
            Get
                Return CType(Me(Me.tableListadoProductoI.ExDecimalColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableListadoProductoI.ExDecimalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodUbic() As Integer
            Get
                Return CType(Me(Me.tableListadoProductoI.CodUbicColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableListadoProductoI.CodUbicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DEsVence() As Short
            Get
                Return CType(Me(Me.tableListadoProductoI.DEsVenceColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableListadoProductoI.DEsVenceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Precio11() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.Precio11Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.Precio11Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Precio2() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.Precio2Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.Precio2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Precio3() As Decimal
            Get
                Return CType(Me(Me.tableListadoProductoI.Precio3Column), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableListadoProductoI.Precio3Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsDESCRIPCIONNull() As Boolean
            Return Me.IsNull(Me.tableListadoProductoI.DESCRIPCIONColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetDESCRIPCIONNull()
            Me(Me.tableListadoProductoI.DESCRIPCIONColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsCATEGORIANull() As Boolean
            Return Me.IsNull(Me.tableListadoProductoI.CATEGORIAColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetCATEGORIANull()
            Me(Me.tableListadoProductoI.CATEGORIAColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function IsUNIDADNull() As Boolean
            Return Me.IsNull(Me.tableListadoProductoI.UNIDADColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub SetUNIDADNull()
            Me(Me.tableListadoProductoI.UNIDADColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class EncabesadoInventarioRow
        Inherits Global.System.Data.DataRow

        Private tableEncabesadoInventario As EncabesadoInventarioDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEncabesadoInventario = CType(Me.Table, EncabesadoInventarioDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TIPO() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.TIPOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIPO' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.TIPOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Autori() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.AutoriColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Autori' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.AutoriColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodEsta() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.CodEstaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEsta' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodEstaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodOper() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.CodOperColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodOper' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodOperColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodSucu() As String
            Get
                Return CType(Me(Me.tableEncabesadoInventario.CodSucuColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodSucuColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodUbic() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.CodUbicColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUbic' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodUbicColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Alamcen1() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.Alamcen1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alamcen1' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.Alamcen1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodUbic2() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.CodUbic2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUbic2' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodUbic2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CodUsua() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.CodUsuaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodUsua' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.CodUsuaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FechaE() As Date
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.FechaEColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaE' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEncabesadoInventario.FechaEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FechaV() As Date
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.FechaVColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaV' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableEncabesadoInventario.FechaVColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Monto() As Decimal
            Get
                Return CType(Me(Me.tableEncabesadoInventario.MontoColumn), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableEncabesadoInventario.MontoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Notas1() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.Notas1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas1' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.Notas1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NroUnico() As Integer
            Get
                Return CType(Me(Me.tableEncabesadoInventario.NroUnicoColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableEncabesadoInventario.NroUnicoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NumeroD() As String
            Get
                Return CType(Me(Me.tableEncabesadoInventario.NumeroDColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.NumeroDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property OrdenC() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.OrdenCColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrdenC' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.OrdenCColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Respon() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.ResponColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respon' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.ResponColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Signo() As Short
            Get
                Return CType(Me(Me.tableEncabesadoInventario.SignoColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableEncabesadoInventario.SignoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Status() As String
            Get
                Try
                    Return CType(Me(Me.tableEncabesadoInventario.StatusColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'EncabesadoInventario' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.StatusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TipoOpI() As String
            Get
                Return CType(Me(Me.tableEncabesadoInventario.TipoOpIColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tableEncabesadoInventario.TipoOpIColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UsoInterno() As Short
            Get
                Return CType(Me(Me.tableEncabesadoInventario.UsoInternoColumn), Short)
            End Get
            Set(ByVal value As Short)
                Me(Me.tableEncabesadoInventario.UsoInternoColumn) = value
            End Set
        End Property

    End Class

End Class
