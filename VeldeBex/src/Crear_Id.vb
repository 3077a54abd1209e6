Public Class Crear_Id

    ''' <summary>
    ''' Returns the digits 0 to 9 in shuffled order as an Integer array; every digit appears exactly
    ''' once.
    ''' </summary>
    Public Function teclado_aleatorio()
        Randomize()
        ' Funcion que mezcla los numeros del 0 al 9, esto quiere decir que cada vez que sea llamado el metodo
        'devuelve un orden diferente.
        Dim nro As Integer
        Dim cod As Long
        Dim i As Integer
        Dim tempStore
        Dim a(9) As Integer

        Dim nRandom As New Random

        For nro = 0 To 9

            a(nro) = nro

        Next

        For i = 0 To 9

            ' The upper bound of Next is exclusive, so cod is always i to 9.
            cod = nRandom.Next(i, 10)
            tempStore = a(i)
            a(i) = a(cod)
            a(cod) = tempStore

        Next
        Return a
    End Function
End Class
