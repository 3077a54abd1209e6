' Writes and reads product records in the same Documents\VeldeBex.accdb database through saved
' queries, using one OleDb connection per instance. Register, edit and price updates report
' success in the shared Se_Guardo flag plus a message box. Stock changes report errors only
' through message boxes, and reads return Nothing after a failure. Successful writes set cn to
' Nothing, so each write needs a new BD_Producto, while a successful read leaves the connection
' closed and reusable.
Imports System.Data.OleDb
Imports Prj_Capa_Entidad
Public Class BD_Producto
    Private cn As OleDbConnection
    ''' <summary>
    ''' Shared across instances. It is True after the last register, edit or price update succeeded
    ''' and False after one failed; the stock methods never change it.
    ''' </summary>
    Public Shared Se_Guardo As Boolean = False

    Sub New()
        cn = New OleDbConnection("Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & _
           System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\VeldeBex.accdb")
    End Sub
    Public Sub BD_Registrar_Producto(ByVal A As EN_Producto)
        Dim cmd As OleDbCommand
        Try
            cmd = New OleDbCommand("Sp_Registrar_Producto", cn)
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                .Parameters.AddWithValue("@Id_Prod", A.Cod_Prodcto)
                .Parameters.AddWithValue("@Nombre_Prod", A.Nombre_Prodcto)
                .Parameters.AddWithValue("@Pre_Compra", A.Precio_compra)
                .Parameters.AddWithValue("@Pre_Venta", A.Precio_venta)
                .Parameters.AddWithValue("@Cant_xEmpq", A.Cant_xEmpq)
                .Parameters.AddWithValue("@Stock_Actual", A.Stock_Actual)
                .Parameters.AddWithValue("@Foto_Prod", A.Imagen)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
            Se_Guardo = True
            MsgBox("El Producto fue Registrado con Exito", MsgBoxStyle.Information, "Advertencia")
        Catch ex As Exception
            ' Cleared here so that a caller reading Se_Guardo after a failure does not see a True
            ' left by an earlier success.
            Se_Guardo = False
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error al guardar los Datos : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same parameter list, in the same order, and the same flag handling as
    ''' BD_Registrar_Producto, but runs Sp_Modificar_Producto.
    ''' </summary>
    Public Sub BD_Modificar_Producto(ByVal A As EN_Producto)
        Dim cmd As OleDbCommand
        Try
            cmd = New OleDbCommand("Sp_Modificar_Producto", cn)
            cmd.CommandType = CommandType.StoredProcedure
            With cmd
                .Parameters.AddWithValue("@Id_Prod", A.Cod_Prodcto)
                .Parameters.AddWithValue("@Nombre_Prod", A.Nombre_Prodcto)
                .Parameters.AddWithValue("@Pre_Compra", A.Precio_compra)
                .Parameters.AddWithValue("@Pre_Venta", A.Precio_venta)
                .Parameters.AddWithValue("@Cant_xEmpq", A.Cant_xEmpq)
                .Parameters.AddWithValue("@Stock_Actual", A.Stock_Actual)
                .Parameters.AddWithValue("@Foto_Prod", A.Imagen)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing
            Se_Guardo = True
            MsgBox("El Producto fue Actualizado con Exito", MsgBoxStyle.Information, "Advertencia")
        Catch ex As Exception
            Se_Guardo = False
            If cn.State = ConnectionState.Open Then cn.Close()
            MsgBox("Error al guardar los Datos : " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Returns all products. cn is opened explicitly, so Fill leaves it open and the Close after it
    ''' is needed.
    ''' </summary>
    Public Function BD_Leer_Productos() As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("Sp_Leer_Todos_Productos", cn)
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
    ''' <summary>
    ''' Replaces the connection string with Conectar's, which names the same file; assigning
    ''' ConnectionString requires cn to be closed. cn is not opened here, so Fill opens and closes
    ''' it itself and no Close is needed on success.
    ''' </summary>
    Public Function BD_Leer_Productos_xNombre(ByVal nom As String) As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.ConnectionString = Conectar()
            odata = New OleDbDataAdapter("sp_Leer_Producto_xNombre", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            odata.SelectCommand.Parameters.AddWithValue("@Nombre_Prodcto", nom)
            dt = New DataTable
            odata.Fill(dt)
            odata = Nothing
            Return dt
        Catch ex As Exception
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
            If cn.State = ConnectionState.Open Then cn.Close()
            cn.Dispose()
            cn = Nothing
            Return Nothing
        End Try
    End Function
    Public Function BD_Leer_Productos_xCodigo(ByVal nom As String) As DataTable
        Dim odata As OleDbDataAdapter
        Dim dt As DataTable
        Try
            cn.Open()
            odata = New OleDbDataAdapter("Sp_Leer_Producto_xId", cn)
            odata.SelectCommand.CommandType = CommandType.StoredProcedure
            odata.SelectCommand.Parameters.AddWithValue("@Id_Prod", nom)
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
    ''' Sends a product id and a quantity to Sp_Descontar_Stock_Prodcto. The command is created
    ''' before Try so that the handler can still dispose it. CommandTimeout limits the wait for the
    ''' query to 20 seconds.
    ''' </summary>
    Public Sub BD_Descontar_Stock_Prodcto(ByVal Id_Prod As String, ByVal Xcan As Double)
        Dim cms As New OleDbCommand("Sp_Descontar_Stock_Prodcto", cn)
        Try
            cms.CommandTimeout = 20
            cms.CommandType = CommandType.StoredProcedure

            cms.Parameters.AddWithValue("@Id_Pro", Id_Prod)
            cms.Parameters.AddWithValue("@Cant_Adq", Xcan)
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            cms.Dispose()
            cms = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    Public Sub BD_Reingresar_Stock_Prodcto(ByVal Id_Prod As String, ByVal Xcan As Double)
        Dim cms As New OleDbCommand("Sp_Reingresar_Stock_Prodcto", cn)
        Try
            cms.CommandTimeout = 20
            cms.CommandType = CommandType.StoredProcedure

            cms.Parameters.AddWithValue("@Id_Pro", Id_Prod)
            cms.Parameters.AddWithValue("@Cant_Adq", Xcan)
            cn.Open()
            cms.ExecuteNonQuery()
            cn.Close()
            cms.Dispose()
            cms = Nothing
            cn = Nothing
        Catch ex As Exception
            If cn.State = ConnectionState.Open Then cn.Close()
            cms.Dispose()
            cms = Nothing
            MsgBox("Error : " & ex.Message, MsgBoxStyle.Critical, "Ayuda del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Sends code, purchase price, sale price and stock to Sp_Actualizar_PreciosProdcto. The
    ''' command is built through properties instead of its constructor, so Connection must be
    ''' assigned before ExecuteNonQuery. Se_Guardo and the messages follow BD_Registrar_Producto.
    ''' </summary>
    Public Sub BD_Actualizar_Precios(ByVal A As EN_Producto)
        Dim cmd As New OleDbCommand
        Try
            With cmd
                .CommandType = CommandType.StoredProcedure
                .CommandText = "Sp_Actualizar_PreciosProdcto"
                .CommandTimeout = 20
                .Connection = cn
                .Parameters.AddWithValue("@Cod_Prod", A.Cod_Prodcto)
                .Parameters.AddWithValue("@Precio_Compra", A.Precio_compra)
                .Parameters.AddWithValue("@Precio_Venta", A.Precio_venta)
                .Parameters.AddWithValue("@Stock_Actual", A.Stock_Actual)
            End With
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
            cmd.Dispose()
            cmd = Nothing
            cn = Nothing

            Se_Guardo = True
            MsgBox("El Producto fue Actualizado con Exito", MsgBoxStyle.Information, "Advertencia")
        Catch ex As Exception
            Se_Guardo = False
            If cn.State = ConnectionState.Open Then cn.Close()
            cmd.Dispose()
            cmd = Nothing
            MsgBox("Error al guardar los Datos : " & ex.Message)
        End Try
    End Sub

End Class
