Imports System
Imports System.Windows.Forms
Module Mdl_Coneccion
    ''' <summary>
    ''' Returns the full text of the database file beside the executable; a read error is shown
    ''' first.
    ''' </summary>
    Public Function Conectar() As String
        Try
            Dim entrada As String
            entrada = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\" & "VeldeBex_BD.accdb")
            Return entrada
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
End Module
