''' <summary>
''' Reads a line length, a sub count, an opening angle, one sub's offset and an air temperature from
''' the form, and turns them into spacing, delay and frequency readouts. Speed of sound comes from
''' the temperature, spacing from the length divided by the number of gaps, and delay from a
''' circular arc whose chord is the line and which spans the opening angle. KeyPress handlers filter
''' what can be typed, the Load handlers fill the drop-down choices, CALCUL shows results for one
''' sub and Button1 fills a table with one row per sub. Each calculation re-reads the boxes' text
''' instead of relying on stored fields.
''' </summary>
Public Class form1
    Private VITESSE_SON As Double
    Private DELAI_MS As Double

    Private ENTRAXE As Double
    Private VALEURS(4, 4) As Double

    Public Sub LONGUEUR_LIGNE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles LONGUEUR_LIGNE.KeyPress
        ' The dot is rewritten before the tests below run, so a typed dot then follows the comma
        ' rule exactly like a typed comma.
        If Asc(e.KeyChar) = 46 Then 'on force le point à être une virgule
            e.KeyChar = ","c
        End If
        ' Les différents tests pour chaque caractère saisi
        If Asc(e.KeyChar) = 44 And (CType(sender, TextBox).Text.IndexOf(",") > 0 Or CType(sender, TextBox).Text = "") Then
            e.Handled = True
        End If
        ' Anything other than a digit, backspace (8) or comma (44) is swallowed; setting Handled
        ' keeps the character out of the box.
        If Char.IsDigit(e.KeyChar) = False And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 44) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same filter as the line-length box: a dot becomes a comma, at most one comma, and otherwise
    ''' only digits and backspace.
    ''' </summary>
    Public Sub SUB_POSITION_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SUB_POSITION.KeyPress
        If Asc(e.KeyChar) = 46 Then 'on force le point à être une virgule
            e.KeyChar = ","c
        End If
        ' Les différents tests pour chaque caractère saisi
        If Asc(e.KeyChar) = 44 And (CType(sender, TextBox).Text.IndexOf(",") > 0 Or CType(sender, TextBox).Text = "") Then
            e.Handled = True
        End If
        If Char.IsDigit(e.KeyChar) = False And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 44) Then
            e.Handled = True
        End If
    End Sub

    Public Sub TEMPERATURE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TEMPERATURE.KeyPress
        If Asc(e.KeyChar) = 46 Then 'on force le point à être une virgule
            e.KeyChar = ","c
        End If
        ' Les différents tests pour chaque caractère saisi
        If Asc(e.KeyChar) = 44 And (CType(sender, ComboBox).Text.IndexOf(",") > 0 Or CType(sender, ComboBox).Text = "") Then
            e.Handled = True
        End If
        ' A minus sign is accepted only while the box is empty, so it can only lead: "-5" can be
        ' typed, "5-" cannot.
        If Asc(e.KeyChar) = 45 And (CType(sender, ComboBox).Text.IndexOf("-") > 0 Or CType(sender, ComboBox).Text <> "") Then
            e.Handled = True
        End If

        ' The temperature box accepts a minus (45) on top of digits, backspace and comma, so
        ' temperatures below zero can be entered.
        If Char.IsDigit(e.KeyChar) = False And (Asc(e.KeyChar) <> 8) And (Asc(e.KeyChar) <> 44) And (Asc(e.KeyChar) <> 45) Then
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Only digits and backspace are allowed, so the angle stays a whole number of degrees for the
    ''' later CInt.
    ''' </summary>
    Public Sub ANGLE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ANGLE.KeyPress
        If Char.IsDigit(e.KeyChar) = False And (Asc(e.KeyChar) <> 8) Then
            e.Handled = True
        End If
    End Sub

    Public Sub NbSUBS_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles NbSUBS.KeyPress
        If Char.IsDigit(e.KeyChar) = False And (Asc(e.KeyChar) <> 8) Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' All three Load handlers run on the same Load event and each fills a different combo box, so
    ''' their order does not matter; this one offers 6, 8, 10 and 12 subs (i * 2 + 6).
    ''' </summary>
    Public Sub form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim nombres(3) As Integer

        For i As Integer = 0 To 3
            nombres(i) = i * 2 + 6

        Next
        NbSUBS.DataSource = nombres
    End Sub
    Private Sub form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim angles(3) As Integer

        For i As Integer = 0 To 3
            ' Offers 30, 60, 90 and 120 degrees.
            angles(i) = (i + 1) * 30

        Next
        ANGLE.DataSource = angles
    End Sub
    Private Sub form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim temperatures(1) As Integer

        For i As Integer = 0 To 1
            ' Offers 20 and 25 degrees.
            temperatures(i) = 5 * i + 20

        Next
        TEMPERATURE.DataSource = temperatures
    End Sub

    ''' <summary>
    ''' Spacing is the length divided by the number of gaps: 7 m with 8 subs gives 7 / 7 = 1.0 m;
    ''' with 1 sub the Double division by zero yields infinity rather than an exception.
    ''' </summary>
    Public Function Calcul_entraxe(ByVal NbSUBS As Integer, ByVal LONGUEUR_LIGNE As Double) As Double
        Dim ENTRAXE As Double = LONGUEUR_LIGNE / (NbSUBS - 1)
        Return ENTRAXE

    End Function

    ''' <summary>
    ''' Speed rises by 0.61 m/s per degree from 331.5 m/s at 0 °C: at 20 °C it is 343.7 m/s; with no
    ''' As clause the result is returned as Object.
    ''' </summary>
    Public Function Calcul_vitesse_du_son(ByVal TEMPERATURE As Double)

        Dim VITESSE_SON As Double = (TEMPERATURE * 0.61) + 331.5


        Return VITESSE_SON
    End Function

    Public Function calcul_delai_ms(ByVal LONGUEUR_LIGNE As Double, ByVal ANGLE As Integer, ByVal SUB_POSITION As Double, ByVal VITESSE_SON As Double) As Double

        Dim DELAI As Double
        Dim A As Double
        Dim B As Double
        Dim C As Double
        Dim D As Double
        Dim α As Double

        ' C is half the opening angle and D is that half-angle in radians; A is then the radius of
        ' a circle on which a chord as long as the line spans the full angle, e.g. 7 m at 90°
        ' gives 3.5 / sin(45°) ≈ 4.95 m.
        C = ANGLE / 2
        D = (C * System.Math.PI) / 180
        A = LONGUEUR_LIGNE / 2 / (Math.Sin(D))
        α = System.Math.Asin(SUB_POSITION / A)
        ' B is how far the arc at that offset lies behind the arc's midpoint: offset 3.5 m gives α
        ' = 45° and B ≈ 4.95 − 3.50 ≈ 1.45 m; offset 0 gives 0.
        B = A - (Math.Cos(α) * A)

        ' The distance becomes milliseconds using the speed recomputed from the temperature box:
        ' 1.45 / 343.7 × 1000 ≈ 4.22 ms.
        DELAI = B / Calcul_vitesse_du_son(CDbl(TEMPERATURE.Text)) * 1000

        Return DELAI

    End Function
    ''' <summary>
    ''' Same arc geometry as calcul_delai_ms, but returns the distance in metres with no dependence
    ''' on temperature.
    ''' </summary>
    Public Function calcul_delai(ByVal LONGUEUR_LIGNE As Double, ByVal ANGLE As Integer, ByVal SUB_POSITION As Double) As Double


        Dim A As Double
        Dim B As Double
        Dim C As Double
        Dim D As Double
        Dim α As Double

        C = ANGLE / 2
        D = (C * System.Math.PI) / 180
        A = LONGUEUR_LIGNE / 2 / (Math.Sin(D))
        α = System.Math.Asin(SUB_POSITION / A)
        B = A - (Math.Cos(α) * A)

        Return B


    End Function

    Public Function Calcul_Fmax(ByVal ENTRAXE As Double) As Double
        Dim FMAX As Double
        ' The result is the frequency whose half wavelength equals the spacing: 343.7 / (2 × 1.0)
        ' ≈ 172 Hz, read from the current box text.
        FMAX = Calcul_vitesse_du_son(CDbl(TEMPERATURE.Text)) / (2 * Calcul_entraxe(CInt(NbSUBS.Text), CDbl(LONGUEUR_LIGNE.Text)))
        Return FMAX
    End Function


    Public Function Calcul_Fmin(ByVal ENTRAXE As Double) As Double
        Dim FMIN As Double
        ' Twice the speed divided by the line length: 2 × 343.7 / 7 ≈ 98 Hz; the length text is
        ' converted implicitly by the division.
        FMIN = 2 * (Calcul_vitesse_du_son(CDbl(TEMPERATURE.Text)) / LONGUEUR_LIGNE.Text)
        Return FMIN
    End Function

    Public Function Calcul_emplacement_subs(ByVal ENTRAXE As Double) As Double

        Dim POSITION_SUBS As Double
        ' Half the length minus one spacing, i.e. the second sub's offset from the centre: 3.5 −
        ' 1.0 = 2.5 m.
        POSITION_SUBS = CDbl(LONGUEUR_LIGNE.Text) / 2 - Calcul_entraxe(CInt(NbSUBS.Text), CDbl(LONGUEUR_LIGNE.Text))
        Return POSITION_SUBS
    End Function


    Public Sub CALCUL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALCUL.Click


        ' Results are computed only when the four boxes are non-empty and the temperature parses
        ' as a number; otherwise only the fill-in prompt is shown.
        If LONGUEUR_LIGNE.Text <> "" And SUB_POSITION.Text <> "" And NbSUBS.Text <> "" And ANGLE.Text <> "" And IsNumeric(TEMPERATURE.Text) Then

            ' These warnings only toggle labels; the calculation below still runs with a sub count
            ' under 3 or an angle of 180° or more.
            If NbSUBS.Text <> "" And CDbl(NbSUBS.Text) < 3 Then
                NB_SUBS_TROP_PETIT.Visible = True
            Else : NB_SUBS_TROP_PETIT.Visible = False

            End If
            If CDbl(ANGLE.Text) < 180 Then
                ANGLE_TROP_GRAND.Visible = False
            Else : ANGLE_TROP_GRAND.Visible = True

            End If
            RENSEIGNER_LES_CASES.Visible = False

            BOX_ENTRAXE.Text = Calcul_entraxe(CInt(NbSUBS.Text), CDbl(LONGUEUR_LIGNE.Text)).ToString("0.00") + " Mètres"
            DELAI.Text = calcul_delai_ms(CDbl(LONGUEUR_LIGNE.Text), CInt(ANGLE.Text), CDbl(SUB_POSITION.Text), Calcul_vitesse_du_son(CDbl(TEMPERATURE.Text))).ToString("0.00") + " ms"
            DELAI_m.Text = calcul_delai(CDbl(LONGUEUR_LIGNE.Text), CInt(ANGLE.Text), CDbl(SUB_POSITION.Text)).ToString("0.000") + " Mètres"
            ' The error label flags offsets beyond half the line length, the range where the arc
            ' math can no longer stay on the line.
            If CDbl(SUB_POSITION.Text) > (CDbl(LONGUEUR_LIGNE.Text) / 2) Then
                ERREUR.Visible = True
            Else : ERREUR.Visible = False
            End If

            ' Both frequencies come from the boxes' current text, so they match the spacing shown
            ' just above.
            Label7.Text = Calcul_Fmax(ENTRAXE).ToString("0") + " Hz"
            Label4.Text = Calcul_Fmin(ENTRAXE).ToString("0") + " Hz"

        Else

            RENSEIGNER_LES_CASES.Visible = True
        End If
    End Sub

    Private Sub ERREUR_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ERREUR.MouseHover
        ' Static keeps a single ToolTip per handler across hovers, so repeated hovers reuse it;
        ' Show anchors the balloon at the given offset from the control for the given number of
        ' milliseconds.
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Errreur"
        ToolTip.Show("La position du sub n'est pas correcte", ERREUR, 50, -70, 2000)



    End Sub



    Private Sub ANGLE_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ANGLE.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Angle"
        ToolTip.Show("Entrer l'angle d'ouverture à -6db (en °) ", Label1, 0, -40, 2000)
    End Sub

    Private Sub LONGUEUR_LIGNE_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles LONGUEUR_LIGNE.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Longueur de la ligne"
        ToolTip.Show("Entrer la distance entre les axes des 2 subs les plus éloignés ", LONGUEUR_LIGNE, 0, -55, 4000)
    End Sub

    Private Sub SUB_POSITION_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles SUB_POSITION.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Position du sub"
        ToolTip.Show("Entrer la distance en mètres entre l'axe du sub et l'axe de la ligne ", SUB_POSITION, 0, -60, 4000)
    End Sub

    Private Sub label8_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label8.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Fréquence maxi"
        ToolTip.Show("Ne pas utiliser la ligne au dela de cette fréquence ", Label7, 0, -50, 4000)
    End Sub

    Private Sub Label_Entraxes_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_Entraxes.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Entraxe"
        ToolTip.Show("Donne l'entraxe à respecter pour obtenir une ligne régulière  ", BOX_ENTRAXE, 0, -50, 4000)
    End Sub

    Private Sub Label_delai_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label_delai.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Délai"
        ToolTip.Show("Donne le délai à appliquer par rapport au sub placé à l'axe de la ligne  ", DELAI, 0, -60, 4000)
    End Sub

    Private Sub label5_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseHover
        Static ToolTip As New ToolTip
        ToolTip.IsBalloon = True
        ToolTip.ToolTipTitle = "Fréquence mini"
        ToolTip.Show("La directivité n'est pas contrôlée en dessous de cette fréquence ", Label4, 0, -50, 4000)
    End Sub
    Private Sub YESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YESToolStripMenuItem.Click
        Me.BackColor = Color.White

    End Sub

    Private Sub NoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoToolStripMenuItem.Click

        Me.BackColor = Color.DimGray

    End Sub

    Private Sub QuitterToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles QuitterToolStripMenuItem.Click
        ' End stops the whole program immediately once the user confirms.
        If MsgBox("Souhaitez-vous vraiment quitter ce programme ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Quitter") = MsgBoxResult.Yes Then
            End
        End If

    End Sub

    Private Sub EnregistrerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Using disposes the dialog even if showing it fails.
        Using choix As New SaveFileDialog()
            choix.Title = "Sauvegarder"
            If choix.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim nom_fichier As String = choix.FileName
            End If

        End Using

    End Sub

    Private Sub OuvrirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If LONGUEUR_LIGNE.Text <> "" And SUB_POSITION.Text <> "" And NbSUBS.Text <> "" And ANGLE.Text <> "" And IsNumeric(TEMPERATURE.Text) Then

            RENSEIGNER_LES_CASES.Visible = False
            Dim ligne As ListViewItem
            Dim K As Integer
            Dim j As Integer
            ' One table row is built per sub, numbered from 1 to the sub count.
            K = CInt(NbSUBS.Text)

            For j = 1 To K
                ligne = New ListViewItem()
                ligne.Text = j.ToString
                ' The offset column starts at half the length and drops by one spacing per row, so
                ' 7 m with 8 subs lists 3.5, 2.5 … −3.5; the spacing is rounded to two decimals
                ' before use here.
                ligne.SubItems.Add(CStr((CDbl(LONGUEUR_LIGNE.Text) / 2) - ((j - 1) * (CDbl(Calcul_entraxe(CInt(NbSUBS.Text), CDbl(LONGUEUR_LIGNE.Text)).ToString("0.00"))))))
                ' The delay column uses the unrounded spacing; since Cos(−α) = Cos(α), the first
                ' and last rows share the same delay, 4.22 ms in the 7 m, 90° example.
                ligne.SubItems.Add(calcul_delai_ms(CDbl(LONGUEUR_LIGNE.Text), CInt(ANGLE.Text), (CDbl(LONGUEUR_LIGNE.Text) / 2) - (j - 1) * Calcul_entraxe(CInt(NbSUBS.Text), CDbl(LONGUEUR_LIGNE.Text)), Calcul_vitesse_du_son(CDbl(TEMPERATURE.Text))).ToString("0.00"))
                ' Rows are appended to any already present, so a second click repeats the whole
                ' table until Button2 clears it.
                Me.ListView1.Items.Add(ligne)
            Next j
        Else
            RENSEIGNER_LES_CASES.Visible = True
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Removes every row so the next Button1 click starts a fresh table.
        Me.ListView1.Items.Clear()
    End Sub


End Class
