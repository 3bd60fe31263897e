''' <summary>
''' Runs the program's Main with a timer that records the visible pages of the open form and closes
''' it. The test then checks that the main page alone shows, checks its two texts, a tooltip on each
''' service box and the tooltip delays.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub MainOpensTheMainPageWithItsTextsAndTheServiceTips()
        Dim form As frmRegTweakage = Nothing
        Dim shownPages As String() = Nothing
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                ' Stopping first makes the tick run only once, and Last picks the newest open
                ' instance of the form.
                timer.Stop()
                form = Application.OpenForms.OfType(Of frmRegTweakage)().Last()
                shownPages = VisiblePages(form)
                form.Close()
            End Sub
        timer.Start()
        frmRegTweakage.Main()
        timer.Dispose()

        Assert.Equal(New String() {"frmMain"}, shownPages)
        Assert.StartsWith("The Registry is a database", form.txtWhatIsTheRegistry.Text)
        Assert.StartsWith("- Beta v0.3 - 14/04/05" & vbCrLf, form.txtChangeLog.Text)
        For Each box In TweakBoxes(form.frmServices).Concat(TweakBoxes(form.frmServices2))
            Assert.False(String.IsNullOrEmpty(form.ToolTip1.GetToolTip(box)), box.Name)
        Next
        Assert.InRange(form.ToolTip1.InitialDelay, 0, 1000)
        Assert.InRange(form.ToolTip1.ReshowDelay, 0, 1000)
    End Sub

End Class
