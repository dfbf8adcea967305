''' <summary>
''' Stores one integer value plus references to the row and column objects that contain the cell.
''' The row, column and region duplicate checks read this value and treat 0 as empty.
''' </summary>
Public Class cellule
    Private maligne As ligne
    Private macolonne As colonne
    Private valeur As Integer

    Public Sub New()

    End Sub
    ''' <summary>
    ''' getmaligne and getmacolonne return Nothing until this is called.
    ''' </summary>
    Public Sub setmaligneetmacolonne(ByVal Uneligne As ligne, ByVal Unecolonne As colonne)
        maligne = Uneligne
        macolonne = Unecolonne
    End Sub

    Public Function getmaligne() As ligne

        Return maligne
    End Function

    Public Function getmacolonne() As colonne

        Return macolonne
    End Function


    Public Function getmavaleur() As Integer

        Return valeur
    End Function

    ''' <summary>
    ''' Any integer is accepted with no range check.
    ''' </summary>
    Public Sub setmavaleur(ByVal laval As Integer)
        valeur = laval
    End Sub

End Class
