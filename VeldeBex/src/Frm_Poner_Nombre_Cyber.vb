' Takes a name typed into Txt_Nom_Cyber, encrypts it and saves it as one Base64 line in
' CyberName.txt inside a fixed public folder. Btn_Guardar_Click rejects an empty box and otherwise
' calls Guardar_Nombrecyber, which calls Encriptar_Archivo, writes the file, reports success and
' closes the form. Any exception along that path is shown in a message box and the form stays
' open. Dragging the title panel with the left button moves the form.
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

Public Class Frm_Poner_Nombre_Cyber

    Private Sub Frm_Poner_Nombre_Cyber_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Sub Guardar_Nombrecyber()

        Dim Sn_Compu As String

        Sn_Compu = My.Computer.Name.ToString

        Try

            Dim Directorio As String

            Dim Ubi_Archivo As String
            Dim Encriptado As String

            Directorio = "C:\Users\Public\VeldeBex"

            If File.Exists(Directorio.Trim().ToString()) Then
                My.Computer.FileSystem.DeleteFile(Directorio.ToString() & "CyberName.txt")

            End If

            ' CreateDirectory does nothing when the folder already exists, so the write below runs
            ' either way.
            My.Computer.FileSystem.CreateDirectory(Directorio.Trim().ToString())

            Ubi_Archivo = Directorio.Trim().ToString() & "\CyberName.txt"
            Dim Existe_Archivo As New FileInfo(Ubi_Archivo.ToString())

            Encriptado = Encriptar_Archivo(Txt_Nom_Cyber.Text.Trim)
            ' File.CreateText replaces any existing file, so only the latest saved name is kept.
            Dim Archivos As StreamWriter = File.CreateText(Ubi_Archivo)

            Archivos.WriteLine(Encriptado)

            Archivos.Flush()
            Archivos.Close()


            MsgBox("El Archivo se Creó en el Directorio", MsgBoxStyle.Information, "VeldeBex")
            Close()

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Returns Base64 TripleDES ciphertext of the UTF-8 input, using the provider's default mode
    ''' and padding, so output is a whole number of 8-byte blocks. For example, a 5-byte name pads
    ''' to one 8-byte block, which is 12 Base64 characters.
    ''' </summary>
    Private Function Encriptar_Archivo(ByVal Input As String) As String
        Dim Key() As Byte = ASCIIEncoding.ASCII.GetBytes("IVPLACE8")
        Dim IV() As Byte = Convert.FromBase64String("PLACEHOLDERxKEYxBASE64xxxxxxxxxx")

        Dim InputBytes() As Byte = UTF8Encoding.UTF8.GetBytes(Input)
        Dim DES As New TripleDESCryptoServiceProvider
        ' The names are crossed: the decoded array named IV becomes the cipher key, and the
        ' 8-character ASCII array named Key becomes the 8-byte IV. Decrypting needs the same
        ' pairing.
        DES.Key = IV
        DES.IV = Key
        Return Convert.ToBase64String(DES.CreateEncryptor().TransformFinalBlock(InputBytes, 0, InputBytes.Length))


    End Function


    Private Sub Btn_Guardar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Guardar.Click

        ' A name of only spaces passes this check and is trimmed to an empty string before
        ' encryption.
        If Txt_Nom_Cyber.Text = "" Then
            MsgBox("Ingresa el Nombre de tu Cyber", MsgBoxStyle.Critical, "Advertencia de Seguridad")
            Txt_Nom_Cyber.Focus()
        Else

            Guardar_Nombrecyber()

        End If
    End Sub

    Private Sub Pnl_Titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_Titulo.MouseMove
        ' Moves the form only while the left button is held.
        If e.Button = MouseButtons.Left Then
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub

    Private Sub Btn_Cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cerrar.Click
        Me.Close()
    End Sub
End Class
