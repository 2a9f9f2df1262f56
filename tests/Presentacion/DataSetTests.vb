''' <summary>
''' El DataSet tipado: un adaptador de los dados llena su tabla desde la base, con la cadena de
''' conexion que los formularios le ponen (Datos.mm).
''' </summary>
<Collection("BaseDatos")>
Public Class DataSetTests

    Public Sub New(base As BaseDatos)
    End Sub

    <Fact>
    Public Sub SACONF_LeeLaEmpresaDeSTCONF()
        Dim conjunto As New CAPA_PRESENTACION.BD_GalronexDataSet
        Dim adaptador As New CAPA_PRESENTACION.BD_GalronexDataSetTableAdapters.SACONFTableAdapter
        adaptador.Connection.ConnectionString = BaseDatos.Cadena
        adaptador.Fill(conjunto.SACONF)
        Assert.Equal(1, conjunto.SACONF.Count)
        Assert.Equal("00000", conjunto.SACONF(0).CodSucu)
    End Sub
End Class
