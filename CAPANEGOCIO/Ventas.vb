''' <summary>
''' The forms' entry to the data layer: each method hands the values on to CAPA_DATOS.Ventas
''' and returns what it returns.
''' </summary>
Public Class Ventas
    ''' <summary>
    ''' Passes each call from the forms to a single CAPA_DATOS.Ventas object created along with this
    ''' one, so all methods here share it. A form first sets option and search fields on a
    ''' CAPA_ENTIDAD.Ventas, as AbonoCliente does with OpcionListado 120 and Buscar, and then calls
    ''' a method. That object goes on without change here. Nothing is checked or caught in this
    ''' class, so an exception from the data layer reaches the form.
    ''' </summary>
    Private objdatos As New CAPA_DATOS.Ventas

    Public Function VEN_LISTADO(ByVal obj As CAPA_ENTIDAD.Ventas) As DataTable
        Return objdatos.VEN_LISTADO(obj)
    End Function

    ''' <summary>
    ''' AumentarPrecios lists its products through this with OpcionListado 50 and its search text.
    ''' </summary>
    Public Function VEN_LISTADO1(ByVal obj As CAPA_ENTIDAD.Ventas) As DataTable
        Return objdatos.VEN_LISTADO1(obj)
    End Function

    Public Function VEN_LISTADO_FECHAS(ByVal obj As CAPA_ENTIDAD.Ventas) As DataTable
        Return objdatos.VEN_LISTADO_FECHAS(obj)
    End Function

    Public Function VEN_LISTADO_3(ByVal obj As CAPA_ENTIDAD.Ventas) As DataTable
        Return objdatos.VEN_LISTADO_3(obj)
    End Function

    ''' <summary>
    ''' Forwards to VEN_CAPTURAS, whose name differs from this method's.
    ''' </summary>
    Public Sub VEN_CAPTURA(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_CAPTURAS(obj)
    End Sub

    Public Sub VEN_CAPTURAS_3(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_CAPTURAS_3(obj)
    End Sub

    Public Sub VEN_REGISTROS(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_REGISTROS(obj)
    End Sub

    Public Sub VEN_REGISTROIMAGEN(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_REGISTROIMAGEN(obj)
    End Sub

    ''' <summary>
    ''' AumentarPrecios calls this once per listed row with OpcionRegistro 54, datop1 taken from the
    ''' row's first cell, and the percentage in datop2 written in invariant culture, so 7.5 goes as
    ''' "7.5".
    ''' </summary>
    Public Sub VEN_REGISTRO_PROD(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_REGISTRO_PROD(obj)
    End Sub

    ''' <summary>
    ''' The data layer's answer comes back as a list of entities rather than a DataTable.
    ''' </summary>
    Public Function VEN_LISTAR_LISTVIEW(ByVal obj As CAPA_ENTIDAD.Ventas) As List(Of CAPA_ENTIDAD.Ventas)
        Return objdatos.VEN_LISTAR_LISTVIEW(obj)
    End Function

    Public Sub GUARDADO_INVENTARIO(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDADO_INVENTARIO(obj)
    End Sub

    Public Sub GUARDADO_PEDIDO(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDADO_PEDIDO(obj)
    End Sub

    Public Sub GUARDAD_VENTA(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDAD_VENTA(obj)
    End Sub

    Public Sub GUARDAD_COTISACION(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDAD_COTISACION(obj)
    End Sub

    Public Sub GUARDAD_DEVOLUCION(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDAD_DEVOLUCION(obj)
    End Sub

    Public Sub GUARDAD_DOCUMENTO_ESPERA(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDAD_DOCUMENTO_ESPERA(obj)
    End Sub

    Public Sub GUARDAD_ABONO(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.GUARDAD_ABONO(obj)
    End Sub

    Public Function logeo(ByVal n As String, ByVal cl As String, ByVal obj As CAPA_ENTIDAD.Ventas) As Boolean
        Return objdatos.logeo(n, cl, obj)
    End Function

    Public Sub VEN_REGISTROS_PERMISOS(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_REGISTROS_PERMISOS(obj)
    End Sub

    Public Sub VEN_REGISTRO_RECOR(ByVal obj As CAPA_ENTIDAD.Ventas)
        objdatos.VEN_REGISTRO_RECOR(obj)
    End Sub
End Class
