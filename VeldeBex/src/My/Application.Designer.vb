' The start: My.Application (MyType WindowsForms) runs Frm_Principal as the main form.
Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.VeldeBex.Frm_Principal
        End Sub

    End Class
End Namespace
