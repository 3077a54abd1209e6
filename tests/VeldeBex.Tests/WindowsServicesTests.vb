Public Class WindowsServicesTests
    <Fact>
    Public Sub Activation_Screen_Shows_This_Machines_Disk_And_Its_Request_Code()
        ' Frm_Acerca's Load asks WMI (Win32_DiskDrive, Win32_PhysicalMedia) for the disk's model,
        ' interface and serial, and turns the serial into the request code; a failed query shows
        ' "Error al Generar el Nro de Clave" instead.
        Using f As New VeldeBex.Frm_Acerca
            Dim mensajes As List(Of String) = Ui.Run(Sub() f.Show())
            Assert.Empty(mensajes)
            Dim serie As String = Ui.Find(Of TextBox)(f, "txt_Serie_Disc").Text
            Assert.NotEqual("", serie)
            Assert.NotEqual("", Ui.Find(Of TextBox)(f, "txt_modelo").Text)
            Assert.Contains(Ui.Find(Of TextBox)(f, "txt_tipo").Text, {"IDE", "SCSI", "USB"})
            Assert.Equal(String.Concat(serie.Select(Function(c) CStr(Asc(c)))), Ui.Find(Of TextBox)(f, "txt_Serial_Gener_xProgram").Text.Replace("-", ""))
        End Using
    End Sub
End Class
