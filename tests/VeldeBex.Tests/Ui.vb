<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's modal windows from a test. A WinForms timer keeps ticking inside the modal
''' loops that MsgBox and ShowDialog run, so from its ticks the test can read and close message boxes
''' and fill in the dialogs that the code under test opens.
''' </summary>
Public Module Ui
    ''' <summary>
    ''' Runs action. Every message box that opens meanwhile has its text recorded in the returned list
    ''' and is answered with answer(text) (closed when answer is Nothing or gives DialogResult.None).
    ''' Every other form that opens meanwhile is handed to onForm on each tick until onForm returns
    ''' True for it.
    ''' </summary>
    Public Function Run(ByVal action As Action, Optional ByVal onForm As Func(Of Form, Boolean) = Nothing,
                        Optional ByVal answer As Func(Of String, DialogResult) = Nothing) As List(Of String)
        Dim messages As New List(Of String)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim busy As New HashSet(Of Form)
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If before.Contains(f) OrElse busy.Contains(f) OrElse Not f.Visible Then Continue For
                    If f.GetType().Name = "MessageBoxForm" Then
                        busy.Add(f)
                        Dim text As String = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
                        messages.Add(text)
                        Dim result As DialogResult = If(answer Is Nothing, DialogResult.None, answer(text))
                        If result = DialogResult.None Then f.Close() Else f.DialogResult = result
                    ElseIf onForm IsNot Nothing Then
                        busy.Add(f)
                        If Not onForm(f) Then busy.Remove(f)
                    End If
                Next
            End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        Return messages
    End Function

    ''' <summary>Finds a control by name anywhere on a form.</summary>
    Public Function Find(Of T As Control)(ByVal f As Control, ByVal name As String) As T
        Return CType(f.Controls.Find(name, True).First(), T)
    End Function
End Module
