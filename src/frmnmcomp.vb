''' <summary>
''' Form that hides itself when Button1 is clicked.
''' </summary>
Public Class frmnmcomp

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding instead of closing leaves the form undisposed, so it can be shown again.
        Me.Hide()
    End Sub

    Private Sub frmnmcomp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

End Class
