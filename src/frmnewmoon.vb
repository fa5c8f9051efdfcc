''' <summary>
''' Hides itself when Button1 is clicked rather than closing, so the same form instance stays alive
''' and can be shown again.
''' </summary>
Public Class frmnewmoon

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub lblWeekDay04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWeekDay04.Click

    End Sub

    Private Sub Label19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
