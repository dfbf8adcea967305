Public Class colonne
    Private numcolonne As Integer
    ''' <summary>
    ''' Nine slots, indexes 0 to 8; setmescellules replaces this array reference rather than copying
    ''' the cells.
    ''' </summary>
    Private Mescellules(8) As cellule

    Public Sub New()

    End Sub

    Public Sub setnumcolonne(ByVal Unnum As Integer)

        numcolonne = Unnum
    End Sub
    Public Sub setmescellules(ByVal tabcellules As cellule())

        Mescellules = tabcellules
    End Sub
    Public Function getcolonne() As Integer
        Return numcolonne

    End Function

    Public Function getlacellule(ByVal index As Integer) As cellule

        Return Mescellules(index)

    End Function

    ''' <summary>
    ''' Returns False on the first pair of equal nonzero values, so 5,0,0,0,0,0,0,0,5 fails and all
    ''' zeros passes. All nine entries must be set.
    ''' </summary>
    Public Function verifcolonne() As Boolean

        Dim i, j, val As Integer
        Dim ok As Boolean

        i = 0
        ok = True
        val = 0 ' on utilise la variable i pour parcourir les cellules de la colonne
        ' on compare chaque cellule aux autres cellules de la colonne
        Do While i < 9 And ok

            val = Mescellules(i).getmavaleur

            j = i + 1
            ' Only later cells are compared, since earlier pairs were already checked.
            Do While j < 9 And ok
                If (val = Mescellules(j).getmavaleur) And (val <> 0) Then
                    ok = False
                End If
                j += 1
            Loop
            i += 1
        Loop
        Return ok
    End Function

End Class
