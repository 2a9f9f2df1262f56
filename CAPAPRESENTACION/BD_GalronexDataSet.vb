' Adds to the dataset an empty RowChanging handler for EncabesadoInventarioP, so those rows change
' unchecked.
Partial Class BD_GalronexDataSet
    Partial Class EncabesadoInventarioPDataTable

        Private Sub EncabesadoInventarioPDataTable_EncabesadoInventarioPRowChanging(ByVal sender As Object, ByVal e As EncabesadoInventarioPRowChangeEvent) Handles Me.EncabesadoInventarioPRowChanging

        End Sub

    End Class

End Class
