Imports System.IO
Imports Xunit

' Module1 keeps all state in shared globals, and My.Forms keeps one set of forms a thread.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's parts as the program joins them. Each test runs in a fresh folder that
''' holds the DEFAULTS.TXT that READDEFAULTS reads, so no MsgBox waits for a click.
''' </summary>
Module Program
    ''' <summary>The program's own form instances, the ones Module1 fills.</summary>
    Public ReadOnly Property Forms As Global.CYREZO.My.MyProject.MyForms
        Get
            Return Global.CYREZO.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Writes DEFAULTS.TXT in the layout SAVEDEFAULTS writes: zone, 20 flags, blank line.</summary>
    Public Sub WriteDefaults(ByVal zone As Integer, ByVal ParamArray unchecked() As Integer)
        Dim folder As String = Path.Combine(Path.GetTempPath(), "cyrezo-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Dim lines As New List(Of String) From {zone & " "}
        For index As Integer = 0 To 19
            lines.Add(If(Array.IndexOf(unchecked, index) >= 0, " 0 ", " 1 "))
        Next
        lines.Add("")
        File.WriteAllLines("DEFAULTS.TXT", lines)
    End Sub

    ''' <summary>Opens the main form anew: its Load runs READDEFAULTS and BEGIN.</summary>
    Public Function StartProgram(ByVal zone As Integer, ByVal ParamArray unchecked() As Integer) As Global.CYREZO.frmmain
        WriteDefaults(zone, unchecked)
        Forms.frmmain = Nothing
        Forms.frmmain.Show()
        Return Forms.frmmain
    End Function

    ''' <summary>Types a date into frmcompute and clicks its Compute button.</summary>
    Public Function ComputeDate(ByVal mm As String, ByVal dd As String, ByVal yyyy As String) As Global.CYREZO.frmcompute
        Dim form As Global.CYREZO.frmcompute = Forms.frmcompute
        form.Show()
        form.txtmm.Text = mm
        form.txtdd.Text = dd
        form.txtyyyy.Text = yyyy
        form.cmdcompute.PerformClick()
        Return form
    End Function

    ''' <summary>
    ''' Clicks a button whose handler ends in a MsgBox, and answers that box from a timer on this
    ''' thread, which the box's own message loop runs.
    ''' </summary>
    Public Sub ClickAndAnswer(ByVal button As System.Windows.Forms.Button)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each open As System.Windows.Forms.Form In System.Windows.Forms.Application.OpenForms
                                       If open.Modal Then timer.Stop() : open.Close() : Exit For
                                   Next
                               End Sub
        timer.Start()
        button.PerformClick()
        timer.Dispose()
    End Sub

    ''' <summary>The text of a form's control, wherever it sits in the form's panels.</summary>
    Public Function Text(ByVal form As System.Windows.Forms.Form, ByVal name As String) As String
        Return form.Controls.Find(name, True)(0).Text
    End Function
End Module
