' Holds the field state of the main form's partial class: sixteen numbered slots, each with an
' hour, minute and second plus an integer flag and a string flag, along with customer and message
' text, a base folder path, an hourly price and an activation flag. The imports bring in WMI,
' Crystal Reports, and the sales and point-of-sale business and entity classes. A Windows API
' declaration for locking the workstation is also included.
Imports System.Management
Imports CrystalDecisions.CrystalReports.Engine
Imports Prj_Capa_Negocio.ClsVentas
Imports Prj_Capa_Entidad.ClsVentas

Imports Prj_Capa_Negocio.ClsPuntoDeVenta
Imports Prj_Capa_Entidad.ClsPuntoDeVenta

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Frm_Principal
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'declaraciones para el trabajar con las alarmas HHMMSS
    Dim Hora1 As Integer
    ''' <summary>
    ''' Each numbered Hora/Minuto/Segundo trio stores one alarm time as three separate integers;
    ''' until assigned, every trio reads as 00:00:00.
    ''' </summary>
    Dim Minuto1 As Integer
    Dim Segundo1 As Integer
    Dim Hora2 As Integer
    Dim Minuto2 As Integer
    Dim Segundo2 As Integer
    Dim Hora3 As Integer
    Dim Minuto3 As Integer
    Dim Segundo3 As Integer
    Dim Hora4 As Integer
    Dim Minuto4 As Integer
    Dim Segundo4 As Integer
    Dim Hora5 As Integer
    Dim Minuto5 As Integer
    Dim Segundo5 As Integer
    Dim Hora6 As Integer
    Dim Minuto6 As Integer
    Dim Segundo6 As Integer
    Dim Hora7 As Integer
    Dim Minuto7 As Integer
    Dim Segundo7 As Integer
    Dim Hora8 As Integer
    Dim Minuto8 As Integer
    Dim Segundo8 As Integer
    Dim Hora9 As Integer
    Dim Minuto9 As Integer
    Dim Segundo9 As Integer
    Dim Hora10 As Integer
    Dim Minuto10 As Integer
    Dim Segundo10 As Integer
    Dim Hora11 As Integer
    Dim Minuto11 As Integer
    Dim Segundo11 As Integer
    Dim Hora12 As Integer
    Dim Minuto12 As Integer
    Dim Segundo12 As Integer
    Dim Hora13 As Integer
    Dim Minuto13 As Integer
    Dim Segundo13 As Integer
    Dim Hora14 As Integer
    Dim Minuto14 As Integer
    Dim Segundo14 As Integer
    Dim Hora15 As Integer
    Dim Minuto15 As Integer
    Dim Segundo15 As Integer
    Dim Hora16 As Integer
    Dim Minuto16 As Integer
    Dim Segundo16 As Integer
    Dim nomcliente As String
    ''' <summary>
    ''' The band fields are public, one per slot, so other forms can read or set them directly; each
    ''' starts at 0.
    ''' </summary>
    Public band1 As Integer
    Public band2 As Integer
    Public band3 As Integer
    Public band4 As Integer
    Public band5 As Integer
    Public band6 As Integer
    Public band7 As Integer
    Public band8 As Integer
    Public band9 As Integer
    Public band10 As Integer
    Public band11 As Integer

    Public band12 As Integer
    Public band13 As Integer
    Public band14 As Integer
    Public band15 As Integer
    Public band16 As Integer

    Dim TotalIngre As String
    Dim PreInter As Double

    Dim SiHayMensje As String
    Dim partedos As String
    Dim ElMsm_Cliente As String

    Dim parteuno As String

    ''' <summary>
    ''' The base folder is a fixed absolute path under the Windows public users directory, and
    ''' Ruta_Folder_File stays Nothing until assigned.
    ''' </summary>
    Dim Ruta_Folder As String = "C:\Users\Public\VeldeBex"
    Dim Ruta_Folder_File As String

    Private Seg_Status As Integer

    'DATOS DEL CLIENTE

    Private nombrePc, xCodigo_Reg, xHora_Ingreso, xEstado As String

    ''' <summary>
    ''' There is one Banderita string per slot, numbered 1 to 16; each starts as Nothing rather than
    ''' an empty string.
    ''' </summary>
    Private Banderita1 As String
    Private Banderita2 As String
    Private Banderita3 As String
    Private Banderita4 As String
    Private Banderita5 As String
    Private Banderita6 As String
    Private Banderita7 As String
    Private Banderita8 As String
    Private Banderita9 As String
    Private Banderita10 As String
    Private Banderita12 As String
    Private Banderita11 As String
    Private Banderita13 As String
    Private Banderita14 As String
    Private Banderita15 As String
    Private Banderita16 As String
    ''' <summary>
    ''' Respuestaform is public so another form can hand a reply string back to this one.
    ''' </summary>
    Public Respuestaform As String
    Private SegunMensaje As Integer


    'VARIABLE PARA PLANTILLA DE WHATSAPP
    Private nompcchat As String

    Dim xCantidad As Integer

    ' VARIABLE PARA EL PRECIO POR HORA
    Private importepc As Double
    ''' <summary>
    ''' The activation flag starts as False.
    ''' </summary>
    Private Systema_Activado As Boolean

    ''' <summary>
    ''' This declares the Windows LockWorkStation function, which locks the user session; the call
    ''' returns before the lock screen actually appears.
    ''' </summary>
    Private Declare Ansi Function LockWorkStation Lib "user32.dll" () As Long

End Class
