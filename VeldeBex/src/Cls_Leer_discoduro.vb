''' <summary>
''' Holds three settable string properties, Modelo, Tipo and Serial, with no validation or logic.
''' </summary>
Public Class Cls_Leer_discoduro
    Public Property Modelo As String
    Public Property Tipo As String
    Public Property Serial As String
End Class
