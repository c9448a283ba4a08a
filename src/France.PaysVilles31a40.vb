' Runs a click-to-answer quiz in which the counter OP names the current target, and each checkbox
' is the right answer for exactly one value of OP. A click on the box whose number equals OP
' advances OP, puts that number in PB and Note, and hides the box. A click on any other box
' charges that box at most one error, plays a sound and flags it. Every handler then looks up the
' label for OP (a city for 23 to 54, a country for 2 to 7) and writes it to Objectif. When OP
' reaches the end of its stage (55 for cities, 8 for countries), NT is set and DEPART is shown so
' the user can go on.
Partial Class France
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' NE is the running error total shown in Erreurs and is shared by every handler. Each NFnn is
    ''' set to 1 once box nn has been charged an error, so later wrong clicks on that box add
    ''' nothing. All are Short and start at 0, meaning no error recorded.
    ''' </summary>
    Dim NE, _
        NF4, NF31, NF32, NF33, NF34, NF35, NF36, NF37, NF38, NF39, NF40 As Short

    ''' <summary>
    ''' Box 31 is correct only while OP is 31, which the lookup below maps to Clermont-Ferrand.
    ''' Example: at OP 31 a click moves OP to 32, sets PB to 31 and Note to " 31", hides the box and
    ''' turns Objectif to DIJON.
    ''' </summary>
    Private Sub Check31_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check31.Click
        ' Clears the marker left by an earlier wrong click, so Erreur shows only when the latest
        ' click was wrong.
        Erreur.Visible = False
        ' The correct test comes before the flag test, so a box already charged with an error is
        ' still accepted when its turn arrives.
        If OP = 31 Then GoTo Juste
        ' Second and later wrong clicks on this box skip the counting and the sound, leaving NE
        ' unchanged and Erreur hidden.
        If NF31 = 1 Then GoTo Suite
        ' The flags combined with Or make PlaySound take its first argument as a file name and
        ' return without waiting, so the form stays responsive while the sound plays.
        NE = NE + 1 : NF31 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        ' Indeterminate replaces whatever state the click left, marking the box as a tried wrong
        ' answer rather than a checked one.
        Erreur.Visible = True : Check31.CheckState = CheckState.Indeterminate
        ' Chooses singular or plural text. Str puts a leading space before non-negative numbers,
        ' so NE 3 gives " 3 erreurs".
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' Hiding the answered box means it cannot be clicked again, so a second click can never
        ' advance OP twice.
        OP = OP + 1 : PB.Value = 31 : Note.Text = Str(31) : Check31.Visible = False
Suite:
        ' Only OP values 23 to 54 assign Ville. For any other value no line matches and Ville
        ' keeps its previous text, which Objectif then shows again.
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        ' Runs on both the right and wrong paths. After a wrong click OP has not moved, so
        ' Objectif is rewritten with the same target.
        Objectif.Text = Ville
        ' OP 55 is one past the last city, Toulouse at 54. Below that the handler ends here.
        If OP <> 55 Then GoTo Fin
        ' NT 5 and the end-of-session prompt on DEPART let the user close the session. Ville is
        ' not reassigned at 55, so Objectif still reads Toulouse.
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 32 is correct only while OP is 32 (DIJON). A right click moves OP to 33, so Objectif
    ''' shows Grenoble.
    ''' </summary>
    Private Sub Check32_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check32.Click
        Erreur.Visible = False
        If OP = 32 Then GoTo Juste
        ' Once NF32 is 1, repeated wrong clicks on this box neither count nor play a sound.
        If NF32 = 1 Then GoTo Suite
        NE = NE + 1 : NF32 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check32.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' PB and Note receive the box number, not the new OP. After this click PB is 32 while OP
        ' is 33.
        OP = OP + 1 : PB.Value = 32 : Note.Text = Str(32) : Check32.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        ' Any OP other than 55 skips the stage-ending step.
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 33 answers OP 33 (Grenoble). A right click advances OP to 34, and Objectif then reads Le
    ''' Havre.
    ''' </summary>
    Private Sub Check33_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check33.Click
        Erreur.Visible = False
        If OP = 33 Then GoTo Juste
        If NF33 = 1 Then GoTo Suite
        ' Worked count: with NE at 0 this makes NE 1 and "Une erreur". A later first wrong click
        ' on a different box makes NE 2 and " 2 erreurs".
        NE = NE + 1 : NF33 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check33.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' The box is hidden once answered, so it cannot be charged an error later.
        OP = OP + 1 : PB.Value = 33 : Note.Text = Str(33) : Check33.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 34 answers OP 34 (Le Havre). A right click moves OP to 35 and Objectif to LILLE.
    ''' </summary>
    Private Sub Check34_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check34.Click
        Erreur.Visible = False
        If OP = 34 Then GoTo Juste
        If NF34 = 1 Then GoTo Suite
        NE = NE + 1 : NF34 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        ' Marks the box so the user can see it has already been tried. Because NF34 is now 1,
        ' further clicks leave this state in place without a new count.
        Erreur.Visible = True : Check34.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' The increment happens before the lookup below, so Objectif shows the next target rather
        ' than the one just answered.
        OP = OP + 1 : PB.Value = 34 : Note.Text = Str(34) : Check34.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 35 answers OP 35 (LILLE). A right click moves OP to 36 and Objectif to Limoges.
    ''' </summary>
    Private Sub Check35_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check35.Click
        Erreur.Visible = False
        If OP = 35 Then GoTo Juste
        ' A wrong click that reaches this test with NF35 already 1 jumps straight to the lookup,
        ' and Erreur stays hidden from the first line.
        If NF35 = 1 Then GoTo Suite
        NE = NE + 1 : NF35 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check35.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' PB becomes 35 and Note " 35", the Str form with its leading space.
        OP = OP + 1 : PB.Value = 35 : Note.Text = Str(35) : Check35.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 36 answers OP 36 (Limoges). A right click moves OP to 37 and Objectif to LYON.
    ''' </summary>
    Private Sub Check36_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check36.Click
        Erreur.Visible = False
        If OP = 36 Then GoTo Juste
        If NF36 = 1 Then GoTo Suite
        ' NE grows by one only here, on the first wrong click of this box, so the total is at most
        ' one per box.
        NE = NE + 1 : NF36 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check36.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' OP moves from 36 to 37. A wrong click leaves OP unchanged, so the target never advances
        ' without the matching box.
        OP = OP + 1 : PB.Value = 36 : Note.Text = Str(36) : Check36.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 37 answers OP 37 (LYON). A right click moves OP to 38 and Objectif to Marseille.
    ''' </summary>
    Private Sub Check37_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check37.Click
        Erreur.Visible = False
        If OP = 37 Then GoTo Juste
        If NF37 = 1 Then GoTo Suite
        NE = NE + 1 : NF37 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check37.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        ' NE above 1 always uses the plural form with the spaced number from Str.
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' The answered box disappears while the rest stay, so the remaining boxes are still the
        ' choices for later targets.
        OP = OP + 1 : PB.Value = 37 : Note.Text = Str(37) : Check37.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 38 answers OP 38 (Marseille). A right click moves OP to 39 and Objectif to METZ.
    ''' </summary>
    Private Sub Check38_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check38.Click
        Erreur.Visible = False
        If OP = 38 Then GoTo Juste
        ' Skipping to the lookup rather than to the end keeps Objectif rewritten after every
        ' click, charged or not.
        If NF38 = 1 Then GoTo Suite
        NE = NE + 1 : NF38 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check38.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' PB is set to 38 directly rather than increased, so its value always reflects the last
        ' box answered correctly.
        OP = OP + 1 : PB.Value = 38 : Note.Text = Str(38) : Check38.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 39 answers OP 39 (METZ). A right click moves OP to 40 and Objectif to Montpellier.
    ''' </summary>
    Private Sub Check39_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check39.Click
        Erreur.Visible = False
        If OP = 39 Then GoTo Juste
        If NF39 = 1 Then GoTo Suite
        NE = NE + 1 : NF39 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        ' Erreur is shown only on a counted error. An uncounted repeat leaves it hidden from the
        ' first line of the handler.
        Erreur.Visible = True : Check39.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' After this click OP is 40, so box 40 becomes the only box that can be accepted next.
        OP = OP + 1 : PB.Value = 39 : Note.Text = Str(39) : Check39.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Country-stage box: correct only at OP 4, which its lookup maps to Grande-Bretagne. A right
    ''' click moves OP to 5 and Objectif to Italie, and also reveals DrapeauAnglais.
    ''' </summary>
    Private Sub Check4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check4.Click
        Erreur.Visible = False
        If OP = 4 Then GoTo Juste
        ' As with the city boxes, NF4 limits this box to a single counted error in NE.
        If NF4 = 1 Then GoTo Suite
        NE = NE + 1 : NF4 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check4.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' Showing DrapeauAnglais is tied to the correct answer only; a wrong click leaves it
        ' untouched.
        OP = OP + 1 : PB.Value = 4 : Note.Text = Str(4) : Check4.Visible = False : DrapeauAnglais.Visible = True
Suite:
        ' Only OP 2 to 7 assign Pays. Outside that range Pays keeps its earlier text, so Objectif
        ' repeats it.
        If OP = 2 Then Pays = "Belgique"
        If OP = 3 Then Pays = "Espagne"
        If OP = 4 Then Pays = "Grande-Bretagne"
        If OP = 5 Then Pays = "Italie"
        If OP = 6 Then Pays = "Luxembourg"
        If OP = 7 Then Pays = "Suisse"
        Objectif.Text = Pays
        ' OP 8, one past Suisse at 7, ends the country stage.
        If OP <> 8 Then GoTo Fin
        ' NT 2 with the "passer à la suite" prompt lets the user continue to the next stage rather
        ' than end the session.
        NT = 2 : DEPART.Text = " Clique ici pour passer à la suite" : DEPART.Visible = True
Fin:
    End Sub

    ''' <summary>
    ''' Box 40 answers OP 40 (Montpellier). A right click moves OP to 41 and Objectif to NANCY.
    ''' </summary>
    Private Sub Check40_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check40.Click
        Erreur.Visible = False
        If OP = 40 Then GoTo Juste
        If NF40 = 1 Then GoTo Suite
        ' First wrong click on box 40: NE rises by one, NF40 is set, and the sound starts without
        ' blocking.
        NE = NE + 1 : NF40 = 1 : PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True : Check40.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
        GoTo Suite
Juste:
        ' PB becomes 40 and Note " 40". The box is hidden so its answer cannot be repeated.
        OP = OP + 1 : PB.Value = 40 : Note.Text = Str(40) : Check40.Visible = False
Suite:
        If OP = 23 Then Ville = "Ajaccio"
        If OP = 24 Then Ville = "Amiens"
        If OP = 25 Then Ville = "ARLES"
        If OP = 26 Then Ville = "Bastia"
        If OP = 27 Then Ville = "Bayonne"
        If OP = 28 Then Ville = "Besançon"
        If OP = 29 Then Ville = "Bordeaux"
        If OP = 30 Then Ville = "BREST"
        If OP = 31 Then Ville = "Clermont-Ferrand"
        If OP = 32 Then Ville = "DIJON"
        If OP = 33 Then Ville = "Grenoble"
        If OP = 34 Then Ville = "Le Havre"
        If OP = 35 Then Ville = "LILLE"
        If OP = 36 Then Ville = "Limoges"
        If OP = 37 Then Ville = "LYON"
        If OP = 38 Then Ville = "Marseille"
        If OP = 39 Then Ville = "METZ"
        If OP = 40 Then Ville = "Montpellier"
        If OP = 41 Then Ville = "NANCY"
        If OP = 42 Then Ville = "Nantes"
        If OP = 43 Then Ville = "NICE"
        If OP = 44 Then Ville = "Nîmes"
        If OP = 45 Then Ville = "Orléans"
        If OP = 46 Then Ville = "PARIS"
        If OP = 47 Then Ville = "Poitiers"
        If OP = 48 Then Ville = "RENNES"
        If OP = 49 Then Ville = "ROUEN"
        If OP = 50 Then Ville = "Saint-Etienne"
        If OP = 51 Then Ville = "Saint-Nazaire"
        If OP = 52 Then Ville = "Strasbourg"
        If OP = 53 Then Ville = "Toulon"
        If OP = 54 Then Ville = "Toulouse"
        Objectif.Text = Ville
        ' Reached with OP 41 after a right click here, so the stage-ending step does not run from
        ' this box's own answer.
        If OP <> 55 Then GoTo Fin
        NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True
Fin:
    End Sub
End Class
