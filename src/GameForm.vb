Option Strict Off
Option Explicit On
Partial Friend Class GameForm
	Inherits System.Windows.Forms.Form

	Private Sub bn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bn.Click
		Dim Index As Short = bn.GetIndex(eventSender)
		' The answer's index is the letter that the scene's Select Case reads.
		GameState.lettera = Index
	End Sub

	Private Sub Quit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Quit.Click
		Dim Index As Short = Quit.GetIndex(eventSender)
		GameState.SCHIOCCquit(Index)
	End Sub
End Class
