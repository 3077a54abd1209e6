''' <summary>
''' Lets the user view and edit the company record. On load, the first row returned by the business
''' layer fills the text boxes. Save requires a non-empty name, then sends the edited fields back
''' through the business layer, writes the encrypted name to CyberName.txt under the public folder,
''' and reports whether the Access database file exists in the user's Documents folder. Dragging the
''' title panel or label with the left button moves the form. NohayBD holds the result of that last
''' database check.
''' </summary>
Public Class Frm_Cambiar_Nombre_Cyber
    Dim NohayBD As String = False

    Private Sub Frm_Cambiar_Nombre_Cyber_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Leer_Empresa()
    End Sub

    Private Sub Pnl_Titulo_MouseMove(sender As Object, e As MouseEventArgs) Handles Pnl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(sender As Object, e As EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Lbl_Titulo_MouseMove(sender As Object, e As MouseEventArgs) Handles Lbl_Titulo.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Leer_Empresa()
        Dim N_Empresa As New Prj_Capa_Negocio.RN_Empresa
        Dim dt_Empresa As New DataTable
        dt_Empresa = N_Empresa.Rn_Leer_Empresa()

        ' Only the first row is read; an empty table leaves every field as designed, with no
        ' message.
        If dt_Empresa.Rows.Count > 0 Then
            With dt_Empresa.Rows(0)
                ' The ID is shown here but is not copied into the entity on update, so it cannot
                ' be changed from this form.
                Txt_id_empre.Text = .Item("ID_EMP")
                Txt_nombre_Empre.Text = .Item("NOMBRE_CYBER")
                Txt_ruc.Text = .Item("NRO_RUC")
                Txt_celular.Text = .Item("CELULAR")
                Cbo_Pais.Text = .Item("PAIS")
            End With
        End If
    End Sub

    Private Sub Actualizar_Empresa()
        Dim N_Empresa As New Prj_Capa_Negocio.RN_Empresa
        Dim Empresa As New Prj_Capa_Entidad.EN_Empresa

        Try
            ' Only these four fields go to the update; any exception is shown in a message box and
            ' swallowed, so the caller goes on to write the name file even when the update fails.
            Empresa.nombre_empre = Txt_nombre_Empre.Text
            Empresa.ruc = Txt_ruc.Text
            Empresa.celular = Txt_celular.Text
            Empresa.pais = Cbo_Pais.Text
            N_Empresa.Rn_Actualizar_empresa(Empresa)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Verificar_Cadena()
        ' The database is expected in the current user's Documents folder, and the full path is
        ' shown in Lbl_ruta whether or not the file exists.
        Dim DireccionBase As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb"
        Lbl_ruta.Text = DireccionBase.ToString
        Try
            If System.IO.File.Exists(DireccionBase) Then
                Lbl_Mensaje.BackColor = Color.YellowGreen
                Lbl_Mensaje.ForeColor = Color.White
                Lbl_Mensaje.Text = "El Archivo de la Base de Datos si Existe - Proceda a Editar los Parametros"
                ' Set to False when the file is found and True when it is missing.
                NohayBD = False
            Else
                Lbl_Mensaje.BackColor = Color.MistyRose
                Lbl_Mensaje.ForeColor = Color.Red
                Lbl_Mensaje.Text = "No Existe la Base de Datos - Descarga el Manual de Instalación para mas info."
                NohayBD = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Btn_Guardar_Click(sender As Object, e As EventArgs) Handles Btn_Guardar.Click
        If Txt_nombre_Empre.Text = "" Then
            MsgBox("Ingresa el Nombre de tu Cyber", MsgBoxStyle.Critical, "Advertencia de Seguridad")
            Txt_nombre_Empre.Focus()
        Else
            ' Update the record first, then write the encrypted name file, then refresh the
            ' database status label.
            Actualizar_Empresa()
            Guardar_Nombrecyber()
            Verificar_Cadena()
        End If

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens both installation manual pages in the default browser.
        System.Diagnostics.Process.Start("http://descargas.example/manual-1")
        System.Diagnostics.Process.Start("http://descargas.example/manual-2")
    End Sub

    ''' <summary>
    ''' Encodes the text as UTF-8 bytes, encrypts them with Triple DES using the fixed key and IV,
    ''' and returns the ciphertext as Base64.
    ''' </summary>
    Private Function Encriptar_Archivo(ByVal Input As String) As String
        'Esta Clave de Encriptacion debe ser identica en el formulario de Login y en el formulario Cambiar Clave.
        Dim Bytes_llave() As Byte = System.Text.Encoding.ASCII.GetBytes("<IV_DE_8_BYTES>")
        Dim IV() As Byte = System.Convert.FromBase64String("<CLAVE_BASE64_DE_24_BYTES>")
        Dim ByteInput() As Byte = System.Text.Encoding.UTF8.GetBytes(Input)
        Dim objeto As New System.Security.Cryptography.TripleDESCryptoServiceProvider
        objeto.Key = IV
        objeto.IV = Bytes_llave
        ' TransformFinalBlock pads the data to the 8-byte Triple DES block size, so an 11-byte
        ' name yields 16 bytes of ciphertext, which is 24 Base64 characters.
        Return Convert.ToBase64String(objeto.CreateEncryptor.TransformFinalBlock(ByteInput, 0, ByteInput.Length))
    End Function


    Public Sub Guardar_Nombrecyber()
        Dim nombre As String = My.Computer.Name.ToString
        Dim ruta As String = "C:\Users\Public\VeldeBex"
        Try

            If System.IO.File.Exists(ruta.Trim.ToString) = True Then

                My.Computer.FileSystem.DeleteFile(ruta.ToString & "CyberName.txt")
            End If

            ' CreateDirectory does nothing if the folder already exists, so repeated saves do not
            ' fail here.
            My.Computer.FileSystem.CreateDirectory(ruta.Trim.ToString)
            Dim rutacompleta As String = ruta.Trim.ToString & "\CyberName.txt"
            Dim infcom As New System.IO.FileInfo(rutacompleta.ToString)

            'encriptarlo
            Dim enc As String = Encriptar_Archivo(Txt_nombre_Empre.Text.Trim)
            'Fin De encriptar

            Dim sw As System.IO.StreamWriter = System.IO.File.CreateText(rutacompleta)
            ' File.CreateText overwrites any existing CyberName.txt, so the file always holds one
            ' line: the latest encrypted name.
            sw.WriteLine(enc)
            sw.Flush()
            sw.Close()
            MsgBox("El Archivo se Creó en el Directorio", MsgBoxStyle.Information, "VeldeBex")
            ' The form closes only after the file is written; on an exception the message is shown
            ' and the form stays open.
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
