''' <summary>
''' Business layer over BD_Empresa: each call goes to the data method of the same name on a new
''' BD_Empresa, since a BD_Empresa drops its connection after one call.
''' </summary>
Public Class RN_Empresa
    Public Function Rn_Leer_Empresa() As DataTable
        Return New BD_Empresa().BD_Leer_Empresa()
    End Function
    Public Sub Rn_Actualizar_empresa(ByVal A As EN_Empresa)
        Call New BD_Empresa().BD_Actualizar_empresa(A)
    End Sub
End Class
