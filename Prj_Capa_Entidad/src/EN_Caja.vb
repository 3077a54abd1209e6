''' <summary>
''' Public fields only, no logic; RN_Caja.RN_Agregar_Caja receives one filled instance per call.
''' </summary>
Public Class EN_Caja
    Public Cod_Caja As String
    Public Fecha_caja As String
    Public Tipo_CAja As String
    Public Tipo_Pago As String
    Public Concepto As String
    Public De_Para As String
    Public Nro_Pedido As String
    Public Total_Caja As Double
    Public Id_Usu As String
End Class
