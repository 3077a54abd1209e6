''' <summary>
''' Business layer over BD_Pedido: each call goes to the data method of the same name on a new
''' BD_Pedido, since a BD_Pedido drops its connection after one call.
''' </summary>
Public Class RN_Pedido
    Inherits BD_Pedido
    ''' <summary>
    ''' Each method builds a separate BD_Pedido instead of calling the inherited member on Me, so
    ''' the state this object holds through Inherits BD_Pedido is never used by these calls.
    ''' </summary>
    Public Sub RN_Agregar_Pedido(ByVal ObjPed As EN_Pedido)
        Call New BD_Pedido().BD_Agregar_Pedido(ObjPed)
    End Sub
    Public Sub RN_Modificar_Pedido(ByVal ObjPed As EN_Pedido)
        Call New BD_Pedido().BD_Modificar_Pedido(ObjPed)
    End Sub
    Public Sub RN_Agregar_Items_Detalle(ByVal ObjDet As EN_Detalle_Pedido)
        Call New BD_Pedido().BD_Agregar_Items_Detalle(ObjDet)
    End Sub
    ''' <summary>
    ''' The three detail add methods differ only in which BD_Pedido method receives the
    ''' EN_Detalle_Pedido.
    ''' </summary>
    Public Sub RN_Agregar_Solo_Items_Detalle(ByVal ObjDet As EN_Detalle_Pedido)
        Call New BD_Pedido().BD_Agregar_Solo_Items_Detalle(ObjDet)
    End Sub
    Public Sub RN_Agregar_Items_Detalle_Extra(ByVal ObjDet As EN_Detalle_Pedido)
        Call New BD_Pedido().BD_Agregar_Items_Detalle_Extra(ObjDet)
    End Sub
    Public Sub RN_Pedido_Atendido(ByVal xid_Ped As String)
        Call New BD_Pedido().BD_Pedido_Atendido(xid_Ped)
    End Sub
    ''' <summary>
    ''' Cancelling an order here takes this call and RN_Eliminar_DetallePedido_Boton_Anular, each on
    ''' its own BD_Pedido; nothing in this class groups the two.
    ''' </summary>
    Public Sub RN_Eliminar_Pedido_Boton_Anular(ByVal xId_Ped As String)
        Call New BD_Pedido().BD_Eliminar_Pedido_Boton_Anular(xId_Ped)
    End Sub
    Public Sub RN_Eliminar_DetallePedido_Boton_Anular(ByVal xId_Ped As String)
        Call New BD_Pedido().BD_Eliminar_DetallePedido_Boton_Anular(xId_Ped)
    End Sub
    Public Function RN_Leer_Todos_Pedidos() As DataTable
        Return New BD_Pedido().BD_Leer_Todos_Pedidos()
    End Function
    ''' <summary>
    ''' Dates are passed on as text, unchanged.
    ''' </summary>
    Public Function RN_Leer_Pedidos_Deldia(ByVal Fecha As String) As DataTable
        Return New BD_Pedido().BD_Leer_Pedidos_Deldia(Fecha)
    End Function
    Public Function RN_Leer_Pedido_Por_Mes(ByVal Fecha1 As String, ByVal Fecha2 As String) As DataTable
        Return New BD_Pedido().BD_Leer_Pedido_Por_Mes(Fecha1, Fecha2)
    End Function
End Class
