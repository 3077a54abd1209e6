''' <summary>
''' Form that fills the primary screen's working area when it loads.
''' </summary>
Public Class Frm_Filtro_Smart

    Private Sub Frm_Filtro_Smart_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = Screen.PrimaryScreen.WorkingArea.Location
        Size = Screen.PrimaryScreen.WorkingArea.Size
    End Sub
End Class
