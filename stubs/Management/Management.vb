' Stands in for System.Management (WMI): ManagementObjectSearcher, ManagementObjectCollection and
' ManagementObject, with the members Frm_Acerca calls. It answers "SELECT * FROM Win32_DiskDrive"
' (Model, InterfaceType) and "SELECT * FROM Win32_PhysicalMedia" (SerialNumber) from this machine's
' disks under /sys/block: one object per disk that has a device (loop, zram, dm are left out), in the
' same order for both classes. A disk with no serial gives SerialNumber Nothing, as WMI does.
Namespace Global.System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly clase As String

        Public Sub New(ByVal queryString As String)
            Dim pos As Integer = queryString.ToUpperInvariant().IndexOf(" FROM ")
            clase = If(pos < 0, "", queryString.Substring(pos + 6).Trim().Split(" "c)(0))
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim lista As New List(Of ManagementObject)
            Dim discos As String() = If(Directory.Exists("/sys/block"), Directory.GetDirectories("/sys/block"), New String() {})
            Array.Sort(discos, StringComparer.Ordinal)
            For Each disco As String In discos
                Dim dev As String = Path.Combine(disco, "device")
                If Not Directory.Exists(dev) OrElse Leer(Path.Combine(dev, "type")) = "5" Then Continue For ' sin dispositivo o CD/DVD
                Dim props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                Select Case clase.ToUpperInvariant()
                    Case "WIN32_DISKDRIVE"
                        Dim modelo As String = Trim(Leer(Path.Combine(dev, "vendor")) & " " & Leer(Path.Combine(dev, "model")))
                        props("Model") = If(modelo = "", Path.GetFileName(disco), modelo)
                        props("InterfaceType") = Interfaz(disco)
                    Case "WIN32_PHYSICALMEDIA"
                        props("SerialNumber") = Serie(disco)
                    Case Else
                        Throw New ArgumentException("Invalid class " & clase)
                End Select
                lista.Add(New ManagementObject(props))
            Next
            Return New ManagementObjectCollection(lista)
        End Function

        Private Shared Function Leer(ByVal archivo As String) As String
            If Not File.Exists(archivo) Then Return ""
            Try
                Return File.ReadAllText(archivo).Trim()
            Catch ex As IOException
                Return ""
            Catch ex As UnauthorizedAccessException
                Return ""
            End Try
        End Function

        ' The bus the disk hangs from, named as WMI names it.
        Private Shared Function Interfaz(ByVal disco As String) As String
            Dim destino As String = disco
            Dim p As IntPtr = realpath(disco, IntPtr.Zero)
            If p <> IntPtr.Zero Then
                destino = Runtime.InteropServices.Marshal.PtrToStringAnsi(p)
                free(p)
            End If
            If destino.Contains("/usb") Then Return "USB"
            If destino.Contains("/ata") OrElse destino.Contains("/ide") Then Return "IDE"
            Return "SCSI"
        End Function

        Private Declare Ansi Function realpath Lib "libc" (ByVal path As String, ByVal resolved As IntPtr) As IntPtr
        Private Declare Sub free Lib "libc" (ByVal p As IntPtr)

        ' virtio and NVMe disks give the serial as text; SCSI/SATA disks in VPD page 0x80.
        Private Shared Function Serie(ByVal disco As String) As String
            Dim s As String = Leer(Path.Combine(disco, "serial"))
            If s = "" Then s = Leer(Path.Combine(disco, "device/serial"))
            Dim pg80 As String = Path.Combine(disco, "device/vpd_pg80")
            If s = "" AndAlso File.Exists(pg80) Then
                Try
                    Dim b As Byte() = File.ReadAllBytes(pg80)
                    If b.Length > 4 Then s = Text.Encoding.ASCII.GetString(b, 4, Math.Min(b(3), b.Length - 4)).Trim(" "c, Chr(0))
                Catch ex As IOException
                Catch ex As UnauthorizedAccessException
                End Try
            End If
            Return If(s = "", Nothing, s)
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal lista As IList(Of ManagementObject))
            MyBase.New(lista)
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly props As Dictionary(Of String, Object)

        Friend Sub New(ByVal props As Dictionary(Of String, Object))
            Me.props = props
        End Sub

        ' WMI throws "Not found" for a property the class does not have.
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If Not props.ContainsKey(propertyName) Then Throw New ArgumentException("Not found", propertyName)
                Return props(propertyName)
            End Get
        End Property
    End Class

End Namespace
