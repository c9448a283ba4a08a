' Runs a click-the-named-box exercise on the form. Each CheckN box counts as right only while OP
' equals N, so within a stage the boxes must be clicked in the order of their numbers. A right
' click raises OP by one, writes N to PB.Value and the Note label, and hides the box. A wrong
' click adds to NE, sets NFn, plays Batterie.wav, shows the Erreur label and marks the box
' Indeterminate. Either way the handler then looks up the name for the current OP (countries for
' OP 2–7, mountains 18–22, cities 23–54) and shows it in Objectif; when OP passes a stage's last
' value, NT is set and DEPART is shown with a prompt.
Partial Class France
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Pays, Montagne and Ville each hold the name the click handlers last looked up for OP, and
    ''' are copied into Objectif.Text at the end of every click.
    ''' </summary>
    Private Pays As String
    Private Montagne As String
    Private Ville As String
    Private Mer As String
    Private Fleuve As String
    Private Joueur As String
    Private Msg1 As String
    Private MsgF As String
    Private Reponse As MsgBoxResult
    ''' <summary>
    ''' Declared without Ansi or Unicode and aliased to PlaySoundA, so the sound name is marshalled
    ''' as an ANSI string; hModule is 0 because the sound comes from a file, not a resource.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal uFlags As Integer) As Integer
    Private Const SND_ASYNC As Integer = &H1
    Private Const SND_FILENAME As Integer = &H20000
    ''' <summary>
    ''' NT is only written here at the end of a stage: 2 after the country stage, 5 after the
    ''' mountain and city stages.
    ''' </summary>
    Private NT As Short
    ''' <summary>
    ''' OP is compared with each box's number to decide whether a click is right, and rises by one
    ''' per right click; the lookup tables in the handlers key the next prompt on its new value.
    ''' </summary>
    Private OP As Short
    ''' <summary>
    ''' Each NFn is set to 1 by a wrong click on CheckN in this file, and this file never clears
    ''' them, so a 1 records that box N was missed at least once, however many times.
    ''' </summary>
    Private NF3 As Short
    Private NF20 As Short
    Private NF21 As Short
    Private NF22 As Short
    Private NF23 As Short
    Private NF24 As Short
    Private NF25 As Short
    Private NF26 As Short
    Private NF27 As Short
    Private NF28, NF29, NF30 As Short
    Private NF1, NF2, NF6, NF7, NF8, NF9, NF10, NF11, NF12, NF13, NF14, NF15, NF16, NF17, NF18, NF19 As Short
    Private NF51, NF52, NF53, NF54 As Short

    ''' <summary>
    ''' Handles the one country-stage box in this file: right only while OP is 3.
    ''' </summary>
    Private Sub Check3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check3.Click
        ' Cleared first so an error label from an earlier miss disappears on the next click, and
        ' comes back below only if this click is wrong too.
        Erreur.Visible = False
        ' The GoTo pair acts as an If/Else: TRUE3 jumps and FALSE3 falls through to FIN3, so the
        ' prompt refresh runs on right and wrong clicks alike.
        If OP = 3 Then GoTo TRUE3 Else GoTo FALSE3
TRUE3:
        ' Advancing OP before FIN3 makes the lookup pick the next target: OP 3 becomes 4, so
        ' Objectif then shows Grande-Bretagne.
        OP += 1
        PB.Value = 3
        ' Str puts a leading space before a positive number, so the label reads " 3".
        Note.Text = Str(3)
        ' Hiding the box removes it once answered; were it clicked again, OP would no longer be 3
        ' and the click would count as wrong.
        Check3.Visible = False
        ' Only this handler reveals an extra control on a right answer.
        DrapeauESpagnol.Visible = True
        GoTo FIN3
FALSE3:

        ' Every wrong click on any box in this file adds one to NE, so the tally is shared across
        ' boxes and stages.
        NE += 1
        NF3 = 1
        ' SND_FILENAME makes the string a file path, and SND_ASYNC returns at once so the form
        ' does not freeze while the sound plays. The path is relative, so it resolves against the current working directory. The
        ' return value is ignored, so a missing sound file does not stop the rest of the error
        ' handling.
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        ' Indeterminate marks the box without ticking it; unlike after a right click, the box
        ' stays visible.
        Check3.CheckState = CheckState.Indeterminate
        ' First miss gives "Une erreur"; at the third, Str(3) + " erreurs" gives " 3 erreurs",
        ' with the leading space from Str.
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN3:
        ' The lookup runs on OP after any increment: a wrong click leaves OP as it was and
        ' redisplays the same country, while a right click shows the next one.
        If OP = 2 Then Pays = "Belgique"
        If OP = 3 Then Pays = "Espagne"
        If OP = 4 Then Pays = "Grande-Bretagne"
        If OP = 5 Then Pays = "Italie"
        If OP = 6 Then Pays = "Luxembourg"
        If OP = 7 Then Pays = "Suisse"
        Objectif.Text = Pays
        ' OP reaches 8 only by a right click at OP 7, which ends the country stage: NT becomes 2
        ' and DEPART is shown as the way on.
        If OP = 8 Then NT = 2 : DEPART.Text = " Clique ici pour passer à la suite" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Mountain stage: right only while OP is 20; Check21 and Check22 repeat the same steps for 21
    ''' and 22.
    ''' </summary>
    Private Sub Check20_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check20.Click
        Erreur.Visible = False
        If OP = 20 Then GoTo TRUE20 Else GoTo FALSE20
TRUE20:
        OP += 1
        ' PB.Value and Note take the box's own number, not the new OP, so after this right click
        ' they read 20 while OP is 21.
        PB.Value = 20
        Note.Text = Str(20)
        Check20.Visible = False
        GoTo FIN20
FALSE20:
        NE += 1
        ' Marks box 20 as missed; the flag stays 1 even after the box is later answered right.
        NF20 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check20.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN20:
        ' Mountain table for OP 18–22. A right click here moves OP from 20 to 21, so Objectif
        ' shows "Pyrénées - Mont Vignemale 3298m".
        If OP = 18 Then Montagne = "Corse - Monte Cinto 2706m"
        If OP = 19 Then Montagne = "Jura - Crêt de la Neige 1723m"
        If OP = 20 Then Montagne = "Massif Central - Puy de Sancy 1885m"
        If OP = 21 Then Montagne = "Pyrénées - Mont Vignemale 3298m"
        If OP = 22 Then Montagne = "Vosges - Grand Ballon 1424m"
        Objectif.Text = Montagne
        ' OP 23 follows a right click at 22 and closes the mountain stage with NT set to 5.
        If OP = 23 Then NT = 5 : DEPART.Text = " Clique ici pour passer à la suite" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Same pattern as Check20, keyed on OP 21.
    ''' </summary>
    Private Sub Check21_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check21.Click
        Erreur.Visible = False
        If OP = 21 Then GoTo TRUE21 Else GoTo FALSE21
TRUE21:
        ' 21 becomes 22, so FIN21 picks the Vosges entry as the next target.
        OP += 1
        PB.Value = 21
        Note.Text = Str(21)
        Check21.Visible = False
        GoTo FIN21
FALSE21:
        NE += 1
        NF21 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        ' A click here while OP is still 20 lands on this path and leaves OP at 20, so FIN21
        ' redisplays the Massif Central entry.
        Check21.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN21:
        If OP = 18 Then Montagne = "Corse - Monte Cinto 2706m"
        If OP = 19 Then Montagne = "Jura - Crêt de la Neige 1723m"
        If OP = 20 Then Montagne = "Massif Central - Puy de Sancy 1885m"
        If OP = 21 Then Montagne = "Pyrénées - Mont Vignemale 3298m"
        If OP = 22 Then Montagne = "Vosges - Grand Ballon 1424m"
        Objectif.Text = Montagne
        If OP = 23 Then NT = 5 : DEPART.Text = " Clique ici pour passer à la suite" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Last box of the mountain stage: its right click is the one that lifts OP to 23.
    ''' </summary>
    Private Sub Check22_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check22.Click
        Erreur.Visible = False
        If OP = 22 Then GoTo TRUE22 Else GoTo FALSE22
TRUE22:
        ' 22 becomes 23, past the mountain table, so the final test below fires.
        OP += 1
        PB.Value = 22
        Note.Text = Str(22)
        Check22.Visible = False
        GoTo FIN22
FALSE22:
        NE += 1
        NF22 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check22.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN22:
        If OP = 18 Then Montagne = "Corse - Monte Cinto 2706m"
        If OP = 19 Then Montagne = "Jura - Crêt de la Neige 1723m"
        If OP = 20 Then Montagne = "Massif Central - Puy de Sancy 1885m"
        If OP = 21 Then Montagne = "Pyrénées - Mont Vignemale 3298m"
        If OP = 22 Then Montagne = "Vosges - Grand Ballon 1424m"
        Objectif.Text = Montagne
        ' OP 23 is also the first key of the city table used by Check23 to Check30.
        If OP = 23 Then NT = 5 : DEPART.Text = " Clique ici pour passer à la suite" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' City stage: Check23 to Check30 each count as right only while OP equals their number, and
    ''' they share one table of 32 cities for OP 23–54.
    ''' </summary>
    Private Sub Check23_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check23.Click
        Erreur.Visible = False
        If OP = 23 Then GoTo TRUE23 Else GoTo FALSE23
TRUE23:
        ' A right click at 23 moves OP to 24, so the table below shows Amiens next.
        OP += 1
        PB.Value = 23
        Note.Text = Str(23)
        Check23.Visible = False
        GoTo FIN23
FALSE23:
        NE += 1
        NF23 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check23.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN23:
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
        ' Objectif is rewritten even on a wrong click, with the same city as before, since OP did
        ' not change.
        Objectif.Text = Ville
        ' OP 55 follows a right click at 54, one past the table's last key, and DEPART now offers
        ' to end the session rather than continue.
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Same steps as Check23, right only while OP is 24.
    ''' </summary>
    Private Sub Check24_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check24.Click
        Erreur.Visible = False
        If OP = 24 Then GoTo TRUE24 Else GoTo FALSE24
TRUE24:
        ' 24 becomes 25, so the next target is ARLES; the table's mix of upper and lower case
        ' reaches Objectif exactly as written.
        OP += 1
        PB.Value = 24
        Note.Text = Str(24)
        Check24.Visible = False
        GoTo FIN24
FALSE24:
        NE += 1
        NF24 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check24.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN24:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Right only while OP is 25; a right click makes Bastia the next target.
    ''' </summary>
    Private Sub Check25_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check25.Click
        Erreur.Visible = False
        If OP = 25 Then GoTo TRUE25 Else GoTo FALSE25
TRUE25:
        OP += 1
        ' Set to 25 whatever PB.Value held before, so it follows the last box answered right, not
        ' a count of right clicks.
        PB.Value = 25
        Note.Text = Str(25)
        Check25.Visible = False
        GoTo FIN25
FALSE25:
        NE += 1
        NF25 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check25.CheckState = CheckState.Indeterminate
        ' NE equals 1 only at the first miss of the run, so the singular text appears once; every
        ' later miss, on any box, uses the plural form.
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN25:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Right only while OP is 26; a right click shows Bayonne next (OP 27).
    ''' </summary>
    Private Sub Check26_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check26.Click
        Erreur.Visible = False
        If OP = 26 Then GoTo TRUE26 Else GoTo FALSE26
TRUE26:
        OP += 1
        PB.Value = 26
        Note.Text = Str(26)
        Check26.Visible = False
        GoTo FIN26
FALSE26:
        NE += 1
        ' Flags box 26 alone; the other boxes' flags are untouched by this click.
        NF26 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check26.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN26:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Right only while OP is 27; the next target is Besançon at OP 28.
    ''' </summary>
    Private Sub Check27_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check27.Click
        Erreur.Visible = False
        If OP = 27 Then GoTo TRUE27 Else GoTo FALSE27
TRUE27:
        OP += 1
        PB.Value = 27
        Note.Text = Str(27)
        Check27.Visible = False
        GoTo FIN27
FALSE27:
        NE += 1
        NF27 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        ' The box is left visible and marked, so it can still be clicked once OP reaches 27.
        Check27.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN27:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Right only while OP is 28; the next target is Bordeaux at OP 29.
    ''' </summary>
    Private Sub Check28_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check28.Click
        Erreur.Visible = False
        ' Clicking 28 while OP is 27 is a miss: OP stays 27 and Objectif keeps Besançon.
        If OP = 28 Then GoTo TRUE28 Else GoTo FALSE28
TRUE28:
        OP += 1
        PB.Value = 28
        Note.Text = Str(28)
        Check28.Visible = False
        GoTo FIN28
FALSE28:
        NE += 1
        NF28 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check28.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN28:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Right only while OP is 29; the next target is BREST at OP 30.
    ''' </summary>
    Private Sub Check29_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check29.Click
        Erreur.Visible = False
        If OP = 29 Then GoTo TRUE29 Else GoTo FALSE29
TRUE29:
        OP += 1
        PB.Value = 29
        Note.Text = Str(29)
        Check29.Visible = False
        GoTo FIN29
FALSE29:
        NE += 1
        NF29 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check29.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN29:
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
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

    ''' <summary>
    ''' Last box in this file, right only while OP is 30; a right click shows Clermont-Ferrand next
    ''' (OP 31).
    ''' </summary>
    Private Sub Check30_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check30.Click
        Erreur.Visible = False
        If OP = 30 Then GoTo TRUE30 Else GoTo FALSE30
TRUE30:
        OP += 1
        PB.Value = 30
        Note.Text = Str(30)
        Check30.Visible = False
        GoTo FIN30
FALSE30:
        NE += 1
        NF30 = 1
        PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
        Erreur.Visible = True
        Check30.CheckState = CheckState.Indeterminate
        If NE = 1 Then Erreurs.Text = "Une erreur"
        If NE > 1 Then Erreurs.Text = Str(NE) + " erreurs"
FIN30:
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
        ' Fires only when OP is 55; any OP from 31 to 54 just updates Objectif and returns.
        If OP = 55 Then NT = 5 : DEPART.Text = " Clique ici pour terminer cette session" : DEPART.Visible = True : Exit Sub
    End Sub

End Class
