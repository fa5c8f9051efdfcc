' Form that acts as a small hub: its buttons hide it or open two other forms modelessly, and its
' label click handlers do nothing. Option Strict Off permits late binding and implicit narrowing
' conversions throughout the file.
Option Strict Off
Option Explicit On

''' <summary>
''' Every handler here is attached by a Handles clause, so each named control must be declared
''' WithEvents on this form for the handler to compile.
''' </summary>
Friend Class frmdispholy
    Inherits System.Windows.Forms.Form

    Private Sub cmdclose_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdclose.Click
        ' Hide only clears Visible and does not dispose the form, so a later Show redisplays the
        ' same instance with its current contents, whereas Close would dispose it.
        Me.Hide()
    End Sub

    Private Sub cmdcurj_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdcurj.Click
        ' Uses the VB default instance of frmcurrentj, and Show is modeless, so this form stays
        ' open and usable beside it.
        Call frmcurrentj.Show()
    End Sub

    Private Sub TableLayoutPanel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub lblHoly00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblHoly00.Click

    End Sub

    Private Sub cmdnmdisplay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnmdisplay.Click
        ' Opens the default frmnewmoon instance modelessly, the same way the other button opens
        ' its form.
        Call frmnewmoon.Show()
    End Sub

    Private Sub lblGregD01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGregD01.Click

    End Sub

    Private Sub lblGregD00_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblGregD00.Click

    End Sub

    Private Sub lblGregD02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGregD02.Click

    End Sub

    Private Sub lblJewD09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD09.Click

    End Sub

    Private Sub lblJewD08_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD08.Click

    End Sub

    Private Sub lblJewD07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD07.Click

    End Sub

    Private Sub lblJewD06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD06.Click

    End Sub

    Private Sub lblJewD05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD05.Click

    End Sub

    Private Sub lblJewD04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD04.Click

    End Sub

    Private Sub lblJewD03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD03.Click

    End Sub

    Private Sub lblJewD01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD01.Click

    End Sub

    Private Sub lblJewD02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD02.Click

    End Sub


    Private Sub lblJewD00_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblJewD00.Click

    End Sub
End Class
