Option Strict Off
Option Explicit On
Friend Class frmRules
	Inherits System.Windows.Forms.Form

	Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
		' Hidden, not closed: LOADRULES fills List1 only when BEGIN runs.
		Me.Hide()
	End Sub
End Class
