''' <summary>
''' Business layer over BD_Cliente: each call goes to the data method of the same name on a new
''' BD_Cliente, since a BD_Cliente drops its connection after one call.
''' </summary>
Public Class RN_Cliente
    Public Function RN_Cargar_Todos_Cliente() As DataTable
        Return New BD_Cliente().BD_Cargar_Todos_Cliente()
    End Function
    Public Function RN_Cargar_importeAcumulado(ByVal nombrecli As String) As String
        Return New BD_Cliente().BD_Cargar_importeAcumulado(nombrecli)
    End Function
    Public Sub RN_Actualizar_ImporteAcu_fraccion(ByVal idcli As String, ByVal impor As Double)
        Call New BD_Cliente().BD_Actualizar_ImporteAcu_fraccion(idcli, impor)
    End Sub
    Public Sub RN_Actualizar_Impor_Acum_ACero(ByVal idcli As String)
        Call New BD_Cliente().BD_Actualizar_Impor_Acum_ACero(idcli)
    End Sub
    Public Sub RN_Ingresar_Clientes(ByVal cli As EN_Cliente)
        Call New BD_Cliente().BD_Ingresar_Clientes(cli)
    End Sub
    Public Sub RN_Modificar_Clientes(ByVal cli As EN_Cliente)
        Call New BD_Cliente().BD_Modificar_Clientes(cli)
    End Sub
End Class
