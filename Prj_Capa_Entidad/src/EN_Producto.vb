''' <summary>
''' Public-field record with no logic; RN_Producto takes it for registering, modifying and price
''' updates.
''' </summary>
Public Class EN_Producto
    Public Cod_Prodcto As String
    Public Nombre_Prodcto As String
    Public Imagen As String
    Public Precio_compra As Double
    Public Precio_venta As Double
    Public Stock_Actual As Double
    Public Cant_xEmpq As Double
End Class
