''' <summary>
''' Public-field record, no logic, taken by RN_Agregar_Pedido and RN_Modificar_Pedido; dates stay
''' text.
''' </summary>
Public Class EN_Pedido
    Public Id_Ped As String
    Public Id_Cliente As String
    Public Hora_Ingreso As String
    Public Fecha_Ped As String
    Public Estado_Ped As String
    Public Total_Ped As Double
    Public Id_Usu As String
End Class
