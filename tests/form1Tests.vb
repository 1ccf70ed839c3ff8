' Drives the real form1 as the program does: shown, so the Load handlers run and PerformClick fires.
Public Class form1Tests

    ''' <summary>
    ''' Show is what fires the Load handlers that fill the combo boxes and default texts; each test
    ''' disposes the returned form with Using.
    ''' </summary>
    Private Function Ouvrir() As form1
        Dim f As New form1()
        f.Show()
        Return f
    End Function

    ' Raises KeyPress through the control, as typing does: returns the key the box takes, "" when refused.
    Private Function Taper(ByVal box As Control, ByVal texte As String, ByVal touche As Char) As String
        ' The text is set before the key so the handler can judge the key against what the box
        ' already holds, such as an existing comma or a leading minus.
        box.Text = texte
        Dim e As New KeyPressEventArgs(touche)
        ' OnKeyPress is protected on Control, so reflection is the only way to raise KeyPress from
        ' outside without a real keyboard.
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {e})
        ' The returned key may differ from the one typed: Taper(box, "10", "."c) returns ",",
        ' because the handler rewrote KeyChar.
        Return If(e.Handled, "", e.KeyChar.ToString())
    End Function

    ''' <summary>
    ''' Strings use a comma as the decimal separator, matching what the key filters let a user type.
    ''' </summary>
    Private Sub Renseigner(ByVal f As form1, ByVal longueur As String, ByVal nbSubs As String, ByVal angle As String, ByVal temperature As String, ByVal position As String)
        f.LONGUEUR_LIGNE.Text = longueur
        f.NbSUBS.Text = nbSubs
        f.ANGLE.Text = angle
        f.TEMPERATURE.Text = temperature
        f.SUB_POSITION.Text = position
    End Sub

    <Fact>
    Public Sub Demarrage_remplit_les_cases()
        Using f = Ouvrir()
            ' Cast(Of Integer) unboxes each item, so the items must be stored as Integers; boxed
            ' strings would throw here.
            Assert.Equal(New Integer() {30, 60, 90, 120}, f.ANGLE.Items.Cast(Of Integer)())
            Assert.Equal(New Integer() {6, 8, 10, 12}, f.NbSUBS.Items.Cast(Of Integer)())
            Assert.Equal(New Integer() {20, 25}, f.TEMPERATURE.Items.Cast(Of Integer)())
            Assert.Equal("10", f.LONGUEUR_LIGNE.Text)
            Assert.Equal("0", f.SUB_POSITION.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Saisie_longueur_et_position_une_virgule()
        Using f = Ouvrir()
            ' Both boxes share one rule set: digits pass, "." becomes ",", a comma is refused on
            ' empty text or when one is already present, letters are refused, and backspace
            ' (ChrW(8)) passes so editing still works.
            For Each box As Control In New Control() {f.LONGUEUR_LIGNE, f.SUB_POSITION}
                Assert.Equal("7", Taper(box, "1", "7"c))
                Assert.Equal(",", Taper(box, "10", "."c))
                Assert.Equal("", Taper(box, "", ","c))
                Assert.Equal("", Taper(box, "10,5", ","c))
                Assert.Equal("", Taper(box, "10", "a"c))
                Assert.Equal(ChrW(8), Taper(box, "10", ChrW(8)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Saisie_temperature_moins_en_tete_et_angle_nombre_entiers()
        Using f = Ouvrir()
            ' A minus is taken only into empty text; after "-2" a "." is still turned into ",".
            Assert.Equal("-", Taper(f.TEMPERATURE, "", "-"c))
            Assert.Equal("", Taper(f.TEMPERATURE, "2", "-"c))
            Assert.Equal(",", Taper(f.TEMPERATURE, "-2", "."c))
            Assert.Equal("", Taper(f.TEMPERATURE, "2", "x"c))
            ' These two boxes accept whole numbers only, so the comma is refused even after a
            ' digit.
            For Each box As Control In New Control() {f.ANGLE, f.NbSUBS}
                Assert.Equal("9", Taper(box, "1", "9"c))
                Assert.Equal("", Taper(box, "1", ","c))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Calcul_autre_positionnement_exemple()
        Using f = Ouvrir()
            Renseigner(f, "10", "8", "60", "20", "5")
            f.CALCUL.PerformClick()
            ' Results come back as text with a comma decimal and a unit, so the assertions fix
            ' both the rounding (two or three decimals) and the suffix.
            Assert.Equal("1,43 Mètres", f.BOX_ENTRAXE.Text)
            Assert.Equal("3,90 ms", f.DELAI.Text)
            Assert.Equal("1,340 Mètres", f.DELAI_m.Text)
            Assert.Equal("120 Hz", f.Label7.Text)
            Assert.Equal("69 Hz", f.Label4.Text)
            Assert.False(f.NB_SUBS_TROP_PETIT.Visible Or f.ANGLE_TROP_GRAND.Visible Or f.ERREUR.Visible Or f.RENSEIGNER_LES_CASES.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Calcul_autre_positionnement_avertissements_puis_levee()
        Using f = Ouvrir()
            Renseigner(f, "7,5", "2", "180", "25", "3,8")
            f.CALCUL.PerformClick()
            ' Two subs and a 180 angle show all three warnings, yet the result box is still
            ' filled.
            Assert.True(f.NB_SUBS_TROP_PETIT.Visible And f.ANGLE_TROP_GRAND.Visible And f.ERREUR.Visible)
            Assert.Equal("7,50 Mètres", f.BOX_ENTRAXE.Text)
            Renseigner(f, "7,5", "3", "179", "25", "3,75")
            ' The second click must hide the warnings again, so each calculation resets their
            ' visibility rather than only turning them on.
            f.CALCUL.PerformClick()
            Assert.False(f.NB_SUBS_TROP_PETIT.Visible Or f.ANGLE_TROP_GRAND.Visible Or f.ERREUR.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Case_vide_avertit_sans_calcul()
        Using f = Ouvrir()
            ' A lone "-" counts as an empty box just like "".
            For Each temperature In {"", "-"}
                f.TEMPERATURE.Text = temperature
                f.CALCUL.PerformClick()
                f.Button1.PerformClick()
                Assert.True(f.RENSEIGNER_LES_CASES.Visible)
                Assert.Equal("", f.BOX_ENTRAXE.Text)
                ' The count must be 1 after both passes, so the second pass adds nothing to the
                ' list.
                Assert.Equal(1, f.ListView1.Items.Count)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Calcul_entraxe_constant_ajoute()
        Using f = Ouvrir()
            ' Rows already in the list are skipped, so only those added by this click are checked.
            Dim avant = f.ListView1.Items.Count
            f.Button1.PerformClick()
            Dim lignes = f.ListView1.Items.Cast(Of ListViewItem)().Skip(avant).ToArray()
            Assert.Equal({"1", "2", "3", "4", "5", "6"}, lignes.Select(Function(l) l.Text))
            Assert.Equal({"5", "3", "1", "-1", "-3", "-5"}, lignes.Select(Function(l) l.SubItems(1).Text))
            For j = 0 To 2
                ' Row j and row 5 - j mirror each other (offsets 5 and -5, 3 and -3, 1 and -1), so
                ' their third column must match.
                Assert.Equal(lignes(j).SubItems(2).Text, lignes(5 - j).SubItems(2).Text)
            Next
            Assert.Equal("1,92", lignes(0).SubItems(2).Text)
            f.Button1.PerformClick()
            ' A second click appends six more rows rather than replacing the first six.
            Assert.Equal(avant + 12, f.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Effacer_vide_la_liste()
        Using f = Ouvrir()
            f.Button1.PerformClick()
            ' Button2 must empty the list, including the rows Button1 just added.
            f.Button2.PerformClick()
            Assert.Equal(0, f.ListView1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Contraste_eleve_oui_non()
        Using f = Ouvrir()
            ' The two menu items switch the form's background between White and DimGray.
            f.YESToolStripMenuItem.PerformClick()
            Assert.Equal(Color.White, f.BackColor)
            f.NoToolStripMenuItem.PerformClick()
            Assert.Equal(Color.DimGray, f.BackColor)
        End Using
    End Sub

End Class
