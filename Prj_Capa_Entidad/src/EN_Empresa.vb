''' <summary>
''' Four text fields with no logic, passed to RN_Empresa.Rn_Actualizar_empresa.
''' </summary>
Public Class EN_Empresa
    Public nombre_empre As String
    Public ruc As String
    Public pais As String
    Public celular As String
End Class
