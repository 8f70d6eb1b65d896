Imports ProjectHost
Imports Microsoft.Office.Core

Public Class HostTests

    <Fact>
    Public Sub ItsToolbarButtonOpensReportCardsUntilTheHostCloses()
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, New Plan().Task().Task("Predecessors=1").Text())
        ' Answering with OK lets any box be recorded, and the test later expects that none came
        ' up.
        Dim boxes As New MessageBoxAnswerer("OK")
        Dim host As Host = Card.StartHost(file)
        Dim bar As CommandBar = host.Application.CommandBars("Project Reportcard")
        Assert.True(bar.Visible)
        Assert.Equal({"Project Reportcard"}, bar.Controls.Select(Function(button) button.Caption))
        Assert.Equal(Path.GetFileName(file), host.Window.Text)

        Card.PressButton(host)
        ' Each press opens another card, and every card shows the file's path.
        Card.PressButton(host)
        Dim cards As List(Of Form) = Card.ReportCards()
        Assert.Equal(2, cards.Count)
        Assert.All(cards, Sub(open) Assert.Equal(file, open.Controls.Find("lblProjectPath", True)(0).Text))

        host.Window.Close()
        ' Closing the host removes its bar, so looking the bar up by name throws. The close also
        ' saves the file with the status date field filled.
        Assert.Throws(Of ArgumentException)(Function() host.Application.CommandBars("Project Reportcard"))
        Assert.NotEqual("", Card.SavedField(file, 0, "Status Date - RC"))
        Assert.Empty(boxes.Titles)
        boxes.Dispose()
        cards.ForEach(Sub(open) open.Close())
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub ReplacesALeftoverBarOfTheSameName()
        Dim file As String = Path.GetTempFileName()
        IO.File.WriteAllText(file, New Plan().Task().Text())
        Dim host As New Host()
        ' A bar with the same name, left before the add-in starts, must be replaced, leaving one
        ' bar with only its own button.
        host.Application.CommandBars.Add("Project Reportcard", MsoBarPosition.msoBarTop, False, False)
        host.Start(file, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, Card.AddIn))
        Dim bars As List(Of CommandBar) = host.Application.CommandBars.Where(Function(b) b.Name = "Project Reportcard").ToList()
        Assert.Single(bars)
        Assert.Single(bars(0).Controls)
        host.Window.Close()
        IO.File.Delete(file)
    End Sub

End Class
