Imports System.Management
Imports System.Security.Cryptography
Imports System.Text
Public Class Frm_Acerca
    ''' <summary>
    ''' Holds Cls_Leer_discoduro items in Win32_DiskDrive order; as a form field it keeps its items,
    ''' so each further call to Leer_infor_HDDD appends the disks again.
    ''' </summary>
    Dim hdLista As New ArrayList()
    Private Sub Frm_Acerca_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Leer_infor_HDDD()
        Conversor_ASCCI(txt_Serie_Disc.Text)
    End Sub
#Region "Procedimientos"
    Public Sub Leer_infor_HDDD()
        Try
            Dim disco As ManagementObjectSearcher = New ManagementObjectSearcher("SELECT * FROM Win32_DiskDrive")
            For Each data As Management.ManagementObject In disco.Get

                Dim hd As New Cls_Leer_discoduro
                hd.Modelo = data("Model").ToString 'modelo

                hd.Tipo = CStr(data("InterfaceType".ToString()))

                hdLista.Add(hd)
            Next
            ' Media rows are paired with disks only by position; countHds keeps extra media rows
            ' from indexing past the end of hdLista.
            disco = New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia")
            Dim countHds As Integer = 0
            For Each data As Management.ManagementObject In disco.Get
                If countHds < hdLista.Count Then

                    Dim hd As New Cls_Leer_discoduro
                    hd = CType(hdLista(countHds), Cls_Leer_discoduro)
                    'nro de serie del disco
                    If IsDBNull(data("SerialNumber")) OrElse data("SerialNumber") Is Nothing Then
                        hd.Serial = "No se Pudo Obtener el Serial"
                    Else
                        hd.Serial = data("SerialNumber").ToString

                    End If
                    countHds += 1 'incremento el contador
                End If
            Next

            ' Each pass overwrites the boxes, so only the last disk's values stay shown; with no
            ' disks the boxes keep their previous text.
            For Each hd As Cls_Leer_discoduro In hdLista

                txt_Serie_Disc.Text = Trim(hd.Serial)
                txt_modelo.Text = Trim(hd.Modelo)
                txt_tipo.Text = Trim(hd.Tipo)

            Next
        Catch ex As Exception
            MsgBox("Error al Generar el Nro de Clave" & ex.Message, MsgBoxStyle.Exclamation, "Aviso de Seguridad")
        End Try
    End Sub
    ''' <summary>
    ''' Appends each character's decimal Asc code and adds a dash whenever the length lands exactly
    ''' on 4, 9, …, 39. For example, "ABCD" gives "65", then "6566" becomes "6566-", then "6566-67",
    ''' then "6566-6768" becomes "6566-6768-". Three-digit codes can step past a checkpoint, so
    ''' groups are not always four digits.
    ''' </summary>
    Private Sub Conversor_ASCCI(ByVal valores As String)
        Dim as_caraceteres As String = ""
        For i As Integer = 1 To Len(valores)
            as_caraceteres = as_caraceteres & Format(Asc(Mid(valores, i, 1)), "")
            If Len(as_caraceteres) = 4 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 9 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 14 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 19 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 24 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 29 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 34 Then : as_caraceteres = as_caraceteres & "-" : End If
            If Len(as_caraceteres) = 39 Then : as_caraceteres = as_caraceteres & "-" : End If
        Next
        ' Removes the dash left after the final group, along with any edge spaces.
        as_caraceteres = as_caraceteres.Trim(New Char() {" "c, "-"c, "-"c})
        txt_Serial_Gener_xProgram.Text = as_caraceteres
    End Sub
    ''' <summary>
    ''' Fixed key and IV identical to Desencriptar's, so its Base64 output decrypts there; TripleDES
    ''' here uses the provider's default mode and padding.
    ''' </summary>
    Private Function Encriptar_Archivo(ByVal Input As String) As String
        Dim claveTripleDes As Byte()
        Dim initVector As Byte()
        initVector = System.Text.Encoding.ASCII.GetBytes("<TRIPLEDES_IV>")
        claveTripleDes = Convert.FromBase64String("<TRIPLEDES_KEY_BASE64>")

        ' Convertir los datos a encriptar en un Byte array
        Dim inputArray As Byte() = UTF8Encoding.UTF8.GetBytes(Input)

        ' Iniciar el motor de Encriptacion
        Dim tripleDES As New TripleDESCryptoServiceProvider()
        tripleDES.Key = claveTripleDes
        tripleDES.IV = initVector
        Return Convert.ToBase64String(tripleDES.CreateEncryptor().TransformFinalBlock(inputArray, 0, inputArray.Length))

    End Function
    ''' <summary>
    ''' Bad Base64 or ciphertext from a different key throws; nothing here catches it, so the caller
    ''' receives the exception.
    ''' </summary>
    Public Function Desencriptar(ByVal Input As String) As String
        Dim claveTripleDes As Byte()
        Dim initVector As Byte()
        initVector = System.Text.Encoding.ASCII.GetBytes("<TRIPLEDES_IV>")
        claveTripleDes = Convert.FromBase64String("<TRIPLEDES_KEY_BASE64>")

        Dim DesencButes As Byte() = Convert.FromBase64String(Input)
        Dim tripleDES As New TripleDESCryptoServiceProvider()
        tripleDES.Key = claveTripleDes
        tripleDES.IV = initVector

        Return UTF8Encoding.UTF8.GetString(tripleDES.CreateDecryptor().TransformFinalBlock(DesencButes, 0, DesencButes.Length))
    End Function
#End Region

#Region "Botones"
    Private Sub Btn_Activar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Activar.Click
        Frm_Promocion.ShowDialog()
    End Sub
    Private Sub Btn_Salir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Salir.Click
        Me.Close()
    End Sub
    Private Sub Pnl_titulo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Pnl_titulo.MouseMove
        If e.Button() = MouseButtons.Left Then
            ' Only a drag with the left button moves the form.
            Utilidades.Mover_Formulario(Me)
        End If
    End Sub
#End Region


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Runs the same conversion on typed text and overwrites the generated serial box.
        Conversor_ASCCI(TextBox1.Text)
    End Sub

    Private Sub txt_Calve_Activacion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_Calve_Activacion.TextChanged
        ' Enables activation once the trimmed key is longer than six characters; shortening the
        ' key later never disables the button again.
        If Len(txt_Calve_Activacion.Text.Trim) > 6 Then
            Me.Btn_Activar.Enabled = True
        End If
    End Sub

    Private Sub Btn_Facebook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Facebook.Click
        ' The link opens through the shell in the default handler.
        System.Diagnostics.Process.Start("http://links.example/a1")
    End Sub

    Private Sub Btn_Website_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Website.Click
        System.Diagnostics.Process.Start("http://links.example/a2")
    End Sub

    Private Sub Btn_youtube_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_youtube.Click
        System.Diagnostics.Process.Start("http://links.example/a3")
    End Sub
End Class
