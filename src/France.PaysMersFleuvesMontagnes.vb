' Runs a quiz in which OP holds the number of the box expected next, and each Check click handler
' compares its own number with OP. A match advances OP, writes that number into the progress bar
' and Note, hides the box and in some handlers reveals another control. A mismatch raises the
' shared mistake count NE, sets that box's NF flag, plays a sound and shows Erreur with the count.
' Either way the handler then picks the prompt for the current OP from its group and shows it in
' Objectif. Once OP passes a group's last item, NT is set and DEPART is shown.
Partial Friend Class France
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Check37 through Check54 are declared WithEvents so that a Handles clause can bind their
    ''' Click events; as Public fields they can also be reached from outside the form.
    ''' </summary>
    Public WithEvents Check37 As System.Windows.Forms.CheckBox
    Public WithEvents Check38 As System.Windows.Forms.CheckBox
    Public WithEvents Check39 As System.Windows.Forms.CheckBox
    Public WithEvents Check40 As System.Windows.Forms.CheckBox
    Public WithEvents Check41 As System.Windows.Forms.CheckBox
    Public WithEvents Check42 As System.Windows.Forms.CheckBox
    Public WithEvents Check43 As System.Windows.Forms.CheckBox
    Public WithEvents Check44 As System.Windows.Forms.CheckBox
    Public WithEvents Check45 As System.Windows.Forms.CheckBox
    Public WithEvents Check46 As System.Windows.Forms.CheckBox
    Public WithEvents Check47 As System.Windows.Forms.CheckBox
    Public WithEvents Check48 As System.Windows.Forms.CheckBox
    Public WithEvents Check49 As System.Windows.Forms.CheckBox
    Public WithEvents Check50 As System.Windows.Forms.CheckBox
    Public WithEvents Check51 As System.Windows.Forms.CheckBox
    Public WithEvents Check52 As System.Windows.Forms.CheckBox
    Public WithEvents Check53 As System.Windows.Forms.CheckBox
    Public WithEvents Check54 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each correct click assigns its box number to Value, so Minimum and Maximum must cover every
    ''' number used (up to 19 here) or the assignment throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents PB As System.Windows.Forms.ProgressBar
    Public WithEvents Carte As System.Windows.Forms.Panel

#Region "Erreurs"
    ''' <summary>
    ''' Adds one to NE, the count of wrong clicks shared by all handlers; Check2, Check17, Check18
    ''' and Check19 increment NE inline instead, so any change to how mistakes are counted must be
    ''' made in both places.
    ''' </summary>
    Private Sub CompteErreur()
        NE += 1
    End Sub
    ''' <summary>
    ''' Accepts Check1 only as the first answer (OP = 1); after handling the click it refreshes the
    ''' country prompt for OP 2 to 7 and, once OP reaches 8, opens the next stage.
    ''' </summary>
    Private Sub Check1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check1.Click
        ' Clears any earlier error indicator on every click, so Erreur stays visible only until
        ' the next click and only if that click is also wrong.
        Erreur.Visible = False
        If OP = 1 Then
            ' Correct answer: advancing OP before the prompt lookup below makes that lookup show
            ' the next target, e.g. OP 1 becomes 2 and Objectif shows "Belgique". Str(1) yields "
            ' 1" with a leading space, as Str does for non-negative numbers.
            OP += 1 : PB.Value = 1 : Note.Text = Str(1) : Check1.Visible = False : DrapeauAllemand.Visible = True
        Else
            ' Wrong answer: NF1 records that this box was missed at least once; this code only
            ' ever sets it to 1 and never clears it.
            CompteErreur() : NF1 = 1
            ' SND_FILENAME makes the first argument a file path and SND_ASYNC returns at once, so
            ' the handler does not wait for the sound to finish.
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            ' Overrides whatever state the click left on the box, marking it as mistaken rather
            ' than checked or unchecked.
            Erreur.Visible = True : Check1.CheckState = System.Windows.Forms.CheckState.Indeterminate
            ' Worked example: the first mistake shows "Une erreur"; with NE = 3 the second test
            ' shows " 3 erreurs", the leading space coming from Str.
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        ' The lookup runs on both outcomes; for OP values outside 2 to 7 no test matches, Pays
        ' keeps its previous value and Objectif is rewritten unchanged.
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
        ' OP 8 ends the country group. NT becomes 2 here, and 3, 4 and 5 at the ends of the later
        ' groups, and DEPART becomes the prompt to continue.
        If OP = 8 Then
            NT = 2
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as Check1 for the second country: accepted only when OP = 2, after which OP 3
    ''' selects "Espagne". It counts its mistake with NE += 1 directly, which has the same effect as
    ''' calling CompteErreur.
    ''' </summary>
    Private Sub Check2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check2.Click
        Erreur.Visible = False
        If OP = 2 Then
            OP += 1 : PB.Value = 2 : Note.Text = Str(2) : Check2.Visible = False : DrapeauBelge.Visible = True
        Else
            NE += 1 : NF2 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check2.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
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
    ''' Accepted when OP = 10; its prompt table covers the seas for OP 9 to 11, and OP 12 ends that
    ''' group with NT = 3. A correct click also shows Dauphin.
    ''' </summary>
    Private Sub Check10_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check10.Click
        Erreur.Visible = False
        If OP = 10 Then
            OP += 1 : PB.Value = 10 : Note.Text = Str(10) : Check10.Visible = False : Dauphin.Visible = True
        Else
            CompteErreur() : NF10 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check10.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        ' Example: a correct click at OP 10 leaves OP = 11, so this lookup shows "Mer du Nord"; a
        ' wrong click at OP 9 leaves OP unchanged and shows "Manche" again.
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
        ' At OP 12 no sea case above matches, so Objectif keeps the last sea name while NT becomes
        ' 3 and DEPART is shown.
        If OP = 12 Then
            NT = 3
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Last item of the sea group: accepting it at OP = 11 moves OP to 12, which triggers the
    ''' end-of-group branch below and reveals Phoque.
    ''' </summary>
    Private Sub Check11_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check11.Click
        Erreur.Visible = False
        If OP = 11 Then
            OP += 1 : PB.Value = 11 : Note.Text = Str(11) : Check11.Visible = False : Phoque.Visible = True
        Else
            CompteErreur() : NF11 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check11.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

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
    ''' Accepted at OP = 12, the value at which the sea group has just ended; moving OP to 13 makes
    ''' the river table show "Loire". None of Check12 to Check19 reveals another control on success.
    ''' </summary>
    Private Sub Check12_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check12.Click
        Erreur.Visible = False
        If OP = 12 Then
            OP += 1 : PB.Value = 12 : Note.Text = Str(12) : Check12.Visible = False
        Else
            CompteErreur() : NF12 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check12.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        ' River prompts cover OP 13 to 16; the same four-case table is repeated in Check12 through
        ' Check16, so renaming or adding a river means changing all five handlers.
        If OP = 13 Then
            Fleuve = "Loire"
        End If
        If OP = 14 Then
            Fleuve = "Rhin"
        End If
        If OP = 15 Then
            Fleuve = "Rhône"
        End If
        If OP = 16 Then
            Fleuve = "Seine"
        End If
        ' For OP 17 no river case matches, so Objectif keeps showing "Seine" while the
        ' end-of-group branch below sets NT = 4 and shows DEPART.
        Objectif.Text = Fleuve
        If OP = 17 Then
            NT = 4
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 13; success moves the river prompt from "Loire" to "Rhin".
    ''' </summary>
    Private Sub Check13_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check13.Click
        Erreur.Visible = False
        If OP = 13 Then
            OP += 1 : PB.Value = 13 : Note.Text = Str(13) : Check13.Visible = False
        Else
            CompteErreur() : NF13 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check13.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 13 Then
            Fleuve = "Loire"
        End If
        If OP = 14 Then
            Fleuve = "Rhin"
        End If
        If OP = 15 Then
            Fleuve = "Rhône"
        End If
        If OP = 16 Then
            Fleuve = "Seine"
        End If
        Objectif.Text = Fleuve
        If OP = 17 Then
            NT = 4
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 14; success leaves OP = 15 and shows "Rhône".
    ''' </summary>
    Private Sub Check14_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check14.Click
        Erreur.Visible = False
        If OP = 14 Then
            OP += 1 : PB.Value = 14 : Note.Text = Str(14) : Check14.Visible = False
        Else
            CompteErreur() : NF14 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check14.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 13 Then
            Fleuve = "Loire"
        End If
        If OP = 14 Then
            Fleuve = "Rhin"
        End If
        If OP = 15 Then
            Fleuve = "Rhône"
        End If
        If OP = 16 Then
            Fleuve = "Seine"
        End If
        Objectif.Text = Fleuve
        If OP = 17 Then
            NT = 4
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 15; success leaves OP = 16 and shows "Seine".
    ''' </summary>
    Private Sub Check15_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check15.Click
        Erreur.Visible = False
        If OP = 15 Then
            OP += 1 : PB.Value = 15 : Note.Text = Str(15) : Check15.Visible = False
        Else
            CompteErreur() : NF15 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check15.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 13 Then
            Fleuve = "Loire"
        End If
        If OP = 14 Then
            Fleuve = "Rhin"
        End If
        If OP = 15 Then
            Fleuve = "Rhône"
        End If
        If OP = 16 Then
            Fleuve = "Seine"
        End If
        Objectif.Text = Fleuve
        If OP = 17 Then
            NT = 4
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 16; success leaves OP = 17, ending the river group and showing DEPART.
    ''' </summary>
    Private Sub Check16_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check16.Click
        Erreur.Visible = False
        If OP = 16 Then
            OP += 1 : PB.Value = 16 : Note.Text = Str(16) : Check16.Visible = False
        Else
            CompteErreur() : NF16 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check16.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 13 Then
            Fleuve = "Loire"
        End If
        If OP = 14 Then
            Fleuve = "Rhin"
        End If
        If OP = 15 Then
            Fleuve = "Rhône"
        End If
        If OP = 16 Then
            Fleuve = "Seine"
        End If
        Objectif.Text = Fleuve
        If OP = 17 Then
            NT = 4
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 17, right after the river group ends; OP 18 then selects the first mountain
    ''' prompt, "Corse - Monte Cinto 2706m". Mistakes are counted inline with NE += 1.
    ''' </summary>
    Private Sub Check17_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check17.Click
        Erreur.Visible = False
        If OP = 17 Then
            OP += 1 : PB.Value = 17 : Note.Text = Str(17) : Check17.Visible = False
        Else
            NE += 1 : NF17 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check17.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        ' Mountain prompts span OP 18 to 22 and are repeated verbatim in Check17, Check18 and
        ' Check19, so a change to a name or height must be made in each copy.
        If OP = 18 Then
            Montagne = "Corse - Monte Cinto 2706m"
        End If
        If OP = 19 Then
            Montagne = "Jura - Crêt de la Neige 1723m"
        End If
        If OP = 20 Then
            Montagne = "Massif Central - Puy de Sancy 1885m"
        End If
        If OP = 21 Then
            Montagne = "Pyrénées - Mont Vignemale 3298m"
        End If
        If OP = 22 Then
            Montagne = "Vosges - Grand Ballon 1424m"
        End If
        Objectif.Text = Montagne
        ' OP 23 ends the mountain group, setting NT = 5 and showing DEPART.
        If OP = 23 Then
            NT = 5
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 18; success moves the prompt to the Jura entry.
    ''' </summary>
    Private Sub Check18_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check18.Click
        Erreur.Visible = False
        If OP = 18 Then
            OP += 1 : PB.Value = 18 : Note.Text = Str(18) : Check18.Visible = False
        Else
            NE += 1 : NF18 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check18.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 18 Then
            Montagne = "Corse - Monte Cinto 2706m"
        End If
        If OP = 19 Then
            Montagne = "Jura - Crêt de la Neige 1723m"
        End If
        If OP = 20 Then
            Montagne = "Massif Central - Puy de Sancy 1885m"
        End If
        If OP = 21 Then
            Montagne = "Pyrénées - Mont Vignemale 3298m"
        End If
        If OP = 22 Then
            Montagne = "Vosges - Grand Ballon 1424m"
        End If
        Objectif.Text = Montagne
        If OP = 23 Then
            NT = 5
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Accepted at OP = 19; success leaves OP = 20 and shows the Massif Central entry. A wrong
    ''' click at any OP from 18 to 22 leaves OP unchanged and shows that OP's mountain again.
    ''' </summary>
    Private Sub Check19_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Check19.Click
        Erreur.Visible = False
        If OP = 19 Then
            OP += 1 : PB.Value = 19 : Note.Text = Str(19) : Check19.Visible = False
        Else
            NE += 1 : NF19 = 1
            PlaySound("Batterie.wav", 0, SND_ASYNC Or SND_FILENAME)
            Erreur.Visible = True : Check19.CheckState = System.Windows.Forms.CheckState.Indeterminate
            If NE = 1 Then Erreurs.Text = "Une erreur"
            If NE > 1 Then Erreurs.Text = Str(NE) & " erreurs"
        End If

        If OP = 18 Then
            Montagne = "Corse - Monte Cinto 2706m"
        End If
        If OP = 19 Then
            Montagne = "Jura - Crêt de la Neige 1723m"
        End If
        If OP = 20 Then
            Montagne = "Massif Central - Puy de Sancy 1885m"
        End If
        If OP = 21 Then
            Montagne = "Pyrénées - Mont Vignemale 3298m"
        End If
        If OP = 22 Then
            Montagne = "Vosges - Grand Ballon 1424m"
        End If
        Objectif.Text = Montagne
        If OP = 23 Then
            NT = 5
            DEPART.Text = " Clique ici pour passer à la suite"
            DEPART.Visible = True
        End If
    End Sub
#End Region
End Class
