Public Class region
    Private numregion As Integer
    ''' <summary>
    ''' Nine slots, indexes 0 to 8; setregion replaces this array reference, so the region shares
    ''' the caller's cells.
    ''' </summary>
    Private mescellules(8) As cellule

    Public Sub New()

    End Sub
    Public Sub setregion(ByVal Unnum As Integer, ByVal Lescellules As cellule())
        numregion = Unnum
        mescellules = Lescellules
    End Sub
    Public Function getnumregion() As Integer
        Return numregion
    End Function
    Public Function getlacellule(ByVal index As Integer) As cellule

        Return mescellules(index)

    End Function
    ''' <summary>
    ''' Returns False on the first pair of equal nonzero values; zeros are skipped. Needs all nine
    ''' cells set.
    ''' </summary>
    Public Function verifregion() As Boolean

        Dim i, j, val As Integer
        Dim ok As Boolean

        i = 0
        ok = True
        val = 0 ' on utilise la variable i pour parcourir les cellules de la région
        ' on compare chaque cellule aux autres cellules de la région
        Do While i < 9 And ok

            val = mescellules(i).getmavaleur

            j = i + 1
            ' Starting at i + 1 checks each pair once.
            Do While j < 9 And ok
                If (val = mescellules(j).getmavaleur) And (val <> 0) Then
                    ok = False
                End If
                j += 1
            Loop
            i += 1
        Loop
        Return ok
    End Function

End Class
