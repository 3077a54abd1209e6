Imports System.IO
Imports System.Printing

''' <summary>
''' Sends commands to a client PC by writing text files into Ruta_Folder. Time&lt;name&gt;.txt
''' carries the time amount, and Pc&lt;name&gt;.txt carries one command word or a message. Every
''' write replaces the previous content, so each file holds only the latest value.
''' </summary>
Public Class Enviar_Comandos

    ''' <summary>
    ''' Every file name below is built by plain concatenation onto this path. For example, the name
    ''' "07" gives C:\Users\Public\VeldeBex\Pc07.txt.
    ''' </summary>
    Private Ruta_Folder As String = "C:\Users\Public\VeldeBex"
    Private Ruta_Folder_File As String
    Private Ruta_Servidor As String

    ''' <summary>
    ''' Writes the local print server name to Server Name.txt in Ruta_Folder.
    ''' </summary>
    Public Sub Escribir_Nombre_Servidor()

        'Pregunta el Nombre del Servidor y lo guarda en  el Fichero txt
        Dim ServidorPrint As PrintServer = New PrintServer
        Dim str_Servidor As String
        str_Servidor = ServidorPrint.Name
        ServidorPrint.Dispose()

        If File.Exists(Ruta_Folder) Then
            'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
            My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Server Name.txt")
            'Removiendo el archivo txt
            My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
            'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
            Ruta_Servidor = Ruta_Folder & "\Server Name.txt"
            Dim Archivo As FileInfo = New FileInfo(Ruta_Folder_File)
            Dim sw As StreamWriter = File.CreateText(Ruta_Folder_File)
            sw.WriteLine(str_Servidor.ToString)
            sw.Flush()
            sw.Close()
        Else
            ' CreateDirectory does nothing when the folder already exists, so this path works the
            ' same on the first run and on later runs.
            My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
            Dim Ruta_Servidor As String = Ruta_Folder & "\Server Name.txt"
            Dim Archivo As FileInfo = New FileInfo(Ruta_Servidor)
            ' CreateText creates the file or truncates an existing one, and writes UTF-8 without a
            ' byte order mark.
            Dim sw As StreamWriter = File.CreateText(Ruta_Servidor)
            sw.WriteLine(str_Servidor)
            sw.Flush()
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' Writes Cantidad as decimal text to Time&lt;name&gt;.txt, which is separate from
    ''' Pc&lt;name&gt;.txt, so a time value and a command never overwrite each other. Any failure,
    ''' including an invalid file name, is caught and only shown in a message box; the caller is not
    ''' told.
    ''' </summary>
    Public Sub Enviar_Tiempo(ByVal NombrePc As String, ByVal Cantidad As Integer)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Time" & NombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Time" & NombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine(Cantidad)
                Escritor.Flush()
                Escritor.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                ' A name of Nothing joins as an empty string here, which gives Time.txt.
                Dim ArchivoLector As String = Ruta_Folder & "\Time" & NombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                ' WriteLine adds a line break, so the file holds the number followed by CRLF; zero
                ' and negative values are written as they are.
                Escritor.WriteLine(Cantidad)
                Escritor.Flush()
                Escritor.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the word Stop to Pc&lt;name&gt;.txt. Pause, restart timer, cancel, lock, unlock,
    ''' shutdown, restart, log off and messages all share this one file, so each later call replaces
    ''' the earlier content.
    ''' </summary>
    Public Sub Pausar_Tiempo(ByVal NombrePC As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & NombrePC & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePC & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Stop")
                Escritor.Flush()
                Escritor.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePC & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Stop")
                Escritor.Flush()
                Escritor.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes RestarTime to the shared Pc&lt;name&gt;.txt; this word is distinct from RestarPc,
    ''' which is used for a machine restart.
    ''' </summary>
    Public Sub Reiniciar_Tiempo(ByVal NombrePC As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & NombrePC & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePC & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("RestarTime")
                Escritor.Flush()
                Escritor.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePC & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("RestarTime")
                Escritor.Flush()
                Escritor.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Cancel to Pc&lt;name&gt;.txt, replacing any command still in the file.
    ''' </summary>
    Public Sub Cancelar_Computadora(ByVal NombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & NombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Cancel")
                Escritor.Flush()
                Escritor.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & NombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Cancel")
                Escritor.Flush()
                Escritor.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Bloquear to Pc&lt;name&gt;.txt. The success message only means the file was written;
    ''' it is shown after Close, so a write failure skips it and shows the exception text instead.
    ''' </summary>
    Public Sub Bloquear_Computadora(ByVal nombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Bloquear")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc se Bloqueó Exitosamente", MsgBoxStyle.Information, "VeldeBex")
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Bloquear")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc se Bloqueó Exitosamente", MsgBoxStyle.Information, "VeldeBex")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the unlock word to Pc&lt;name&gt;.txt and reports success once the file is closed.
    ''' </summary>
    Public Sub Des_Bloquear_Computadora(ByVal nombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("DesBloquear")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc se Des-Bloqueó Exitosamente", MsgBoxStyle.Information, "VeldeBex")
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Des-Bloquear")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc se Des-Bloqueó Exitosamente", MsgBoxStyle.Information, "VeldeBex")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes Apagar to Pc&lt;name&gt;.txt. The five seconds in the message box is text only; no
    ''' delay is applied here.
    ''' </summary>
    Public Sub Apagar_Computadora(ByVal nombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Apagar")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente se apagara en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("Apagar")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente se apagara en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes RestarPc to Pc&lt;name&gt;.txt; as with shutdown, the five-second notice is only
    ''' message text.
    ''' </summary>
    Public Sub Reiniciar_Computadora(ByVal nombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("RestarPc")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente se Reiniciará en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("RestarPc")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente se Reiniciará en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes LogOff to Pc&lt;name&gt;.txt, then shows a five-second notice.
    ''' </summary>
    Public Sub Cerrar_Sesion_Computadora(ByVal nombrePc As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("LogOff")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente Cerrará Sesion en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                Dim ArchivoLector As String = Ruta_Folder & "\Pc" & nombrePc & ".txt"
                Dim Archivo As FileInfo = New FileInfo(ArchivoLector)
                Dim Escritor = File.CreateText(ArchivoLector)
                Escritor.WriteLine("LogOff")
                Escritor.Flush()
                Escritor.Close()
                MsgBox("La Pc Cliente Cerrará en 5 Segundos", MsgBoxStyle.Information, "VeldeBex")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Writes TextMensage unchanged into Pc&lt;name&gt;.txt, the same file as the command words. A
    ''' message therefore replaces any pending command, and the file does not mark which of the two
    ''' it holds.
    ''' </summary>
    Public Sub Enviar_Mensaje_PcCliente(ByVal nombrePc As String, ByVal TextMensage As String)
        Try
            If File.Exists(Ruta_Folder) Then
                'Si el folder ya existe y contiene un fichero con el mismo nombre lo remplazara.
                My.Computer.FileSystem.DeleteFile(Ruta_Folder & "\Pc" & nombrePc.ToString.Trim & ".txt")
                'Removiendo el archivo txt
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                ' Stores the path in the shared field Ruta_Folder_File. The name is trimmed first,
                ' so " 07" and "07" map to the same file.
                Ruta_Folder_File = Ruta_Folder & "\Pc" & nombrePc.ToString.Trim & ".txt"
                'Se Crea el nuevo directorio del equipo Por seguridad para que no haya problema.
                Dim Archivo As FileInfo = New FileInfo(Ruta_Folder_File)
                Dim sw As StreamWriter = File.CreateText(Ruta_Folder_File)
                ' An empty message still writes a file holding just a line break.
                sw.WriteLine(TextMensage)
                sw.Flush()
                sw.Close()
            Else
                My.Computer.FileSystem.CreateDirectory(Ruta_Folder)
                ' ToString on a name of Nothing throws here, and the exception is caught and shown
                ' below. The name is not trimmed on this path.
                Dim Ruta_Mensaje_Pc_Cliente As String = Ruta_Folder & "\Pc" & nombrePc.ToString & ".txt"
                Dim Archivo As FileInfo = New FileInfo(Ruta_Mensaje_Pc_Cliente)
                Dim sw As StreamWriter = File.CreateText(Ruta_Mensaje_Pc_Cliente)
                sw.WriteLine(TextMensage)
                sw.Flush()
                sw.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
