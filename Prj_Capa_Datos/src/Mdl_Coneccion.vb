Imports System
Imports System.Windows.Forms
Module Mdl_Coneccion
    ''' <summary>
    ''' Returns the connection string of the program's database, Documents\VeldeBex.accdb, the
    ''' same one the data classes open.
    ''' </summary>
    Public Function Conectar() As String
        Try
            Dim entrada As String
            entrada = "Provider=Microsoft.Ace.OLEDB.12.0;Data Source=" & Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\VeldeBex.accdb"
            Return entrada
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        End Try
    End Function
End Module
