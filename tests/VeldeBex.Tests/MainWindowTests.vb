''' <summary>
''' Exercises the main window and the MDI child forms that its menu opens, each test starting from a
''' freshly reset database. Forms are shown and buttons clicked inside Ui.Run, so message boxes and
''' dialogs opened by a click are recorded and answered from its timer instead of blocking the test.
''' Results are checked through the RN_ business classes rather than read back from the forms.
''' MainWindowPcTests.Principal and Opcion supply the open main window and its menu items, and Abrir
''' ties a menu click to the child form it creates. Every test disposes what it opened in a Finally
''' or Using block, so no window carries over to the next test.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub Main_Window_Shows_The_Internet_Price_Of_Product_001()
        ' The program starts with Frm_Principal (My.Application's main form): its Load reads product
        ' 001's price per hour and shows it with the price per minute.
        TestDatabase.Reset()
        ' The price is stored before the window exists, because only its Load reads it.
        Dim internet As New Prj_Capa_Entidad.EN_Producto With {.Cod_Prodcto = "001", .Precio_venta = 2.4}
        Ui.Run(Sub() Call New Prj_Capa_Negocio.RN_Producto().RN_Actualizar_Precios(internet))

        Dim principal As New VeldeBex.Frm_Principal
        Try
            Ui.Run(Sub() principal.Show())
            Assert.Equal("2,4", Ui.Find(Of Label)(principal, "Lbl_Precioxhora").Text)
            ' 2.4 per hour divided by 60 gives 0.04 per minute, shown to three decimals. Both
            ' texts expect a comma as the decimal separator.
            Assert.Equal("0,040", Ui.Find(Of Label)(principal, "Lbl_Precio_xMinto").Text)
        Finally
            ' This runs in Finally so a failed assertion still closes the window.
            principal.Dispose()
        End Try
    End Sub

    ''' <summary>The MDI child form a menu item of the main window opens.</summary>
    Private Shared Function Abrir(Of T As Form)(ByVal p As VeldeBex.Frm_Principal, ByVal menu As String) As T
        ' The click runs inside Ui.Run, so any message box it raises is recorded and closed
        ' instead of blocking.
        Ui.Run(Sub() MainWindowPcTests.Opcion(p, menu).PerformClick())
        ' Single fails if the click opened no form of type T or left more than one open.
        Return p.MdiChildren.OfType(Of T)().Single()
    End Function

    <Fact>
    Public Sub Internet_Price_Settings_Save_The_Price_Of_Product_001()
        TestDatabase.Reset()
        Dim p = MainWindowPcTests.Principal()
        Try
            Dim f = Abrir(Of VeldeBex.Frm_Cambiar_costo_Internet)(p, "Bt_ConfiguracionSistema")
            ' The comma decimal matches the separator the form expects, as in the other amounts
            ' typed here.
            Ui.Find(Of TextBox)(f, "Txt_HoraPc").Text = "3,5"
            ' Calcular fills the stock of hours, which Guardar asks for.
            Ui.Find(Of Button)(f, "Btn_Calcular").PerformClick()
            ' Ui.Run returns the message texts in the order the boxes opened, so the first one
            ' belongs to the product update.
            Dim msgs = Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())

            ' The CyberName.txt write that follows it fails on the key left out of the sources.
            Assert.Equal("El Producto fue Actualizado con Exito", msgs.First())
            Dim internet As DataTable = Nothing
            Ui.Run(Sub() internet = New Prj_Capa_Negocio.RN_Producto().RN_Leer_Productos_xCodigo("001"))
            ' Reading the product back through RN_Producto proves the new price was stored, not
            ' only shown.
            Assert.Equal(3.5, CDbl(internet.Rows(0)("PRE_VENTA")))
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Customer_Maintenance_Saves_A_Customer_Then_Edits_It()
        TestDatabase.Reset()
        Dim p = MainWindowPcTests.Principal()
        Try
            Dim f = Abrir(Of VeldeBex.Frm_Reg_Cliente)(p, "Bt_MantenimientoCliente")
            Ui.Find(Of Button)(f, "Btn_Nuevo").PerformClick()
            Ui.Find(Of Button)(f, "Btn_Generar").PerformClick()
            ' The id shown after Generar is kept so the same customer can be found in the list and
            ' in the table.
            Dim id As String = Ui.Find(Of TextBox)(f, "Txt_Id_Cliente").Text
            Ui.Find(Of TextBox)(f, "Txt_Nombre").Text = "ANA PEREZ"
            Ui.Find(Of TextBox)(f, "Txt_dni").Text = "12345678"
            Ui.Find(Of TextBox)(f, "Txt_Vale").Text = "0"
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())
            ' Picked from the list, renamed and saved again.
            Ui.Find(Of ListView)(f, "Lsv_Cliente").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = id).Selected = True
            Ui.Find(Of TextBox)(f, "Txt_Nombre").Text = "ANA PEREZ ROJAS"
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())

            Dim clientes As DataTable = Nothing
            Ui.Run(Sub() clientes = New Prj_Capa_Negocio.RN_Cliente().RN_Cargar_Todos_Cliente())
            ' Single also proves the second save updated the row instead of inserting another
            ' customer with the same id.
            Dim fila As DataRow = clientes.Rows.Cast(Of DataRow).Single(Function(r) r("Id_Cliente") = id)
            Assert.Equal({"ANA PEREZ ROJAS", "12345678"}, {CStr(fila("Nombre_Completo")), CStr(fila("DNI"))})
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Cash_Operation_Saves_Its_Movement_For_Today()
        TestDatabase.Reset()
        Dim p = MainWindowPcTests.Principal()
        Try
            Dim f = Abrir(Of VeldeBex.Frm_Operacion_caja)(p, "Bt_OperacionEnCaja")
            Ui.Find(Of Button)(f, "Btn_Nuevo").PerformClick()
            ' Nuevo fills in the movement code, which must come back unchanged from the table.
            Dim codigo As String = Ui.Find(Of TextBox)(f, "Txt_codigo").Text
            ' SelectedItem only takes effect if the text equals one of the combo's items.
            Ui.Find(Of ComboBox)(f, "Cbo_TipoCaja").SelectedItem = "Egreso"
            Ui.Find(Of ComboBox)(f, "Cbo_TipoPago").SelectedItem = "Efectivo"
            Ui.Find(Of TextBox)(f, "Txt_Porconcepto").Text = "Pago de luz"
            Ui.Find(Of TextBox)(f, "Txt_DePara").Text = "ANA"
            Ui.Find(Of TextBox)(f, "Txt_Nro_Docu").Text = "F-001"
            Ui.Find(Of TextBox)(f, "Txt_totalCaja").Text = "12,5"
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())

            Dim movimientos As DataTable = Nothing
            Ui.Run(Sub() movimientos = New Prj_Capa_Negocio.RN_Caja().RN_Leer_Todos_MovimientoCaja())
            ' After Reset this movement is the only one, so Single finds exactly one row.
            Dim caja As DataRow = movimientos.Rows.Cast(Of DataRow).Single()
            Assert.Equal({codigo, "Egreso", "Efectivo", "Pago de luz", "F-001", "12,5"},
                         {"COD_CAJA", "TIPO_CAJA", "TIPO_PAGO", "CONCEPTO", "NRO_PEDIDO", "TOTAL_CJA"}.Select(Function(c) CStr(caja(c))))
            ' Today's date is stored even though no date was entered on the form.
            Assert.Equal(Date.Today, CDate(caja("FECHA_IN")))
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Register_Opened_From_The_Menu_Is_Open_For_Today()
        TestDatabase.Reset()
        Dim p = MainWindowPcTests.Principal()
        Try
            ' The click opens Frm_Inicio_Caja as a modal dialog. The callback fills in the opening
            ' amount, and BeginInvoke delays the Aceptar click until the tick handler returns, so
            ' the click runs inside the dialog's own loop. Returning True hands each form to the
            ' callback only once.
            Ui.Run(Sub() MainWindowPcTests.Opcion(p, "Bt_Iniciar_Caja").PerformClick(),
                   Function(f)
                       If TypeOf f Is VeldeBex.Frm_Inicio_Caja Then
                           Ui.Find(Of TextBox)(f, "Txt_inicioCaja").Text = "50"
                           f.BeginInvoke(Sub() Ui.Find(Of Button)(f, "Btn_Aceptar").PerformClick())
                       End If
                       Return True
                   End Function)

            Dim hoy As DataTable = Nothing
            ' The day is passed as text in day/month/year form.
            Ui.Run(Sub() hoy = New Prj_Capa_Negocio.RN_Cierre_Caja().RN_Listar_CierreCaja_deHoy(Date.Today.ToString("dd/MM/yyyy")))
            Dim fila As DataRow = hoy.Rows.Cast(Of DataRow).Single()
            Assert.Equal({"Abierto", "50"}, {CStr(fila("Estado_Caja")), CStr(fila("Apertura_Caja"))})
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Register_Closing_Takes_The_Vouchers_Off_The_Cash_Of_The_Day()
        TestDatabase.Reset()
        Dim hoy As String = Date.Today.ToString("dd/MM/yyyy")
        Ui.Run(Sub()
                   ' Each array holds the code, cash type, payment type and amount, with the code
                   ' reused as the order number.
                   For Each m In {({"CJ-1", "Ingreso", "Efectivo", 150}), ({"CJ-2", "Egreso", "Vale", 200})}
                       Call New Prj_Capa_Negocio.RN_Caja().RN_Agregar_Caja(New Prj_Capa_Entidad.EN_Caja With {.Cod_Caja = m(0), .Fecha_caja = hoy,
                           .Tipo_CAja = m(1), .Tipo_Pago = m(2), .Concepto = "Venta al publico", .De_Para = "ANA", .Nro_Pedido = m(0), .Total_Caja = m(3), .Id_Usu = "1"})
                   Next
               End Sub)
        ' Behind the licence gate the menu shows the promotion instead, so the form is opened directly.
        Using f As New VeldeBex.Frm_Cierre_Caja
            Ui.Run(Sub() f.Show())
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Buscar").PerformClick())
            ' More in vouchers than in cash: the day's sale is negative.
            Assert.Equal({"150,00", "200,00", "-50,00"}, {"Txt_Efectivo", "Txt_Egreso", "Txt_Total_Venta"}.Select(Function(c) Ui.Find(Of TextBox)(f, c).Text))
        End Using
    End Sub
End Class
