' Shows the France quiz form again when this revision form closes.
Partial Friend Class VillesDeFrance
    Private Sub VillesDeFrance_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        France.Visible = True
        Me.Visible = False
    End Sub
End Class
