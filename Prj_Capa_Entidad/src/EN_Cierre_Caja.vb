''' <summary>
''' Fields read by Bd_Cierre_Caja as positional saved-query parameters; Fecha_cierre stays text.
''' </summary>
Public Class EN_Cierre_Caja
    Public Idcierre As String
    Public Fecha_cierre As String
    Public Id_usuario As String
    Public Saldo_inicial As Double
    Public Venta_neta As Double
    Public Saldo_acumulado As Double
End Class
