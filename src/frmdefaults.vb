Option Strict Off
Option Explicit On
''' <summary>
''' READDEFAULTS and SAVEDEFAULTS read and set txttime and CheckBox1 to CheckBox20 (PRINTYN(0) to
''' PRINTYN(19)); each box is captioned with HOLYD of the same index.
''' </summary>
Friend Class frmdefaults
	Inherits System.Windows.Forms.Form

	Private Sub frmdefaults_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		For N As Integer = 0 To 19
			Me.Controls("CheckBox" & (N + 1)).Text = HOLYD(N)
		Next N
	End Sub

	Private Sub cmdsave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdsave.Click
		SAVEDEFAULTS()
	End Sub

	Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
		Me.Hide()
	End Sub
End Class
