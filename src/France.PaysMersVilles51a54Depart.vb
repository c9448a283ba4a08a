' Runs a geography quiz on this form. Each numbered check box is a location, and the shared
' counter OP says which box the player must click next. A click handler compares its own number
' with OP. A match advances OP, moves the progress bar and hides the box; a mismatch adds an error
' to NE, flags the item, plays a sound and marks the box. Either way, the handler then looks up
' the label for the current OP and shows it as the objective, and the last item of a theme sets NT
' and reveals the DEPART button. DEPART_Click reads NT to play a theme sound, show the next set of
' boxes and reset OP, until it shows the summary and exits.
Partial Friend Class France
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answers a click on the box that is correct while OP is 51, whose prompt is Saint-Nazaire.
    ''' The other city handlers differ only in that number and in the value given to NT at the end.
    ''' </summary>
    Private Sub Check51_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check51.Click
        ' Clears the error banner from any earlier miss, so it shows only for this click.
        Erreur.Visible = False
        If OP = 51 Then
            ' Advancing OP before the lookup below makes that lookup pick the next city: 51
            ' becomes 52, so the objective turns to Strasbourg.
            OP += 1
            ' PB runs from 0 to 54 (set in DEPART_Click), so the box number doubles as the
            ' progress value.
            PB.Value = 51
            ' Str puts a leading space before a positive number, so this shows " 51".
            Note.Text = Str(51)
            ' Hiding the found box means it cannot be clicked again.
            Check51.Visible = False
        Else
            ' A wrong click leaves OP unchanged, so the same city stays the objective.
            NE += 1
            ' Marks this item as missed at least once; it is set to 1 on every miss and never
            ' cleared in this file.
            NF51 = 1
            ' Plays the error sound from a file name without waiting for it to finish, so the form
            ' keeps responding.
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            ' Puts the box in the indeterminate state, so the wrong choice is visibly marked
            ' instead of being left checked or cleared by the click.
            Check51.CheckState = CheckState.Indeterminate
            ' Singular and plural wording: NE = 1 gives "Une erreur", and NE = 3 gives " 3
            ' erreurs" with Str's leading space.
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        ' Maps OP 23 to 54 onto the 32 city prompts. Any OP outside that range leaves Ville as it
        ' was, so at OP 55 it still holds Toulouse.
        If OP = 23 Then
            Ville = "Ajaccio"
        End If
        If OP = 24 Then
            Ville = "Amiens"
        End If
        If OP = 25 Then
            Ville = "ARLES"
        End If
        If OP = 26 Then
            Ville = "Bastia"
        End If
        If OP = 27 Then
            Ville = "Bayonne"
        End If
        If OP = 28 Then
            Ville = "Besançon"
        End If
        If OP = 29 Then
            Ville = "Bordeaux"
        End If
        If OP = 30 Then
            Ville = "BREST"
        End If
        If OP = 31 Then
            Ville = "Clermont-Ferrand"
        End If
        If OP = 32 Then
            Ville = "DIJON"
        End If
        If OP = 33 Then
            Ville = "Grenoble"
        End If
        If OP = 34 Then
            Ville = "Le Havre"
        End If
        If OP = 35 Then
            Ville = "LILLE"
        End If
        If OP = 36 Then
            Ville = "Limoges"
        End If
        If OP = 37 Then
            Ville = "LYON"
        End If
        If OP = 38 Then
            Ville = "Marseille"
        End If
        If OP = 39 Then
            Ville = "METZ"
        End If
        If OP = 40 Then
            Ville = "Montpellier"
        End If
        If OP = 41 Then
            Ville = "NANCY"
        End If
        If OP = 42 Then
            Ville = "Nantes"
        End If
        If OP = 43 Then
            Ville = "NICE"
        End If
        If OP = 44 Then
            Ville = "Nîmes"
        End If
        If OP = 45 Then
            Ville = "Orléans"
        End If
        If OP = 46 Then
            Ville = "PARIS"
        End If
        If OP = 47 Then
            Ville = "Poitiers"
        End If
        If OP = 48 Then
            Ville = "RENNES"
        End If
        If OP = 49 Then
            Ville = "ROUEN"
        End If
        If OP = 50 Then
            Ville = "Saint-Etienne"
        End If
        If OP = 51 Then
            Ville = "Saint-Nazaire"
        End If
        If OP = 52 Then
            Ville = "Strasbourg"
        End If
        If OP = 53 Then
            Ville = "Toulon"
        End If
        If OP = 54 Then
            Ville = "Toulouse"
        End If
        ' Written on both paths, so after a miss the current prompt is simply restated.
        Objectif.Text = Ville
        ' OP 55 means every city box has been answered. NT then selects the next stage in
        ' DEPART_Click, and the button is revealed.
        If OP = 55 Then
            NT = 5
            DEPART.Text = " Clique ici pour terminer cette session"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme for the box matching OP 52 (Strasbourg); a right answer moves the objective to
    ''' Toulon.
    ''' </summary>
    Private Sub Check52_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check52.Click
        Erreur.Visible = False
        If OP = 52 Then
            OP += 1
            PB.Value = 52
            Note.Text = Str(52)
            Check52.Visible = False
        Else
            NE += 1
            NF52 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check52.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        If OP = 23 Then
            Ville = "Ajaccio"
        End If
        If OP = 24 Then
            Ville = "Amiens"
        End If
        If OP = 25 Then
            Ville = "ARLES"
        End If
        If OP = 26 Then
            Ville = "Bastia"
        End If
        If OP = 27 Then
            Ville = "Bayonne"
        End If
        If OP = 28 Then
            Ville = "Besançon"
        End If
        If OP = 29 Then
            Ville = "Bordeaux"
        End If
        If OP = 30 Then
            Ville = "BREST"
        End If
        If OP = 31 Then
            Ville = "Clermont-Ferrand"
        End If
        If OP = 32 Then
            Ville = "DIJON"
        End If
        If OP = 33 Then
            Ville = "Grenoble"
        End If
        If OP = 34 Then
            Ville = "Le Havre"
        End If
        If OP = 35 Then
            Ville = "LILLE"
        End If
        If OP = 36 Then
            Ville = "Limoges"
        End If
        If OP = 37 Then
            Ville = "LYON"
        End If
        If OP = 38 Then
            Ville = "Marseille"
        End If
        If OP = 39 Then
            Ville = "METZ"
        End If
        If OP = 40 Then
            Ville = "Montpellier"
        End If
        If OP = 41 Then
            Ville = "NANCY"
        End If
        If OP = 42 Then
            Ville = "Nantes"
        End If
        If OP = 43 Then
            Ville = "NICE"
        End If
        If OP = 44 Then
            Ville = "Nîmes"
        End If
        If OP = 45 Then
            Ville = "Orléans"
        End If
        If OP = 46 Then
            Ville = "PARIS"
        End If
        If OP = 47 Then
            Ville = "Poitiers"
        End If
        If OP = 48 Then
            Ville = "RENNES"
        End If
        If OP = 49 Then
            Ville = "ROUEN"
        End If
        If OP = 50 Then
            Ville = "Saint-Etienne"
        End If
        If OP = 51 Then
            Ville = "Saint-Nazaire"
        End If
        If OP = 52 Then
            Ville = "Strasbourg"
        End If
        If OP = 53 Then
            Ville = "Toulon"
        End If
        If OP = 54 Then
            Ville = "Toulouse"
        End If
        Objectif.Text = Ville
        If OP = 55 Then
            NT = 5
            DEPART.Text = " Clique ici pour terminer cette session"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same scheme for OP 53 (Toulon); a right answer moves the objective to Toulouse.
    ''' </summary>
    Private Sub Check53_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check53.Click
        Erreur.Visible = False
        If OP = 53 Then
            OP += 1
            PB.Value = 53
            Note.Text = Str(53)
            Check53.Visible = False
        Else
            NE += 1
            NF53 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check53.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        If OP = 23 Then
            Ville = "Ajaccio"
        End If
        If OP = 24 Then
            Ville = "Amiens"
        End If
        If OP = 25 Then
            Ville = "ARLES"
        End If
        If OP = 26 Then
            Ville = "Bastia"
        End If
        If OP = 27 Then
            Ville = "Bayonne"
        End If
        If OP = 28 Then
            Ville = "Besançon"
        End If
        If OP = 29 Then
            Ville = "Bordeaux"
        End If
        If OP = 30 Then
            Ville = "BREST"
        End If
        If OP = 31 Then
            Ville = "Clermont-Ferrand"
        End If
        If OP = 32 Then
            Ville = "DIJON"
        End If
        If OP = 33 Then
            Ville = "Grenoble"
        End If
        If OP = 34 Then
            Ville = "Le Havre"
        End If
        If OP = 35 Then
            Ville = "LILLE"
        End If
        If OP = 36 Then
            Ville = "Limoges"
        End If
        If OP = 37 Then
            Ville = "LYON"
        End If
        If OP = 38 Then
            Ville = "Marseille"
        End If
        If OP = 39 Then
            Ville = "METZ"
        End If
        If OP = 40 Then
            Ville = "Montpellier"
        End If
        If OP = 41 Then
            Ville = "NANCY"
        End If
        If OP = 42 Then
            Ville = "Nantes"
        End If
        If OP = 43 Then
            Ville = "NICE"
        End If
        If OP = 44 Then
            Ville = "Nîmes"
        End If
        If OP = 45 Then
            Ville = "Orléans"
        End If
        If OP = 46 Then
            Ville = "PARIS"
        End If
        If OP = 47 Then
            Ville = "Poitiers"
        End If
        If OP = 48 Then
            Ville = "RENNES"
        End If
        If OP = 49 Then
            Ville = "ROUEN"
        End If
        If OP = 50 Then
            Ville = "Saint-Etienne"
        End If
        If OP = 51 Then
            Ville = "Saint-Nazaire"
        End If
        If OP = 52 Then
            Ville = "Strasbourg"
        End If
        If OP = 53 Then
            Ville = "Toulon"
        End If
        If OP = 54 Then
            Ville = "Toulouse"
        End If
        Objectif.Text = Ville
        If OP = 55 Then
            NT = 5
            DEPART.Text = " Clique ici pour terminer cette session"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last city box, matching OP 54 (Toulouse). Its right answer is the only one in this file that
    ''' takes OP to 55.
    ''' </summary>
    Private Sub Check54_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check54.Click

        Erreur.Visible = False
        If OP = 54 Then
            OP += 1
            ' The value 54 equals PB.Maximum, so the bar is full at the end of the city stage.
            PB.Value = 54
            Note.Text = Str(54)
            Check54.Visible = False
        Else
            NE += 1
            NF54 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check54.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        If OP = 23 Then
            Ville = "Ajaccio"
        End If
        If OP = 24 Then
            Ville = "Amiens"
        End If
        If OP = 25 Then
            Ville = "ARLES"
        End If
        If OP = 26 Then
            Ville = "Bastia"
        End If
        If OP = 27 Then
            Ville = "Bayonne"
        End If
        If OP = 28 Then
            Ville = "Besançon"
        End If
        If OP = 29 Then
            Ville = "Bordeaux"
        End If
        If OP = 30 Then
            Ville = "BREST"
        End If
        If OP = 31 Then
            Ville = "Clermont-Ferrand"
        End If
        If OP = 32 Then
            Ville = "DIJON"
        End If
        If OP = 33 Then
            Ville = "Grenoble"
        End If
        If OP = 34 Then
            Ville = "Le Havre"
        End If
        If OP = 35 Then
            Ville = "LILLE"
        End If
        If OP = 36 Then
            Ville = "Limoges"
        End If
        If OP = 37 Then
            Ville = "LYON"
        End If
        If OP = 38 Then
            Ville = "Marseille"
        End If
        If OP = 39 Then
            Ville = "METZ"
        End If
        If OP = 40 Then
            Ville = "Montpellier"
        End If
        If OP = 41 Then
            Ville = "NANCY"
        End If
        If OP = 42 Then
            Ville = "Nantes"
        End If
        If OP = 43 Then
            Ville = "NICE"
        End If
        If OP = 44 Then
            Ville = "Nîmes"
        End If
        If OP = 45 Then
            Ville = "Orléans"
        End If
        If OP = 46 Then
            Ville = "PARIS"
        End If
        If OP = 47 Then
            Ville = "Poitiers"
        End If
        If OP = 48 Then
            Ville = "RENNES"
        End If
        If OP = 49 Then
            Ville = "ROUEN"
        End If
        If OP = 50 Then
            Ville = "Saint-Etienne"
        End If
        If OP = 51 Then
            Ville = "Saint-Nazaire"
        End If
        If OP = 52 Then
            Ville = "Strasbourg"
        End If
        If OP = 53 Then
            Ville = "Toulon"
        End If
        If OP = 54 Then
            Ville = "Toulouse"
        End If
        Objectif.Text = Ville
        If OP = 55 Then
            ' NT 6 makes the next DEPART click play its sound and show the end-of-session summary
            ' instead of opening another stage.
            NT = 6
            DEPART.Text = " Clique ici pour terminer cette session"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Country box matching OP 6, whose prompt is Luxembourg. Besides hiding the box, a right
    ''' answer shows that country's flag.
    ''' </summary>
    Private Sub Check6_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check6.Click
        Erreur.Visible = False
        If OP = 6 Then
            ' 6 becomes 7, so the lookup below switches the prompt to Suisse.
            OP += 1
            PB.Value = 6
            Note.Text = Str(6)
            Check6.Visible = False
            DrapeauLuxembourg.Visible = True
        Else
            NE += 1
            NF6 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check6.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        ' Maps OP 2 to 7 onto the country prompts; OP 1 gets Allemagne directly in DEPART_Click.
        If OP = 2 Then
            Pays = "Belgique"
        End If
        If OP = 3 Then
            Pays = "Espagne"
        End If
        If OP = 4 Then
            Pays = "Grande-Bretagne"
        End If
        If OP = 5 Then
            Pays = "Italie"
        End If
        If OP = 6 Then
            Pays = "Luxembourg"
        End If
        If OP = 7 Then
            Pays = "Suisse"
        End If
        Objectif.Text = Pays
        ' OP 8 follows the seventh country, and NT 2 tells DEPART_Click to open the seas stage.
        If OP = 8 Then
            NT = 2
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last country box, matching OP 7 (Suisse). A right answer takes OP to 8, which has no country
    ''' entry, so Pays keeps Suisse while the DEPART button appears.
    ''' </summary>
    Private Sub Check7_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check7.Click
        Erreur.Visible = False
        If OP = 7 Then
            OP += 1
            PB.Value = 7
            Note.Text = Str(7)
            Check7.Visible = False
            DrapeauSuisse.Visible = True
        Else
            NE += 1
            NF7 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check7.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        If OP = 2 Then
            Pays = "Belgique"
        End If
        If OP = 3 Then
            Pays = "Espagne"
        End If
        If OP = 4 Then
            Pays = "Grande-Bretagne"
        End If
        If OP = 5 Then
            Pays = "Italie"
        End If
        If OP = 6 Then
            Pays = "Luxembourg"
        End If
        If OP = 7 Then
            Pays = "Suisse"
        End If
        Objectif.Text = Pays
        If OP = 8 Then
            NT = 2
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sea box matching OP 8. DEPART_Click sets that step's prompt, Océan Atlantique, and a right
    ''' answer here also shows the Voilier picture.
    ''' </summary>
    Private Sub Check8_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check8.Click

        Erreur.Visible = False
        If OP = 8 Then
            OP += 1
            PB.Value = 8
            Note.Text = Str(8)
            Check8.Visible = False
            Voilier.Visible = True
        Else
            NE += 1
            NF8 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check8.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        ' Maps OP 9 to 11 onto the remaining sea prompts; a right answer here turns 8 into 9,
        ' giving Manche.
        If OP = 9 Then
            Mer = "Manche"
        End If
        If OP = 10 Then
            Mer = "Mer Méditerranée"
        End If
        If OP = 11 Then
            Mer = "Mer du Nord"
        End If
        Objectif.Text = Mer
        ' OP 12 closes the seas stage and sets NT 3 for the rivers stage.
        If OP = 12 Then
            NT = 3
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sea box matching OP 9 (Manche). A right answer takes OP to 10, so the prompt becomes Mer
    ''' Méditerranée, and shows the Coquille picture.
    ''' </summary>
    Private Sub Check9_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Check9.Click
        Erreur.Visible = False
        If OP = 9 Then
            OP += 1
            PB.Value = 9
            Note.Text = Str(9)
            Check9.Visible = False
            Coquille.Visible = True
        Else
            NE += 1
            NF9 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check9.CheckState = CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) & " erreurs"
            End If
        End If
        ' After a miss, OP stays 9 and the Manche prompt is restated.
        If OP = 9 Then
            Mer = "Manche"
        End If
        If OP = 10 Then
            Mer = "Mer Méditerranée"
        End If
        If OP = 11 Then
            Mer = "Mer du Nord"
        End If
        Objectif.Text = Mer
        If OP = 12 Then
            NT = 3
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves the quiz between stages according to NT. It plays the sound tied to the incoming NT,
    ''' then the first matching branch sets OP to the stage's first item, swaps the visible boxes,
    ''' rewrites the instructions and exits.
    ''' </summary>
    Private Sub DEPART_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles DEPART.Click

        ' Set on each click, so the box numbers 1 to 54 used as progress values stay within the
        ' bar's range.
        PB.Minimum = 0
        PB.Maximum = 54
        ' NT 0, like NT 1, plays no sound; values 2 to 7 each pick one file, so NT 5 plays
        ' Brouhaha as the city stage opens and NT 7 plays coq on exit.
        If NT = 0 Then
        Else
            If NT = 2 Then
                PlaySound("Paquebot.wav", 0, SND_ASYNC Or SND_FILENAME)
            Else
                If NT = 3 Then
                    PlaySound("Eau.wav", 0, SND_ASYNC Or SND_FILENAME)
                Else
                    If NT = 4 Then
                        PlaySound("Tyrol.wav", 0, SND_ASYNC Or SND_FILENAME)
                    Else
                        If NT = 5 Then
                            PlaySound("Brouhaha.wav", 0, SND_ASYNC Or SND_FILENAME)
                        Else
                            If NT = 6 Then
                                PlaySound("Son.wav", 0, SND_ASYNC Or SND_FILENAME)
                            Else
                                If NT = 7 Then
                                    PlaySound("coq.wav", 0, SND_ASYNC Or SND_FILENAME)
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' Any NT outside 2 to 7, such as 0 before the first click, starts a new session. The
        ' player name is taken from NOM, the error count is reset, and the seven country boxes are
        ' shown, with OP 1 on Allemagne.
        If NT < 2 Or NT > 7 Then
            NT = 1
            ' Joueur is read here and again at NT 2; the later stages reuse the stored name.
            Joueur = NOM.Text
            Erreurs.Text = "Aucune erreur..."
            ' Chr(13) & Chr(10) inserts a line break in the instruction text.
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "pour commencer, tu vas devoir localiser les sept pays frontaliers qui entourent la France. " & Chr(13) & Chr(10)
            Msg1 = Msg1 & " Pour cela, tu vas devoir cliquer dans la case correspondante à chaque pays, au fur et à mesure de la demande affichée ci-dessous sous la case..." & Chr(13) & Chr(10) & "OBJECTIF à trouver ..."
            Rubrique.Text = Msg1
            DEPART.Visible = False
            NomTheme.Text = "Pays Frontaliers"
            OP = 1
            NE = 0
            Pays = "Allemagne"
            Objectif.Text = Pays
            Check1.Visible = True
            Check2.Visible = True
            Check3.Visible = True
            Check4.Visible = True
            Check5.Visible = True
            Check6.Visible = True
            Check7.Visible = True
            Exit Sub

        End If
        ' Seas stage: hides the country boxes and shows boxes 8 to 11, starting at OP 8 with Océan
        ' Atlantique.
        If NT = 2 Then
            NT = 2
            OP = 8
            Check1.Visible = False
            Check2.Visible = False
            Check3.Visible = False
            Check4.Visible = False
            Check5.Visible = False
            Check6.Visible = False
            Check7.Visible = False
            Check8.Visible = True
            Check9.Visible = True
            Check10.Visible = True
            Check11.Visible = True
            Mer = "Océan Atlantique"
            Objectif.Text = Mer
            Joueur = NOM.Text
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "pour continuer, tu vas devoir localiser les quatre mers ou océans qui baignent les côtes de France. " & Chr(13) & Chr(10)
            Msg1 = Msg1 & " Pour cela, tu vas devoir cliquer dans la case correspondante à chaque mer ou océan, au fur et à mesure de la demande affichée ci-dessous sous la case..." & Chr(13) & Chr(10) & "OBJECTIF à trouver ..."
            Rubrique.Text = Msg1
            DEPART.Visible = False
            NomTheme.Text = "Mers et océans"
            Exit Sub
        End If
        ' Rivers stage: boxes 12 to 16 replace the sea boxes, and OP restarts at 12 with Garonne.
        If NT = 3 Then
            NT = 3
            OP = 12
            Check8.Visible = False
            Check9.Visible = False
            Check10.Visible = False
            Check11.Visible = False
            Check12.Visible = True
            Check13.Visible = True
            Check14.Visible = True
            Check15.Visible = True
            Check16.Visible = True
            Fleuve = "Garonne"
            Objectif.Text = Fleuve
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "pour continuer, tu vas devoir localiser les cinq fleuves qui arrosent la France. " & Chr(13) & Chr(10)
            Msg1 = Msg1 & " Pour cela, tu vas devoir cliquer dans la case correspondante à chaque fleuve, au fur et à mesure de la demande affichée ci-dessous sous la case..." & Chr(13) & Chr(10) & "OBJECTIF à trouver ..."
            Rubrique.Text = Msg1
            DEPART.Visible = False
            NomTheme.Text = "Fleuves de France"
            Exit Sub
        End If
        ' Mountains stage: OP 17 and boxes 17 to 22, with a two-line prompt giving the range and
        ' its summit height.
        If NT = 4 Then
            NT = 4
            OP = 17
            Check17.Visible = True
            Check18.Visible = True
            Check19.Visible = True
            Check20.Visible = True
            Check21.Visible = True
            Check22.Visible = True
            Montagne = "ALPES" & Chr(13) & Chr(10) & "Mont-Blanc 4810m"
            Objectif.Text = Montagne
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "pour continuer, tu vas devoir localiser six sommets des montagnes de France. " & Chr(13) & Chr(10)
            Msg1 = Msg1 & " Pour cela, tu vas devoir cliquer dans la case correspondante à chaque sommet, au fur et à mesure de la demande affichée ci-dessous sous la case..." & Chr(13) & Chr(10) & "OBJECTIF à trouver ..."
            Rubrique.Text = Msg1
            DEPART.Visible = False
            NomTheme.Text = "Montagnes de France"
            Exit Sub
        End If
        ' City stage: OP 23 and boxes 23 to 54, 32 in all, matching the 32 entries of the Ville
        ' lookup in the city handlers.
        If NT = 5 Then
            NT = 5
            OP = 23
            Reponse = MsgBox("Souhaites-tu réviser la position des principales" & Chr(13) _
            & Chr(10) & " villes de France avant de continuer ?", MsgBoxStyle.YesNo, "Réviser ou Continuer immédiatement")
            ' Choosing Yes hides this form and shows VillesDeFrance, whose Closed handler makes
            ' this form visible again. The setup below runs either way, so the stage is ready on
            ' return.
            If Reponse = MsgBoxResult.Yes Then
                VillesDeFrance.Visible = True
                Me.Visible = False
            End If
            NomTheme.Text = "VILLES de FRANCE"
            Ville = "Ajaccio"
            Objectif.Text = Ville
            Check23.Visible = True
            Check24.Visible = True
            Check25.Visible = True
            Check26.Visible = True
            Check27.Visible = True
            Check28.Visible = True
            Check29.Visible = True
            Check30.Visible = True
            Check31.Visible = True
            Check32.Visible = True
            Check33.Visible = True
            Check34.Visible = True
            Check35.Visible = True
            Check36.Visible = True
            Check37.Visible = True
            Check38.Visible = True
            Check39.Visible = True
            Check40.Visible = True
            Check41.Visible = True
            Check42.Visible = True
            Check43.Visible = True
            Check44.Visible = True
            Check45.Visible = True
            Check46.Visible = True
            Check47.Visible = True
            Check48.Visible = True
            Check49.Visible = True
            Check50.Visible = True
            Check51.Visible = True
            Check52.Visible = True
            Check53.Visible = True
            Check54.Visible = True
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "pour continuer, tu vas devoir localiser 32 villes de France. " & Chr(13) & Chr(10)
            Msg1 = Msg1 & " Pour cela, tu vas devoir cliquer dans la case correspondante à chaque ville, au fur et à mesure de la demande affichée ci-dessous sous la case..." & Chr(13) & Chr(10) & "OBJECTIF à trouver ..."
            Rubrique.Text = Msg1
            DEPART.Visible = False
            Exit Sub
        End If
        If NT = 6 Then
            NT = 6


            ' The summary picks its wording from NE; for example, NE 4 gives "Tu as commis  4
            ' erreurs", where Str adds the second space.
            If NE = 0 Then
                MsgF = "Tu n'as commis aucune erreur de localisation !"
            End If
            If NE = 1 Then
                MsgF = "Tu n'as commis qu'une seule erreur de localisation ..."
            End If
            If NE > 1 Then
                MsgF = "Tu as commis " & Str(NE) & " erreurs de localisation ..."
            End If
            Msg1 = Joueur & ", " & Chr(13) & Chr(10) & "tu es parvenu(e) à la fin de cette session de vérification de tes connaissances." & Chr(13) & Chr(10)
            Msg1 = Msg1 & MsgF
            Rubrique.Text = Msg1
            Objectif.Text = "Tests terminés !"
            NomTheme.Text = "FIN DE SESSION"
            ' DEPART stays visible with new text, and NT 7 sends its next click to the exit
            ' branch.
            DEPART.Text = "Clique ici pour sortir"
            NT = 7
            Exit Sub
        End If
        ' Exit: an error-free session hides this form and shows CoupeVainqueur, while any error
        ' closes the form.
        If NT = 7 Then
            If NE = 0 Then
                Me.Visible = False
                CoupeVainqueur.Visible = True
            End If

            If NE > 0 Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left empty; everything this box does happens in Check54_Click.
    ''' </summary>
    Private Sub Check54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check54.CheckedChanged

    End Sub

    ''' <summary>
    ''' Left empty, so clicking the Belgian flag picture does nothing.
    ''' </summary>
    Private Sub DrapeauBelge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrapeauBelge.Click

    End Sub
End Class
