Partial Class Frm_Principal
    Inherits System.Windows.Forms.Form

End Class
