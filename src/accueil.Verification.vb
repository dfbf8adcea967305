' Checks a 9x9 grid of text boxes typed in by the user against a solution stored in lesregions.
' verifcaractere cleans up the box just edited and then calls verifgrille. verifgrille walks the
' nine 3x3 blocks and compares each completely filled block with the matching entry of lesregions.
' It shows a win or error message only once every box holds a value. Box cRC sits at row R, column
' C, and lesregions must already hold nine regions of nine cells before any check runs.
Partial Friend Class accueil
    Inherits System.Windows.Forms.Form

#Region " VerifCaractere "

    'Vide la case si elle ne contient pas un seul chiffre de 1 à 9, puis vérifie la grille
    Private Sub verifcaractere(ByVal cel As System.Windows.Forms.TextBox, ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs)
        ' Like with a single character class matches only a string of exactly one character from 1
        ' to 9, so "0", "12", a letter or an empty box all fail; an empty box is simply set to ""
        ' again.
        If Not cel.Text Like "[1-9]" Then
            ' A cleared box makes its block incomplete, so verifgrille counts that block neither
            ' as right nor as wrong.
            cel.Text = ""
        End If
        ' Called after the clean-up so the grid check sees the cleared value rather than the
        ' rejected text.
        verifgrille()
    End Sub
#End Region

#Region " VerifGrille "

    'Vérifie que toutes les conditions sont remplies n'importe où
    Private Sub verifgrille()
        ' blocsjustes counts blocks that are fully filled and match the solution. blocsfaux counts
        ' blocks that are fully filled with at least one wrong box. A block with any empty box adds
        ' to neither count, so blocsjustes + blocsfaux is at most 9.
        Dim blocsjustes As Integer = 0
        Dim blocsfaux As Integer = 0

        ' Block 0 covers rows 1 to 3 and columns 1 to 3. This outer test keeps empty strings away
        ' from CDbl in the comparison below; And evaluates all nine tests here, but they only
        ' compare text.
        If c11.Text <> "" And c12.Text <> "" And c13.Text <> "" And c21.Text <> "" And c22.Text <> "" And c23.Text <> "" And c31.Text <> "" And c32.Text <> "" And c33.Text <> "" Then
            ' getlacellule indexes the block row by row: c11, c12, c13 are cells 0 to 2, c21 to
            ' c23 are 3 to 5, and c31 to c33 are 6 to 8. CDbl turns the digit into a number
            ' compared with getmavaleur; And evaluates every comparison even after a mismatch,
            ' with the same result.
            If CDbl(c11.Text) = lesregions(0).getlacellule(0).getmavaleur() And CDbl(c12.Text) = lesregions(0).getlacellule(1).getmavaleur() And CDbl(c13.Text) = lesregions(0).getlacellule(2).getmavaleur() And CDbl(c21.Text) = lesregions(0).getlacellule(3).getmavaleur() And CDbl(c22.Text) = lesregions(0).getlacellule(4).getmavaleur() And CDbl(c23.Text) = lesregions(0).getlacellule(5).getmavaleur() And CDbl(c31.Text) = lesregions(0).getlacellule(6).getmavaleur() And CDbl(c32.Text) = lesregions(0).getlacellule(7).getmavaleur() And CDbl(c33.Text) = lesregions(0).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                ' A single wrong box is enough to count the whole block as wrong.
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' Blocks are numbered left to right, then top to bottom, so the block in band b and stack
        ' s (both from 0) is lesregions(3*b+s); here b=0, s=1, which is rows 1 to 3 and columns 4
        ' to 6.
        If c14.Text <> "" And c15.Text <> "" And c16.Text <> "" And c24.Text <> "" And c25.Text <> "" And c26.Text <> "" And c34.Text <> "" And c35.Text <> "" And c36.Text <> "" Then
            If CDbl(c14.Text) = lesregions(1).getlacellule(0).getmavaleur() And CDbl(c15.Text) = lesregions(1).getlacellule(1).getmavaleur() And CDbl(c16.Text) = lesregions(1).getlacellule(2).getmavaleur() And CDbl(c24.Text) = lesregions(1).getlacellule(3).getmavaleur() And CDbl(c25.Text) = lesregions(1).getlacellule(4).getmavaleur() And CDbl(c26.Text) = lesregions(1).getlacellule(5).getmavaleur() And CDbl(c34.Text) = lesregions(1).getlacellule(6).getmavaleur() And CDbl(c35.Text) = lesregions(1).getlacellule(7).getmavaleur() And CDbl(c36.Text) = lesregions(1).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' b=0, s=2: rows 1 to 3, columns 7 to 9, lesregions(2).
        If c17.Text <> "" And c18.Text <> "" And c19.Text <> "" And c27.Text <> "" And c28.Text <> "" And c29.Text <> "" And c37.Text <> "" And c38.Text <> "" And c39.Text <> "" Then
            If CDbl(c17.Text) = lesregions(2).getlacellule(0).getmavaleur() And CDbl(c18.Text) = lesregions(2).getlacellule(1).getmavaleur() And CDbl(c19.Text) = lesregions(2).getlacellule(2).getmavaleur() And CDbl(c27.Text) = lesregions(2).getlacellule(3).getmavaleur() And CDbl(c28.Text) = lesregions(2).getlacellule(4).getmavaleur() And CDbl(c29.Text) = lesregions(2).getlacellule(5).getmavaleur() And CDbl(c37.Text) = lesregions(2).getlacellule(6).getmavaleur() And CDbl(c38.Text) = lesregions(2).getlacellule(7).getmavaleur() And CDbl(c39.Text) = lesregions(2).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' Second band starts here: b=1, s=0 gives rows 4 to 6, columns 1 to 3, lesregions(3); cell
        ' order inside the block is again c41, c42, c43, c51 … c63.
        If c41.Text <> "" And c42.Text <> "" And c43.Text <> "" And c51.Text <> "" And c52.Text <> "" And c53.Text <> "" And c61.Text <> "" And c62.Text <> "" And c63.Text <> "" Then
            If CDbl(c41.Text) = lesregions(3).getlacellule(0).getmavaleur() And CDbl(c42.Text) = lesregions(3).getlacellule(1).getmavaleur() And CDbl(c43.Text) = lesregions(3).getlacellule(2).getmavaleur() And CDbl(c51.Text) = lesregions(3).getlacellule(3).getmavaleur() And CDbl(c52.Text) = lesregions(3).getlacellule(4).getmavaleur() And CDbl(c53.Text) = lesregions(3).getlacellule(5).getmavaleur() And CDbl(c61.Text) = lesregions(3).getlacellule(6).getmavaleur() And CDbl(c62.Text) = lesregions(3).getlacellule(7).getmavaleur() And CDbl(c63.Text) = lesregions(3).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' Centre block, b=1, s=1: rows 4 to 6, columns 4 to 6, lesregions(4).
        If c44.Text <> "" And c45.Text <> "" And c46.Text <> "" And c54.Text <> "" And c55.Text <> "" And c56.Text <> "" And c64.Text <> "" And c65.Text <> "" And c66.Text <> "" Then
            If CDbl(c44.Text) = lesregions(4).getlacellule(0).getmavaleur() And CDbl(c45.Text) = lesregions(4).getlacellule(1).getmavaleur() And CDbl(c46.Text) = lesregions(4).getlacellule(2).getmavaleur() And CDbl(c54.Text) = lesregions(4).getlacellule(3).getmavaleur() And CDbl(c55.Text) = lesregions(4).getlacellule(4).getmavaleur() And CDbl(c56.Text) = lesregions(4).getlacellule(5).getmavaleur() And CDbl(c64.Text) = lesregions(4).getlacellule(6).getmavaleur() And CDbl(c65.Text) = lesregions(4).getlacellule(7).getmavaleur() And CDbl(c66.Text) = lesregions(4).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' b=1, s=2: rows 4 to 6, columns 7 to 9, lesregions(5).
        If c47.Text <> "" And c48.Text <> "" And c49.Text <> "" And c57.Text <> "" And c58.Text <> "" And c59.Text <> "" And c67.Text <> "" And c68.Text <> "" And c69.Text <> "" Then
            If CDbl(c47.Text) = lesregions(5).getlacellule(0).getmavaleur() And CDbl(c48.Text) = lesregions(5).getlacellule(1).getmavaleur() And CDbl(c49.Text) = lesregions(5).getlacellule(2).getmavaleur() And CDbl(c57.Text) = lesregions(5).getlacellule(3).getmavaleur() And CDbl(c58.Text) = lesregions(5).getlacellule(4).getmavaleur() And CDbl(c59.Text) = lesregions(5).getlacellule(5).getmavaleur() And CDbl(c67.Text) = lesregions(5).getlacellule(6).getmavaleur() And CDbl(c68.Text) = lesregions(5).getlacellule(7).getmavaleur() And CDbl(c69.Text) = lesregions(5).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' Third band: b=2, s=0 gives rows 7 to 9, columns 1 to 3, lesregions(6).
        If c71.Text <> "" And c72.Text <> "" And c73.Text <> "" And c81.Text <> "" And c82.Text <> "" And c83.Text <> "" And c91.Text <> "" And c92.Text <> "" And c93.Text <> "" Then
            If CDbl(c71.Text) = lesregions(6).getlacellule(0).getmavaleur() And CDbl(c72.Text) = lesregions(6).getlacellule(1).getmavaleur() And CDbl(c73.Text) = lesregions(6).getlacellule(2).getmavaleur() And CDbl(c81.Text) = lesregions(6).getlacellule(3).getmavaleur() And CDbl(c82.Text) = lesregions(6).getlacellule(4).getmavaleur() And CDbl(c83.Text) = lesregions(6).getlacellule(5).getmavaleur() And CDbl(c91.Text) = lesregions(6).getlacellule(6).getmavaleur() And CDbl(c92.Text) = lesregions(6).getlacellule(7).getmavaleur() And CDbl(c93.Text) = lesregions(6).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' b=2, s=1: rows 7 to 9, columns 4 to 6, lesregions(7).
        If c74.Text <> "" And c75.Text <> "" And c76.Text <> "" And c84.Text <> "" And c85.Text <> "" And c86.Text <> "" And c94.Text <> "" And c95.Text <> "" And c96.Text <> "" Then
            If CDbl(c74.Text) = lesregions(7).getlacellule(0).getmavaleur() And CDbl(c75.Text) = lesregions(7).getlacellule(1).getmavaleur() And CDbl(c76.Text) = lesregions(7).getlacellule(2).getmavaleur() And CDbl(c84.Text) = lesregions(7).getlacellule(3).getmavaleur() And CDbl(c85.Text) = lesregions(7).getlacellule(4).getmavaleur() And CDbl(c86.Text) = lesregions(7).getlacellule(5).getmavaleur() And CDbl(c94.Text) = lesregions(7).getlacellule(6).getmavaleur() And CDbl(c95.Text) = lesregions(7).getlacellule(7).getmavaleur() And CDbl(c96.Text) = lesregions(7).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' Last block, b=2, s=2: rows 7 to 9, columns 7 to 9, lesregions(8); every box of the grid
        ' has now been looked at exactly once.
        If c77.Text <> "" And c78.Text <> "" And c79.Text <> "" And c87.Text <> "" And c88.Text <> "" And c89.Text <> "" And c97.Text <> "" And c98.Text <> "" And c99.Text <> "" Then
            If CDbl(c77.Text) = lesregions(8).getlacellule(0).getmavaleur() And CDbl(c78.Text) = lesregions(8).getlacellule(1).getmavaleur() And CDbl(c79.Text) = lesregions(8).getlacellule(2).getmavaleur() And CDbl(c87.Text) = lesregions(8).getlacellule(3).getmavaleur() And CDbl(c88.Text) = lesregions(8).getlacellule(4).getmavaleur() And CDbl(c89.Text) = lesregions(8).getlacellule(5).getmavaleur() And CDbl(c97.Text) = lesregions(8).getlacellule(6).getmavaleur() And CDbl(c98.Text) = lesregions(8).getlacellule(7).getmavaleur() And CDbl(c99.Text) = lesregions(8).getlacellule(8).getmavaleur() Then
                blocsjustes = blocsjustes + 1
            Else
                blocsfaux = blocsfaux + 1
            End If
        End If

        ' A win needs all nine blocks full and correct; the order of the tests lets the error
        ' branch assume at least one block is not correct.
        If blocsjustes = 9 Then
            ' The message comes up on every call made while the grid is full and correct, not only
            ' the first time.
            MsgBox("Bravo vous avez gagné!!!!")
        ElseIf blocsfaux > 0 And blocsfaux + blocsjustes = 9 Then
            ' Reached only when every block is full and at least one is wrong. Example: 8 correct
            ' blocks plus 1 full wrong block gives 8+1=9, so this message appears. 8 correct
            ' blocks plus 1 block with an empty box gives 8+0=8, so no message appears at all.
            MsgBox("Et non!!! Y'a au moins une erreur!")
        End If
    End Sub
#End Region
End Class
