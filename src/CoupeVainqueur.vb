' Plays a WAV file through the Windows PlaySound API when the form loads and stops it when the
' form closes. Asynchronous playback keeps the form responsive while the sound runs.
Option Strict Off
Option Explicit On
Friend Class CoupeVainqueur
	Inherits System.Windows.Forms.Form
	Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (<System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPStr)> ByVal lpszSoundName As String, ByVal hModule As Integer, ByVal uFlags As Integer) As Integer
	Private Const SND_ASYNC As Integer = &H1
	Private Const SND_FILENAME As Integer = &H20000
	
	Private Sub CoupeVainqueur_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' SND_FILENAME treats the relative name as a file path, resolved from the current
		' directory.
		Call PlaySound("Marseillaise.wav", 0, SND_ASYNC Or SND_FILENAME)
	End Sub
	
	Private Sub CoupeVainqueur_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' A null sound name stops any sound still playing.
		Call PlaySound(vbNullString, 0, 0)
	End Sub
End Class
