''' <summary>
''' The PC jobs of the main window, through its buttons and boxes: start, pause and resume, an extra
''' product, the consumption view and its cash charge, annulment, the status poll and expiry, and the
''' commands of the PC dialogs (lock, unlock, shut down, restart, log off).
''' </summary>
Public Class MainWindowPcTests

    ''' <summary>
    ''' The form's controls, timers and menu items, and protected raisers such as OnKeyDown and
    ''' OnTick, are non-public instance members. They are reached through reflection with these
    ''' flags.
    ''' </summary>
    Private Const Privado As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>
    ''' The main window the other forms reach (My.Forms' Frm_Principal, as the program's main form
    ''' is), shown.
    ''' </summary>
    Friend Shared Function Principal() As VeldeBex.Frm_Principal
        ' My.MyProject is Friend to the program, so its Forms property is read by reflection. This
        ' yields the default instance that code in other forms reaches as Frm_Principal.
        Dim proyecto As Type = GetType(VeldeBex.Frm_Principal).Assembly.GetType("VeldeBex.My.MyProject")
        Dim formularios As Object = proyecto.GetProperty("Forms", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
        Dim p As VeldeBex.Frm_Principal = formularios.GetType().GetProperty("Frm_Principal").GetValue(formularios)
        ' The window is shown inside Ui.Run so that a message box raised while it loads is closed
        ' and recorded instead of blocking the test.
        Ui.Run(Sub() p.Show())
        Return p
    End Function

    ''' <summary>Clicks a button of the window; a message box it opens is closed.</summary>
    Private Shared Sub Pulsar(ByVal p As Form, ByVal boton As String)
        Ui.Run(Sub() Ui.Find(Of Button)(p, boton).PerformClick())
    End Sub

    Private Shared Sub Iniciar(ByVal p As Form, ByVal pc As String, ByVal caja As String, ByVal minutos As String)
        ' The minutes are set as the box's text before the start click, as if the operator had
        ' typed them.
        Ui.Find(Of ComboBox)(p, caja).Text = minutos
        Pulsar(p, "Btn_startpc" & pc)
    End Sub

    ''' <summary>The PC's order as Frm_Ver_Consumo reads it, with its lines.</summary>
    Private Shared Function Pedido(ByVal p As Form, ByVal pc As String) As DataRow()
        Dim tabla As DataTable = Nothing
        ' The order id shown in the PC's label is the key; BD_Leer_Pedido_por_ID returns one row
        ' per line of that order.
        Ui.Run(Sub() tabla = New Prj_Capa_Negocio.RN_Pedido().BD_Leer_Pedido_por_ID(Ui.Find(Of Label)(p, "Lbl_idreg_pc" & pc).Text))
        Return tabla.Rows.Cast(Of DataRow).ToArray()
    End Function

    <Fact>
    Public Sub Pc1_Picked_Amount_Starts_At_The_Clock_Time_And_Saves_The_Order()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            Dim reloj As Label = Ui.Find(Of Label)(p, "Lbl_reloj_sys")
            ' Waits up to five seconds for the clock label to leave its designer text "Label1".
            ' Messages are pumped so the window's timer can tick.
            Dim hasta As Date = Now.AddSeconds(5)
            Ui.Run(Sub()
                       While reloj.Text = "Label1" AndAlso Now < hasta
                           Application.DoEvents()
                           Threading.Thread.Sleep(20)
                       End While
                   End Sub)
            ' The label must show a full hh:mm:ss time before it serves as the expected start
            ' time.
            Assert.Matches("^[0-2][0-9]:[0-5][0-9]:[0-5][0-9]$", reloj.Text)

            Dim cantidad As ComboBox = Ui.Find(Of ComboBox)(p, "cantidad1")
            ' "Media hora" is picked from the list, so the saved line's amount must be 30.
            cantidad.SelectedIndex = cantidad.FindStringExact("Media hora")
            ' The clock text is taken right before the click; the start label and the order's
            ' HORA_INGRESO must both equal it.
            Dim hora As String = reloj.Text
            Pulsar(p, "Btn_startpc1")

            Assert.Equal(hora, Ui.Find(Of Label)(p, "Lbl_HI_pc1").Text)
            Dim fila As DataRow = Pedido(p, "1").Single()
            Assert.Equal(hora, CStr(fila("HORA_INGRESO")))
            Assert.Equal(Date.Today, CDate(fila("FECHA_PED")).Date)
            Assert.Equal({"Uno", "30"}, {CStr(fila("NOMBRE_PC")), CStr(fila("CANTIDAD"))})
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc2_Typed_Amount_And_Enter_Starts_Pc2()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            Dim cantidad As ComboBox = Ui.Find(Of ComboBox)(p, "cantidad2")
            cantidad.Text = "20"
            ' An Enter key press is simulated by calling the protected OnKeyDown, which raises the
            ' box's KeyDown as a real key would.
            Ui.Run(Sub() GetType(Control).GetMethod("OnKeyDown", Privado).Invoke(cantidad, {New KeyEventArgs(Keys.Enter)}))

            Dim fila As DataRow = Pedido(p, "2").Single()
            Assert.Equal({"Dos", "20"}, {CStr(fila("NOMBRE_PC")), CStr(fila("CANTIDAD"))})
            ' Starting writes the minutes into PC two's client file, which must then hold "20".
            Assert.Equal("20", File.ReadAllText("C:/Users/Public/VeldeBex/TimeDos.txt").TrimEnd())
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc4_Paused_Resumes_Without_Charging_Again()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            ' Stop on the PC before it runs does nothing: the start after it is a new session.
            Ui.Find(Of ComboBox)(p, "Cantidad4").Text = "10"
            Pulsar(p, "Btn_Stoppc4")
            Iniciar(p, "4", "Cantidad4", "10")
            ' After a real start, Stop writes "Stop" into PcCuatro.txt.
            Pulsar(p, "Btn_Stoppc4")
            Assert.Equal("Stop", File.ReadAllText("C:/Users/Public/VeldeBex/PcCuatro.txt").TrimEnd())
            ' Start on a paused PC resumes it: the file gets "RestarTime" and the order keeps its
            ' single line, with no second charge.
            Pulsar(p, "Btn_startpc4")

            Assert.Equal("RestarTime", File.ReadAllText("C:/Users/Public/VeldeBex/PcCuatro.txt").TrimEnd())
            Assert.Equal(1, Pedido(p, "4").Length)
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc1_Extra_Product_Is_Added_To_Its_Open_Order()
        TestDatabase.Reset()
        ' Product "002" costs 2.5 a unit, so the 2 units chosen below come to 2 × 2.5 = 5 in the
        ' extra line.
        Ui.Run(Sub() Call New Prj_Capa_Negocio.RN_Producto().RN_Registrar_Producto(New EN_Producto With {
            .Cod_Prodcto = "002", .Nombre_Prodcto = "GASEOSA", .Precio_compra = 1, .Precio_venta = 2.5, .Cant_xEmpq = 1, .Stock_Actual = 20, .Imagen = ""}))
        Dim p = Principal()
        Try
            Iniciar(p, "1", "cantidad1", "15")
            Dim pedidoVisto As String = Nothing, pcVisto As String = Nothing
            ' The callback receives each form opened during the click; only Frm_Add_Masdetalle is
            ' filled in.
            Dim msgs = Ui.Run(Sub() Ui.Find(Of Button)(p, "Btn_MasIngresopc1").PerformClick(),
                              Function(f)
                                  If TypeOf f Is VeldeBex.Frm_Add_Masdetalle Then
                                      ' The dialog must show the PC's open order id and the PC's
                                      ' name, "Uno".
                                      pedidoVisto = Ui.Find(Of TextBox)(f, "Txt_CodEdit").Text
                                      pcVisto = Ui.Find(Of Label)(f, "lbl_nompc").Text
                                      ' The quantity typed before the product: the product's price
                                      ' still makes the amount.
                                      Ui.Find(Of TextBox)(f, "Txt_cantidad").Text = "2"
                                      ' The product is chosen by SelectedValue, which is the
                                      ' product code, not by its text.
                                      Ui.Find(Of ComboBox)(f, "Cbo_producto").SelectedValue = "002"
                                      Ui.Find(Of TextBox)(f, "Txt_cantidad").Text = "2"
                                      Ui.Find(Of ComboBox)(f, "Cbo_Estado").Text = "Pendiente"
                                      ' Saving is queued with BeginInvoke so that it runs after
                                      ' this callback returns, on the dialog's message loop. A
                                      ' dialog still visible after saving is closed.
                                      f.BeginInvoke(Sub()
                                                        Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick()
                                                        If f.Visible Then f.Close()
                                                    End Sub)
                                  End If
                                  Return True
                              End Function)

            Assert.Equal({Ui.Find(Of Label)(p, "Lbl_idreg_pc1").Text, "Uno"}, {pedidoVisto, pcVisto})
            Assert.Equal({"El Consumo extra del usuario se ha Registrado Satisfactoriamente en su Cuenta"}, msgs)
            ' The extra line is the order row for product "002"; the time line of product "001"
            ' stays beside it.
            Dim extra As DataRow = Pedido(p, "1").Single(Function(r) r("CODPROD") = "002")
            Assert.Equal({"Uno", "2", "5"}, {CStr(extra("NOMBRE_PC")), CStr(extra("CANTIDAD")), CStr(extra("IMPORTE"))})
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc1_Consumption_Charged_In_Cash_Frees_The_Pc_And_Saves_The_Cash_Movement()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            Iniciar(p, "1", "cantidad1", "15")
            Dim id As String = Ui.Find(Of Label)(p, "Lbl_idreg_pc1").Text
            ' The order is a customer's who is not the first of the list; the charge keeps them.
            Dim cabecera As DataRow = Pedido(p, "1").First()
            ' Customer "2" is added and set on the order before the charge. The charge must then
            ' carry that customer, not the first one.
            Ui.Run(Sub()
                       Call New Prj_Capa_Negocio.RN_Cliente().RN_Ingresar_Clientes(New Prj_Capa_Entidad.EN_Cliente With {
                           .Id_Cliente = "2", .Nombre_Cliente = "ANA TORRES", .Dni = "", .Direccion = "", .Telefono = "", .Email = "", .Fecha_Naci = Date.Today})
                       Call New Prj_Capa_Negocio.RN_Pedido().RN_Modificar_Pedido(New Prj_Capa_Entidad.EN_Pedido With {
                           .Id_Ped = id, .Id_Cliente = "2", .Total_Ped = cabecera("TOTAL_PED"), .Estado_Ped = cabecera("ESTADO_PED")})
                   End Sub)
            ' The operator ticks "Cancelado" during the session; freeing the PC must untick it.
            Ui.Find(Of CheckBox)(p, "chk_canldopc1").Checked = True
            Dim visto As String = Nothing
            ' The charge opens a chain of forms: the consumption view, the payment dialog and a
            ' ticket. Frm_Filtro_Smart is passed over.
            Ui.Run(Sub() Ui.Find(Of Button)(p, "Btn_VerConsumopc1").PerformClick(),
                   Function(f)
                       If TypeOf f Is VeldeBex.Frm_Ver_Consumo Then
                           ' Records the order id, the PC name and the number of listed lines;
                           ' only the time line exists, so the count is 1.
                           visto = Ui.Find(Of Label)(f, "Lbl_Cod").Text & " " & Ui.Find(Of Label)(f, "lbl_nroPc").Text & " " &
                                   Ui.Find(Of ListView)(f, "Lsv_detalle").Items.Count
                           ' A charge closes the window; one that fails leaves it open: closed here.
                           f.BeginInvoke(Sub()
                                             Ui.Find(Of Button)(f, "Btn_Cobrar").PerformClick()
                                             If f.Visible Then f.Close()
                                         End Sub)
                       ElseIf TypeOf f Is VeldeBex.Frm_tipo_Pago Then
                           ' The payment dialog is accepted without changing the payment type; the
                           ' movement checked below is "Efectivo".
                           f.BeginInvoke(Sub() Ui.Find(Of Button)(f, "Btn_Cobrar").PerformClick())
                       ElseIf Not TypeOf f Is VeldeBex.Frm_Filtro_Smart Then
                           ' The ticket, once a message it shows is answered.
                           If Application.OpenForms.Cast(Of Form).Any(Function(x) x.GetType().Name = "MessageBoxForm") Then Return False
                           ' While a message box is still open, the callback returns False above
                           ' without closing the ticket; once none is open, the ticket is closed
                           ' here.
                           f.Close()
                       End If
                       Return True
                   End Function)

            Assert.Equal(id & " Uno 1", visto)
            Dim movimientos As DataTable = Nothing
            Ui.Run(Sub() movimientos = New Prj_Capa_Negocio.RN_Caja().RN_Leer_Todos_MovimientoCaja())
            ' The charge must have written exactly one movement. Its total is 15 × 0,017 = 0,255,
            ' which appears as "0,26" with the comma as decimal separator.
            Dim caja As DataRow = movimientos.Rows.Cast(Of DataRow).Single()
            ' 15 minutes at 0,017 a minute (product 001 at 1 an hour).
            Assert.Equal({"Ingreso", "Efectivo", id, "0,26"}, {CStr(caja("TIPO_CAJA")), CStr(caja("TIPO_PAGO")), CStr(caja("NRO_PEDIDO")), CStr(caja("TOTAL_CJA"))})
            Dim cobrado As DataTable = Nothing
            Ui.Run(Sub() cobrado = New Prj_Capa_Negocio.RN_Pedido().BD_Leer_Pedido_por_ID(id))
            ' Both the movement's DE_PARA and the re-read order name "ANA TORRES", so the charge
            ' kept the customer set above.
            Assert.Equal({"ANA TORRES", "ANA TORRES"}, {CStr(caja("DE_PARA")), CStr(cobrado.Rows(0)("Nombre_Completo"))})
            ' band1 back at 0, an empty minutes box and a cleared check box all mean PC one is
            ' free again.
            Assert.Equal(0, p.band1)
            Assert.Equal("", Ui.Find(Of ComboBox)(p, "cantidad1").Text)
            Assert.False(Ui.Find(Of CheckBox)(p, "chk_canldopc1").Checked)
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub A_Pc_With_No_Open_Order_Gets_The_Message_Instead_Of_A_Window()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            Dim abiertos As New List(Of Form)
            Ui.Run(Sub()
                       ' Both buttons are clicked for PC three, which has no session started.
                       Ui.Find(Of Button)(p, "Btn_VerConsumopc3").PerformClick()
                       Ui.Find(Of Button)(p, "Btn_MasIngresopc3").PerformClick()
                   End Sub,
                   Function(f)
                       abiertos.Add(f)
                       Return True
                   End Function)

            ' Neither click opened a form; the refusal appears in the label Lbl_Msm_1 instead.
            Assert.Empty(abiertos)
            Assert.Equal("La Cabina [03] no tiene un Pedido Abierto", Ui.Find(Of Label)(p, "Lbl_Msm_1").Text.Trim())
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc15_Annulled_Is_Freed_And_Told_To_Cancel()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            ' PCs 6 to 16 stay disabled behind the licence; the panel is opened directly.
            Ui.Find(Of Panel)(p, "Panelpc15").Enabled = True
            Iniciar(p, "15", "Cantidad15", "10")
            ' band15 is 1 while the session runs.
            Assert.Equal(1, p.band15)
            ' Annulling clears band15, the minutes box and the start label, and writes "Cancel" to
            ' the client file.
            Pulsar(p, "Btn_Anulrpc15")

            Assert.Equal(0, p.band15)
            Assert.Equal({"", "00:00:00"}, {Ui.Find(Of ComboBox)(p, "Cantidad15").Text, Ui.Find(Of Label)(p, "Lbl_HI_pc15").Text})
            Assert.Equal("Cancel", File.ReadAllText("C:/Users/Public/VeldeBex/PcQuince.txt").TrimEnd())
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Status_Poll_Of_The_Client_Files_Runs_Without_A_Message()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            ' The poll reads the client status files; with no PC running, it must not raise a
            ' single message box.
            Assert.Empty(Ui.Run(Sub() p.Leer_Status_Pc()))
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc2_Expired_Can_Be_Paused_In_Its_Next_Session()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            Iniciar(p, "2", "cantidad2", "2")
            ' Timer2 is a non-public property of the form, read by reflection so its ticks can be
            ' driven directly.
            Dim reloj2 As Timer = GetType(VeldeBex.Frm_Principal).GetProperty("Timer2", Privado).GetValue(p)
            Ui.Run(Sub()
                       For i As Integer = 1 To 120
                           ' The 120 ticks are raised through the protected OnTick instead of
                           ' waiting. The test expects them to use up the two minutes and leave
                           ' Timer2 stopped.
                           GetType(Timer).GetMethod("OnTick", Privado).Invoke(reloj2, {EventArgs.Empty})
                       Next
                   End Sub)
            Assert.False(reloj2.Enabled)

            ' A new session on the same PC, then Stop. The pause must still work after the earlier
            ' expiry, leaving Timer2 off and "Stop" in PcDos.txt.
            Pulsar(p, "Btn_startpc2")
            Pulsar(p, "Btn_Stoppc2")
            Assert.False(reloj2.Enabled)
            Assert.Equal("Stop", File.ReadAllText("C:/Users/Public/VeldeBex/PcDos.txt").TrimEnd())
        Finally
            p.Dispose()
        End Try
    End Sub

    ''' <summary>A menu item of the main window, by its name.</summary>
    Friend Shared Function Opcion(ByVal p As VeldeBex.Frm_Principal, ByVal nombre As String) As ToolStripMenuItem
        ' Menu items are non-public properties of the form, so they are read by reflection.
        Return GetType(VeldeBex.Frm_Principal).GetProperty(nombre, Privado).GetValue(p)
    End Function

    ''' <summary>
    ''' Runs a board action that opens a PC dialog (lock, unlock, shut down), picks PC "Tres" there
    ''' and accepts; gives the command that PcTres.txt then holds.
    ''' </summary>
    Private Shared Function Orden_Pc3(ByVal accion As Action) As String
        ' The folder is created and the old file deleted, so the text read at the end is what this
        ' action wrote. If the action writes nothing, ReadAllText throws FileNotFoundException.
        Directory.CreateDirectory("C:/Users/Public/VeldeBex")
        File.Delete("C:/Users/Public/VeldeBex/PcTres.txt")
        Ui.Run(accion,
               Function(f)
                   ' Frm_Filtro_Smart is passed over; any other form opened is taken to be the PC
                   ' dialog.
                   If TypeOf f Is VeldeBex.Frm_Filtro_Smart Then Return True
                   Ui.Find(Of ComboBox)(f, "cbo_nros_Pc").Text = "Tres"
                   ' Accept is queued with BeginInvoke, so it runs after this callback returns,
                   ' with "Tres" already chosen.
                   f.BeginInvoke(Sub() Ui.Find(Of Button)(f, "btn_Aceptar").PerformClick())
                   Return True
               End Function)
        Return File.ReadAllText("C:/Users/Public/VeldeBex/PcTres.txt").TrimEnd()
    End Function

    <Fact>
    Public Sub Pc3_Locked_And_Unlocked_From_The_Board()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            ' The dialog opened by each button writes its command: "Bloquear" to lock,
            ' "Des-Bloquear" to unlock.
            Assert.Equal("Bloquear", Orden_Pc3(Sub() Ui.Find(Of Button)(p, "Btn_bloquear").PerformClick()))
            Assert.Equal("Des-Bloquear", Orden_Pc3(Sub() Ui.Find(Of Button)(p, "btn_Desbloquera").PerformClick()))
        Finally
            p.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Pc3_Shut_Down_Restarted_And_Logged_Off_From_The_Menu()
        TestDatabase.Reset()
        Dim p = Principal()
        Try
            ' The menu commands write "Apagar", "RestarPc" and "LogOff" for shutting down,
            ' restarting and logging off.
            Assert.Equal("Apagar", Orden_Pc3(Sub() Opcion(p, "Bt_ApagarPcCliente").PerformClick()))
            Assert.Equal("RestarPc", Orden_Pc3(Sub() Opcion(p, "Bt_ReiniciarPcCliente").PerformClick()))
            Assert.Equal("LogOff", Orden_Pc3(Sub() Opcion(p, "Bt_CerrarSecionPcCliente").PerformClick()))
        Finally
            p.Dispose()
        End Try
    End Sub
End Class
