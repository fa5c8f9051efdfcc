''' <summary>
''' Form that sets the shared COMPUTED flag to 1 when it loads, opens frmnmcomp from one button and
''' hides itself from another.
''' </summary>
Friend Class frmcompjcal
	Inherits System.Windows.Forms.Form
	
	
	Private Sub cmdquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
		Me.Hide()
	End Sub
	
	
	
	Private Sub frmcompjcal_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Load runs only the first time this form instance is displayed, so a later Show after
        ' Hide does not set COMPUTED again.
        COMPUTED = 1
	End Sub
	
	
    Private Sub cmdnmdisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmnmcomp.Show()

    End Sub

    Private Sub cmdnmdisplay_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnmdisplay.Click
        frmnmcomp.Show()

    End Sub

    Private Sub cmdquit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdquit.Click
        ' Hide keeps this instance and its state alive so it can be shown again.
        Me.Hide()

    End Sub
End Class
