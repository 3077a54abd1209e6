' Sends order headers and order lines to the Access database in the user's Documents folder, and
' reads orders back from it. Each method runs one saved query through the OleDb connection built
' in the constructor. Writes open the connection, execute, close it, and then drop both the
' command and the connection. They report results through the shared Error_Ped or Error_Det_Ped
' text flags ("Si" or "No") and message boxes instead of throwing. Reads fill and return a
' DataTable, or Nothing after an error, and because a completed write leaves cn as Nothing, each
' write expects a fresh BD_Pedido.
Imports System.Data.OleDb
Imports Prj_Capa_Entidad
Public Class BD_Pedido
    ''' <summary>
    ''' Built once per instance in New. Every successful write and every failing read clears it to
    ''' Nothing, while a successful read leaves it closed and usable again.
    ''' </summary>
    Private cn As OleDbConnection
    ''' <summary>
    ''' Shared by all instances. It reads "Si" after a failed order write and "No" after a
    ''' successful one. BD_Agregar_Pedido, BD_Agregar_Solo_Items_Detalle and both delete methods set
    ''' it to "No" on success, while BD_Modificar_Pedido only ever sets "Si".
    ''' </summary>
    Public Shared Error_Ped As String = "No"
    ''' <summary>
    ''' Written only by BD_Agregar_Items_Detalle, so it reflects the last line saved through that
    ''' method alone.
    ''' </summary>
    Public Shared Error_Det_Ped As String = "No"
    Sub New()
        ' SpecialFolder.Personal resolves to the same Documents folder that Conectar uses, so both
        ' strings reach the same file.
        cn = New OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & _
           System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\VeldeBex.accdb")
    End Sub
    ''' <summary>
    ''' Inserts the order header. With OleDb, parameter names are ignored and values are bound by
    ''' position, so these six AddWithValue calls must stay in the order the saved query declares
    ''' its parameters.
    ''' </summary>
    Public Sub BD_Agregar_Pedido(ByVal ObjPed As EN_Pedido)
        Dim cms As OleDbCommand
        Try
            cms = New OleDbCommand("Sp_Guardar_Pedido", cn)
            cms.CommandType = CommandType.StoredProcedure
            With cms
                .Parameters.AddWithValue("@Cod_Ped", ObjPed.Id_Ped)
                .Parameters.AddWithValue("@IdCliente", ObjPed.Id_Cliente)
                .Parameters.AddWithValue("@Hora_Ingreso", ObjPed.Hora_Ingreso)
                .Parameters.AddWithValue("@Fecha", ObjPed.Fecha_Ped)
                .Parameters.AddWithValue("@Total_Ped", ObjPed.Total_Ped)
                .Parameters.AddWithValue("@Id_Usu", ObjPed.Id_Usu)
            End With
            ' The connection is opened only after the command is fully built, so a failure while
            ' adding parameters never leaves it open.
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            Error_Ped = "No"
        Catch ex As Exception
            ' The failure is flagged and shown but not rethrown, so callers must read Error_Ped to
            ' learn that the insert did not happen.
            Error_Ped = "Si"
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    Public Sub BD_Modificar_Pedido(ByVal ObjPed As EN_Pedido)
        Dim cms As OleDbCommand
        Try
            cms = New OleDbCommand("Sp_Editar_Pedido", cn)
            cms.CommandType = CommandType.StoredProcedure
            With cms
                cms.Parameters.AddWithValue("@Cod_Ped", ObjPed.Id_Ped)
                cms.Parameters.AddWithValue("@IdCliente", ObjPed.Id_Cliente)
                cms.Parameters.AddWithValue("@Total_Ped", ObjPed.Total_Ped)
                cms.Parameters.AddWithValue("@Estado", ObjPed.Estado_Ped)
            End With
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            MsgBox("El Pedido se Actualizó con Exito", MsgBoxStyle.Information, "Aviso")
        Catch ex As Exception
            Error_Ped = "Si"
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Inserts one order line through Sp_Guardar_Detalle and is the only writer of Error_Det_Ped.
    ''' Its seven values are bound by position, like the header's.
    ''' </summary>
    Public Sub BD_Agregar_Items_Detalle(ByVal ObjDet As EN_Detalle_Pedido)
        Dim cms As OleDbCommand
        Try
            cms = New OleDbCommand("Sp_Guardar_Detalle", cn)
            cms.CommandType = CommandType.StoredProcedure
            With cms
                .Parameters.AddWithValue("@Cod_Ped", ObjDet.Cod_Pedido)
                .Parameters.AddWithValue("@Cod_Prod", ObjDet.Cod_Prodcto)
                .Parameters.AddWithValue("@Nombre_Pc", ObjDet.Nombre_Pc)
                .Parameters.AddWithValue("@Precio", ObjDet.Precio)
                .Parameters.AddWithValue("@Cantidad", ObjDet.Cantidad)
                .Parameters.AddWithValue("@Importe", ObjDet.Importe)
                .Parameters.AddWithValue("@Estado", ObjDet.Estado)
            End With
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            Error_Det_Ped = "No"
        Catch ex As Exception
            Error_Det_Ped = "Si"
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the same Sp_Guardar_Detalle insert as BD_Agregar_Items_Detalle but reports through
    ''' Error_Ped, so a caller checking Error_Det_Ped will not see this outcome.
    ''' </summary>
    Public Sub BD_Agregar_Solo_Items_Detalle(ByVal ObjDet As EN_Detalle_Pedido)
        Dim cms As OleDbCommand
        Try
            cms = New OleDbCommand("Sp_Guardar_Detalle", cn)
            cms.CommandType = CommandType.StoredProcedure
            With cms
                .Parameters.AddWithValue("@Cod_Ped", ObjDet.Cod_Pedido)
                .Parameters.AddWithValue("@Cod_Prod", ObjDet.Cod_Prodcto)
                .Parameters.AddWithValue("@Nombre_Pc", ObjDet.Nombre_Pc)
                .Parameters.AddWithValue("@Precio", ObjDet.Precio)
                .Parameters.AddWithValue("@Cantidad", ObjDet.Cantidad)
                .Parameters.AddWithValue("@Importe", ObjDet.Importe)
                .Parameters.AddWithValue("@Estado", ObjDet.Estado)
            End With
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            Error_Ped = "No"
        Catch ex As Exception
            Error_Ped = "Si"
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Third caller of Sp_Guardar_Detalle. Success shows a message box, and no shared flag is
    ''' written either way, so a failure is visible only in the error message.
    ''' </summary>
    Public Sub BD_Agregar_Items_Detalle_Extra(ByVal ObjDet As EN_Detalle_Pedido)
        Dim cms As OleDbCommand
        Try
            cms = New OleDbCommand("Sp_Guardar_Detalle", cn)
            cms.CommandType = CommandType.StoredProcedure
            With cms
                .Parameters.AddWithValue("@Cod_Ped", ObjDet.Cod_Pedido)
                .Parameters.AddWithValue("@Cod_Prod", ObjDet.Cod_Prodcto)
                .Parameters.AddWithValue("@Nombre_Pc", ObjDet.Nombre_Pc)
                .Parameters.AddWithValue("@Precio", ObjDet.Precio)
                .Parameters.AddWithValue("@Cantidad", ObjDet.Cantidad)
                .Parameters.AddWithValue("@Importe", ObjDet.Importe)
                .Parameters.AddWithValue("@Estado", ObjDet.Estado)
            End With
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            MsgBox("El Consumo extra del usuario se ha Registrado Satisfactoriamente en su Cuenta", MsgBoxStyle.Information, "Informe de Seguridad")
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Returns the rows that SP_LEER_PEDIDO_XID_DETALLE produces for one order number passed as
    ''' text. Because cn is opened before Fill, the adapter leaves it open, so the explicit Close is
    ''' needed. On any error the connection is disposed and Nothing is returned, so callers must
    ''' test for Nothing before using the table.
    ''' </summary>
    Public Function BD_Leer_Pedido_por_ID(ByVal Id As String) As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("SP_LEER_PEDIDO_XID_DETALLE", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            odata.SelectCommand.Parameters.AddWithValue("@NRO_PED", Id)
            dt = New DataTable
            odata.Fill(dt)
            odata = Nothing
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
    ''' Sends the order id to Sp_Actualizar_Estado_Ped. It sets no flag, so a failure appears only
    ''' in the message box.
    ''' </summary>
    Public Sub BD_Pedido_Atendido(ByVal xid_Ped As String)
        Try
            Dim cms As New OleDbCommand("Sp_Actualizar_Estado_Ped", cn)
            cms.CommandType = CommandType.StoredProcedure
            cms.Parameters.AddWithValue("@Id_Ped", xid_Ped)
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the header delete for one order id. Error_Ped becomes "No" on success but keeps its
    ''' previous value on failure.
    ''' </summary>
    Public Sub BD_Eliminar_Pedido_Boton_Anular(ByVal xId_Ped As String)
        Try
            Dim cms As New OleDbCommand("Sp_Eliminar_Pedido_xId", cn)
            cms.CommandType = CommandType.StoredProcedure
            cms.Parameters.AddWithValue("@Id_Ped", xId_Ped)
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            Error_Ped = "No"
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Runs the line delete for the same id through a separate query. This method and
    ''' BD_Eliminar_Pedido_Boton_Anular each need their own instance, since the first completed call
    ''' leaves cn as Nothing.
    ''' </summary>
    Public Sub BD_Eliminar_DetallePedido_Boton_Anular(ByVal xId_Ped As String)
        Try
            Dim cms As New OleDbCommand("SP_Eliminar_Det_Pedido_xId", cn)
            cms.CommandType = CommandType.StoredProcedure
            cms.Parameters.AddWithValue("@Id_Ped", xId_Ped)
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
            Error_Ped = "No"
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Reads every order without parameters. It opens, fills and closes in the same order as
    ''' BD_Leer_Pedido_por_ID, with the same error handling.
    ''' </summary>
    Public Function BD_Leer_Todos_Pedidos() As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("Sp_Leer_Todos_Pedidos", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            dt = New DataTable
            odata.Fill(dt)
            odata = Nothing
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
    Public Function BD_Leer_Pedido_Por_Mes(ByVal Fecha1 As String, ByVal Fecha2 As String) As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("Sp_Leer_Pedido_PorRangoFecha", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            odata.SelectCommand.Parameters.AddWithValue("@Fecha1", Fecha1)
            odata.SelectCommand.Parameters.AddWithValue("@Fecha2", Fecha2)
            dt = New DataTable
            odata.Fill(dt)
            odata = Nothing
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
    ''' Passes one date string to Sp_Leer_Pedidos_DelDia and returns its rows, or Nothing on error.
    ''' </summary>
    Public Function BD_Leer_Pedidos_Deldia(ByVal Fecha As String) As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("Sp_Leer_Pedidos_DelDia", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            odata.SelectCommand.Parameters.AddWithValue("@Fecha", Fecha)
            dt = New DataTable
            odata.Fill(dt)
            odata = Nothing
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

End Class
