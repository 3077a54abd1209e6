''' <summary>
''' Fields that BD_Cliente sends, in declared order, as the eight insert and update parameters.
''' </summary>
Public Class EN_Cliente
    Public Id_Cliente As String
    Public Nombre_Cliente As String
    Public Dni As String
    Public Direccion As String
    Public Telefono As String
    Public Email As String
    Public Fecha_Naci As Date
    Public Importe_Acu As Double
End Class
