Option Strict Off
Option Explicit On
Friend Class frmabout
	Inherits System.Windows.Forms.Form

	Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
		' Hidden, not closed: LOADABOUT fills List1 once, at start.
		Me.Hide()
	End Sub
End Class
