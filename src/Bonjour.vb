''' <summary>
''' Name-entry window: pressing Enter in nj hides it, shows France and copies the typed name into
''' its NOM field.
''' </summary>
Friend Class Bonjour
	Dim Joueur As String
	
	Private Sub nj_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles nj.KeyPress
		
		Joueur = nj.Text
		If e.KeyChar = Chr(13) Then
			Me.Visible = False
            France.Visible = True
            France.NOM.Text = Joueur
		End If
		
	End Sub

End Class
