<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Les jobs de la fenêtre principale, par ses boutons et ses cases, la fenêtre étant montrée.
Public Class AccueilTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, so each test gets its own form; the
    ''' assembly attribute runs tests one at a time because Modale scans every open form of the
    ''' application.
    ''' </summary>
    Private ReadOnly f As New accueil()

    Public Sub New()
        ' Show raises the form's Load event before any test step runs.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing closes the window, so the next test finds no leftover form in
        ' Application.OpenForms.
        f.Dispose()
    End Sub

    Private Function Boite(ByVal r As Integer, ByVal c As Integer) As TextBox
        ' Boxes are named "c", then the row, then the column, both 1 to 9. For example, row 4,
        ' column 7 is "c47". An unknown name gives Nothing.
        Return CType(f.Controls("c" & r & c), TextBox)
    End Function

    ' Valeur de la solution (lesregions du formulaire) pour la case de la ligne r, colonne c.
    Private Function Solution(ByVal r As Integer, ByVal c As Integer) As Integer
        ' The field is private, so it is read by reflection.
        Dim regions = CType(GetType(accueil).GetField("lesregions", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), region())
        ' Row and column map to a region index and a cell index inside it, both row-major over 3x3
        ' blocks. For r=5, c=8: the region is 3*(4\3)+7\3 = 5 and the cell is 3*(4 Mod 3)+7 Mod 3
        ' = 4.
        Return regions(3 * ((r - 1) \ 3) + (c - 1) \ 3).getlacellule(3 * ((r - 1) Mod 3) + (c - 1) Mod 3).getmavaleur()
    End Function

    Private Shared Function Cases() As IEnumerable(Of Integer())
        ' Pairs are 1-based and come row by row. For example, n=10 gives {2, 2}.
        Return Enumerable.Range(0, 81).Select(Function(n) New Integer() {n \ 9 + 1, n Mod 9 + 1})
    End Function

    ' Les 27 groupes de cases (r, c) : lignes, colonnes puis blocs.
    Private Shared Function Groupes() As List(Of List(Of Integer()))
        Dim liste As New List(Of List(Of Integer()))
        For g = 0 To 8
            Dim ligne As New List(Of Integer()), colonne As New List(Of Integer()), bloc As New List(Of Integer())
            For n = 0 To 8
                ligne.Add({g + 1, n + 1})
                colonne.Add({n + 1, g + 1})
                ' Block g starts at row 3*(g\3)+1 and column 3*(g Mod 3)+1. For g=5, n=7, the cell
                ' is row 3+2+1 = 6 and column 6+1+1 = 8. This matches the region numbering used in
                ' Solution.
                bloc.Add({3 * (g \ 3) + n \ 3 + 1, 3 * (g Mod 3) + n Mod 3 + 1})
            Next
            ' The three groups are added together for each g, so index 3*b+2 is always block b.
            liste.AddRange({ligne, colonne, bloc})
        Next
        Return liste
    End Function

    ' Tape un caractère dans la case comme le ferait le joueur : le texte, puis KeyUp.
    Private Shared Sub Taper(ByVal cas As TextBox, ByVal texte As String, ByVal touche As Keys)
        ' The text is set first, so the KeyUp handler sees the new value.
        cas.Text = texte
        ' OnKeyUp is protected, so it is invoked by reflection to raise KeyUp without a real
        ' keystroke.
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cas, {New KeyEventArgs(touche)})
    End Sub

    ' Lance l'action et ferme la fenêtre modale qu'elle ouvre ; rend le texte du message, ou pour
    ' l'aide son titre et sa règle, ou Nothing si aucune fenêtre modale ne s'est ouverte.
    Private Shared Function Modale(ByVal action As Action) As String
        Dim lu As String = Nothing
        ' This WinForms timer ticks on the UI message loop. That loop keeps pumping while a modal
        ' dialog is open, so a tick can close the dialog that action is blocked on.
        Dim minuteur As New Timer With {.Interval = 150}
        AddHandler minuteur.Tick,
            Sub()
                ' The list is copied with ToArray because closing a form changes OpenForms during
                ' the loop.
                For Each fenetre As Form In Application.OpenForms.Cast(Of Form).ToArray()
                    If fenetre.Modal Then
                        ' A form with a msgbox_text field is read as a message box. Any other
                        ' modal form is cast to aide, and its title and regle text are joined with
                        ' "|".
                        Dim texte = fenetre.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        lu = If(texte Is Nothing, fenetre.Text & "|" & CType(fenetre, aide).regle.Text, CStr(texte.GetValue(fenetre)))
                        ' The timer stops before closing, so a later tick does not handle the
                        ' closing form again.
                        minuteur.Stop()
                        fenetre.Close()
                    End If
                Next
            End Sub
        minuteur.Start()
        action()
        ' If no modal window opened, the timer is still running here; lu then stays Nothing.
        minuteur.Stop()
        Return lu
    End Function

    <Fact>
    Public Sub Demarrage_montre_la_grille_vide()
        Assert.Equal("Jeu de SUDOKU - Developped By Kim Exemple", f.Text)
        Dim boites = f.Controls.OfType(Of TextBox)().ToList()
        Assert.Equal(81, boites.Count)
        ' Every box must start empty and editable.
        Assert.All(boites, Sub(b) Assert.True(b.Text = "" And b.Enabled))
        Assert.True(f.difficulte0.Checked)
        Assert.NotNull(f.BackgroundImage)
    End Sub

    <Fact>
    Public Sub NouvellePartie_montre_les_chiffres_de_chaque_niveau()
        Dim niveaux = {f.difficulte0, f.difficulte1, f.difficulte2, f.difficulte3}
        Dim lesgroupes = Groupes()
        For niveau = 0 To 3
            ' A level is chosen by checking its radio button before clicking new.
            niveaux(niveau).Checked = True
            f.cmdnew.PerformClick()
            For Each groupe In lesgroupes
                Dim montres = groupe.Where(Function(p) Boite(p(0), p(1)).Text <> "").ToList()
                ' Within a group, shown digits never repeat: the count of shown boxes equals the
                ' count of their distinct texts.
                Assert.Equal(montres.Count, montres.Select(Function(p) Boite(p(0), p(1)).Text).Distinct().Count())
            Next
            For b = 0 To 8
                Dim verrouilles = 0
                ' lesgroupes(3*b+2) is block b.
                For Each p In lesgroupes(3 * b + 2)
                    Dim cas = Boite(p(0), p(1))
                    If cas.Enabled Then
                        Assert.Equal("", cas.Text)
                    Else
                        ' A locked box shows exactly its solution digit.
                        Assert.Equal(CStr(Solution(p(0), p(1))), cas.Text)
                        verrouilles += 1
                    End If
                Next
                ' Level n locks 5-n or 6-n boxes per block. Level 0 allows 5 to 6; level 3 allows
                ' 2 to 3.
                Assert.InRange(verrouilles, 5 - niveau, 6 - niveau)
            Next
        Next
    End Sub

    <Fact>
    Public Sub VoirLaSolution_remplit_et_verrouille_la_grille()
        f.cmdnew.PerformClick()
        ' The shown digits are recorded before the boxes are cleared.
        Dim montres = Cases().Where(Function(p) Boite(p(0), p(1)).Text <> "").
            Select(Function(p) Tuple.Create(p(0), p(1), Boite(p(0), p(1)).Text)).ToList()
        ' Les cases montrées sont vidées aussi : la solution doit écrire les 81 cases.
        f.Controls.OfType(Of TextBox)().ToList().ForEach(Sub(b) b.Text = "")

        Assert.Equal("Vous avez abandonné,n'hesitez pas à retenter votre chance", Modale(AddressOf f.cmdsoluce.PerformClick))
        For Each groupe In Groupes()
            ' Single digits sort as text in numeric order, so each group must hold 1 to 9 exactly
            ' once.
            Assert.Equal({"1", "2", "3", "4", "5", "6", "7", "8", "9"}, groupe.Select(Function(p) Boite(p(0), p(1)).Text).OrderBy(Function(t) t))
            Assert.All(groupe, Sub(p) Assert.False(Boite(p(0), p(1)).Enabled))
        Next
        ' The solution keeps every digit that was shown before.
        Assert.All(montres, Sub(m) Assert.Equal(m.Item3, Boite(m.Item1, m.Item2).Text))

        f.cmdnew.PerformClick()
        Dim ouvertes = f.Controls.OfType(Of TextBox)().Where(Function(b) b.Enabled).ToList()
        ' The level is still 0, so 5 or 6 boxes per block are locked, giving 45 to 54. That leaves
        ' 27 to 36 open.
        Assert.InRange(ouvertes.Count, 81 - 54, 81 - 45)
        Assert.All(ouvertes, Sub(b) Assert.Equal("", b.Text))
    End Sub

    <Fact>
    Public Sub Saisie_garde_les_chiffres_et_juge_la_grille_pleine()
        f.cmdnew.PerformClick()
        Dim ouvertes = Cases().Where(Function(p) Boite(p(0), p(1)).Enabled).ToList()
        Dim premiere = Boite(ouvertes(0)(0), ouvertes(0)(1))

        Taper(premiere, "a", Keys.A)
        ' A letter is cleared by the key handler.
        Assert.Equal("", premiere.Text)
        Taper(premiere, "0", Keys.D0)
        ' The digit 0 is cleared as well, so only 1 to 9 stay.
        Assert.Equal("", premiere.Text)
        ' A valid digit in a grid that is not full opens no message.
        Assert.Null(Modale(Sub() Taper(premiere, "5", Keys.D5)))
        Assert.Equal("5", premiere.Text)

        For Each p In ouvertes
            ' Setting Text directly raises no KeyUp, so nothing is judged until the last box is
            ' typed.
            Boite(p(0), p(1)).Text = CStr(Solution(p(0), p(1)))
        Next
        Dim derniere = ouvertes.Last()
        Dim juste = Solution(derniere(0), derniere(1))
        ' This gives a different digit in 1 to 9: 9 becomes 1, and 4 becomes 5.
        Dim fausse = juste Mod 9 + 1
        ' Keys.D0 plus a digit gives that digit's key, for example D0+5 = D5.
        Assert.Equal("Et non!!! Y'a au moins une erreur!", Modale(Sub() Taper(Boite(derniere(0), derniere(1)), CStr(fausse), Keys.D0 + fausse)))
        ' Retyping the right digit in the same box wins.
        Assert.Equal("Bravo vous avez gagné!!!!", Modale(Sub() Taper(Boite(derniere(0), derniere(1)), CStr(juste), Keys.D0 + juste)))
    End Sub

    <Fact>
    Public Sub ReglesDuJeu_ouvre_l_aide_modale()
        Dim lu = Modale(AddressOf f.cmdaide.PerformClick)
        ' The returned string is the help title, then "|", then the rule text.
        Assert.StartsWith("Regles du jeu|La grille de jeu est un carré de neuf cases de côté", lu)
        Assert.EndsWith("qu'une seule fois tous les chiffres de un à neuf.", lu)
    End Sub

    <Fact>
    Public Sub DefInstance_rend_la_premiere_fenetre_puis_une_neuve()
        ' The shared instance is cleared so that the next form built registers itself.
        accueil.DefInstance = Nothing
        Dim premiere As New accueil()
        ' Constructing a form makes it the default instance.
        Assert.Same(premiere, accueil.DefInstance)
        premiere.Dispose()
        ' After disposal, reading DefInstance gives a new form, not the disposed one.
        Dim neuve = accueil.DefInstance
        Assert.NotSame(premiere, neuve)
        Assert.False(neuve.IsDisposed)
        ' Repeated reads return that same new form.
        Assert.Same(neuve, accueil.DefInstance)
        neuve.Dispose()
    End Sub
End Class
