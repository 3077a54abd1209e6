''' <summary>
''' Business layer over BD_Caja: each call goes to the data method of the same name on a new
''' BD_Caja, since a BD_Caja drops its connection after one call.
''' </summary>
Public Class RN_Caja
    Public Sub RN_Agregar_Caja(ByVal C As EN_Caja)
        Call New BD_Caja().BD_Agregar_Caja(C)
    End Sub
    Public Function RN_Leer_Movimiento_Caja_DelDia(ByVal xFecha As String) As DataTable
        Return New BD_Caja().BD_Leer_Movimiento_Caja_DelDia(xFecha)
    End Function
    Public Function RN_Leer_Movimiento_Caja_DelMes(ByVal xFecha1 As String, ByVal xFecha2 As String) As DataTable
        Return New BD_Caja().BD_Leer_Movimiento_Caja_DelMes(xFecha1, xFecha2)
    End Function
    Public Function RN_Leer_Todos_MovimientoCaja() As DataTable
        Return New BD_Caja().BD_Leer_Todos_MovimientoCaja()
    End Function
    Public Sub RN_Actualizar_Total_Caja(ByVal Id_Ped As String, ByVal Importe As Double)
        Call New BD_Caja().BD_Actualizar_Total_Caja(Id_Ped, Importe)
    End Sub
    Public Sub RN_Eliminar_Movimiento_Caja(ByVal xId_Ped As String)
        Call New BD_Caja().BD_Eliminar_Movimiento_Caja(xId_Ped)
    End Sub
End Class
