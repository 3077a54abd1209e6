Imports Prj_Capa_Negocio

Public Class BusinessLayerTests
    <Fact>
    Public Sub RN_Pedido_Reaches_The_Data_Layer_Read_By_Id()
        ' RN_Pedido inherits BD_Pedido so that forms can call BD_Leer_Pedido_por_ID on it.
        Assert.True(GetType(Prj_Capa_Datos.BD_Pedido).IsAssignableFrom(GetType(RN_Pedido)))
    End Sub
End Class
