' Stand-in for one member of Visual Basic's run-time library, Microsoft.VisualBasic.Strings.Replace,
' compiled into the program, where it comes before the run-time's function of the same name.
' Mono's TextBox raises TextChanged whenever its Text is set to an empty value, even when the box is
' already empty, and the run-time's Replace gives Nothing for an empty text: so every handler of the
' form "Txt.Text = Replace(Txt.Text, ".", ",")" called itself until the stack overflowed as soon as
' its box was emptied. This one gives "" there instead (Windows' TextBox takes Nothing as ""), and
' otherwise hands the call to the run-time's Replace.
Module Reemplazo_Texto
    Public Function Replace(ByVal Expression As String, ByVal Find As String, ByVal Replacement As String) As String
        Return If(Strings.Replace(Expression, Find, Replacement), "")
    End Function
End Module
