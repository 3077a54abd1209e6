Public Class MainWindowTests
    <Fact>
    Public Sub Main_Window_Shows_The_Internet_Price_Of_Product_001()
        ' The program starts with Frm_Principal (My.Application's main form): its Load reads product
        ' 001's price per hour and shows it with the price per minute.
        TestDatabase.Reset()
        Dim internet As New Prj_Capa_Entidad.EN_Producto With {.Cod_Prodcto = "001", .Precio_venta = 2.5}
        Ui.Run(Sub() Call New Prj_Capa_Negocio.RN_Producto().RN_Actualizar_Precios(internet))

        Dim principal As New VeldeBex.Frm_Principal
        Try
            Ui.Run(Sub() principal.Show())
            Assert.Equal("2,5", Ui.Find(Of Label)(principal, "Lbl_Precioxhora").Text)
            Assert.Equal("0,042", Ui.Find(Of Label)(principal, "Lbl_Precio_xMinto").Text)
        Finally
            principal.Dispose()
        End Try
    End Sub
End Class
