' Keeps the 81 text boxes of the accueil form in step with a grid held as nine regions of nine
' cells. affichage writes every cell value into its box, activetext turns editing of all boxes on
' or off together, and resetaffichage empties the boxes and turns editing back on. The solution
' button runs affichage and then activetext(False), so after giving up the grid shows the stored
' values and cannot be edited until resetaffichage runs. The three grid methods name the boxes in
' the same region-by-region order, so a box that is added or renamed must be changed in all three.
Partial Class accueil
    Inherits System.Windows.Forms.Form

#Region "affichage"
    ''' <summary>
    ''' Reads lesregions(0) to lesregions(8), each through getlacellule(0) to getlacellule(8), and
    ''' puts each getmavaleur result, converted with CStr, into the Text of one box. Every box is
    ''' overwritten, so anything the user typed is replaced. lesregions must hold nine regions of
    ''' nine cells each, or the call fails on the first one that is missing.
    ''' </summary>
    Private Sub affichage()
            ' Box cRC sits at row R, column C of the 9x9 grid. Region r covers rows 3*(r\3)+1 to
            ' 3*(r\3)+3 and columns 3*(r Mod 3)+1 to 3*(r Mod 3)+3, and cell k lies k\3 rows down
            ' and k Mod 3 columns across inside it. For region 4, cell 5 this gives row 3+1+1 = 5
            ' and column 3+2+1 = 6, which is c56 below.
            c11.Text = CStr(lesregions(0).getlacellule(0).getmavaleur)
            c12.Text = CStr(lesregions(0).getlacellule(1).getmavaleur)
            c13.Text = CStr(lesregions(0).getlacellule(2).getmavaleur)
            c21.Text = CStr(lesregions(0).getlacellule(3).getmavaleur)
            c22.Text = CStr(lesregions(0).getlacellule(4).getmavaleur)
            c23.Text = CStr(lesregions(0).getlacellule(5).getmavaleur)
            c31.Text = CStr(lesregions(0).getlacellule(6).getmavaleur)
            c32.Text = CStr(lesregions(0).getlacellule(7).getmavaleur)
            c33.Text = CStr(lesregions(0).getlacellule(8).getmavaleur)
            ' Region 1 starts three columns to the right, so cell 0 is row 1, column 4 (c14), and
            ' its cells move to the next row every three, so cell 3 is c24.
            c14.Text = CStr(lesregions(1).getlacellule(0).getmavaleur)
            c15.Text = CStr(lesregions(1).getlacellule(1).getmavaleur)
            c16.Text = CStr(lesregions(1).getlacellule(2).getmavaleur)
            c24.Text = CStr(lesregions(1).getlacellule(3).getmavaleur)
            c25.Text = CStr(lesregions(1).getlacellule(4).getmavaleur)
            c26.Text = CStr(lesregions(1).getlacellule(5).getmavaleur)
            c34.Text = CStr(lesregions(1).getlacellule(6).getmavaleur)
            c35.Text = CStr(lesregions(1).getlacellule(7).getmavaleur)
            c36.Text = CStr(lesregions(1).getlacellule(8).getmavaleur)
            c17.Text = CStr(lesregions(2).getlacellule(0).getmavaleur)
            c18.Text = CStr(lesregions(2).getlacellule(1).getmavaleur)
            c19.Text = CStr(lesregions(2).getlacellule(2).getmavaleur)
            c27.Text = CStr(lesregions(2).getlacellule(3).getmavaleur)
            c28.Text = CStr(lesregions(2).getlacellule(4).getmavaleur)
            c29.Text = CStr(lesregions(2).getlacellule(5).getmavaleur)
            c37.Text = CStr(lesregions(2).getlacellule(6).getmavaleur)
            c38.Text = CStr(lesregions(2).getlacellule(7).getmavaleur)
            c39.Text = CStr(lesregions(2).getlacellule(8).getmavaleur)
            ' Regions 3 to 5 form the middle band, rows 4 to 6, so region 3, cell 0 lands at row
            ' 4, column 1, which is c41.
            c41.Text = CStr(lesregions(3).getlacellule(0).getmavaleur)
            c42.Text = CStr(lesregions(3).getlacellule(1).getmavaleur)
            c43.Text = CStr(lesregions(3).getlacellule(2).getmavaleur)
            c51.Text = CStr(lesregions(3).getlacellule(3).getmavaleur)
            c52.Text = CStr(lesregions(3).getlacellule(4).getmavaleur)
            c53.Text = CStr(lesregions(3).getlacellule(5).getmavaleur)
            c61.Text = CStr(lesregions(3).getlacellule(6).getmavaleur)
            c62.Text = CStr(lesregions(3).getlacellule(7).getmavaleur)
            c63.Text = CStr(lesregions(3).getlacellule(8).getmavaleur)
            c44.Text = CStr(lesregions(4).getlacellule(0).getmavaleur)
            c45.Text = CStr(lesregions(4).getlacellule(1).getmavaleur)
            c46.Text = CStr(lesregions(4).getlacellule(2).getmavaleur)
            c54.Text = CStr(lesregions(4).getlacellule(3).getmavaleur)
            c55.Text = CStr(lesregions(4).getlacellule(4).getmavaleur)
            c56.Text = CStr(lesregions(4).getlacellule(5).getmavaleur)
            c64.Text = CStr(lesregions(4).getlacellule(6).getmavaleur)
            c65.Text = CStr(lesregions(4).getlacellule(7).getmavaleur)
            c66.Text = CStr(lesregions(4).getlacellule(8).getmavaleur)
            c47.Text = CStr(lesregions(5).getlacellule(0).getmavaleur)
            c48.Text = CStr(lesregions(5).getlacellule(1).getmavaleur)
            c49.Text = CStr(lesregions(5).getlacellule(2).getmavaleur)
            c57.Text = CStr(lesregions(5).getlacellule(3).getmavaleur)
            c58.Text = CStr(lesregions(5).getlacellule(4).getmavaleur)
            c59.Text = CStr(lesregions(5).getlacellule(5).getmavaleur)
            c67.Text = CStr(lesregions(5).getlacellule(6).getmavaleur)
            c68.Text = CStr(lesregions(5).getlacellule(7).getmavaleur)
            c69.Text = CStr(lesregions(5).getlacellule(8).getmavaleur)
            ' Regions 6 to 8 form the bottom band, rows 7 to 9, so region 7, cell 6 lands at row
            ' 9, column 4, which is c94.
            c71.Text = CStr(lesregions(6).getlacellule(0).getmavaleur)
            c72.Text = CStr(lesregions(6).getlacellule(1).getmavaleur)
            c73.Text = CStr(lesregions(6).getlacellule(2).getmavaleur)
            c81.Text = CStr(lesregions(6).getlacellule(3).getmavaleur)
            c82.Text = CStr(lesregions(6).getlacellule(4).getmavaleur)
            c83.Text = CStr(lesregions(6).getlacellule(5).getmavaleur)
            c91.Text = CStr(lesregions(6).getlacellule(6).getmavaleur)
            c92.Text = CStr(lesregions(6).getlacellule(7).getmavaleur)
            c93.Text = CStr(lesregions(6).getlacellule(8).getmavaleur)
            c74.Text = CStr(lesregions(7).getlacellule(0).getmavaleur)
            c75.Text = CStr(lesregions(7).getlacellule(1).getmavaleur)
            c76.Text = CStr(lesregions(7).getlacellule(2).getmavaleur)
            c84.Text = CStr(lesregions(7).getlacellule(3).getmavaleur)
            c85.Text = CStr(lesregions(7).getlacellule(4).getmavaleur)
            c86.Text = CStr(lesregions(7).getlacellule(5).getmavaleur)
            c94.Text = CStr(lesregions(7).getlacellule(6).getmavaleur)
            c95.Text = CStr(lesregions(7).getlacellule(7).getmavaleur)
            c96.Text = CStr(lesregions(7).getlacellule(8).getmavaleur)
            c77.Text = CStr(lesregions(8).getlacellule(0).getmavaleur)
            c78.Text = CStr(lesregions(8).getlacellule(1).getmavaleur)
            c79.Text = CStr(lesregions(8).getlacellule(2).getmavaleur)
            c87.Text = CStr(lesregions(8).getlacellule(3).getmavaleur)
            c88.Text = CStr(lesregions(8).getlacellule(4).getmavaleur)
            c89.Text = CStr(lesregions(8).getlacellule(5).getmavaleur)
            c97.Text = CStr(lesregions(8).getlacellule(6).getmavaleur)
            c98.Text = CStr(lesregions(8).getlacellule(7).getmavaleur)
            c99.Text = CStr(lesregions(8).getlacellule(8).getmavaleur)
    End Sub
#End Region
#Region "resetaffichage"
    ''' <summary>
    ''' Empties all 81 boxes, whatever they held, and then enables them again. Only the Text of the
    ''' boxes changes and lesregions is not touched, so a later affichage would show the same values
    ''' again.
    ''' </summary>
    Private Sub resetaffichage()
        ''''''''' remise à zero apres un abandon'''''''''''''
        c11.Text = ""
        c12.Text = ""
        c13.Text = ""
        c21.Text = ""
        c22.Text = ""
        c23.Text = ""
        c31.Text = ""
        c32.Text = ""
        c33.Text = ""
        c14.Text = ""
        c15.Text = ""
        c16.Text = ""
        c24.Text = ""
        c25.Text = ""
        c26.Text = ""
        c34.Text = ""
        c35.Text = ""
        c36.Text = ""
        c17.Text = ""
        c18.Text = ""
        c19.Text = ""
        c27.Text = ""
        c28.Text = ""
        c29.Text = ""
        c37.Text = ""
        c38.Text = ""
        c39.Text = ""
        c41.Text = ""
        c42.Text = ""
        c43.Text = ""
        c51.Text = ""
        c52.Text = ""
        c53.Text = ""
        c61.Text = ""
        c62.Text = ""
        c63.Text = ""
        c44.Text = ""
        c45.Text = ""
        c46.Text = ""
        c54.Text = ""
        c55.Text = ""
        c56.Text = ""
        c64.Text = ""
        c65.Text = ""
        c66.Text = ""
        c47.Text = ""
        c48.Text = ""
        c49.Text = ""
        c57.Text = ""
        c58.Text = ""
        c59.Text = ""
        c67.Text = ""
        c68.Text = ""
        c69.Text = ""
        c71.Text = ""
        c72.Text = ""
        c73.Text = ""
        c81.Text = ""
        c82.Text = ""
        c83.Text = ""
        c91.Text = ""
        c92.Text = ""
        c93.Text = ""
        c74.Text = ""
        c75.Text = ""
        c76.Text = ""
        c84.Text = ""
        c85.Text = ""
        c86.Text = ""
        c94.Text = ""
        c95.Text = ""
        c96.Text = ""
        c77.Text = ""
        c78.Text = ""
        c79.Text = ""
        c87.Text = ""
        c88.Text = ""
        c89.Text = ""
        c97.Text = ""
        c98.Text = ""
        c99.Text = ""
        ' The solution button leaves every box disabled, so without this call a cleared grid could
        ' not be typed into.
        activetext(True)
    End Sub
#End Region
#Region "ActiveTextBox"
    ''' <summary>
    ''' Gives every one of the 81 boxes the same Enabled value, with no exception for any box. True
    ''' lets the user type in every box, and False greys them all out so none can be changed.
    ''' </summary>
    Private Sub activetext(ByVal action As Boolean)
        ''''''''permet d'interdire à l utilisateur de modifier les cases'''''''''
        c11.Enabled = action
        c12.Enabled = action
        c13.Enabled = action
        c21.Enabled = action
        c22.Enabled = action
        c23.Enabled = action
        c31.Enabled = action
        c32.Enabled = action
        c33.Enabled = action
        c14.Enabled = action
        c15.Enabled = action
        c16.Enabled = action
        c24.Enabled = action
        c25.Enabled = action
        c26.Enabled = action
        c34.Enabled = action
        c35.Enabled = action
        c36.Enabled = action
        c17.Enabled = action
        c18.Enabled = action
        c19.Enabled = action
        c27.Enabled = action
        c28.Enabled = action
        c29.Enabled = action
        c37.Enabled = action
        c38.Enabled = action
        c39.Enabled = action
        c41.Enabled = action
        c42.Enabled = action
        c43.Enabled = action
        c51.Enabled = action
        c52.Enabled = action
        c53.Enabled = action
        c61.Enabled = action
        c62.Enabled = action
        c63.Enabled = action
        c44.Enabled = action
        c45.Enabled = action
        c46.Enabled = action
        c54.Enabled = action
        c55.Enabled = action
        c56.Enabled = action
        c64.Enabled = action
        c65.Enabled = action
        c66.Enabled = action
        c47.Enabled = action
        c48.Enabled = action
        c49.Enabled = action
        c57.Enabled = action
        c58.Enabled = action
        c59.Enabled = action
        c67.Enabled = action
        c68.Enabled = action
        c69.Enabled = action
        c71.Enabled = action
        c72.Enabled = action
        c73.Enabled = action
        c81.Enabled = action
        c82.Enabled = action
        c83.Enabled = action
        c91.Enabled = action
        c92.Enabled = action
        c93.Enabled = action
        c74.Enabled = action
        c75.Enabled = action
        c76.Enabled = action
        c84.Enabled = action
        c85.Enabled = action
        c86.Enabled = action
        c94.Enabled = action
        c95.Enabled = action
        c96.Enabled = action
        c77.Enabled = action
        c78.Enabled = action
        c79.Enabled = action
        c87.Enabled = action
        c88.Enabled = action
        c89.Enabled = action
        c97.Enabled = action
        c98.Enabled = action
        c99.Enabled = action

    End Sub
#End Region
    ''' <summary>
    ''' Gives up the current game by showing the stored values in every box, locking the grid and
    ''' then telling the user. MsgBox is modal, so the message appears with the boxes already filled
    ''' and disabled, and the handler returns only after the user dismisses it.
    ''' </summary>
    Private Sub cmdsoluce_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdsoluce.Click
        affichage()
        ' Locking the grid after filling it keeps the shown values from being edited, and
        ' resetaffichage is the method here that unlocks the boxes again.
        activetext(False)
        MsgBox("Vous avez abandonné,n'hesitez pas à retenter votre chance")
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so the main form takes no input until the help window is closed. A new
    ''' window is created on each click and disposed once it is closed.
    ''' </summary>
    Private Sub cmdaide_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdaide.Click
        Dim id As aide
        id = New aide
        id.ShowDialog()
        id.Dispose()
        '''''''''''affiche la fentre d'aide'''''''''
    End Sub

End Class
