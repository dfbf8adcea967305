''' <summary>
''' Holds one public Int16 grid shared by the whole program and a routine that sets its playing
''' cells to zero. The array is declared (9, 9), so each dimension runs from 0 to 9.
''' chargetabcaseleau writes only indexes 1 to 9, which leaves row 0 and column 0 as they were.
''' </summary>
Module chargetableau
    ''' <summary>
    ''' A new Int16 array starts with every slot at zero, and each value must fit in -32768 to
    ''' 32767.
    ''' </summary>
    Public tabcase(9, 9) As Int16
    ''' <summary>
    ''' Writing all 81 cells clears values left by an earlier use. For example, a tabcase(5, 7) that
    ''' held 3 reads 0 after the call, while a tabcase(0, 5) that held 3 still holds 3.
    ''' </summary>
    Sub chargetabcaseleau()
        ''''''''''initialisation du tableau'''''''''''''''''''''''''
        tabcase(1, 1) = 0
        tabcase(1, 2) = 0
        tabcase(1, 3) = 0
        tabcase(1, 4) = 0
        tabcase(1, 5) = 0
        tabcase(1, 6) = 0
        tabcase(1, 7) = 0
        tabcase(1, 8) = 0
        tabcase(1, 9) = 0
        tabcase(2, 1) = 0
        tabcase(2, 2) = 0
        tabcase(2, 3) = 0
        tabcase(2, 4) = 0
        tabcase(2, 5) = 0
        tabcase(2, 6) = 0
        tabcase(2, 7) = 0
        tabcase(2, 8) = 0
        tabcase(2, 9) = 0
        tabcase(3, 1) = 0
        tabcase(3, 2) = 0
        tabcase(3, 3) = 0
        tabcase(3, 4) = 0
        tabcase(3, 5) = 0
        tabcase(3, 6) = 0
        tabcase(3, 7) = 0
        tabcase(3, 8) = 0
        tabcase(3, 9) = 0
        tabcase(4, 1) = 0
        tabcase(4, 2) = 0
        tabcase(4, 3) = 0
        tabcase(4, 4) = 0
        tabcase(4, 5) = 0
        tabcase(4, 6) = 0
        tabcase(4, 7) = 0
        tabcase(4, 8) = 0
        tabcase(4, 9) = 0
        tabcase(5, 1) = 0
        tabcase(5, 2) = 0
        tabcase(5, 3) = 0
        tabcase(5, 4) = 0
        tabcase(5, 5) = 0
        tabcase(5, 6) = 0
        tabcase(5, 7) = 0
        tabcase(5, 8) = 0
        tabcase(5, 9) = 0
        tabcase(6, 1) = 0
        tabcase(6, 2) = 0
        tabcase(6, 3) = 0
        tabcase(6, 4) = 0
        tabcase(6, 5) = 0
        tabcase(6, 6) = 0
        tabcase(6, 7) = 0
        tabcase(6, 8) = 0
        tabcase(6, 9) = 0
        tabcase(7, 1) = 0
        tabcase(7, 2) = 0
        tabcase(7, 3) = 0
        tabcase(7, 4) = 0
        tabcase(7, 5) = 0
        tabcase(7, 6) = 0
        tabcase(7, 7) = 0
        tabcase(7, 8) = 0
        tabcase(7, 9) = 0
        tabcase(8, 1) = 0
        tabcase(8, 2) = 0
        tabcase(8, 3) = 0
        tabcase(8, 4) = 0
        tabcase(8, 5) = 0
        tabcase(8, 6) = 0
        tabcase(8, 7) = 0
        tabcase(8, 8) = 0
        tabcase(8, 9) = 0
        tabcase(9, 1) = 0
        tabcase(9, 2) = 0
        tabcase(9, 3) = 0
        tabcase(9, 4) = 0
        tabcase(9, 5) = 0
        tabcase(9, 6) = 0
        tabcase(9, 7) = 0
        tabcase(9, 8) = 0
        tabcase(9, 9) = 0
    End Sub

End Module
