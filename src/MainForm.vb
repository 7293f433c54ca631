' Routes clicks from the form's control arrays to shared game code: each handler looks up which
' array element raised the event and passes that index on, except prova, which calls a scene
' routine with no arguments.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

    Private Sub botto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles botto.Click
		Dim Index As Short = botto.GetIndex(eventSender)
		' The index is only stored here, so later game code reads GameState.lettera to see which
		' botto button was chosen.
		GameState.lettera = Index
	End Sub

    Private Sub alberi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles alberi.Click
		Dim Index As Short = alberi.GetIndex(eventSender)
		HorseGameEngine.muovaALB(Index)
	End Sub

    Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
		Dim Index As Short = Quit.GetIndex(eventSender)
		GameState.SCHIOCCquit(Index)
	End Sub

    Private Sub prova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prova.Click
        MaryStoryScenes.prova2()
    End Sub
End Class
