Partial Public Class BD_GalronexDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As BD_GalronexDataSet = CType(MyBase.Clone,BD_GalronexDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SACONF")) Is Nothing) Then
                MyBase.Tables.Add(New SACONFDataTable(ds.Tables("SACONF")))
            End If
            If (Not (ds.Tables("CLIENTE")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTEDataTable(ds.Tables("CLIENTE")))
            End If
            If (Not (ds.Tables("CLIENTE1")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTE1DataTable(ds.Tables("CLIENTE1")))
            End If
            If (Not (ds.Tables("PRODUCTO")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTODataTable(ds.Tables("PRODUCTO")))
            End If
            If (Not (ds.Tables("PRODUCTOS")) Is Nothing) Then
                MyBase.Tables.Add(New PRODUCTOSDataTable(ds.Tables("PRODUCTOS")))
            End If
            If (Not (ds.Tables("ListadoProductoI")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoProductoIDataTable(ds.Tables("ListadoProductoI")))
            End If
            If (Not (ds.Tables("EncabesadoInventario")) Is Nothing) Then
                MyBase.Tables.Add(New EncabesadoInventarioDataTable(ds.Tables("EncabesadoInventario")))
            End If
            If (Not (ds.Tables("DetalleInventario")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleInventarioDataTable(ds.Tables("DetalleInventario")))
            End If
            If (Not (ds.Tables("Inventario_General")) Is Nothing) Then
                MyBase.Tables.Add(New Inventario_GeneralDataTable(ds.Tables("Inventario_General")))
            End If
            If (Not (ds.Tables("TOP_CantidadInventario")) Is Nothing) Then
                MyBase.Tables.Add(New TOP_CantidadInventarioDataTable(ds.Tables("TOP_CantidadInventario")))
            End If
            If (Not (ds.Tables("TOP_CostoInventario")) Is Nothing) Then
                MyBase.Tables.Add(New TOP_CostoInventarioDataTable(ds.Tables("TOP_CostoInventario")))
            End If
            If (Not (ds.Tables("MovimientoInvetarioFechas")) Is Nothing) Then
                MyBase.Tables.Add(New MovimientoInvetarioFechasDataTable(ds.Tables("MovimientoInvetarioFechas")))
            End If
            If (Not (ds.Tables("ListadoProductoV")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoProductoVDataTable(ds.Tables("ListadoProductoV")))
            End If
            If (Not (ds.Tables("ListadoServicioV")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoServicioVDataTable(ds.Tables("ListadoServicioV")))
            End If
            If (Not (ds.Tables("CLIENTE_LISTADO_V")) Is Nothing) Then
                MyBase.Tables.Add(New CLIENTE_LISTADO_VDataTable(ds.Tables("CLIENTE_LISTADO_V")))
            End If
            If (Not (ds.Tables("Encabesado_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Encabesado_VentaDataTable(ds.Tables("Encabesado_Venta")))
            End If
            If (Not (ds.Tables("Detalle_Venta")) Is Nothing) Then
                MyBase.Tables.Add(New Detalle_VentaDataTable(ds.Tables("Detalle_Venta")))
            End If
            If (Not (ds.Tables("Reemprimir_Ventas")) Is Nothing) Then
                MyBase.Tables.Add(New Reemprimir_VentasDataTable(ds.Tables("Reemprimir_Ventas")))
            End If
            If (Not (ds.Tables("Dashboard_General")) Is Nothing) Then
                MyBase.Tables.Add(New Dashboard_GeneralDataTable(ds.Tables("Dashboard_General")))
            End If
            If (Not (ds.Tables("Dashboard_TopProducto")) Is Nothing) Then
                MyBase.Tables.Add(New Dashboard_TopProductoDataTable(ds.Tables("Dashboard_TopProducto")))
            End If
            If (Not (ds.Tables("Dashboard_Mes_Utilidad")) Is Nothing) Then
                MyBase.Tables.Add(New Dashboard_Mes_UtilidadDataTable(ds.Tables("Dashboard_Mes_Utilidad")))
            End If
            If (Not (ds.Tables("Listado_Vendedor_V")) Is Nothing) Then
                MyBase.Tables.Add(New Listado_Vendedor_VDataTable(ds.Tables("Listado_Vendedor_V")))
            End If
            If (Not (ds.Tables("Movimiento_Entrada_Salida")) Is Nothing) Then
                MyBase.Tables.Add(New Movimiento_Entrada_SalidaDataTable(ds.Tables("Movimiento_Entrada_Salida")))
            End If
            If (Not (ds.Tables("Reporte_Abono")) Is Nothing) Then
                MyBase.Tables.Add(New Reporte_AbonoDataTable(ds.Tables("Reporte_Abono")))
            End If
            If (Not (ds.Tables("CodigoBarra")) Is Nothing) Then
                MyBase.Tables.Add(New CodigoBarraDataTable(ds.Tables("CodigoBarra")))
            End If
            If (Not (ds.Tables("CierreCaja")) Is Nothing) Then
                MyBase.Tables.Add(New CierreCajaDataTable(ds.Tables("CierreCaja")))
            End If
            If (Not (ds.Tables("EstadoCuentaCliente")) Is Nothing) Then
                MyBase.Tables.Add(New EstadoCuentaClienteDataTable(ds.Tables("EstadoCuentaCliente")))
            End If
            If (Not (ds.Tables("Venta_Productos")) Is Nothing) Then
                MyBase.Tables.Add(New Venta_ProductosDataTable(ds.Tables("Venta_Productos")))
            End If
            If (Not (ds.Tables("ListadoProductoP")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoProductoPDataTable(ds.Tables("ListadoProductoP")))
            End If
            If (Not (ds.Tables("EncabesadoInventarioP")) Is Nothing) Then
                MyBase.Tables.Add(New EncabesadoInventarioPDataTable(ds.Tables("EncabesadoInventarioP")))
            End If
            If (Not (ds.Tables("DetalleInventarioP")) Is Nothing) Then
                MyBase.Tables.Add(New DetalleInventarioPDataTable(ds.Tables("DetalleInventarioP")))
            End If
            If (Not (ds.Tables("ListadoProductoProm")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoProductoPromDataTable(ds.Tables("ListadoProductoProm")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSACONF = CType(MyBase.Tables("SACONF"),SACONFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSACONF) Is Nothing) Then
                Me.tableSACONF.InitVars
            End If
        End If
        Me.tableCLIENTE = CType(MyBase.Tables("CLIENTE"),CLIENTEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTE) Is Nothing) Then
                Me.tableCLIENTE.InitVars
            End If
        End If
        Me.tableCLIENTE1 = CType(MyBase.Tables("CLIENTE1"),CLIENTE1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTE1) Is Nothing) Then
                Me.tableCLIENTE1.InitVars
            End If
        End If
        Me.tablePRODUCTO = CType(MyBase.Tables("PRODUCTO"),PRODUCTODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUCTO) Is Nothing) Then
                Me.tablePRODUCTO.InitVars
            End If
        End If
        Me.tablePRODUCTOS = CType(MyBase.Tables("PRODUCTOS"),PRODUCTOSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePRODUCTOS) Is Nothing) Then
                Me.tablePRODUCTOS.InitVars
            End If
        End If
        Me.tableListadoProductoI = CType(MyBase.Tables("ListadoProductoI"),ListadoProductoIDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoProductoI) Is Nothing) Then
                Me.tableListadoProductoI.InitVars
            End If
        End If
        Me.tableEncabesadoInventario = CType(MyBase.Tables("EncabesadoInventario"),EncabesadoInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncabesadoInventario) Is Nothing) Then
                Me.tableEncabesadoInventario.InitVars
            End If
        End If
        Me.tableDetalleInventario = CType(MyBase.Tables("DetalleInventario"),DetalleInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleInventario) Is Nothing) Then
                Me.tableDetalleInventario.InitVars
            End If
        End If
        Me.tableInventario_General = CType(MyBase.Tables("Inventario_General"),Inventario_GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInventario_General) Is Nothing) Then
                Me.tableInventario_General.InitVars
            End If
        End If
        Me.tableTOP_CantidadInventario = CType(MyBase.Tables("TOP_CantidadInventario"),TOP_CantidadInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOP_CantidadInventario) Is Nothing) Then
                Me.tableTOP_CantidadInventario.InitVars
            End If
        End If
        Me.tableTOP_CostoInventario = CType(MyBase.Tables("TOP_CostoInventario"),TOP_CostoInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTOP_CostoInventario) Is Nothing) Then
                Me.tableTOP_CostoInventario.InitVars
            End If
        End If
        Me.tableMovimientoInvetarioFechas = CType(MyBase.Tables("MovimientoInvetarioFechas"),MovimientoInvetarioFechasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimientoInvetarioFechas) Is Nothing) Then
                Me.tableMovimientoInvetarioFechas.InitVars
            End If
        End If
        Me.tableListadoProductoV = CType(MyBase.Tables("ListadoProductoV"),ListadoProductoVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoProductoV) Is Nothing) Then
                Me.tableListadoProductoV.InitVars
            End If
        End If
        Me.tableListadoServicioV = CType(MyBase.Tables("ListadoServicioV"),ListadoServicioVDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoServicioV) Is Nothing) Then
                Me.tableListadoServicioV.InitVars
            End If
        End If
        Me.tableCLIENTE_LISTADO_V = CType(MyBase.Tables("CLIENTE_LISTADO_V"),CLIENTE_LISTADO_VDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCLIENTE_LISTADO_V) Is Nothing) Then
                Me.tableCLIENTE_LISTADO_V.InitVars
            End If
        End If
        Me.tableEncabesado_Venta = CType(MyBase.Tables("Encabesado_Venta"),Encabesado_VentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncabesado_Venta) Is Nothing) Then
                Me.tableEncabesado_Venta.InitVars
            End If
        End If
        Me.tableDetalle_Venta = CType(MyBase.Tables("Detalle_Venta"),Detalle_VentaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalle_Venta) Is Nothing) Then
                Me.tableDetalle_Venta.InitVars
            End If
        End If
        Me.tableReemprimir_Ventas = CType(MyBase.Tables("Reemprimir_Ventas"),Reemprimir_VentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReemprimir_Ventas) Is Nothing) Then
                Me.tableReemprimir_Ventas.InitVars
            End If
        End If
        Me.tableDashboard_General = CType(MyBase.Tables("Dashboard_General"),Dashboard_GeneralDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboard_General) Is Nothing) Then
                Me.tableDashboard_General.InitVars
            End If
        End If
        Me.tableDashboard_TopProducto = CType(MyBase.Tables("Dashboard_TopProducto"),Dashboard_TopProductoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboard_TopProducto) Is Nothing) Then
                Me.tableDashboard_TopProducto.InitVars
            End If
        End If
        Me.tableDashboard_Mes_Utilidad = CType(MyBase.Tables("Dashboard_Mes_Utilidad"),Dashboard_Mes_UtilidadDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDashboard_Mes_Utilidad) Is Nothing) Then
                Me.tableDashboard_Mes_Utilidad.InitVars
            End If
        End If
        Me.tableListado_Vendedor_V = CType(MyBase.Tables("Listado_Vendedor_V"),Listado_Vendedor_VDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListado_Vendedor_V) Is Nothing) Then
                Me.tableListado_Vendedor_V.InitVars
            End If
        End If
        Me.tableMovimiento_Entrada_Salida = CType(MyBase.Tables("Movimiento_Entrada_Salida"),Movimiento_Entrada_SalidaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovimiento_Entrada_Salida) Is Nothing) Then
                Me.tableMovimiento_Entrada_Salida.InitVars
            End If
        End If
        Me.tableReporte_Abono = CType(MyBase.Tables("Reporte_Abono"),Reporte_AbonoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReporte_Abono) Is Nothing) Then
                Me.tableReporte_Abono.InitVars
            End If
        End If
        Me.tableCodigoBarra = CType(MyBase.Tables("CodigoBarra"),CodigoBarraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCodigoBarra) Is Nothing) Then
                Me.tableCodigoBarra.InitVars
            End If
        End If
        Me.tableCierreCaja = CType(MyBase.Tables("CierreCaja"),CierreCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCierreCaja) Is Nothing) Then
                Me.tableCierreCaja.InitVars
            End If
        End If
        Me.tableEstadoCuentaCliente = CType(MyBase.Tables("EstadoCuentaCliente"),EstadoCuentaClienteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEstadoCuentaCliente) Is Nothing) Then
                Me.tableEstadoCuentaCliente.InitVars
            End If
        End If
        Me.tableVenta_Productos = CType(MyBase.Tables("Venta_Productos"),Venta_ProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVenta_Productos) Is Nothing) Then
                Me.tableVenta_Productos.InitVars
            End If
        End If
        Me.tableListadoProductoP = CType(MyBase.Tables("ListadoProductoP"),ListadoProductoPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoProductoP) Is Nothing) Then
                Me.tableListadoProductoP.InitVars
            End If
        End If
        Me.tableEncabesadoInventarioP = CType(MyBase.Tables("EncabesadoInventarioP"),EncabesadoInventarioPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEncabesadoInventarioP) Is Nothing) Then
                Me.tableEncabesadoInventarioP.InitVars
            End If
        End If
        Me.tableDetalleInventarioP = CType(MyBase.Tables("DetalleInventarioP"),DetalleInventarioPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetalleInventarioP) Is Nothing) Then
                Me.tableDetalleInventarioP.InitVars
            End If
        End If
        Me.tableListadoProductoProm = CType(MyBase.Tables("ListadoProductoProm"),ListadoProductoPromDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListadoProductoProm) Is Nothing) Then
                Me.tableListadoProductoProm.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "BD_GalronexDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/BD_GalronexDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSACONF = New SACONFDataTable()
        MyBase.Tables.Add(Me.tableSACONF)
        Me.tableCLIENTE = New CLIENTEDataTable()
        MyBase.Tables.Add(Me.tableCLIENTE)
        Me.tableCLIENTE1 = New CLIENTE1DataTable()
        MyBase.Tables.Add(Me.tableCLIENTE1)
        Me.tablePRODUCTO = New PRODUCTODataTable()
        MyBase.Tables.Add(Me.tablePRODUCTO)
        Me.tablePRODUCTOS = New PRODUCTOSDataTable()
        MyBase.Tables.Add(Me.tablePRODUCTOS)
        Me.tableListadoProductoI = New ListadoProductoIDataTable()
        MyBase.Tables.Add(Me.tableListadoProductoI)
        Me.tableEncabesadoInventario = New EncabesadoInventarioDataTable()
        MyBase.Tables.Add(Me.tableEncabesadoInventario)
        Me.tableDetalleInventario = New DetalleInventarioDataTable()
        MyBase.Tables.Add(Me.tableDetalleInventario)
        Me.tableInventario_General = New Inventario_GeneralDataTable()
        MyBase.Tables.Add(Me.tableInventario_General)
        Me.tableTOP_CantidadInventario = New TOP_CantidadInventarioDataTable()
        MyBase.Tables.Add(Me.tableTOP_CantidadInventario)
        Me.tableTOP_CostoInventario = New TOP_CostoInventarioDataTable()
        MyBase.Tables.Add(Me.tableTOP_CostoInventario)
        Me.tableMovimientoInvetarioFechas = New MovimientoInvetarioFechasDataTable()
        MyBase.Tables.Add(Me.tableMovimientoInvetarioFechas)
        Me.tableListadoProductoV = New ListadoProductoVDataTable()
        MyBase.Tables.Add(Me.tableListadoProductoV)
        Me.tableListadoServicioV = New ListadoServicioVDataTable()
        MyBase.Tables.Add(Me.tableListadoServicioV)
        Me.tableCLIENTE_LISTADO_V = New CLIENTE_LISTADO_VDataTable()
        MyBase.Tables.Add(Me.tableCLIENTE_LISTADO_V)
        Me.tableEncabesado_Venta = New Encabesado_VentaDataTable()
        MyBase.Tables.Add(Me.tableEncabesado_Venta)
        Me.tableDetalle_Venta = New Detalle_VentaDataTable()
        MyBase.Tables.Add(Me.tableDetalle_Venta)
        Me.tableReemprimir_Ventas = New Reemprimir_VentasDataTable()
        MyBase.Tables.Add(Me.tableReemprimir_Ventas)
        Me.tableDashboard_General = New Dashboard_GeneralDataTable()
        MyBase.Tables.Add(Me.tableDashboard_General)
        Me.tableDashboard_TopProducto = New Dashboard_TopProductoDataTable()
        MyBase.Tables.Add(Me.tableDashboard_TopProducto)
        Me.tableDashboard_Mes_Utilidad = New Dashboard_Mes_UtilidadDataTable()
        MyBase.Tables.Add(Me.tableDashboard_Mes_Utilidad)
        Me.tableListado_Vendedor_V = New Listado_Vendedor_VDataTable()
        MyBase.Tables.Add(Me.tableListado_Vendedor_V)
        Me.tableMovimiento_Entrada_Salida = New Movimiento_Entrada_SalidaDataTable()
        MyBase.Tables.Add(Me.tableMovimiento_Entrada_Salida)
        Me.tableReporte_Abono = New Reporte_AbonoDataTable()
        MyBase.Tables.Add(Me.tableReporte_Abono)
        Me.tableCodigoBarra = New CodigoBarraDataTable()
        MyBase.Tables.Add(Me.tableCodigoBarra)
        Me.tableCierreCaja = New CierreCajaDataTable()
        MyBase.Tables.Add(Me.tableCierreCaja)
        Me.tableEstadoCuentaCliente = New EstadoCuentaClienteDataTable()
        MyBase.Tables.Add(Me.tableEstadoCuentaCliente)
        Me.tableVenta_Productos = New Venta_ProductosDataTable()
        MyBase.Tables.Add(Me.tableVenta_Productos)
        Me.tableListadoProductoP = New ListadoProductoPDataTable()
        MyBase.Tables.Add(Me.tableListadoProductoP)
        Me.tableEncabesadoInventarioP = New EncabesadoInventarioPDataTable()
        MyBase.Tables.Add(Me.tableEncabesadoInventarioP)
        Me.tableDetalleInventarioP = New DetalleInventarioPDataTable()
        MyBase.Tables.Add(Me.tableDetalleInventarioP)
        Me.tableListadoProductoProm = New ListadoProductoPromDataTable()
        MyBase.Tables.Add(Me.tableListadoProductoProm)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSACONF() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCLIENTE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCLIENTE1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRODUCTO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePRODUCTOS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListadoProductoI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEncabesadoInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetalleInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeInventario_General() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTOP_CantidadInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTOP_CostoInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMovimientoInvetarioFechas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListadoProductoV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListadoServicioV() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCLIENTE_LISTADO_V() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEncabesado_Venta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetalle_Venta() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReemprimir_Ventas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDashboard_General() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDashboard_TopProducto() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDashboard_Mes_Utilidad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeListado_Vendedor_V() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMovimiento_Entrada_Salida() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReporte_Abono() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCodigoBarra() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCierreCaja() As Boolean
        Return false
    End Function
    
End Class
