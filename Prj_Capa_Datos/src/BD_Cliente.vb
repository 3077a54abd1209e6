Imports System.Data.OleDb
''' <summary>
''' Customer data access against the same Access file. Errors are shown in a message box rather than
''' thrown.
''' </summary>
Public Class BD_Cliente
    ''' <summary>
    ''' Built once per instance with the database path taken from the current user's Documents
    ''' folder; every method opens and closes this one connection around its single call.
    ''' </summary>
    Private cn As OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb")

    ''' <summary>
    ''' Returns all rows from Sp_Leer_Todos_Clientes; on any error the user sees a message, the
    ''' connection is disposed and cleared, and the caller gets Nothing instead of a table.
    ''' </summary>
    Function BD_Cargar_Todos_Cliente() As DataTable
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Leer_Todos_Clientes", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ' A query that returns no rows yields an empty table, not Nothing; Nothing only
            ' signals an error.
            ap.Fill(dt)
            ' Fill leaves an already open connection open, so it must be closed here before the
            ' table is returned.
            cn.Close()
            ap = Nothing
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            ' If the failure came from Fill the connection is still open, so it is closed before
            ' disposal; after this the field is Nothing and this instance takes no further calls.
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return Nothing
        End Try
    End Function
    Function BD_Cargar_importeAcumulado(ByVal nombrecli As String) As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Importe_Acumulado_delcliente", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            ap.SelectCommand.Parameters.AddWithValue("@IdCliente", nombrecli)
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            cn.Close()
            ap = Nothing
            ' Reads row 0, column 0: with no rows the index throws and the catch returns "", and a
            ' DBNull cell also becomes "" through ToString, so "" means no amount; a row holding
            ' 150 gives "150".
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Replaces the customer's accumulated amount with impor. Only OleDbException is caught, so any
    ''' other exception reaches the caller.
    ''' </summary>
    Sub BD_Actualizar_ImporteAcu_fraccion(ByVal idcli As String, ByVal impor As Double)
        ' Declared before Try so the catch block can still dispose it.
        Dim cmnd As New OleDbCommand
        Try
            With cmnd
                .CommandText = "Sp_Actualizar_Impoporte_acumu_fraccion"
                .CommandType = CommandType.StoredProcedure
                .Connection = cn
                ' These are bound by position: customer first, amount second.
                .Parameters.AddWithValue("@IdCliente", idcli)
                .Parameters.AddWithValue("@nuevoImpor", impor)
            End With
            ' Opened only after the parameters are set, so an error while building the command
            ' leaves the connection closed.
            cn.Open()
            cmnd.ExecuteNonQuery()
            cn.Close()
            cmnd.Dispose()
            cmnd = Nothing
            ' The connection is disposed even on success, so this instance serves a single call.
            cn.Dispose()
            cn = Nothing
        Catch ex As OleDbException
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            ' If ExecuteNonQuery threw, the connection is still open and is closed here before the
            ' command and connection are disposed.
            If cn.State = ConnectionState.Open Then cn.Close()
            cmnd.Dispose()
            cmnd = Nothing
            cn.Dispose()
            cn = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Resets the customer's accumulated amount to zero. Only OleDbException is handled here.
    ''' </summary>
    Sub BD_Actualizar_Impor_Acum_ACero(ByVal idcli As String)
        ' Follows BD_Actualizar_ImporteAcu_fraccion: command built outside Try, one customer key,
        ' connection disposed after success or an OleDbException.
        Dim comando As New OleDb.OleDbCommand
        Try
            With comando
                .CommandType = CommandType.StoredProcedure
                .CommandText = "Sp_Actualizar_Impo_Acm_aCero"
                .Connection = cn
                .Parameters.AddWithValue("@CodCliente", idcli)
            End With
            cn.Open()
            comando.ExecuteNonQuery()
            cn.Close()
            comando.Dispose()
            comando = Nothing
            ' Disposing on success means a second call on this instance finds cn empty; RN_Cliente
            ' avoids that by creating a new BD_Cliente for every call.
            cn.Dispose()
            cn = Nothing
        Catch ex As OleDbException
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            comando.Dispose()
            comando = Nothing
            cn.Dispose()
            cn = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' OleDb ignores parameter names. These eight values must follow the saved query's order, the
    ''' same order BD_Modificar_Clientes uses.
    ''' </summary>
    Sub BD_Ingresar_Clientes(ByVal cli As Prj_Capa_Entidad.EN_Cliente)
        Try
            ' The command takes cn at construction, so the insert runs on the connection this
            ' instance holds.
            Dim cmnd As OleDb.OleDbCommand = New OleDb.OleDbCommand("Sp_Ingresar_Cliente", cn)
            cmnd.CommandType = CommandType.StoredProcedure
            With cmnd
                ' Order: id, names, DNI, address, phone, e-mail, birth date, accumulated amount,
                ' which is also the order EN_Cliente declares its fields in.
                .Parameters.AddWithValue("@Idcliente", cli.Id_Cliente)
                .Parameters.AddWithValue("@Nombres", cli.Nombre_Cliente)
                .Parameters.AddWithValue("@DNI", cli.Dni)
                .Parameters.AddWithValue("@Direccion", cli.Direccion)
                .Parameters.AddWithValue("@Telefono", cli.Telefono)
                .Parameters.AddWithValue("@E_mail", cli.Email)
                ' Sent as a Date value, while the register and order code passes its dates as
                ' text.
                .Parameters.AddWithValue("@Fecha_Ncmnto", cli.Fecha_Naci)
                .Parameters.AddWithValue("@ImporteAcu", cli.Importe_Acu)
            End With
            cn.Open()
            cmnd.ExecuteNonQuery()
            ' On success the connection stays usable. On failure it is disposed and cleared, so
            ' the instance cannot be reused.
            cn.Close()
            ' The method returns nothing, so these message boxes are the only report of the
            ' outcome.
            MsgBox("El cliente se Registro con Exito", MsgBoxStyle.Information, "Aviso")
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Same eight parameters in the same order as BD_Ingresar_Clientes, sent to
    ''' Sp_Modificar_Cliente; which row changes is decided by the saved query.
    ''' </summary>
    Sub BD_Modificar_Clientes(ByVal cli As Prj_Capa_Entidad.EN_Cliente)
        Try
            Dim cmnd As OleDb.OleDbCommand = New OleDb.OleDbCommand("Sp_Modificar_Cliente", cn)
            cmnd.CommandType = CommandType.StoredProcedure
            With cmnd
                .Parameters.AddWithValue("@Idcliente", cli.Id_Cliente)
                .Parameters.AddWithValue("@Nombres", cli.Nombre_Cliente)
                .Parameters.AddWithValue("@DNI", cli.Dni)
                .Parameters.AddWithValue("@Direccion", cli.Direccion)
                .Parameters.AddWithValue("@Telefono", cli.Telefono)
                .Parameters.AddWithValue("@E_mail", cli.Email)
                .Parameters.AddWithValue("@Fecha_Ncmnto", cli.Fecha_Naci)
                .Parameters.AddWithValue("@ImporteAcu", cli.Importe_Acu)
            End With
            cn.Open()
            cmnd.ExecuteNonQuery()
            ' Unlike the two amount updates, success here closes but keeps the connection, so only
            ' a failure leaves this instance without one.
            cn.Close()
            MsgBox("El cliente se Modificó con Exito", MsgBoxStyle.Information, "Aviso")
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
        End Try
    End Sub

End Class
