Public Class OtherFormsTests
    <Fact>
    Public Sub Company_Form_Opens_With_The_Stored_Company()
        TestDatabase.Reset()
        Dim empresa As New Prj_Capa_Entidad.EN_Empresa With {.nombre_empre = "Cyber Sol", .ruc = "20123456789", .pais = "Peru", .celular = "987654321"}
        Ui.Run(Sub() Call New Prj_Capa_Negocio.RN_Empresa().Rn_Actualizar_empresa(empresa))

        Using f As New VeldeBex.Frm_Cambiar_Nombre_Cyber
            Ui.Run(Sub() f.Show())
            Assert.Equal("Cyber Sol", Ui.Find(Of TextBox)(f, "Txt_nombre_Empre").Text)
            Assert.Equal("20123456789", Ui.Find(Of TextBox)(f, "Txt_ruc").Text)
        End Using
    End Sub

    ''' <summary>Delivers a key press to a control as its window gets it from the keyboard.</summary>
    Private Shared Sub Tecla(ByVal c As Control, ByVal k As Keys)
        Dim m As Message = Message.Create(c.Handle, &H100, New IntPtr(k), IntPtr.Zero)
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {m})
    End Sub

    <Fact>
    Public Sub Form_Keys_Reach_The_Form_While_A_Control_Has_Focus()
        TestDatabase.Reset()
        ' F1 on the ticket form starts a new order (Btn_Nuevo_Click) with the customer box focused.
        Using ticket As New VeldeBex.Frm_Emitir_Ticket
            Ui.Run(Sub() ticket.Show())
            Tecla(Ui.Find(Of ComboBox)(ticket, "Cbo_Cliente"), Keys.F1)
            Assert.False(Ui.Find(Of Button)(ticket, "Btn_Nuevo").Enabled)
            Assert.True(Ui.Find(Of Button)(ticket, "Btn_Cobrar").Enabled)
        End Using

        ' Esc on the order-number dialog cancels it with its list focused.
        Dim nros As New VeldeBex.Frm_Pedido_Nros With {.Tag = "A"}
        Ui.Run(Sub() nros.ShowDialog(),
               Function(f)
                   Tecla(Ui.Find(Of ComboBox)(f, "Cbo_Id_Pedido"), Keys.Escape)
                   Return True
               End Function)
        Assert.Equal("", nros.Tag)
        nros.Dispose()
    End Sub

    <Fact>
    Public Sub Product_Registered_After_An_Edit_Is_Inserted()
        TestDatabase.Reset()
        ' A product with a photo chosen from this machine's files (the copy Reset puts beside the host).
        Dim foto As String = Application.StartupPath & "/Sin foto.png"
        Dim conFoto As New Prj_Capa_Entidad.EN_Producto With {.Cod_Prodcto = "PR-FOTO", .Nombre_Prodcto = "Galleta", .Precio_compra = 1, .Precio_venta = 1.5, .Stock_Actual = 5, .Cant_xEmpq = 1, .Imagen = foto}
        Ui.Run(Sub() Call New Prj_Capa_Negocio.RN_Producto().RN_Registrar_Producto(conFoto))
        Using f As New VeldeBex.Frm_Registrar_Productos
            Ui.Run(Sub() f.Show())
            Dim lista As ListView = Ui.Find(Of ListView)(f, "Lsv_Productos")
            ' Edit that product (a double-click on the list), then save it.
            Doble_Clic(lista, "PR-FOTO")
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())

            ' A new product afterwards goes to the register call, not to the modify call.
            Ui.Find(Of Button)(f, "Btn_Nuevo").PerformClick()
            Dim codigo As String = Ui.Find(Of TextBox)(f, "Txt_Id_Prodcto").Text
            Ui.Find(Of TextBox)(f, "Txt_DEscripcion").Text = "Gaseosa"
            Ui.Find(Of TextBox)(f, "Txt_Precio_compra").Text = "1"
            Ui.Find(Of TextBox)(f, "Txt_Precio_Venta").Text = "2"
            Ui.Find(Of TextBox)(f, "Txt_Stock_Actual").Text = "10"
            Ui.Find(Of TextBox)(f, "Txt_cant_emapque").Text = "1"
            Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Guardar").PerformClick())

            Assert.Contains(lista.Items.Cast(Of ListViewItem), Function(i) i.Text = codigo)
            ' Saved with no photo picked, it takes none of the edited product's photo.
            Dim guardado As DataTable = New Prj_Capa_Negocio.RN_Producto().RN_Leer_Productos_xCodigo(codigo)
            Assert.Equal(1, guardado.Rows.Count)
            Assert.Equal("", guardado.Rows(0)("IMAGEN"))
        End Using
    End Sub

    ''' <summary>Opens a product of the list for editing, as a double-click on its row does.</summary>
    Private Shared Sub Doble_Clic(ByVal lista As ListView, ByVal codigo As String)
        lista.Items.Cast(Of ListViewItem).First(Function(i) i.Text = codigo).Selected = True
        Ui.Run(Sub() GetType(Control).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(lista, {New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0)}))
    End Sub

    <Fact>
    Public Sub Product_Without_A_Photo_Opens_For_Editing_With_The_Placeholder()
        TestDatabase.Reset()
        Using f As New VeldeBex.Frm_Registrar_Productos
            Ui.Run(Sub() f.Show())
            Doble_Clic(Ui.Find(Of ListView)(f, "Lsv_Productos"), "001")

            Assert.Equal({"001", "INTERNET"}, {Ui.Find(Of TextBox)(f, "Txt_Id_Prodcto").Text, Ui.Find(Of TextBox)(f, "Txt_DEscripcion").Text})
            Assert.NotNull(Ui.Find(Of PictureBox)(f, "Pic_foto").Image)
        End Using
    End Sub

    ''' <summary>Clicks Delete on a list form and answers the key prompt with clave.</summary>
    Private Shared Function Borrar(ByVal f As Form, ByVal clave As String) As List(Of String)
        Return Ui.Run(Sub() Ui.Find(Of Button)(f, "Btn_Delete").PerformClick(),
                      Function(g)
                          g.Controls.OfType(Of TextBox)().First().Text = clave
                          g.AcceptButton.PerformClick()
                          Return True
                      End Function)
    End Function

    <Fact>
    Public Sub Order_And_Cash_Movement_Are_Deleted_With_The_Key_Set_For_The_Program_Only()
        TestDatabase.Reset()
        Dim hoy As String = Date.Today.ToString("dd/MM/yyyy")
        Ui.Run(Sub()
                   Call New RN_Pedido().RN_Agregar_Pedido(New EN_Pedido With {.Id_Ped = "PE-123456", .Id_Cliente = "1",
                       .Hora_Ingreso = "10:15:00", .Fecha_Ped = hoy, .Total_Ped = 1.5, .Id_Usu = "1"})
                   Call New RN_Caja().RN_Agregar_Caja(New EN_Caja With {.Cod_Caja = "CJ-1", .Fecha_caja = hoy, .Tipo_CAja = "Ingreso",
                       .Tipo_Pago = "Efectivo", .Concepto = "Venta al publico", .De_Para = "ANA", .Nro_Pedido = "PE-123456",
                       .Total_Caja = 1.5, .Id_Usu = "1"})
               End Sub)
        ' The café's own key in place of the default, as VeldeBex.exe.config would set it.
        Dim ajustes As Configuration.ApplicationSettingsBase = GetType(VeldeBex.Frm_Principal).Assembly.GetType("VeldeBex.My.MySettings").GetProperty("Default").GetValue(Nothing)
        ajustes("Clave_Eliminar") = "Otra"
        Try
            Using pedidos As New VeldeBex.Frm_ver_Pedidos
                Ui.Run(Sub() pedidos.Show())
                Dim lista = Ui.Find(Of ListView)(pedidos, "Lsv_Pedidos")
                lista.Items(0).Selected = True
                Assert.Equal({"Clave Incorrecta"}, Borrar(pedidos, "MCB"))
                Assert.Equal({"El registro se elimino de la base de datos"}, Borrar(pedidos, "Otra"))
                Assert.Equal(0, lista.Items.Count)
            End Using
            Using movimiento As New VeldeBex.Frm_Ver_Movimiento
                Ui.Run(Sub() movimiento.Show())
                Assert.Equal({"Clave Incorrecta"}, Borrar(movimiento, "MCB"))
                Assert.Equal({"El movimiento de Caja fue Eliminado"}, Borrar(movimiento, "Otra"))
                ' Only the grid's row for a new entry is left.
                Assert.True(Ui.Find(Of DataGridView)(movimiento, "dgv_data").Rows.Cast(Of DataGridViewRow).All(Function(r) r.IsNewRow))
            End Using
            Assert.Equal(0, New RN_Caja().RN_Leer_Movimiento_Caja_DelDia(hoy).Rows.Count)
        Finally
            ajustes.Reload()
        End Try
    End Sub
End Class
