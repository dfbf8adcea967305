' Builds and shows a new puzzle on the form: a 9×9 grid of cell objects linked to row, column and
' block objects, filled with a solved layout, with a random subset of each block shown as given
' clues. A click on cmdnew runs resetaffichage, then creergrille, then affichedepart. creergrille
' first calls initialiseur to rebuild every object and link each cell to its block, row and
' column, then writes a value into every cell through lesregions. affichedepart then reads those
' values back through lesregions and copies a few per block into the matching text boxes. Inside a
' block, cell index n is row-major (row n\3, column n mod 3), and every row, column and display
' mapping below depends on that order.
Partial Friend Class accueil
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates nine rows, nine columns, nine blocks of nine cells and nine region objects, then
    ''' builds row and column arrays from the block cells. Nothing is read back here; later steps
    ''' reach cells only through lesregions, leslignes and lescolonnes.
    ''' </summary>
    Private Sub initialiseur()
        ' Rows and columns get the numbers 1 to 9 (k + 1), while the arrays that hold them are
        ' indexed 0 to 8.
        For k = 0 To 8
            j = k + 1
            leslignes(k) = New ligne
            leslignes(k).setnumligne(j)
        Next
        For k = 0 To 8
            j = k + 1
            lescolonnes(k) = New colonne
            lescolonnes(k).setnumcolonne(j)
        Next

        ' lescellulesN holds the nine cells of block N - 1, with blocks numbered row-major from
        ' the top left; for example, lescellules5 is the centre block.
        For k = 0 To 8
            lescellules1(k) = New cellule
        Next
        For k = 0 To 8
            lescellules2(k) = New cellule
        Next
        For k = 0 To 8
            lescellules3(k) = New cellule
        Next
        For k = 0 To 8
            lescellules4(k) = New cellule
        Next
        For k = 0 To 8
            lescellules5(k) = New cellule
        Next
        For k = 0 To 8
            lescellules6(k) = New cellule
        Next
        For k = 0 To 8
            lescellules7(k) = New cellule
        Next
        For k = 0 To 8
            lescellules8(k) = New cellule
        Next
        For k = 0 To 8
            lescellules9(k) = New cellule
        Next
        For k = 0 To 8
            lesregions(k) = New region
        Next
        ' Each cell of block 0 gets nine setmaligneetmacolonne calls, one for every pair of rows 0
        ' to 2 and columns 0 to 2. The last pair passed is leslignes(2) with lescolonnes(2). The
        ' later blocks repeat this with the i range moved by 3 for each band of blocks and the k
        ' range moved by 3 for each stack of blocks.
        For j = 0 To 8
            For i = 0 To 2
                For k = 0 To 2
                    lescellules1(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next

        ' The number passed to setregion equals the slot in lesregions, and both are one less than
        ' the lescellules array number.
        lesregions(0).setregion(0, lescellules1)

        For j = 0 To 8
            For i = 0 To 2
                For k = 3 To 5
                    lescellules2(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(1).setregion(1, lescellules2)


        For j = 0 To 8
            For i = 0 To 2
                For k = 6 To 8
                    lescellules3(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(2).setregion(2, lescellules3)

        ' Blocks 3 to 5 form the middle band, so i runs over rows 3 to 5, and k moves across the
        ' three column stacks as in blocks 0 to 2.
        For j = 0 To 8
            For i = 3 To 5
                For k = 0 To 2
                    lescellules4(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(3).setregion(3, lescellules4)

        For j = 0 To 8
            For i = 3 To 5
                For k = 3 To 5
                    lescellules5(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(4).setregion(4, lescellules5)


        For j = 0 To 8
            For i = 3 To 5
                For k = 6 To 8
                    lescellules6(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(5).setregion(5, lescellules6)


        For j = 0 To 8
            For i = 6 To 8
                For k = 0 To 2
                    lescellules7(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(6).setregion(6, lescellules7)

        For j = 0 To 8
            For i = 6 To 8
                For k = 3 To 5
                    lescellules8(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(7).setregion(7, lescellules8)

        For j = 0 To 8
            For i = 6 To 8
                For k = 6 To 8
                    lescellules9(j).setmaligneetmacolonne(leslignes(i), lescolonnes(k))
                Next
            Next
        Next
        lesregions(8).setregion(8, lescellules9)

        ' The cellules made in these loops are replaced by entries from the block arrays in the
        ' assignments below.
        For k = 0 To 8
            lescellulesL1(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL2(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL3(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL4(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL5(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL6(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL7(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL8(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesL9(k) = New cellule
        Next

        ' Row r (0-based) takes cells 3*(r mod 3) to 3*(r mod 3)+2 from blocks 3*(r\3), 3*(r\3)+1
        ' and 3*(r\3)+2, left to right. For example, row 1 (lescellulesL2) takes cells 3, 4 and 5
        ' of blocks 0, 1 and 2.
        lescellulesL1(0) = lescellules1(0)
        lescellulesL1(1) = lescellules1(1)
        lescellulesL1(2) = lescellules1(2)
        lescellulesL1(3) = lescellules2(0)
        lescellulesL1(4) = lescellules2(1)
        lescellulesL1(5) = lescellules2(2)
        lescellulesL1(6) = lescellules3(0)
        lescellulesL1(7) = lescellules3(1)
        lescellulesL1(8) = lescellules3(2)
        leslignes(0).setmescellules(lescellulesL1)

        lescellulesL2(0) = lescellules1(3)
        lescellulesL2(1) = lescellules1(4)
        lescellulesL2(2) = lescellules1(5)
        lescellulesL2(3) = lescellules2(3)
        lescellulesL2(4) = lescellules2(4)
        lescellulesL2(5) = lescellules2(5)
        lescellulesL2(6) = lescellules3(3)
        lescellulesL2(7) = lescellules3(4)
        lescellulesL2(8) = lescellules3(5)
        leslignes(1).setmescellules(lescellulesL2)

        lescellulesL3(0) = lescellules1(6)
        lescellulesL3(1) = lescellules1(7)
        lescellulesL3(2) = lescellules1(8)
        lescellulesL3(3) = lescellules2(6)
        lescellulesL3(4) = lescellules2(7)
        lescellulesL3(5) = lescellules2(8)
        lescellulesL3(6) = lescellules3(6)
        lescellulesL3(7) = lescellules3(7)
        lescellulesL3(8) = lescellules3(8)
        leslignes(2).setmescellules(lescellulesL3)

        ' Rows 3 to 5 draw from blocks 3, 4 and 5 with the same cell offsets 0, 3 and 6 used for
        ' rows 0 to 2.
        lescellulesL4(0) = lescellules4(0)
        lescellulesL4(1) = lescellules4(1)
        lescellulesL4(2) = lescellules4(2)
        lescellulesL4(3) = lescellules5(0)
        lescellulesL4(4) = lescellules5(1)
        lescellulesL4(5) = lescellules5(2)
        lescellulesL4(6) = lescellules6(0)
        lescellulesL4(7) = lescellules6(1)
        lescellulesL4(8) = lescellules6(2)
        leslignes(3).setmescellules(lescellulesL4)

        lescellulesL5(0) = lescellules4(3)
        lescellulesL5(1) = lescellules4(4)
        lescellulesL5(2) = lescellules4(5)
        lescellulesL5(3) = lescellules5(3)
        lescellulesL5(4) = lescellules5(4)
        lescellulesL5(5) = lescellules5(5)
        lescellulesL5(6) = lescellules6(3)
        lescellulesL5(7) = lescellules6(4)
        lescellulesL5(8) = lescellules6(5)
        leslignes(4).setmescellules(lescellulesL5)

        lescellulesL6(0) = lescellules4(6)
        lescellulesL6(1) = lescellules4(7)
        lescellulesL6(2) = lescellules4(8)
        lescellulesL6(3) = lescellules5(6)
        lescellulesL6(4) = lescellules5(7)
        lescellulesL6(5) = lescellules5(8)
        lescellulesL6(6) = lescellules6(6)
        lescellulesL6(7) = lescellules6(7)
        lescellulesL6(8) = lescellules6(8)
        leslignes(5).setmescellules(lescellulesL6)

        lescellulesL7(0) = lescellules7(0)
        lescellulesL7(1) = lescellules7(1)
        lescellulesL7(2) = lescellules7(2)
        lescellulesL7(3) = lescellules8(0)
        lescellulesL7(4) = lescellules8(1)
        lescellulesL7(5) = lescellules8(2)
        lescellulesL7(6) = lescellules9(0)
        lescellulesL7(7) = lescellules9(1)
        lescellulesL7(8) = lescellules9(2)
        leslignes(6).setmescellules(lescellulesL7)

        lescellulesL8(0) = lescellules7(3)
        lescellulesL8(1) = lescellules7(4)
        lescellulesL8(2) = lescellules7(5)
        lescellulesL8(3) = lescellules8(3)
        lescellulesL8(4) = lescellules8(4)
        lescellulesL8(5) = lescellules8(5)
        lescellulesL8(6) = lescellules9(3)
        lescellulesL8(7) = lescellules9(4)
        lescellulesL8(8) = lescellules9(5)
        leslignes(7).setmescellules(lescellulesL8)

        lescellulesL9(0) = lescellules7(6)
        lescellulesL9(1) = lescellules7(7)
        lescellulesL9(2) = lescellules7(8)
        lescellulesL9(3) = lescellules8(6)
        lescellulesL9(4) = lescellules8(7)
        lescellulesL9(5) = lescellules8(8)
        lescellulesL9(6) = lescellules9(6)
        lescellulesL9(7) = lescellules9(7)
        lescellulesL9(8) = lescellules9(8)
        leslignes(8).setmescellules(lescellulesL9)

        ' As with the row arrays, these new cellules are replaced by block entries before each
        ' array is handed to its column.
        For k = 0 To 8
            lescellulesC1(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC2(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC3(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC4(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC5(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC6(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC7(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC8(k) = New cellule
        Next
        For k = 0 To 8
            lescellulesC9(k) = New cellule
        Next

        ' Column c (0-based) takes cells c mod 3, c mod 3 + 3 and c mod 3 + 6 from blocks c\3, c\3
        ' + 3 and c\3 + 6, top to bottom. For example, column 4 (lescellulesC5) takes cells 1, 4
        ' and 7 of blocks 1, 4 and 7.
        lescellulesC1(0) = lescellules1(0)
        lescellulesC1(1) = lescellules1(3)
        lescellulesC1(2) = lescellules1(6)
        lescellulesC1(3) = lescellules4(0)
        lescellulesC1(4) = lescellules4(3)
        lescellulesC1(5) = lescellules4(6)
        lescellulesC1(6) = lescellules7(0)
        lescellulesC1(7) = lescellules7(3)
        lescellulesC1(8) = lescellules7(6)
        lescolonnes(0).setmescellules(lescellulesC1)

        lescellulesC2(0) = lescellules1(1)
        lescellulesC2(1) = lescellules1(4)
        lescellulesC2(2) = lescellules1(7)
        lescellulesC2(3) = lescellules4(1)
        lescellulesC2(4) = lescellules4(4)
        lescellulesC2(5) = lescellules4(7)
        lescellulesC2(6) = lescellules7(1)
        lescellulesC2(7) = lescellules7(4)
        lescellulesC2(8) = lescellules7(7)
        lescolonnes(1).setmescellules(lescellulesC2)

        lescellulesC3(0) = lescellules1(2)
        lescellulesC3(1) = lescellules1(5)
        lescellulesC3(2) = lescellules1(8)
        lescellulesC3(3) = lescellules4(2)
        lescellulesC3(4) = lescellules4(5)
        lescellulesC3(5) = lescellules4(8)
        lescellulesC3(6) = lescellules7(2)
        lescellulesC3(7) = lescellules7(5)
        lescellulesC3(8) = lescellules7(8)
        lescolonnes(2).setmescellules(lescellulesC3)

        lescellulesC4(0) = lescellules2(0)
        lescellulesC4(1) = lescellules2(3)
        lescellulesC4(2) = lescellules2(6)
        lescellulesC4(3) = lescellules5(0)
        lescellulesC4(4) = lescellules5(3)
        lescellulesC4(5) = lescellules5(6)
        lescellulesC4(6) = lescellules8(0)
        lescellulesC4(7) = lescellules8(3)
        lescellulesC4(8) = lescellules8(6)
        lescolonnes(3).setmescellules(lescellulesC4)

        lescellulesC5(0) = lescellules2(1)
        lescellulesC5(1) = lescellules2(4)
        lescellulesC5(2) = lescellules2(7)
        lescellulesC5(3) = lescellules5(1)
        lescellulesC5(4) = lescellules5(4)
        lescellulesC5(5) = lescellules5(7)
        lescellulesC5(6) = lescellules8(1)
        lescellulesC5(7) = lescellules8(4)
        lescellulesC5(8) = lescellules8(7)
        lescolonnes(4).setmescellules(lescellulesC5)

        lescellulesC6(0) = lescellules2(2)
        lescellulesC6(1) = lescellules2(5)
        lescellulesC6(2) = lescellules2(8)
        lescellulesC6(3) = lescellules5(2)
        lescellulesC6(4) = lescellules5(5)
        lescellulesC6(5) = lescellules5(8)
        lescellulesC6(6) = lescellules8(2)
        lescellulesC6(7) = lescellules8(5)
        lescellulesC6(8) = lescellules8(8)
        lescolonnes(5).setmescellules(lescellulesC6)

        lescellulesC7(0) = lescellules3(0)
        lescellulesC7(1) = lescellules3(3)
        lescellulesC7(2) = lescellules3(6)
        lescellulesC7(3) = lescellules6(0)
        lescellulesC7(4) = lescellules6(3)
        lescellulesC7(5) = lescellules6(6)
        lescellulesC7(6) = lescellules9(0)
        lescellulesC7(7) = lescellules9(3)
        lescellulesC7(8) = lescellules9(6)
        lescolonnes(6).setmescellules(lescellulesC7)

        lescellulesC8(0) = lescellules3(1)
        lescellulesC8(1) = lescellules3(4)
        lescellulesC8(2) = lescellules3(7)
        lescellulesC8(3) = lescellules6(1)
        lescellulesC8(4) = lescellules6(4)
        lescellulesC8(5) = lescellules6(7)
        lescellulesC8(6) = lescellules9(1)
        lescellulesC8(7) = lescellules9(4)
        lescellulesC8(8) = lescellules9(7)
        lescolonnes(7).setmescellules(lescellulesC8)

        lescellulesC9(0) = lescellules3(2)
        lescellulesC9(1) = lescellules3(5)
        lescellulesC9(2) = lescellules3(8)
        lescellulesC9(3) = lescellules6(2)
        lescellulesC9(4) = lescellules6(5)
        lescellulesC9(5) = lescellules6(8)
        lescellulesC9(6) = lescellules9(2)
        lescellulesC9(7) = lescellules9(5)
        lescellulesC9(8) = lescellules9(8)
        lescolonnes(8).setmescellules(lescellulesC9)

    End Sub

    ''' <summary>
    ''' creergrille must run before affichedepart, because affichedepart reads the cell values that
    ''' creergrille has just written into the fresh objects.
    ''' </summary>
    Private Sub cmdnew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnew.Click
        resetaffichage()
        creergrille()
        affichedepart()
    End Sub

    ''' <summary>
    ''' Returns the numbers 1 to 9 in random order. It has no declared return type, so the Integer
    ''' array comes back as Object and the caller assigns it to an Integer array.
    ''' </summary>
    Private Function choixcellulesaff()
        Dim vect(8) As Integer

        ' Seeded once from the system timer, so each draw below is a new value of one sequence.
        Randomize()
        For i = 0 To 8
            ' val is reset before each slot so that the loop below makes at least one draw.
            val = 0

            ' The loop repeats until it draws a value not already in vect(0) to vect(i - 1). A
            ' duplicate sets val to 0, which keeps the loop going. For example, with vect(0) = 4
            ' and vect(1) = 7, drawing 7 for slot 2 resets val and forces another draw. For the
            ' last slot only one value is left, so it takes about nine draws on average.
            Do While val <= 0
                ' Rnd returns a value from 0 up to but not including 1, so Int(Rnd() * 9) gives 0
                ' to 8, and adding 1 gives 1 to 9.
                val = Int(Rnd() * 9) + 1
                ' For i = 0 the range 0 To -1 is empty, so the first draw is always accepted.
                For j As Integer = 0 To i - 1
                    If vect(j) = val Then
                        val = 0
                    End If
                Next


            Loop

            vect(i) = val

        Next
        Return vect

    End Function
    ''' <summary>
    ''' numregion is the block index 0 to 8. cel1 to cel9 are that block's text boxes in block cell
    ''' order, so celN shows getlacellule(N - 1).
    ''' </summary>
    Private Sub affichagecellules(ByVal numregion As Integer, ByVal niv As Integer, ByVal cel1 As System.Windows.Forms.TextBox, ByVal cel2 As System.Windows.Forms.TextBox, ByVal cel3 As System.Windows.Forms.TextBox, ByVal cel4 As System.Windows.Forms.TextBox, ByVal cel5 As System.Windows.Forms.TextBox, ByVal cel6 As System.Windows.Forms.TextBox, ByVal cel7 As System.Windows.Forms.TextBox, ByVal cel8 As System.Windows.Forms.TextBox, ByVal cel9 As System.Windows.Forms.TextBox)
        ' A random permutation picks which block cells are shown. Taking its first entries gives
        ' distinct cells, so no cell is written twice in one call.
        Dim vect(8) As Integer
        vect = choixcellulesaff()
        ' niv is replaced by the result of nbcellulesaff, and the loop then reveals entries 0 to
        ' niv, which is niv + 1 cells. For example, a result of 4 with vect starting 3, 9, 1, 6, 2
        ' reveals cel3, cel9, cel1, cel6 and cel2.
        niv = nbcellulesaff(niv)
        For i = 0 To niv
            Select Case vect(i)
                Case 1
                    ' The shown value is read from the region object, so creergrille must already
                    ' have filled this block.
                    cel1.Text() = lesregions(numregion).getlacellule(0).getmavaleur()
                    ' A revealed cell is disabled, so the player cannot edit a given clue, while
                    ' the cells that were not drawn stay editable.
                    cel1.Enabled = False

                Case 2
                    cel2.Text() = lesregions(numregion).getlacellule(1).getmavaleur()
                    cel2.Enabled = False

                Case 3
                    cel3.Text() = lesregions(numregion).getlacellule(2).getmavaleur()
                    cel3.Enabled = False


                Case 4
                    cel4.Text() = lesregions(numregion).getlacellule(3).getmavaleur()
                    cel4.Enabled = False

                Case 5
                    cel5.Text() = lesregions(numregion).getlacellule(4).getmavaleur()
                    cel5.Enabled = False


                Case 6
                    cel6.Text() = lesregions(numregion).getlacellule(5).getmavaleur()
                    cel6.Enabled = False

                Case 7
                    cel7.Text() = lesregions(numregion).getlacellule(6).getmavaleur()
                    cel7.Enabled = False

                Case 8
                    cel8.Text() = lesregions(numregion).getlacellule(7).getmavaleur()
                    cel8.Enabled = False

                Case 9
                    cel9.Text() = lesregions(numregion).getlacellule(8).getmavaleur()
                    cel9.Enabled = False

            End Select
        Next
    End Sub
    ''' <summary>
    ''' Turns the chosen difficulty into a base count and reveals clues in all nine blocks, using
    ''' the same count for each block and a separate random choice per block.
    ''' </summary>
    Private Sub affichedepart()

        ' A higher difficulty control gives a smaller base number, so fewer clues are shown. The
        ' checks run in order and a later checked control overrides an earlier one. If none is
        ' checked, niv stays 0.
        Dim niv As Integer
        If difficulte0.Checked Then
            niv = 5
        End If
        If difficulte1.Checked Then
            niv = 4
        End If
        If difficulte2.Checked Then
            niv = 3
        End If
        If difficulte3.Checked Then
            niv = 2
        End If

        ' Text boxes are named c followed by a row digit and then a column digit, both 1-based.
        ' Block b covers rows 3*(b\3)+1 to 3*(b\3)+3 and columns 3*(b mod 3)+1 to 3*(b mod 3)+3,
        ' passed row by row. For example, block 4 gets c44 to c66.
        affichagecellules(0, niv, c11, c12, c13, c21, c22, c23, c31, c32, c33)
        affichagecellules(1, niv, c14, c15, c16, c24, c25, c26, c34, c35, c36)
        affichagecellules(2, niv, c17, c18, c19, c27, c28, c29, c37, c38, c39)
        affichagecellules(3, niv, c41, c42, c43, c51, c52, c53, c61, c62, c63)
        affichagecellules(4, niv, c44, c45, c46, c54, c55, c56, c64, c65, c66)
        affichagecellules(5, niv, c47, c48, c49, c57, c58, c59, c67, c68, c69)
        affichagecellules(6, niv, c71, c72, c73, c81, c82, c83, c91, c92, c93)
        affichagecellules(7, niv, c74, c75, c76, c84, c85, c86, c94, c95, c96)
        affichagecellules(8, niv, c77, c78, c79, c87, c88, c89, c97, c98, c99)

    End Sub

    ''' <summary>
    ''' Fills every cell with a complete solution. It draws a random order of 1 to 9 and places its
    ''' entries by a fixed index pattern, so each new game relabels the same underlying layout.
    ''' </summary>
    Private Sub creergrille()

        Dim vect(8) As Integer
        ' Rebuilding here gives each new game fresh cell objects before any values are written.
        initialiseur()

        val = 0
        Randomize()
        ' This uses the same rejection draw as choixcellulesaff: vect ends up holding 1 to 9 once
        ' each, in random order.
        For i = 0 To 8
            val = 0

            Do While val <= 0
                val = Int(Rnd() * 9) + 1
                For j As Integer = 0 To i - 1
                    If vect(j) = val Then
                        val = 0
                    End If
                Next


            Loop

            vect(i) = val

        Next


        ' The writes below form a fixed solved grid whose entries are indexes into vect. Each row,
        ' column and block contains every index 0 to 8 exactly once, so substituting any
        ' permutation keeps the grid valid. For example, the top row reads vect(0) to vect(8) in
        ' order, from cells 0 to 2 of blocks 0, 1 and 2.
        lesregions(0).getlacellule(0).setmavaleur(vect(0))
        lesregions(0).getlacellule(1).setmavaleur(vect(1))
        lesregions(0).getlacellule(2).setmavaleur(vect(2))
        ' The second row of block 0 holds vect(5), vect(4), vect(3), and block 1's second row then
        ' continues with vect(8), vect(6), vect(7).
        lesregions(0).getlacellule(3).setmavaleur(vect(5))
        lesregions(0).getlacellule(4).setmavaleur(vect(4))
        lesregions(0).getlacellule(5).setmavaleur(vect(3))
        lesregions(0).getlacellule(6).setmavaleur(vect(7))
        lesregions(0).getlacellule(7).setmavaleur(vect(6))
        lesregions(0).getlacellule(8).setmavaleur(vect(8))

        ' Block 1's first row continues the top grid row with vect(3), vect(4), vect(5), and its
        ' last row holds vect(1), vect(2), vect(0), which are not used elsewhere in grid row 2.
        lesregions(1).getlacellule(0).setmavaleur(vect(3))
        lesregions(1).getlacellule(1).setmavaleur(vect(4))
        lesregions(1).getlacellule(2).setmavaleur(vect(5))
        lesregions(1).getlacellule(3).setmavaleur(vect(8))
        lesregions(1).getlacellule(4).setmavaleur(vect(6))
        lesregions(1).getlacellule(5).setmavaleur(vect(7))
        lesregions(1).getlacellule(6).setmavaleur(vect(1))
        lesregions(1).getlacellule(7).setmavaleur(vect(2))
        lesregions(1).getlacellule(8).setmavaleur(vect(0))

        lesregions(2).getlacellule(0).setmavaleur(vect(6))
        lesregions(2).getlacellule(1).setmavaleur(vect(7))
        lesregions(2).getlacellule(2).setmavaleur(vect(8))
        lesregions(2).getlacellule(3).setmavaleur(vect(2))
        lesregions(2).getlacellule(4).setmavaleur(vect(0))
        lesregions(2).getlacellule(5).setmavaleur(vect(1))
        lesregions(2).getlacellule(6).setmavaleur(vect(5))
        lesregions(2).getlacellule(7).setmavaleur(vect(4))
        lesregions(2).getlacellule(8).setmavaleur(vect(3))


        ' The middle band starts here. Grid column 0 reads down through blocks 0, 3 and 6 as vect
        ' indexes 0, 5, 7, 8, 2, 6, 4, 1, 3, with each index appearing once.
        lesregions(3).getlacellule(0).setmavaleur(vect(8))
        lesregions(3).getlacellule(1).setmavaleur(vect(0))
        lesregions(3).getlacellule(2).setmavaleur(vect(5))
        lesregions(3).getlacellule(3).setmavaleur(vect(2))
        lesregions(3).getlacellule(4).setmavaleur(vect(7))
        lesregions(3).getlacellule(5).setmavaleur(vect(1))
        lesregions(3).getlacellule(6).setmavaleur(vect(6))
        lesregions(3).getlacellule(7).setmavaleur(vect(3))
        lesregions(3).getlacellule(8).setmavaleur(vect(4))


        ' The centre block is a full set of indexes too, and its rows fit rows 3 to 5 of blocks 3
        ' and 5 without repeating an index.
        lesregions(4).getlacellule(0).setmavaleur(vect(2))
        lesregions(4).getlacellule(1).setmavaleur(vect(1))
        lesregions(4).getlacellule(2).setmavaleur(vect(3))
        lesregions(4).getlacellule(3).setmavaleur(vect(6))
        lesregions(4).getlacellule(4).setmavaleur(vect(5))
        lesregions(4).getlacellule(5).setmavaleur(vect(4))
        lesregions(4).getlacellule(6).setmavaleur(vect(7))
        lesregions(4).getlacellule(7).setmavaleur(vect(0))
        lesregions(4).getlacellule(8).setmavaleur(vect(8))


        lesregions(5).getlacellule(0).setmavaleur(vect(7))
        lesregions(5).getlacellule(1).setmavaleur(vect(6))
        lesregions(5).getlacellule(2).setmavaleur(vect(4))
        lesregions(5).getlacellule(3).setmavaleur(vect(8))
        lesregions(5).getlacellule(4).setmavaleur(vect(3))
        lesregions(5).getlacellule(5).setmavaleur(vect(0))
        lesregions(5).getlacellule(6).setmavaleur(vect(1))
        lesregions(5).getlacellule(7).setmavaleur(vect(5))
        lesregions(5).getlacellule(8).setmavaleur(vect(2))


        ' The bottom band starts here. Grid row 6 reads across blocks 6, 7 and 8 as indexes 4, 2,
        ' 0, 5, 7, 1, 3, 8, 6.
        lesregions(6).getlacellule(0).setmavaleur(vect(4))
        lesregions(6).getlacellule(1).setmavaleur(vect(2))
        lesregions(6).getlacellule(2).setmavaleur(vect(0))
        lesregions(6).getlacellule(3).setmavaleur(vect(1))
        lesregions(6).getlacellule(4).setmavaleur(vect(8))
        lesregions(6).getlacellule(5).setmavaleur(vect(7))
        lesregions(6).getlacellule(6).setmavaleur(vect(3))
        lesregions(6).getlacellule(7).setmavaleur(vect(5))
        lesregions(6).getlacellule(8).setmavaleur(vect(6))


        lesregions(7).getlacellule(0).setmavaleur(vect(5))
        lesregions(7).getlacellule(1).setmavaleur(vect(7))
        lesregions(7).getlacellule(2).setmavaleur(vect(1))
        lesregions(7).getlacellule(3).setmavaleur(vect(0))
        lesregions(7).getlacellule(4).setmavaleur(vect(3))
        lesregions(7).getlacellule(5).setmavaleur(vect(6))
        lesregions(7).getlacellule(6).setmavaleur(vect(4))
        lesregions(7).getlacellule(7).setmavaleur(vect(8))
        lesregions(7).getlacellule(8).setmavaleur(vect(2))


        ' The last block completes every row and column. For example, grid row 8 reads 3, 5, 6, 4,
        ' 8, 2, 0, 1, 7, and grid column 8 reads 8, 1, 3, 4, 0, 2, 6, 5, 7.
        lesregions(8).getlacellule(0).setmavaleur(vect(3))
        lesregions(8).getlacellule(1).setmavaleur(vect(8))
        lesregions(8).getlacellule(2).setmavaleur(vect(6))
        lesregions(8).getlacellule(3).setmavaleur(vect(4))
        lesregions(8).getlacellule(4).setmavaleur(vect(2))
        lesregions(8).getlacellule(5).setmavaleur(vect(5))
        lesregions(8).getlacellule(6).setmavaleur(vect(0))
        lesregions(8).getlacellule(7).setmavaleur(vect(1))
        lesregions(8).getlacellule(8).setmavaleur(vect(7))

    End Sub

End Class
