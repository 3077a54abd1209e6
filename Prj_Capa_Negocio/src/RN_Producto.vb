''' <summary>
''' Business layer over BD_Producto: each call goes to the data method of the same name on a new
''' BD_Producto, since a BD_Producto drops its connection after one call.
''' </summary>
Public Class RN_Producto
    Public Sub RN_Registrar_Producto(ByVal A As EN_Producto)
        Call New BD_Producto().BD_Registrar_Producto(A)
    End Sub
    Public Sub RN_Modificar_Producto(ByVal A As EN_Producto)
        Call New BD_Producto().BD_Modificar_Producto(A)
    End Sub
    Public Function RN_Leer_Productos() As DataTable
        Return New BD_Producto().BD_Leer_Productos()
    End Function
    Public Function RN_Leer_Productos_xNombre(ByVal nom As String) As DataTable
        Return New BD_Producto().BD_Leer_Productos_xNombre(nom)
    End Function
    Public Function RN_Leer_Productos_xCodigo(ByVal nom As String) As DataTable
        Return New BD_Producto().BD_Leer_Productos_xCodigo(nom)
    End Function
    Public Sub RN_Descontar_Stock_Prodcto(ByVal Id_Prod As String, ByVal Xcan As Double)
        Call New BD_Producto().BD_Descontar_Stock_Prodcto(Id_Prod, Xcan)
    End Sub
    Public Sub RN_Reingresar_Stock_Prodcto(ByVal Id_Prod As String, ByVal Xcan As Double)
        Call New BD_Producto().BD_Reingresar_Stock_Prodcto(Id_Prod, Xcan)
    End Sub
    Public Sub RN_Actualizar_Precios(ByVal A As EN_Producto)
        Call New BD_Producto().BD_Actualizar_Precios(A)
    End Sub
End Class
