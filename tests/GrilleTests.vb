' Les règles du modèle de grille sur lesquelles reposent les jobs.
Public Class GrilleTests

    Private Shared Function Cellules(ParamArray valeurs As Integer()) As cellule()
        ' Each value becomes its own cell, set through setmavaleur, in the given order.
        Return valeurs.Select(Function(v)
                                  Dim c As New cellule
                                  c.setmavaleur(v)
                                  Return c
                              End Function).ToArray()
    End Function

    <Fact>
    Public Sub Verif_ligne_colonne_region_refusent_un_doublon_seulement()
        Dim verifs As Func(Of cellule(), Boolean)() = {
            Function(c)
                Dim l As New ligne
                l.setmescellules(c)
                Return l.verifligne()
            End Function,
            Function(c)
                Dim col As New colonne
                col.setmescellules(c)
                Return col.verifcolonne()
            End Function,
            Function(c)
                Dim r As New region
                ' The region is built from index 0 and the given cells.
                r.setregion(0, c)
                Return r.verifregion()
            End Function}
        For Each verif In verifs
            ' A single repeated 5 among the nine cells makes each check fail.
            Assert.False(verif(Cellules(5, 1, 2, 3, 4, 6, 7, 8, 5)))
            ' All zeros pass, so 0 counts as empty rather than as a repeated value.
            Assert.True(verif(Cellules(0, 0, 0, 0, 0, 0, 0, 0, 0)))
            Assert.True(verif(Cellules(1, 2, 3, 4, 5, 6, 7, 8, 9)))
        Next
    End Sub

    <Fact>
    Public Sub Chargetabcaseleau_vide_la_grille_sans_toucher_ligne_et_colonne_zero()
        For i = 0 To 9
            For j = 0 To 9
                ' The whole 10x10 array is filled with 7, including row 0 and column 0.
                tabcase(i, j) = 7
            Next
        Next
        chargetabcaseleau()
        For i = 0 To 9
            For j = 0 To 9
                ' After the call, cells with both indices from 1 to 9 are 0, while row 0 and
                ' column 0 keep 7. The grid is therefore 1-based, and the array holds Short
                ' values.
                Assert.Equal(If(i = 0 Or j = 0, 7S, 0S), tabcase(i, j))
            Next
        Next
    End Sub
End Class
