' Handles clicks on one country check box and ten town check boxes of the France form, judging
' each click by comparing the box's own number with the shared value OP. A click whose number
' equals OP raises OP by one, writes that number to PB and Note and hides the box; any other click
' raises NE, sets the box's NF flag, plays a sound and leaves the box visible in the indeterminate
' state. Every handler then looks up the name that matches the new OP and writes it to Objectif,
' so boxes must be clicked in ascending order for the target to move on. When OP equals a closing
' value after the step, NT is set and DEPART is shown so the user can leave the step.
Option Strict Off
Option Explicit On


Partial Friend Class France
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Per-box flags, set to 1 by a wrong click on the matching box and never read or cleared in
    ''' this file. As Short fields they start at 0, so 1 means the box was clicked at least once
    ''' while OP held another number. Repeated wrong clicks leave the flag at 1, while NE rises on
    ''' each of them.
    ''' </summary>
    Private NF5 As Short
    Private NF41 As Short
    Private NF42 As Short
    Private NF43 As Short
    Private NF44 As Short
    Private NF45 As Short
    Private NF46 As Short
    Private NF47 As Short
    Private NF48 As Short
    Private NF49 As Short
    Private NF50 As Short

	''' <summary>
	''' Box 41 counts as correct only when OP is 41. The body is a template repeated for boxes 42 to
	''' 50, changing only the number in the test, the value given to PB and Note, the flag field and
	''' the box it hides or marks.
	''' </summary>
	Private Sub Check41_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check41.Click
		' Clears any error marker left by an earlier wrong click, so the marker only ever reflects
		' the latest click.
		Erreur.Visible = False
		If OP = 41 Then
            ' OP must be raised before the name lookup below so that the lookup picks the next
            ' target: with OP at 41, a correct click leaves OP at 42 and Objectif then shows
            ' Nantes.
            OP += 1
            ' Takes the literal 41 rather than OP, which already holds 42 at this point.
            PB.Value = 41
			' Str puts a leading space before a positive number, so Note reads " 41".
			Note.Text = Str(41)
			' Hiding the box stops a second click on it, so OP can pass 41 through this control
			' only once.
			Check41.Visible = False
		Else 
            ' OP stays unchanged on this branch, so the lookup below writes the same target name
            ' again.
            NE += 1
            NF41 = 1
			' SND_FILENAME makes the first argument a file name and SND_ASYNC returns at once, so
			' the click is not held up while the sound plays.
			PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            ' The box is marked indeterminate instead of hidden, so it stays clickable and can
            ' still be answered correctly once OP reaches 41.
            Check41.CheckState = Windows.Forms.CheckState.Indeterminate
            ' The two tests give the singular for exactly one error and the plural above that:
            ' with NE at 3, Erreurs reads " 3 erreurs", the leading space coming from Str.
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
		' Table from OP to town name covering 23 to 54; at most one line can match. For any OP
		' outside that range Ville keeps whatever value it already held, so Objectif shows the
		' previous name again.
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
		' The closing test needs OP to be 55 after the step. A correct click here brings OP to 42
		' at most, so from this handler the branch runs only when OP was already 55 at a wrong
		' click.
		If OP = 55 Then 
			NT = 5
			' The caption is replaced before DEPART is shown, so the same control carries both the
			' end-of-countries text and the end-of-session text.
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 42, a correct click on box 42 moves OP to 43 and Objectif shows NICE; a wrong
	''' click leaves the name for the current OP.
	''' </summary>
	Private Sub Check42_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check42.Click
		Erreur.Visible = False
		If OP = 42 Then
            OP += 1
            PB.Value = 42
			Note.Text = Str(42)
			Check42.Visible = False
		Else 
            NE += 1
            ' Set only on the wrong branch; a later correct click on box 42 leaves it at 1.
            NF42 = 1
			PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check42.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
		' Every handler holds its own copy of this table, so changing a town name or its number
		' means changing it in each copy.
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 43, a correct click on box 43 moves OP to 44 and Objectif shows Nîmes.
	''' </summary>
	Private Sub Check43_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check43.Click
		Erreur.Visible = False
		If OP = 43 Then
            OP += 1
            PB.Value = 43
			Note.Text = Str(43)
			' Hidden on success like the other town boxes, which also stops a repeat click from
			' raising OP twice.
			Check43.Visible = False
        Else
            NE += 1
            NF43 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            ' Stays clickable in the indeterminate state, so the same box can collect several
            ' wrong clicks, each one raising NE.
            Check43.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		' OP equals 55 here only if it already held 55 when a wrong click arrived, since a correct
		' click brings it to 44 at most.
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 44, a correct click on box 44 moves OP to 45 and Objectif shows Orléans.
	''' </summary>
	Private Sub Check44_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check44.Click
		Erreur.Visible = False
		If OP = 44 Then
            OP += 1
            PB.Value = 44
			Note.Text = Str(44)
			Check44.Visible = False
		Else
            ' NE is shared by every handler in this file, so Erreurs counts mistakes made on any
            ' box, not only this one.
            NE += 1
            NF44 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check44.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 45, a correct click on box 45 moves OP to 46 and Objectif shows PARIS.
	''' </summary>
	Private Sub Check45_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check45.Click
		Erreur.Visible = False
		If OP = 45 Then
            OP += 1
            ' Uses the box's number, 45; OP has already moved on to 46.
            PB.Value = 45
			Note.Text = Str(45)
			Check45.Visible = False
		Else
            NE += 1
            NF45 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check45.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 46, a correct click on box 46 moves OP to 47 and Objectif shows Poitiers.
	''' </summary>
	Private Sub Check46_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check46.Click
		Erreur.Visible = False
		If OP = 46 Then
            OP += 1
            PB.Value = 46
			Note.Text = Str(46)
			Check46.Visible = False
		Else
            NE += 1
            NF46 = 1
            ' Plays on every wrong click, including repeats on a box already flagged.
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check46.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 47, a correct click on box 47 moves OP to 48 and Objectif shows RENNES.
	''' </summary>
	Private Sub Check47_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check47.Click
		Erreur.Visible = False
		If OP = 47 Then
            OP += 1
            PB.Value = 47
			Note.Text = Str(47)
			Check47.Visible = False
		Else
            NE += 1
            NF47 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check47.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 47 Then Ville = "POITIERS"
		If OP = 48 Then Ville = "RENNES"
		If OP = 49 Then Ville = "ROUEN"
		If OP = 50 Then Ville = "Saint-Etienne"
		If OP = 51 Then Ville = "Saint-Nazaire"
		If OP = 52 Then Ville = "Strasbourg"
		If OP = 53 Then Ville = "Toulon"
		If OP = 54 Then Ville = "Toulouse"
		Objectif.Text = Ville
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 48, a correct click on box 48 moves OP to 49 and Objectif shows ROUEN.
	''' </summary>
	Private Sub Check48_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check48.Click
		Erreur.Visible = False
		If OP = 48 Then
            OP += 1
            PB.Value = 48
			Note.Text = Str(48)
			Check48.Visible = False
		Else
            NE += 1
            NF48 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            ' Re-setting the indeterminate state on a repeat wrong click changes nothing visible,
            ' but NE still rises.
            Check48.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' With OP at 49, a correct click on box 49 moves OP to 50 and Objectif shows Saint-Etienne.
	''' </summary>
	Private Sub Check49_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check49.Click
		Erreur.Visible = False
		If OP = 49 Then
            OP += 1
            PB.Value = 49
            Note.Text = Str(49)
			Check49.Visible = False
		Else
            NE += 1
            NF49 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check49.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
		If OP = 55 Then 
			NT = 5
			DEPART.Text = " Clique ici pour terminer cette session"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' Country box, correct only when OP is 5. It follows the town template, but it reads a country
	''' table for OP 2 to 7, writes the name to Pays and closes at OP 8.
	''' </summary>
	Private Sub Check5_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check5.Click
		Erreur.Visible = False
		If OP = 5 Then
            OP += 1
            PB.Value = 5
            Note.Text = Str(5)
            Check5.Visible = False
            ' Showing the flag image is the only effect of a correct answer here that the town
            ' boxes lack.
            DrapeauItalien.Visible = True
		Else
            NE += 1
            NF5 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check5.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
		' After a correct click OP is 6, so Objectif shows Luxembourg. For OP outside 2 to 7 Pays
		' keeps its old value and that name is shown again.
		If OP = 2 Then Pays = "Belgique"
		If OP = 3 Then Pays = "Espagne"
		If OP = 4 Then Pays = "Grande-Bretagne"
		If OP = 5 Then Pays = "Italie"
		If OP = 6 Then Pays = "Luxembourg"
		If OP = 7 Then Pays = "Suisse"
		Objectif.Text = Pays
		' A correct click here brings OP only to 6, so from this handler the closing branch runs
		' when OP was already 8 at a wrong click. NT becomes 2 here, against 5 in the town
		' handlers, and the caption offers to move on rather than to finish.
		If OP = 8 Then 
			NT = 2
			DEPART.Text = " Clique ici pour passer à la suite"
			DEPART.Visible = True
		End If 
	End Sub
	''' <summary>
	''' The highest-numbered town box in this file: with OP at 50, a correct click moves OP to 51
	''' and Objectif shows Saint-Nazaire.
	''' </summary>
	Private Sub Check50_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check50.Click
		Erreur.Visible = False
		If OP = 50 Then
            OP += 1
            PB.Value = 50
			Note.Text = Str(50)
			Check50.Visible = False
		Else
            NE += 1
            ' Flags box 50 only; NE keeps the running total.
            NF50 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True
            Check50.CheckState = Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then
                Erreurs.Text = "Une erreur"
            End If
            If NE > 1 Then
                Erreurs.Text = Str(NE) + " erreurs"
            End If
		End If 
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
        ' Runs whether or not a table line matched, so Objectif is rewritten on every click,
        ' correct or not.
        Objectif.Text = Ville
        ' Each town handler holds its own copy of this closing test, so a change to the end value
        ' 55, to NT or to the caption must be made in all ten.
        If OP = 55 Then
            NT = 5
            DEPART.Text = " Clique ici pour terminer cette session"
            DEPART.Visible = True
        End If
    End Sub
End Class
