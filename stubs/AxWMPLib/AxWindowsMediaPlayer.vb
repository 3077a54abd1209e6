' Stands in for AxWMPLib.AxWindowsMediaPlayer, the Windows Media Player ActiveX control. Frm_Principal
' places one, hidden, and never calls it: a plain control that keeps the OcxState the designer gives it.
Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
