''' <summary>
''' Plays the game end to end through the default form instances, using the Player helpers. Each
''' test starts with Welcome, which sets every form to Nothing so that no state carries over from an
''' earlier test. Depart clicks DEPART, answers any modal box, and moves the session to its next
''' round. Click and Find answer objectives by their box numbers, and SoundsAsked returns the sound
''' names written to standard error while its action runs.
''' </summary>
Public Class GameTests
    <Fact>
    Public Sub Welcome_NameAndEnter_OpenFranceWithTheName()
        Dim france = Welcome("Lea")

        Assert.False(Forms.Bonjour.Visible)
        Assert.True(france.Visible)
        Assert.Equal("Lea", france.NOM.Text)
    End Sub

    <Fact>
    Public Sub FirstDepart_StartsTheCountryRound()
        Dim france = Welcome("Lea")
        Depart()

        Assert.StartsWith("Lea, ", france.Rubrique.Text)
        Assert.Contains("sept pays frontaliers", france.Rubrique.Text)
        Assert.Equal("Pays Frontaliers", france.NomTheme.Text)
        Assert.Equal("Allemagne", france.Objectif.Text)
        Assert.Equal("Aucune erreur...", france.Erreurs.Text)
        ' The country round shows boxes 1 to 7, one for each neighbouring country.
        For n = 1 To 7
            Assert.True(Box(n).Visible)
        Next
    End Sub

    <Fact>
    Public Sub AnswerOnTheMap_TheBoxAskedCounts_AnyOtherIsAMistake()
        Dim france = Welcome("Lea")
        Depart()

        ' Check1 is the box asked for first. Finding it scores 1, hides the box, shows the flag
        ' and moves the objective on to Belgique.
        Click(france.Check1)
        Assert.Equal(" 1", france.Note.Text)
        Assert.Equal(1, france.PB.Value)
        Assert.False(france.Check1.Visible)
        Assert.True(france.DrapeauAllemand.Visible)
        Assert.Equal("Belgique", france.Objectif.Text)

        ' Check3 is not the box asked for, so it plays Batterie.wav, counts one error, greys the
        ' box as Indeterminate and keeps the objective.
        Assert.Contains("Batterie.wav", SoundsAsked(Sub() Click(france.Check3)))
        Assert.Equal("Une erreur", france.Erreurs.Text)
        Assert.True(france.Erreur.Visible)
        Assert.Equal(CheckState.Indeterminate, france.Check3.CheckState)
        Assert.Equal("Belgique", france.Objectif.Text)

        ' A second wrong box makes " 2 erreurs". Then the right box, Check2, hides the error sign.
        Click(france.Check5)
        Assert.Equal(" 2 erreurs", france.Erreurs.Text)
        Click(france.Check2)
        Assert.False(france.Erreur.Visible)
    End Sub

    <Fact>
    Public Sub AnswerOnTheMap_ABoxCountedWrongAddsNoSecondError_AndStillCountsWhenAsked()
        Dim france = Welcome("Lea")
        Depart()

        Click(france.Check4)
        ' A box already counted wrong asks for no sound when clicked again, and the error count
        ' stays at one.
        Assert.Equal("", SoundsAsked(Sub() Click(france.Check4)))
        Assert.Equal("Une erreur", france.Erreurs.Text)
        Assert.False(france.Erreur.Visible)

        ' Finding boxes 1 to 3 makes Check4 the box asked for, so the same box now counts: the
        ' score is 4 and the objective becomes Italie.
        Find(1, 4)
        Assert.Equal(" 4", france.Note.Text)
        Assert.False(france.Check4.Visible)
        Assert.Equal("Italie", france.Objectif.Text)
    End Sub

    <Fact>
    Public Sub CountriesAndSeas_ProgressShowsTheNumberOfTheItemFound()
        Dim france = Welcome("Lea")
        Depart()

        For n = 1 To 11
            ' Boxes 8 to 11 belong to the seas round, which Depart opens after box 7. The note and
            ' the progress bar follow the box number, so n = 9 gives " 9" and 9.
            If n = 8 Then Depart()
            Click(Box(n))
            Assert.Equal(" " & n, france.Note.Text)
            Assert.Equal(n, france.PB.Value)
        Next
    End Sub

    <Fact>
    Public Sub NextRound_OpensSeasRiversMountainsAndCities_EachWithItsSound()
        Dim france = Welcome("Lea")
        Depart()
        Find(1, 7)
        Assert.Equal(" Clique ici pour passer à la suite", france.DEPART.Text)

        RoundOpens("Paquebot.wav", "Océan Atlantique", 8, 11)
        Find(8, 11)
        RoundOpens("Eau.wav", "Garonne", 12, 16)
        Find(12, 16)
        RoundOpens("Tyrol.wav", "ALPES" & vbCrLf & "Mont-Blanc 4810m", 17, 22)
        Find(17, 22)
        ' The cities round uses boxes 23 to 54. Depart answers No by default, so VillesDeFrance
        ' stays closed.
        RoundOpens("Brouhaha.wav", "Ajaccio", 23, 54)
        Assert.True(france.Visible)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(shown) TypeOf shown Is VillesDeFrance)
    End Sub

    ''' <summary>
    ''' Checks the sound asked for during Depart, the first objective, and that every box in the
    ''' range first to last is visible.
    ''' </summary>
    Private Sub RoundOpens(sound As String, objectif As String, first As Integer, last As Integer)
        Assert.Contains(sound, SoundsAsked(Sub() Depart()))
        Assert.Equal(objectif, Forms.France.Objectif.Text)
        For n = first To last
            Assert.True(Box(n).Visible)
        Next
    End Sub

    <Fact>
    Public Sub ReviseTheCities_Yes_ShowsTheMapUntilItCloses()
        PlayToTheCities(0)
        Dim france = Forms.France

        ' Answering Yes hides France and shows the city map. Closing the map brings France back
        ' with the cities round open.
        Depart(DialogResult.Yes)
        Dim villes = Forms.VillesDeFrance
        Assert.False(france.Visible)
        Assert.True(villes.Visible)

        villes.Close()
        Assert.True(france.Visible)
        Assert.Equal("Ajaccio", france.Objectif.Text)
        Assert.True(france.Check23.Visible)
    End Sub

    <Fact>
    Public Sub EndOfSession_SumsUpTheNameAndTheErrors()
        ' Each pair matches a number of mistakes with the phrase expected in the summary.
        For Each summary In {(0, "aucune erreur"), (1, "une seule erreur"), (3, " 3 erreurs")}
            PlaySession(summary.Item1)
            Dim france = Forms.France

            Assert.StartsWith("Lea, ", france.Rubrique.Text)
            Assert.Contains(summary.Item2, france.Rubrique.Text)
            Assert.Equal("Tests terminés !", france.Objectif.Text)
            Assert.Equal("FIN DE SESSION", france.NomTheme.Text)
            Assert.Equal("Clique ici pour sortir", france.DEPART.Text)
        Next
    End Sub

    <Fact>
    Public Sub Leave_WithNoErrorShowsTheTrophy_WithErrorsClosesFrance()
        PlaySession(0)
        Dim france = Forms.France
        ' With no errors, leaving plays Marseillaise.wav and swaps France for the trophy. Closing
        ' the trophy asks for stop and disposes it.
        Assert.Contains("Marseillaise.wav", SoundsAsked(Sub() Depart()))
        Assert.False(france.Visible)
        Dim coupe = Forms.CoupeVainqueur
        Assert.True(coupe.Visible)
        Assert.Contains("stop", SoundsAsked(Sub() coupe.Close()))
        Assert.True(coupe.IsDisposed)

        ' With one error, leaving disposes France and shows no trophy.
        PlaySession(1)
        france = Forms.France
        Depart()
        Assert.True(france.IsDisposed)
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form), Function(shown) TypeOf shown Is CoupeVainqueur)
    End Sub
End Class
