''' <summary>
''' Lets a borderless form be dragged by faking a title-bar click through user32, and filters
''' KeyPress character codes so text boxes take only letters or only price characters. Each filter
''' returns an allowed code unchanged; otherwise it shows a warning and returns the Integer default,
''' 0.
''' </summary>
Module Utilidades

    ' Movimiento de la ventana del formalario (Api)-Para .Net (VB 2005)
    '-----------------------------------------------------------------------
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" _
            (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, _
            ByVal lParam As Integer) As Integer
    Private Declare Function ReleaseCapture Lib "user32" () As Integer
    Private Const WM_NCLBUTTONDOWN As Integer = &HA1
    Private Const HTCAPTION As Integer = 2

    ''' <summary>
    ''' ReleaseCapture drops the mouse capture first, so the WM_NCLBUTTONDOWN message with HTCAPTION
    ''' makes Windows run its own title-bar drag on the form.
    ''' </summary>
    Public Sub Mover_Formulario(ByVal frm As Form)
        Dim intDummy As Integer

        ' Para mover el formulario
        ReleaseCapture()
        ' Aqui le coloco la ventana que le voy a mover (Formulario)
        intDummy = SendMessage(frm.Handle.ToInt32, WM_NCLBUTTONDOWN, HTCAPTION, 0)

    End Sub
    '-------------------------------------------------------------------------


    '-------------------------------------------------------------------------------------------------
    'Libreria correcion de Texto y Numeros en Cajas de Textos (KeyPress)
    '-------------------------------------------------------------------------------------------------
    Public Function Solo_Letras(ByVal TECLAS As Integer) As Integer
        ' Allowed: A–Z, a–z, Ñ/ñ in both code pages (165/164, 209/241), Enter, Backspace, space
        ' and comma; accented vowels such as á (225) fall through.
        Select Case TECLAS
            Case 65 To 90, 97 To 122, 164, _
            165, 209, 241, 13, 8, 32, 44
                Solo_Letras = TECLAS
            ' No assignment here, so for example '5' (53) returns 0.
            Case Else
                MsgBox("Por favor no Ingreses Numero; Sólo se admiten Letras", MsgBoxStyle.Exclamation, _
            "Advertencia de Digitacion")
        End Select
    End Function

    Public Function Solo_Numeros_precios(ByVal TECLAS As Integer) As Integer
        Select Case TECLAS
            ' Digits plus both period (46) and comma (44) as decimal separators; a minus sign (45)
            ' returns 0.
            Case 48 To 57, 13, 8, 46, 44
                Solo_Numeros_precios = TECLAS
            Case Else
                MsgBox("Por favor no Ingreses Letras; Sólo se admiten Numeros", MsgBoxStyle.Exclamation, _
            "Advertencia de Digitacion")
        End Select
    End Function


End Module
