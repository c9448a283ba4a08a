''' <summary>
''' Plays the game through its own default form instances (My.Forms), as the program joins them.
''' </summary>
Friend Module Player
    <DllImport("libc")> Private Function dup(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function dup2(fd As Integer, target As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function open(path As String, flags As Integer, mode As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function close(fd As Integer) As Integer
    End Function

    Friend ReadOnly Property Forms As JeuDeLaFrance.My.MyProject.MyForms
        Get
            Return JeuDeLaFrance.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A new player: fresh forms, Bonjour shown, the name typed in nj and Enter pressed.</summary>
    Friend Function Welcome(name As String) As France
        Forms.Bonjour = Nothing : Forms.France = Nothing : Forms.VillesDeFrance = Nothing : Forms.CoupeVainqueur = Nothing
        Forms.Bonjour.Show()
        Forms.Bonjour.nj.Text = name
        Raise(Forms.Bonjour.nj, "OnKeyPress", New KeyPressEventArgs(ChrW(13)))
        Return Forms.France
    End Function

    Friend Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Private Sub Raise(target As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Friend Function Box(n As Integer) As CheckBox
        Return CType(CallByName(Forms.France, "Check" & n, CallType.Get), CheckBox)
    End Function

    ''' <summary>Clicks the boxes first to last, in the order the objective asks for them.</summary>
    Friend Sub Find(first As Integer, last As Integer)
        For n = first To last
            Click(Box(n))
        Next
    End Sub

    ''' <summary>Clicks DEPART as the player does; a MsgBox it opens gets the answer given.</summary>
    Friend Sub Depart(Optional answer As DialogResult = DialogResult.No)
        Using answerer As New Timer With {.Interval = 50}
            AddHandler answerer.Tick, Sub()
                                          For Each shown In Application.OpenForms.Cast(Of Form).ToArray()
                                              If shown.Modal Then shown.DialogResult = answer
                                          Next
                                      End Sub
            answerer.Start()
            Forms.France.DEPART.PerformClick()
        End Using
    End Sub

    ''' <summary>A session up to the last mountain found, with mistakes on box 2 first.</summary>
    Friend Sub PlayToTheCities(mistakes As Integer)
        Welcome("Lea")
        Depart()
        For i = 1 To mistakes
            Click(Box(2))
        Next
        Find(1, 7) : Depart() : Find(8, 11) : Depart() : Find(12, 16) : Depart() : Find(17, 22)
    End Sub

    ''' <summary>A whole session, on to the summary.</summary>
    Friend Sub PlaySession(mistakes As Integer)
        PlayToTheCities(mistakes)
        Depart() : Find(23, 54) : Depart()
    End Sub

    ''' <summary>The lines that the winmm stand-in writes to standard error while action runs.</summary>
    Friend Function SoundsAsked(action As Action) As String
        Dim path = IO.Path.GetTempFileName()
        Dim saved = dup(2)
        Dim file = open(path, 1, 0)
        dup2(file, 2) : close(file)
        Try
            action()
        Finally
            dup2(saved, 2) : close(saved)
        End Try
        Dim asked = IO.File.ReadAllText(path)
        IO.File.Delete(path)
        Return asked
    End Function
End Module
