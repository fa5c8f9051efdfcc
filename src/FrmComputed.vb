''' <summary>
''' A launcher form whose buttons open the frmcompjcal and frmnmcomp default instances modelessly,
''' while its close button only hides it.
''' </summary>
Friend Class frmcomputed
	Inherits System.Windows.Forms.Form
	
	
	Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
		' Hiding rather than closing keeps this instance alive, so showing it again reuses it.
		Me.Hide()
	End Sub
	
	
	Private Sub cmdcurj_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcurj.Click
		' Show returns at once, so both forms stay usable together.
		frmcompjcal.Show()
	End Sub
	
	Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

	End Sub
	
	Private Sub frmcomputed_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		
	End Sub
	
	Private Sub cmdnmdisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnmdisplay.Click
		frmnmcomp.Show()
	End Sub
End Class
