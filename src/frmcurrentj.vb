' A form whose quit button hides it and whose other button shows frmnewmoon.
Option Strict On
Friend Class frmcurrentj
    Inherits System.Windows.Forms.Form


    Private Sub cmdquit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdquit.Click

        ' Hiding rather than closing leaves the form undisposed, so it can be shown again.
        Me.Hide()

    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub cmdnmdisplay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdnmdisplay.Click

        frmnewmoon.Show()

    End Sub

End Class
