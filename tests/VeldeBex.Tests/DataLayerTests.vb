''' <summary>
''' The data layer as the program calls it (RN_ where it exists) over a fresh database. Every call
''' runs inside Ui.Run, which closes and records the message boxes the data layer shows.
''' </summary>
Public Class DataLayerTests

    <Fact>
    Public Sub Product_Is_Registered_Modified_Read_And_Its_Stock_Taken_Off_And_Put_Back()
        TestDatabase.Reset()
        Dim rn As New RN_Producto
        Dim p As New EN_Producto With {.Cod_Prodcto = "PR-102938", .Nombre_Prodcto = "GASEOSA", .Precio_compra = 1.2,
                                       .Precio_venta = 2, .Cant_xEmpq = 12, .Stock_Actual = 10, .Imagen = ""}
        Dim porCodigo As DataTable = Nothing, porNombre As DataTable = Nothing, todos As DataTable = Nothing
        ' Ui.Run gives back the texts of the message boxes raised inside it, in order. Here only
        ' the registration and the modification show one; the stock changes and the reads stay
        ' silent.
        Dim msgs = Ui.Run(Sub()
                              rn.RN_Registrar_Producto(p)
                              p.Nombre_Prodcto = "GASEOSA 500ML"
                              p.Precio_venta = 2.5
                              rn.RN_Modificar_Producto(p)
                              rn.RN_Descontar_Stock_Prodcto("PR-102938", 4)
                              ' This read comes between taking stock off and putting it back, so
                              ' the row holds 10 − 4 = 6. The name search below sees 6 + 3 = 9.
                              porCodigo = rn.RN_Leer_Productos_xCodigo("PR-102938")
                              rn.RN_Reingresar_Stock_Prodcto("PR-102938", 3)
                              ' Lower-case "500ml" still finds "GASEOSA 500ML", so the name search
                              ' is expected to ignore case and match part of the name.
                              ' Assert.Single then checks that no other product matches.
                              porNombre = rn.RN_Leer_Productos_xNombre("500ml")
                              todos = rn.RN_Leer_Productos()
                          End Sub)
        Assert.Equal({"El Producto fue Registrado con Exito", "El Producto fue Actualizado con Exito"}, msgs)
        ' The code read sees the name and sale price given to RN_Modificar_Producto, not the
        ' registered ones.
        Assert.Equal("GASEOSA 500ML", porCodigo.Rows(0)("NOMBRE_PROD"))
        Assert.Equal(2.5, CDbl(porCodigo.Rows(0)("PRE_VENTA")))
        Assert.Equal(6.0, CDbl(porCodigo.Rows(0)("STOCK_ACTUAL")))
        Assert.Equal("PR-102938", Assert.Single(porNombre.Rows.Cast(Of DataRow))("CODPROD"))
        Assert.Equal(9.0, CDbl(porNombre.Rows(0)("STOCK_ACTUAL")))
        ' The PC board takes row 0 as the internet product.
        Assert.Equal("INTERNET", todos.Rows(0)("NOMBRE_PROD"))
    End Sub

    <Fact>
    Public Sub Order_With_Two_Lines_Is_Read_Back_By_Id_With_Its_Header()
        TestDatabase.Reset()
        Dim rn As New RN_Pedido
        Dim dt As DataTable = Nothing
        Dim msgs = Ui.Run(Sub()
                              ' Id_Cliente "1" is the customer the joined read names "PUBLICO EN
                              ' GENERAL". The date text is day first and comes back as 28 February
                              ' 2024.
                              rn.RN_Agregar_Pedido(New EN_Pedido With {.Id_Ped = "PE-123456", .Id_Cliente = "1", .Hora_Ingreso = "10:15:00",
                                                                       .Fecha_Ped = "28/02/2024", .Total_Ped = 1.5, .Id_Usu = "1"})
                              For Each pc In {"Uno", "Dos"}
                                  ' Each line is 30 units of product "001" at 0.025, which makes
                                  ' Importe 30 × 0.025 = 0.75. This is checked on the second row
                                  ' below.
                                  rn.RN_Agregar_Items_Detalle(New EN_Detalle_Pedido With {.Cod_Pedido = "PE-123456", .Cod_Prodcto = "001",
                                      .Nombre_Pc = pc, .Precio = 0.025, .Cantidad = 30, .Importe = 0.75, .Estado = "Pendiente"})
                              Next
                              ' The read returns one row per detail line, each also carrying the
                              ' order's header columns. So row(1) holds both the "Dos" line and
                              ' the header fields.
                              dt = rn.BD_Leer_Pedido_por_ID("PE-123456")
                          End Sub)
        Assert.Empty(msgs)
        ' The shared flags of BD_Pedido are expected to read "No" after a run in which neither
        ' insert failed.
        Assert.Equal("No", BD_Pedido.Error_Ped)
        Assert.Equal("No", BD_Pedido.Error_Det_Ped)
        Assert.Equal({"Uno", "Dos"}, dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("NOMBRE_PC"))))
        Dim row = dt.Rows(1)
        Assert.Equal("PE-123456", row("COD_PED"))
        Assert.Equal(New Date(2024, 2, 28), row("FECHA_PED"))
        Assert.Equal("PUBLICO EN GENERAL", row("Nombre_Completo"))
        Assert.Equal("Pendiente", row("ESTADO_PED"))
        Assert.Equal("INTERNET", row("NOMBRE_PROD"))
        Assert.Equal(0.75, CDbl(row("IMPORTE")))
    End Sub

    <Fact>
    Public Sub Cash_Movement_Is_Found_By_Day_And_Range_Then_Its_Total_Updated_And_Deleted_By_Order()
        TestDatabase.Reset()
        Dim rn As New RN_Caja
        Dim dia As DataTable = Nothing, rango As DataTable = Nothing, cambiado As DataTable = Nothing, borrado As DataTable = Nothing
        Dim msgs = Ui.Run(Sub()
                              ' Each array holds a code, a date and an order number. CJ-4 has
                              ' CJ-2's day and month but lies in 2023, so both the day read and
                              ' the range read must leave it out.
                              For Each m In {New String() {"CJ-1", "31/01/2024", "001-1"}, New String() {"CJ-2", "01/02/2024", "001-2"},
                                             New String() {"CJ-3", "02/02/2024", "001-3"}, New String() {"CJ-4", "01/02/2023", "001-4"}}
                                  rn.RN_Agregar_Caja(New EN_Caja With {.Cod_Caja = m(0), .Fecha_caja = m(1), .Tipo_CAja = "Ingreso",
                                      .Tipo_Pago = "Efectivo", .Concepto = "Venta al publico", .De_Para = "ANA", .Nro_Pedido = m(2),
                                      .Total_Caja = 5, .Id_Usu = "1"})
                              Next
                              ' Only CJ-2 falls on 01/02/2024; its order number is read from
                              ' column 6 of the row.
                              dia = rn.RN_Leer_Movimiento_Caja_DelDia("01/02/2024")
                              ' The range 31/01/2024 to 01/02/2024 must give CJ-1 and CJ-2 in date
                              ' order. It leaves out CJ-3, a day later, and CJ-4, a year earlier.
                              rango = rn.RN_Leer_Movimiento_Caja_DelMes("31/01/2024", "01/02/2024")
                              ' The update and the deletion are keyed by the order number, not by
                              ' the movement code, so "001-2" reaches CJ-2.
                              rn.RN_Actualizar_Total_Caja("001-2", 9.5)
                              cambiado = rn.RN_Leer_Movimiento_Caja_DelDia("01/02/2024")
                              rn.RN_Eliminar_Movimiento_Caja("001-2")
                              borrado = rn.RN_Leer_Todos_MovimientoCaja()
                          End Sub)
        ' The four insertions give four success messages; the deletion's message follows them as
        ' the last one.
        Assert.Equal(4, msgs.Where(Function(t) t = "El Registro de caja se ha Creado de forma exitosa").Count)
        ' Frm_Ver_Movimiento reads the order number from column 6.
        Assert.Equal("001-2", Assert.Single(dia.Rows.Cast(Of DataRow))(6))
        Assert.Equal({"CJ-1", "CJ-2"}, rango.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COD_CAJA"))))
        Assert.Equal(9.5, CDbl(cambiado.Rows(0)("TOTAL_CJA")))
        Assert.Equal("El movimiento de Caja fue Eliminado", msgs.Last())
        ' The rows left after CJ-2 is deleted come back ordered by date: 01/02/2023, 31/01/2024,
        ' 02/02/2024.
        Assert.Equal({"CJ-4", "CJ-1", "CJ-3"}, borrado.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COD_CAJA"))))
    End Sub

    <Fact>
    Public Sub Register_Is_Opened_Found_For_Today_And_Closed_With_Totals()
        TestDatabase.Reset()
        ' Today's date as day-first text, since the register is listed by the day it was opened.
        Dim hoy As String = Date.Today.ToString("dd/MM/yyyy")
        Dim rn As New RN_Cierre_Caja
        Dim abierta As DataTable = Nothing, cerrada As DataTable = Nothing
        Dim hayAbierta, sigueAbierta As Boolean
        Dim saldo As String = Nothing
        Dim msgs = Ui.Run(Sub()
                              rn.RN_Registrar_cierreCaja(New EN_Cierre_Caja With {.Idcierre = "CI-123456", .Fecha_cierre = hoy,
                                                                                  .Saldo_inicial = 50, .Venta_neta = 0, .Id_usuario = "1"})
                              abierta = rn.RN_Listar_CierreCaja_deHoy(hoy)
                              ' The open check is made before and after the closing: true while
                              ' the row says "Abierto", false once it says "Cerrado".
                              hayAbierta = New Bd_Cierre_Caja().BD_verificar_Caja_Abierto()
                              ' Closing passes the day's sales of 120.5 and the accumulated
                              ' balance of 170.5, which is the opening 50 plus 120.5.
                              rn.RN_Actualizar_Totales_de_cierredecaja(New EN_Cierre_Caja With {.Idcierre = "CI-123456",
                                                                                                .Venta_neta = 120.5, .Saldo_acumulado = 170.5})
                              cerrada = rn.RN_Listar_CierreCaja_deHoy(hoy)
                              sigueAbierta = New Bd_Cierre_Caja().BD_verificar_Caja_Abierto()
                              saldo = New Bd_Cierre_Caja().Bd_listar_Saldo_Acumulado()
                          End Sub)
        Assert.Equal({"LA CAJA DEL DIA DE HOY- SE APERTURO CON EXITO", "El cierre de Caja se realizo satisfactoriamente"}, msgs)
        Assert.Equal("CI-123456", abierta.Rows(0)("Id_Cierre"))
        Assert.Equal(50.0, CDbl(abierta.Rows(0)("Apertura_Caja")))
        Assert.Equal("Abierto", abierta.Rows(0)("Estado_Caja"))
        Assert.True(hayAbierta)
        Assert.Equal("Cerrado", cerrada.Rows(0)("Estado_Caja"))
        Assert.Equal(120.5, CDbl(cerrada.Rows(0)("Venta_DelDia")))
        Assert.False(sigueAbierta)
        ' CStr follows the current culture, so the expected text uses the same decimal separator
        ' as the balance read back.
        Assert.Equal(CStr(170.5), saldo)
    End Sub

    <Fact>
    Public Sub Customer_Accumulated_Amount_Is_Set_And_Reset()
        TestDatabase.Reset()
        Dim rn As New RN_Cliente
        Dim puesto As String = Nothing, enCero As String = Nothing
        Dim clientes As DataTable = Nothing
        Dim msgs = Ui.Run(Sub()
                              ' The birth date carries a time of 13:45; the listing below is
                              ' expected to give back the date alone.
                              rn.RN_Ingresar_Clientes(New EN_Cliente With {.Id_Cliente = "C-4711", .Nombre_Cliente = "ANA", .Dni = "12345678",
                                  .Direccion = "", .Telefono = "", .Email = "", .Fecha_Naci = New Date(1990, 5, 17, 13, 45, 0), .Importe_Acu = 0})
                              ' The amount is set to 7.5 and read, then reset and read again, when
                              ' it shows as "0".
                              rn.RN_Actualizar_ImporteAcu_fraccion("C-4711", 7.5)
                              puesto = rn.RN_Cargar_importeAcumulado("C-4711")
                              rn.RN_Actualizar_Impor_Acum_ACero("C-4711")
                              enCero = rn.RN_Cargar_importeAcumulado("C-4711")
                              clientes = rn.RN_Cargar_Todos_Cliente()
                          End Sub)
        Assert.Equal({"El cliente se Registro con Exito"}, msgs)
        Assert.Equal(CStr(7.5), puesto)
        Assert.Equal("0", enCero)
        ' The new customer is row 1 rather than 0: it is expected after the customer already in
        ' the fresh database.
        Assert.Equal(New Date(1990, 5, 17), clientes.Rows(1)("Fcha_Ncmnto"))
    End Sub

    <Fact>
    Public Sub Company_Row_Is_Updated_And_Read()
        TestDatabase.Reset()
        Dim rn As New RN_Empresa
        Dim dt As DataTable = Nothing
        Dim msgs = Ui.Run(Sub()
                              rn.Rn_Actualizar_empresa(New EN_Empresa With {.nombre_empre = "CYBER SOL", .ruc = "20123456789", .pais = "Perú", .celular = "987654321"})
                              dt = rn.Rn_Leer_Empresa()
                          End Sub)
        Assert.Equal({"Los Datos de la empresa se actualizo"}, msgs)
        Assert.True(BD_Empresa.Todo_bien)
        Dim row = Assert.Single(dt.Rows.Cast(Of DataRow))
        ' Exactly one company row exists, and the update has overwritten it with the four values
        ' given.
        Assert.Equal({"CYBER SOL", "20123456789", "987654321", "Perú"}, New String() {row("NOMBRE_CYBER"), row("NRO_RUC"), row("CELULAR"), row("PAIS")})
    End Sub

    <Fact>
    Public Sub A_Call_Without_Database_Shows_Its_Error_And_Returns_Nothing()
        TestDatabase.Reset()
        ' With the file gone, opening fails. The connection is built with FailIfMissing, so SQLite
        ' raises an error, surfaced as OleDbException, instead of creating an empty database.
        File.Delete(TestDatabase.DatabaseFile)
        Dim dt As DataTable = New DataTable
        Dim msgs = Ui.Run(Sub()
                              dt = New RN_Producto().RN_Leer_Productos()
                              ' BD_Cliente catches OleDbException only.
                              Call New RN_Cliente().RN_Actualizar_Impor_Acum_ACero("1")
                          End Sub)
        ' The failed read shows its error as a message and returns Nothing, replacing the empty
        ' DataTable set above.
        Assert.Null(dt)
        Assert.Equal(2, msgs.Count)
        Assert.All(msgs, Sub(t) Assert.StartsWith("Error : ", t))
        ' Neither failed call left a database file behind.
        Assert.False(File.Exists(TestDatabase.DatabaseFile))
    End Sub
End Class
