' Reads and writes cash-box movement records in an Access database file by running its stored
' queries through one OleDb connection held in a field. Insert, update and delete take an entity
' or an order id and report the outcome in message boxes. The three readers fill and return a
' DataTable, or show the error and return Nothing. Every method opens and closes the shared
' connection itself. Successful writes, and any failed read, leave that field set to Nothing, so
' the instance can serve no further call after them and a new instance is needed.
Imports System.Data
Imports System.Data.OleDb
Imports Prj_Capa_Entidad

Public Class BD_Caja
    ''' <summary>
    ''' The database path is resolved once per instance from the current user's Documents folder,
    ''' and the ACE 12.0 OLEDB provider must be installed for Open to succeed.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb")

    Public Sub BD_Agregar_Caja(ByVal C As EN_Caja)
        Dim cmd As New OleDbCommand("Insert_Caja", cn)
        cmd.CommandType = CommandType.StoredProcedure
        Try
            With cmd
                ' OleDb binds parameters by position, not by name, so these nine values must stay
                ' in the same order as the parameters declared by Insert_Caja.
                .Parameters.AddWithValue("@codigo", C.Cod_Caja)
                .Parameters.AddWithValue("@fecha", C.Fecha_caja)
                .Parameters.AddWithValue("@tipo_caja", C.Tipo_CAja)
                .Parameters.AddWithValue("@tipo_Pago", C.Tipo_Pago)
                .Parameters.AddWithValue("@concepto", C.Concepto)
                .Parameters.AddWithValue("@cliente", C.De_Para)
                .Parameters.AddWithValue("@nro_pedido", C.Nro_Pedido)
                .Parameters.AddWithValue("@total_caja", C.Total_Caja)
                .Parameters.AddWithValue("@id_usu", C.Id_Usu)

            End With

            ' The connection is opened only after all parameters are set, so it stays open just
            ' for the execute.
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
            MsgBox("El Registro de caja se ha Creado de forma exitosa", MsgBoxStyle.Information, "Informde Caja")
        Catch ex As Exception
            ' The exception can come from Open or from the execute; the state check closes the
            ' connection only when Open had succeeded.
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try

    End Sub

    ''' <summary>
    ''' The date is sent as a string parameter, so its format is whatever the caller passes in.
    ''' </summary>
    Public Function BD_Leer_Movimiento_Caja_DelDia(ByVal xFecha As String) As DataTable
        Try
            cn.Open()
            Dim da As New OleDbDataAdapter("Sp_buscar_Caja_Por_Fecha", cn)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.Parameters.AddWithValue("@FECHA", xFecha)
            Dim dt As New DataTable
            ' Fill runs the stored query and loads every result row; an empty result gives an
            ' empty table, not Nothing.
            da.Fill(dt)
            da = Nothing
            cn.Close()
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return Nothing
        End Try
    End Function

    Public Function BD_Leer_Movimiento_Caja_DelMes(ByVal xFecha1 As String, ByVal xFecha2 As String) As DataTable
        Try
            cn.Open()
            Dim da As New OleDbDataAdapter("Sp_buscar_Caja_Por_Rango_fechas", cn)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Because binding is positional, the start date must be added before the end date.
            da.SelectCommand.Parameters.AddWithValue("@Fecha1", xFecha1)
            da.SelectCommand.Parameters.AddWithValue("@Fecha2", xFecha2)
            Dim dt As New DataTable
            da.Fill(dt)
            da = Nothing
            cn.Close()
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return Nothing
        End Try
    End Function

    Public Function BD_Leer_Todos_MovimientoCaja() As DataTable
        Try
            cn.Open()
            Dim da As New OleDbDataAdapter("Sp_ver_Todo_Movimientos_Caja", cn)
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As New DataTable
            da.Fill(dt)
            da = Nothing
            cn.Close()
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sets the cash total of the movement tied to order Id_Ped to Importe. Unlike insert and
    ''' delete, it shows no message on success.
    ''' </summary>
    Public Sub BD_Actualizar_Total_Caja(ByVal Id_Ped As String, ByVal Importe As Double)
        Dim cmd As New OleDbCommand("Sp_Actualizar_Total_Caja", cn)
        Try
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                .Parameters.AddWithValue("@Id_Ped", Id_Ped)
                .Parameters.AddWithValue("@Total_Caja", Importe)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub

    Public Sub BD_Eliminar_Movimiento_Caja(ByVal xId_Ped As String)
        Try
            ' The command is declared inside Try, so the Catch block cannot dispose it and only
            ' closes the connection.
            Dim cmd As New OleDbCommand("Eliminar_Movi_Caja", cn)
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Parameters.AddWithValue("@Id_Ped", xId_Ped)
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
            MsgBox("El movimiento de Caja fue Eliminado", MsgBoxStyle.Exclamation, "VeldeBex")
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try


    End Sub
End Class
