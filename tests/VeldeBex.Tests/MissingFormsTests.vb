''' <summary>
''' The six forms the program opens: each through the code that opens it (the ones behind the licence
''' gate, Systema_Activado False, opened directly as their callers would), on data entered through the
''' RN_ layer into a fresh database.
''' </summary>
Public Class MissingFormsTests

    ''' <summary>
    ''' Each movement is an array of code, date text, cash type and amount. Payment, concept and
    ''' counterpart are fixed, and the code doubles as the order number. The inserts run inside
    ''' Ui.Run so a message box from RN_Agregar_Caja cannot block the test.
    ''' </summary>
    Private Shared Sub Agregar_Caja(ByVal ParamArray movimientos()() As Object)
        Ui.Run(Sub()
                   For Each m In movimientos
                       Call New RN_Caja().RN_Agregar_Caja(New EN_Caja With {.Cod_Caja = m(0), .Fecha_caja = m(1), .Tipo_CAja = m(2),
                           .Tipo_Pago = "Efectivo", .Concepto = "Venta al publico", .De_Para = "ANA", .Nro_Pedido = m(0),
                           .Total_Caja = m(3), .Id_Usu = "1"})
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub About_Activate_Shows_The_Notice_Of_The_Activated_Version_And_Closes()
        ' ShowDialog blocks until the form closes, so everything the test does to it happens in
        ' the onForm callback.
        Dim acerca As New VeldeBex.Frm_Acerca
        Dim promocion As Form = Nothing
        Dim aviso As String = Nothing
        ' This flag makes sure the key is typed and Activar is clicked only once. The callback
        ' returns False for the form, so it keeps being offered on every tick.
        Dim pulsado As Boolean = False
        Try
            Ui.Run(Sub() acerca.ShowDialog(),
                   Function(f)
                       If TypeOf f Is VeldeBex.Frm_Promocion Then
                           ' The promotion form is kept so the test can later check that it is
                           ' hidden.
                           promocion = f
                           aviso = Ui.Find(Of Label)(f, "Lbl_Mensaje").Text
                           ' Returning True keeps this form from being handed to the callback
                           ' again.
                           Ui.Find(Of Button)(f, "Btn_Aceptar").PerformClick()
                           Return True
                       End If
                       If f Is acerca AndAlso Not pulsado Then
                           ' Activar is enabled once a key longer than six characters is typed.
                           pulsado = True
                           Ui.Find(Of TextBox)(f, "txt_Calve_Activacion").Text = "1234-5678"
                           ' BeginInvoke lets the tick handler return before Activar's code runs,
                           ' along with any dialog that code opens.
                           f.BeginInvoke(Sub() Ui.Find(Of Button)(f, "Btn_Activar").PerformClick())
                       ElseIf f Is acerca AndAlso promocion IsNot Nothing AndAlso Not promocion.Visible Then
                           f.Close()
                           Return True
                       End If
                       ' Returning False keeps the form out of Ui.Run's busy set, so later ticks
                       ' can offer it again.
                       Return False
                   End Function)
        Finally
            acerca.Dispose()
        End Try
        Assert.Contains("versión activada", aviso)
        Assert.False(promocion.Visible)
    End Sub

    <Fact>
    Public Sub Cash_Filter_By_Dates_Lists_The_Range_Chosen_And_A_Cancel_Changes_Nothing()
        TestDatabase.Reset()
        ' The picked range covers the first two movements and ends before the third.
        Agregar_Caja({"CJ-1", "10/03/2026", "Ingreso", 15.5}, {"CJ-2", "12/03/2026", "Egreso", 4}, {"CJ-3", "20/03/2026", "Ingreso", 100})
        Dim movimiento As New VeldeBex.Frm_Ver_Movimiento
        Try
            Ui.Run(Sub() movimiento.Show())
            ' The filter item is looked up by name in the form's context menu and reused for both
            ' openings.
            Dim filtrar As ToolStripItem = movimiento.ContextMenuStrip.Items("BT_FiltrarMovimientoXFecha")
            Ui.Run(Sub() filtrar.PerformClick(),
                   Function(f)
                       If TypeOf f Is VeldeBex.Frm_Caja_Fecha Then
                           Ui.Find(Of DateTimePicker)(f, "dtp_fecha1").Value = New Date(2026, 3, 9)
                           Ui.Find(Of DateTimePicker)(f, "Dtp_fecha2").Value = New Date(2026, 3, 15)
                           ' Aceptar is clicked straight from the tick, after both pickers are
                           ' set.
                           Ui.Find(Of Button)(f, "Btn_Aceptar").PerformClick()
                       End If
                       Return True
                   End Function)
            ' The grid's DataSource is the DataTable the filter loaded.
            Dim lista As DataTable = Ui.Find(Of DataGridView)(movimiento, "dgv_data").DataSource
            Assert.Equal({"CJ-1", "CJ-2"}, lista.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COD_CAJA"))))

            ' Shown again (the same instance, Tag still "A") and closed without accepting: the caller
            ' takes none of the dates now in the dialog.
            Ui.Run(Sub() filtrar.PerformClick(),
                   Function(f)
                       If TypeOf f Is VeldeBex.Frm_Caja_Fecha Then
                           Ui.Find(Of DateTimePicker)(f, "dtp_fecha1").Value = New Date(2026, 3, 1)
                           Ui.Find(Of Button)(f, "Btn_Cerrar").PerformClick()
                       End If
                       Return True
                   End Function)
            ' dtp_fecha still holds the start of the accepted range, not the value typed before
            ' Cerrar.
            Assert.Equal(New Date(2026, 3, 9), Ui.Find(Of DateTimePicker)(movimiento, "dtp_fecha").Value.Date)
        Finally
            movimiento.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Cash_Report_Shows_The_Range_Or_The_Day_With_Its_Total()
        TestDatabase.Reset()
        Agregar_Caja({"CJ-1", "10/03/2026", "Ingreso", 15.5}, {"CJ-2", "12/03/2026", "Egreso", 4}, {"CJ-3", "20/03/2026", "Ingreso", 100})
        Dim visor As New VeldeBex.Frm_visor_Caja
        Dim codigos As IEnumerable(Of String) = Nothing, total As String = Nothing
        ' One callback serves both reports. It copies the codes with ToList and reads the total
        ' before closing the form, so ShowDialog returns.
        Dim leer As Func(Of Form, Boolean) =
                   Function(f As Form)
                       If TypeOf f Is VeldeBex.Frm_visor_Caja Then
                           Dim dt As DataTable = Ui.Find(Of DataGridView)(f, "dgv_data").DataSource
                           codigos = dt.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("COD_CAJA"))).ToList()
                           total = Ui.Find(Of Label)(f, "Lbl_Total").Text
                           f.Close()
                       End If
                       Return True
                   End Function
        Try
            ' As Frm_Principal's range report sets them: the pickers' Value.
            visor.Fecha1 = New Date(2026, 3, 9)
            visor.Fecha2 = New Date(2026, 3, 15)
            visor._Consulta = VeldeBex.Frm_visor_Caja.xListaReportes.Reporte_Caja_Mensual
            Ui.Run(Sub() visor.ShowDialog(), leer)
            Assert.Equal({"CJ-1", "CJ-2"}, codigos)
            ' Worked: 15.5 in minus 4 out gives 11.50, so an Egreso is subtracted from the total.
            Assert.Equal("11,50", total)

            ' As the daily report sets it: the picker's Short-format text.
            visor.Fecha1 = "20/03/2026"
            visor._Consulta = VeldeBex.Frm_visor_Caja.xListaReportes.Reporte_caja_Diario
            Ui.Run(Sub() visor.ShowDialog(), leer)
            Assert.Equal({"CJ-3"}, codigos)
            ' Only the third movement falls on that day, so its 100 is the whole total.
            Assert.Equal("100,00", total)
        Finally
            visor.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Ticket_Shows_The_Company_The_Order_Lines_And_Total()
        TestDatabase.Reset()
        Ui.Run(Sub()
                   Call New RN_Empresa().Rn_Actualizar_empresa(New EN_Empresa With {.nombre_empre = "CYBER LA ESQUINA", .ruc = "20123456789",
                                                                                    .celular = "987654321", .pais = "Peru"})
                   Call New RN_Producto().RN_Registrar_Producto(New EN_Producto With {.Cod_Prodcto = "PR-1", .Nombre_Prodcto = "GASEOSA",
                                                                                      .Precio_venta = 2.5, .Imagen = ""})
                   Dim rn As New RN_Pedido
                   ' The order total of 6 equals the sum of the two line amounts added below.
                   rn.RN_Agregar_Pedido(New EN_Pedido With {.Id_Ped = "PE-7", .Id_Cliente = "1", .Hora_Ingreso = "10:15:00",
                                                            .Fecha_Ped = "10/03/2026", .Total_Ped = 6, .Id_Usu = "1"})
                   ' Worked: 2 units at 2.5 give an amount of 5.
                   rn.RN_Agregar_Items_Detalle(New EN_Detalle_Pedido With {.Cod_Pedido = "PE-7", .Cod_Prodcto = "PR-1", .Nombre_Pc = "Otros",
                                                                           .Precio = 2.5, .Cantidad = 2, .Importe = 5, .Estado = "Cancelado"})
                   ' Product 001 comes from the schema that Reset loads, and the ticket names it
                   ' INTERNET.
                   rn.RN_Agregar_Items_Detalle(New EN_Detalle_Pedido With {.Cod_Pedido = "PE-7", .Cod_Prodcto = "001", .Nombre_Pc = "Uno",
                                                                           .Precio = 1, .Cantidad = 1, .Importe = 1, .Estado = "Cancelado"})
               End Sub)
        Dim ticket As New VeldeBex.Frm_visor_ticket
        Dim empresa As String = Nothing, lineas As List(Of String) = Nothing, total As String = Nothing
        Try
            ' As Frm_Emitir_Ticket and Frm_Ver_Consumo open it after a charge.
            ticket.Tag = "PE-7"
            ticket._Listas = VeldeBex.Frm_visor_ticket.xLista_Report.Imprimir_ticket
            Ui.Run(Sub() ticket.ShowDialog(),
                   Function(f)
                       If Not TypeOf f Is VeldeBex.Frm_visor_ticket Then Return True
                       empresa = Ui.Find(Of Label)(f, "Lbl_Empresa").Text
                       ' Each line is the item's text followed by its fourth column, the line
                       ' amount.
                       lineas = Ui.Find(Of ListView)(f, "Lsv_Ticket").Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(3).Text).ToList()
                       total = Ui.Find(Of Label)(f, "Lbl_total").Text
                       f.Close()
                       Return True
                   End Function)
        Finally
            ticket.Dispose()
        End Try
        Assert.Equal("CYBER LA ESQUINA", empresa)
        Assert.Equal({"GASEOSA 5,00", "INTERNET 1,00"}, lineas)
        ' Worked: 5 + 1 gives 6, which also equals the stored order total.
        Assert.Equal("6,00", total)
    End Sub

    <Fact>
    Public Sub Quick_Customer_From_The_Consumption_Screen_Is_Saved_And_Listed()
        TestDatabase.Reset()
        Dim consumo As New VeldeBex.Frm_Ver_Consumo
        Try
            Ui.Run(Sub() consumo.Show())
            ' The button opens Frm_Cliente. The callback fills in the name and DNI, and
            ' BeginInvoke delays Guardar until the tick handler returns.
            Dim msgs = Ui.Run(Sub() Ui.Find(Of Button)(consumo, "Btn_Agregar_Cliente").PerformClick(),
                              Function(f)
                                  If TypeOf f Is VeldeBex.Frm_Cliente Then
                                      Ui.Find(Of TextBox)(f, "Txt_Nombre").Text = "ROSA QUISPE"
                                      Ui.Find(Of TextBox)(f, "Txt_dni").Text = "40102030"
                                      f.BeginInvoke(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())
                                  End If
                                  Return True
                              End Function)
            ' Exactly one message box, the success notice, opened during the whole exchange.
            Assert.Equal({"El cliente se Registro con Exito"}, msgs)
            ' The customer combo is bound to a table that is reloaded after the save, so the new
            ' customer appears in it.
            Dim clientes As DataTable = Ui.Find(Of ComboBox)(consumo, "Cbo_Cliente").DataSource
            Dim nuevo = clientes.Rows.Cast(Of DataRow).Single(Function(r) r("Nombre_Completo") = "ROSA QUISPE")
            ' The form generates the id as C- followed by four digits.
            Assert.Matches("^C-[0-9]{4}$", CStr(nuevo("Id_Cliente")))
            Assert.Equal("40102030", nuevo("DNI"))
        Finally
            consumo.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Messages_Writes_To_The_Chosen_Pc_And_Replies_To_The_Pc_That_Wrote()
        TestDatabase.Reset()
        Dim principal As New VeldeBex.Frm_Principal
        Try
            Ui.Run(Sub() principal.Show())
            Ui.Find(Of Button)(principal, "Btn_Mensaje").PerformClick()
            ' The chat opens without a modal loop, so it is found among the open forms instead of
            ' through a callback.
            Dim chat As Form = Application.OpenForms.OfType(Of VeldeBex.Frm_Enviar_Mensaje).Single()
            Assert.Equal("0", Ui.Find(Of Label)(chat, "lbl_Nro_Msm").Text)
            Ui.Find(Of ComboBox)(chat, "cbo_nros_Pc").Text = "Tres"
            Ui.Find(Of TextBox)(chat, "Txt_Mensaje").Text = "Le quedan 5 minutos"
            Ui.Find(Of Button)(chat, "btn_Enviar").PerformClick()
            ' The message lands in a file named after the chosen PC. TrimEnd drops the line break
            ' written after the text.
            Assert.Equal("Le quedan 5 minutos", File.ReadAllText("C:/Users/Public/VeldeBex/PcTres.txt").TrimEnd())

            ' What leerMensaje_cliente leaves when PC Dos writes "hola[Dos" and a line break.
            Ui.Find(Of Label)(chat, "lbl_Num_PC").Text = "Dos" & vbCrLf
            ' The reply box is on the second tab.
            Ui.Find(Of TabControl)(chat, "TabControl1").SelectedIndex = 1
            Ui.Find(Of TextBox)(chat, "Txt_Respuesta").Text = "Enseguida"
            Ui.Find(Of Button)(chat, "btn_Responder").PerformClick()
            ' The file is named without the line break that the label carries, so the name is
            ' trimmed before use.
            Assert.Equal("Enseguida", File.ReadAllText("C:/Users/Public/VeldeBex/PcDos.txt").TrimEnd())
            ' The chat is closed before the main window is disposed in Finally.
            chat.Close()
        Finally
            principal.Dispose()
        End Try
    End Sub
End Class
