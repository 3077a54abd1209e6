''' <summary>
''' Public-field record with no logic, taken by RN_Pedido's three Items_Detalle add methods.
''' </summary>
Public Class EN_Detalle_Pedido
    Public Cod_Pedido As String
    Public Cod_Prodcto As String
    Public Nombre_Pc As String
    Public Estado As String
    Public Precio As Double
    Public Cantidad As Double
    Public Importe As Double
End Class
