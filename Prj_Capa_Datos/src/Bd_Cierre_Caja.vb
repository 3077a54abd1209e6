' Records and queries daily cash-box closings in the same VeldeBex.accdb file, each method running
' one stored query over the instance's single OLE DB connection. Registering a closing row opens
' the day's box with its starting balance, and a later update writes the net sales and accumulated
' balance for that same Idcierre. Listing methods return DataTables, total methods return the
' first cell of their result as text, and BD_verificar_Caja_Abierto answers whether a box is open.
' Each method catches its own errors, shows them in a message box and returns a fallback value
' where it has a result.
Imports System.Data.OleDb
Public Class Bd_Cierre_Caja
    Private cn As OleDbConnection = New OleDb.OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb")

    Sub BD_Registrar_cierreCaja(ByVal cie As Prj_Capa_Entidad.EN_Cierre_Caja)
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("Reg_Cierre_Caja", cn)
        Try
            cmd.CommandTimeout = 20
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                ' Parameters bind by position, so this order must match Reg_Cierre_Caja.
                ' Saldo_inicial goes in as the opening amount, which is why success is reported as
                ' the box being opened.
                .Parameters.AddWithValue("@Id_cierre", cie.Idcierre)
                .Parameters.AddWithValue("@Fecha_Cierre", cie.Fecha_cierre)
                .Parameters.AddWithValue("@Apertura_caja", cie.Saldo_inicial)
                .Parameters.AddWithValue("@Venta_DelDia", cie.Venta_neta)
                .Parameters.AddWithValue("@Id_usu", cie.Id_usuario)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            ' After this successful write cn is Nothing, so any later query on this instance
            ' fails; a new Bd_Cierre_Caja is needed.
            cn = Nothing
            MsgBox("LA CAJA DEL DIA DE HOY- SE APERTURO CON EXITO", MsgBoxStyle.Information, "AVISO")
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub


    Sub BD_Actualizar_Totales_de_cierredecaja(ByVal cie As Prj_Capa_Entidad.EN_Cierre_Caja)
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand("SP_UPDATE_TOTAL_CIERRECAJA", cn)
        Try
            cmd.CommandTimeout = 20
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                ' Idcierre selects the row to update, and the order of these three must match
                ' SP_UPDATE_TOTAL_CIERRECAJA because binding is positional.
                .Parameters.AddWithValue("@IDCIERRE", cie.Idcierre)
                .Parameters.AddWithValue("@Venta_neto", cie.Venta_neta)
                .Parameters.AddWithValue("@Saldo_acumu", cie.Saldo_acumulado)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
            MsgBox("El cierre de Caja se realizo satisfactoriamente", MsgBoxStyle.Information, "AVISO")
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub

    Function Bd_Listar_CierreCaja_deHoy(ByVal xfecha As String) As DataTable
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Listar_CierreCaja_delDiaxFecha", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            ' The date goes in as text, so the caller's format reaches the query unchanged and
            ' must be one it can compare.
            ap.SelectCommand.Parameters.AddWithValue("@Fecha", xfecha)
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            ' A failed read also disposes and clears cn, so this instance cannot run further
            ' queries.
            cn = Nothing
            Return Nothing
        End Try
    End Function

    Function Bd_Listar_todos_loscierres() As DataTable
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Listar_Todos_Cierrecaja", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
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

    Function Bd_Listar_CierreCaja_Porfecha(ByVal desd As Date, ByVal hasta As Date) As DataTable
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Ver_Cierres_porfecha", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            ' Desde must be added before Hasta because OLE DB binds by position.
            ap.SelectCommand.Parameters.AddWithValue("@Desde", desd)
            ap.SelectCommand.Parameters.AddWithValue("@Hasta", hasta)
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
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

    Function Bd_Venta_Efectivo() As String
        Try
            ' Setting ConnectionString requires a closed connection, or it throws into the Catch.
            ' The connection is not opened here: Fill opens it itself and closes it again
            ' afterwards.
            cn.ConnectionString = Mdl_Coneccion.Conectar
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Total_Ventas_Efectivo", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            ' This takes the first column of the first row. An empty result throws
            ' IndexOutOfRangeException and ends in the Catch with "", and a DBNull cell also gives
            ' "", so "" does not separate failure from a missing value.
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function
    Function Bd_Otros_Ingresos() As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Total_Otros_Ingresos", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ' Closing before reading the value works because the filled DataTable no longer needs
            ' the connection.
            cn.Close()
            ap = Nothing
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function

    Function Bd_Venta_Tarjeta() As String
        Try
            ' Same pattern as Bd_Venta_Efectivo; the Close below does nothing because Fill has
            ' already returned the connection to its closed state.
            cn.ConnectionString = Mdl_Coneccion.Conectar
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Total_Ventas_Tarjeta", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function

    Function Bd_Venta_Credito() As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Total_Ventas_Credito", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function

    Function Bd_Gastos_en_Vale() As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SP_TOTAL__VALES", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function

    Function Bd_Gastos_en_Salidas() As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("SP_TOTAL_GASTOS_SALIDA", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function
    Function Bd_listar_Saldo_Acumulado() As String
        Try
            cn.Open()
            Dim ap As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter("Sp_Leer_Saldo_Acumulado", cn)
            ap.SelectCommand.CommandType = CommandType.StoredProcedure
            Dim dt As DataTable = New DataTable
            ap.Fill(dt)
            ap = Nothing
            cn.Close()
            ' Same first-cell rule as the other totals: the value comes back as text, or "" when
            ' there is no row, a DBNull cell or an error.
            Return dt(0)(0).ToString
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return ""
        End Try
    End Function
    Function BD_verificar_Caja_Abierto() As Boolean
        Try
            cn.ConnectionString = Mdl_Coneccion.Conectar
            ' The command takes no parameters, so the stored query alone decides what counts as an
            ' open box.
            Dim cmd As New OleDb.OleDbCommand("Sp_Verificar_Caja_Abierto", cn)
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                .CommandTimeout = 20
            End With
            cn.Open()
            ' ExecuteScalar returns the first column of the first row as an Object. The comparison
            ' with 0 is late-bound, so any positive value makes nreg True. IIf also returns an
            ' Object, which is converted back to Boolean on return.
            Dim nreg = IIf(cmd.ExecuteScalar > 0, True, False)
            cmd.Parameters.Clear()
            cmd.Dispose()
            cmd = Nothing
            ' As with the writes, clearing cn means this instance can run this check only once.
            cn = Nothing
            Return (nreg)
        Catch ex As Exception
            ' If the failure came before Open, closing an already closed connection does nothing.
            ' The method then returns False, the same answer as when no box is open.
            cn.Close()
            MsgBox("error" & ex.ToString)
            cn = Nothing
            Return (False)
        End Try
    End Function

End Class
