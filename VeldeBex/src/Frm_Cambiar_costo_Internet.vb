''' <summary>
''' Loads the price, purchase price and stock of product "001" into this form, lets the user edit
''' the hourly internet cost and the stock, and saves them back through the business layer. Before
''' reading anything, Verificar_Cadena checks whether the database file exists in My Documents and
''' records the result in NohayBD. Load reads that flag, so the existence check must run before
''' Leer_Producto_Inter. Saving validates the fields, updates the product, writes an encrypted
''' marker file to a public folder and closes the form. The numeric boxes swap "." for "," as text
''' changes, and their key presses are filtered through Solo_Numeros_precios.
''' </summary>
Public Class Frm_Cambiar_costo_Internet
    ''' <summary>
    ''' Set by Verificar_Cadena and read by Configuracion_Load; when it holds True, the product is
    ''' not read, so the boxes keep whatever they held before.
    ''' </summary>
    Private NohayBD As String = False
    ''' <summary>
    ''' Runs when the form opens and again from the reload button, so the user can repeat the check
    ''' and the read after putting the database file in place.
    ''' </summary>
    Private Sub Configuracion_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load, Bt_VolverACargar.Click
        Txt_Pcname.Text = My.Computer.Name.ToString
        Verificar_Cadena()
        If NohayBD = True Then Exit Sub
        Leer_Producto_Inter()
    End Sub
    Private Sub Verificar_Cadena()
        ' Only the file's existence is tested; its contents and whether it opens are not checked
        ' here.
        Dim Archivodebasededatos As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb"
        Try
            If IO.File.Exists(Archivodebasededatos) Then
                Lbl_Mensaje.BackColor = Color.YellowGreen
                Lbl_Mensaje.ForeColor = Color.White
                Lbl_Mensaje.Text = "El Archivo de la Base de Datos si Existe - Proceda a Editar los Parametros"
                NohayBD = False
            Else
                Lbl_Mensaje.BackColor = Color.MistyRose
                Lbl_Mensaje.ForeColor = Color.Red
                Lbl_Mensaje.Text = "La Base de Datos No Existe - Descargar el Manual de Instalacion  "
                NohayBD = True
            End If
        Catch ex As Exception
            ' If the check throws, the label and NohayBD keep their previous values.
            GoTo salir
        End Try
salir:
    End Sub
    Private Sub Actualizar_Producto()
        Dim RN As New Prj_Capa_Negocio.RN_Producto
        Dim EN As New Prj_Capa_Entidad.EN_Producto
        Try
            ' Each Text is converted to the entity's property type implicitly, so non-numeric text
            ' throws; the error is shown but not passed up, and Btn_Guardar_Click goes on to write
            ' the marker file anyway.
            EN.Cod_Prodcto = Txt_idprod.Text
            ' The purchase price is written back unchanged, exactly as Leer_Producto_Inter placed
            ' it in the label.
            EN.Precio_compra = lbl_Precio_compra.Text
            EN.Precio_venta = Txt_HoraPc.Text
            EN.Stock_Actual = Txt_StockHora.Text
            RN.RN_Actualizar_Precios(EN)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub Leer_Producto_Inter()
        Dim RN As New Prj_Capa_Negocio.RN_Producto
        Dim tabla As New DataTable
        ' The product code is fixed; only the first returned row is used, and with no rows the
        ' boxes are left as they were.
        tabla = RN.RN_Leer_Productos_xCodigo("001")
        If tabla.Rows.Count > 0 Then
            With tabla.Rows(0)
                Txt_HoraPc.Text = .Item("PRE_VENTA")
                Txt_StockHora.Text = .Item("STOCK_ACTUAL")
                lbl_Precio_compra.Text = .Item("PRE_COMPRA")
            End With
        End If
    End Sub
    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Calcular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Calcular.Click
        If Txt_HoraPc.Text = "" Then Exit Sub
        Dim Minuto As Double = 0
        ' VB converts the text to Double using the current culture, so an hourly cost of 3 gives
        ' 0.05 per minute, which is displayed with a comma after Txt_MinutoPc's TextChanged
        ' handler runs.
        Minuto = Txt_HoraPc.Text / 60
        Txt_MinutoPc.Text = Minuto
        Dim Valor As Double = 0
        ' The stock is always set to 720 (12 × 60), whatever the hourly cost, and formatted with
        ' two decimals, for example 720,00.
        Valor = 12 * 60
        Txt_StockHora.Text = Valor.ToString("###0.00")
    End Sub

    Private Sub Txt_HoraPc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_HoraPc.TextChanged
        ' Setting Text raises TextChanged again, but the second pass finds no "." and leaves the
        ' text unchanged, so the recursion stops. The caret is put back where it was because
        ' replacing Text resets it.
        Dim posicion As Integer = Txt_HoraPc.SelectionStart
        Txt_HoraPc.Text = Replace(Me.Txt_HoraPc.Text, ".", ",")
        Txt_HoraPc.SelectionStart = posicion
        ' Without this check, dividing an empty string by 60 would throw a cast error on every
        ' cleared box.
        If Txt_HoraPc.Text = "" Then Exit Sub
        Dim Minuto As Double = 0
        Minuto = Txt_HoraPc.Text / 60
        Txt_MinutoPc.Text = Minuto
    End Sub

    Private Sub Bt_VolverACargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_VolverACargar.Click
        ' Repeats the database check and the product read.
        Configuracion_Load(sender, e)
    End Sub

    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click
        ' Only an empty box or the exact text "0" is rejected; "0,0" passes.
        If Txt_HoraPc.Text = "" Or Txt_HoraPc.Text = "0" Then
            MsgBox("Verifica el Costo por Hora del Internet", MsgBoxStyle.Critical, "Aviso de seguridad")
            Txt_HoraPc.Focus()
            Exit Sub
        End If
        If Txt_StockHora.Text = "" Or Txt_StockHora.Text = "0" Then
            MsgBox("Verifica el Stock del Producto", MsgBoxStyle.Critical, "Aviso de Seguridad")
            Txt_StockHora.Focus()
            Exit Sub
        End If
        ' The product is updated first, then the marker file is written; on success
        ' Guardar_Nombrecyber closes the form.
        Actualizar_Producto()
        Guardar_Nombrecyber()
        Verificar_Cadena()
    End Sub
    Public Sub Guardar_Nombrecyber()
        Dim Fichero As IO.FileInfo 'objeto fichero
        Dim Micarpeta As String = My.Computer.Name.ToString
        Dim Carpeta As String = "C:\Users\Public\VeldeBex"
        Try
            If IO.File.Exists(Carpeta.Trim.ToString) Then
                My.Computer.FileSystem.DeleteFile(Carpeta.ToString + "CyberName.txt")
            End If
            ' CreateDirectory does nothing if the folder already exists, so repeated saves are
            ' fine.
            My.Computer.FileSystem.CreateDirectory(Carpeta.Trim.ToString)
            Dim Archivo As String = Carpeta.Trim.ToString + "\" + "CyberName.txt"
            Fichero = New IO.FileInfo(Archivo.ToString) 'nuevo fichero .txt
            Dim Lineas As IO.StreamWriter 'objeto de escritura
            ' The fixed text "VeldeBex" is encrypted, not the PC name shown in Txt_Pcname.
            Dim RutaTexto As String = Encriptar_Archivo("VeldeBex")
            ' CreateText overwrites any existing file, so the file always holds exactly one line.
            Lineas = IO.File.CreateText(Archivo)
            Lineas.WriteLine(RutaTexto) 'escribir en el archivo  
            Lineas.Flush() 'limpia la salida
            Lineas.Close() 'cerramos el archivo para evitar que se bloquee
            MsgBox("El Archivo se Creó en el Directorio", MsgBoxStyle.Information, "VeldeBex")
            Me.Close()
        Catch ex As Exception
            ' On failure the message is shown and the form stays open.
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Function Encriptar_Archivo(ByVal Input As String) As String
        Dim DESKey() As Byte = System.Text.Encoding.ASCII.GetBytes("CHANGEME") ' Hasta 8 Bytes (64 bits)
        Dim DES3Key() As Byte = Convert.FromBase64String("DES3_KEY_BASE64_PLACEHOLDER") ' Hasta 24 Bytes (192 bits)
        Dim hashedBytes As Byte()
        Dim encryptedBytes() As Byte
        hashedBytes = System.Text.Encoding.UTF8.GetBytes(Input)

        ' This provider defaults to CBC mode with PKCS7 padding, and the result is Base64 text.
        Dim TripleDes As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        ' The key must be 16 or 24 bytes and the IV must be 8 bytes, or these setters throw.
        TripleDes.Key = DES3Key

        TripleDes.IV = DESKey

        ' PKCS7 always adds padding, so the 8-byte input "VeldeBex" becomes 16 bytes and then 24
        ' Base64 characters.
        encryptedBytes = TripleDes.CreateEncryptor.TransformFinalBlock(hashedBytes, 0, hashedBytes.Length)

        Dim ResultStr As String

        ResultStr = Convert.ToBase64String(encryptedBytes)
        Return ResultStr
    End Function

    Private Sub Txt_MinutoPc_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_MinutoPc.TextChanged
        Dim posicion As Integer = Txt_MinutoPc.SelectionStart
        Txt_MinutoPc.Text = Replace(Me.Txt_MinutoPc.Text, ".", ",")
        Txt_MinutoPc.SelectionStart = posicion
    End Sub

    Private Sub Txt_StockHora_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Txt_StockHora.TextChanged
        Dim posicion As Integer = Txt_StockHora.SelectionStart
        Txt_StockHora.Text = Replace(Me.Txt_StockHora.Text, ".", ",")
        Txt_StockHora.SelectionStart = posicion
    End Sub

    Private Sub Txt_HoraPc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_HoraPc.KeyPress
        ' The typed character is replaced by whatever code Solo_Numeros_precios returns for it.
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_StockHora_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_StockHora.KeyPress
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Txt_MinutoPc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Txt_MinutoPc.KeyPress
        e.KeyChar = ChrW(Solo_Numeros_precios(Asc(e.KeyChar)))
    End Sub

    Private Sub Btn_Guardar_Cadena_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The only check here is that the PC name box is not empty; if it is empty, the user is
        ' warned and the box gets focus.
        If Txt_Pcname.Text = "" Then
            MsgBox("Falta el Nombre de la Pc", MsgBoxStyle.Critical, "Informe de Seguridad")
            Txt_Pcname.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Each call opens a page in the default browser.
        System.Diagnostics.Process.Start("http://links.example/a4")
        System.Diagnostics.Process.Start("http://links.example/a5")
    End Sub

    Private Sub Pnl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        ' Holding the left button while moving over the title panel passes this form to
        ' Mover_Formulario, just as the title label does.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Lbl_Mensaje_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbl_Mensaje.Click
        System.Diagnostics.Process.Start("http://links.example/a4")
        System.Diagnostics.Process.Start("http://links.example/a5")
    End Sub
End Class
