''' <summary>
''' Business layer over Bd_Cierre_Caja: each call goes to the data method of the same name on a new
''' Bd_Cierre_Caja, since a Bd_Cierre_Caja drops its connection after one call.
''' </summary>
Public Class RN_Cierre_Caja
    Public Sub RN_Registrar_cierreCaja(ByVal cie As EN_Cierre_Caja)
        Call New Bd_Cierre_Caja().BD_Registrar_cierreCaja(cie)
    End Sub
    Public Function RN_Listar_CierreCaja_deHoy(ByVal xfecha As String) As DataTable
        Return New Bd_Cierre_Caja().Bd_Listar_CierreCaja_deHoy(xfecha)
    End Function
    Public Sub RN_Actualizar_Totales_de_cierredecaja(ByVal cie As EN_Cierre_Caja)
        Call New Bd_Cierre_Caja().BD_Actualizar_Totales_de_cierredecaja(cie)
    End Sub
End Class
