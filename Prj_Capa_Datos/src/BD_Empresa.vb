Imports System.Data.OleDb
Public Class BD_Empresa
    Private cn As OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb")
    ''' <summary>
    ''' Shared by all instances, so it holds only the result of the latest update attempt made
    ''' through any BD_Empresa.
    ''' </summary>
    Public Shared Todo_bien As Boolean = False
    Sub BD_Actualizar_empresa(ByVal A As Prj_Capa_Entidad.EN_Empresa)
        Dim cmd As New OleDbCommand
        Try
            With cmd
                .CommandType = CommandType.StoredProcedure
                .CommandText = "Sp_Actualizar_Empresa"
                .CommandTimeout = 20
                .Connection = cn
                ' OLE DB binds these by position, not by name, so this order must match the
                ' parameter order of Sp_Actualizar_Empresa.
                .Parameters.AddWithValue("@Nom_Empre", A.nombre_empre)
                .Parameters.AddWithValue("@ruc", A.ruc)
                .Parameters.AddWithValue("@Pais", A.pais)
                .Parameters.AddWithValue("@celular", A.celular)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            ' The instance is left without a connection, so any further call needs a new
            ' BD_Empresa.
            cn = Nothing
            Todo_bien = True
            MsgBox("Los Datos de la empresa se actualizo", MsgBoxStyle.Information, "Advertencia")
        Catch ex As Exception
            Todo_bien = False
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error al intentar Actualizar los Datos de la Empresa : " & ex.Message, MsgBoxStyle.Critical, "Informe de Seguridad")
        End Try
    End Sub
    Function BD_Leer_Empresa() As DataTable
        Try
            cn.Open()
            Dim comando As OleDbDataAdapter = New OleDbDataAdapter("sp_Leer_empresa", cn)
            comando.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim Dt As DataTable = New DataTable
            comando.Fill(Dt)
            comando = Nothing
            cn.Close()
            Return Dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing

            ' Callers must check for Nothing before using the result.
            Return Nothing
        End Try
    End Function

End Class
