''' <summary>
''' The total score and the fields written on the project summary task. Each plan starts from two
''' linked one-day tasks, which pass every basic requirement and earn 12 planning points (all but
''' the ratio of links to tasks) and all 8 progress points.
''' </summary>
Public Class ScoreTests

    ''' <summary>
    ''' The extra fields for the second task are appended after its Predecessors=1 link, and the
    ''' summary task always carries ActualWork=60.
    ''' </summary>
    Private Shared Function LinkedPlan(ByVal secondTask As String()) As Plan
        Return New Plan() With {.SummaryTask = {"ActualWork=60"}}.Task().Task({"Predecessors=1"}.Concat(secondTask).ToArray())
    End Function

    ''' <summary>
    ''' Field 0 is the summary task; every case also expects SPI and CPI to read "0" and a date to
    ''' be written as the status date.
    ''' </summary>
    Private Shared Sub AssertFields(ByVal card As Card, ByVal planning As String, ByVal progress As String, ByVal basic As String, ByVal grade As String)
        Assert.Equal(planning, card.Field(0, "Planning - RC"))
        Assert.Equal(progress, card.Field(0, "Progress - RC"))
        Assert.Equal(basic, card.Field(0, "Basic - RC"))
        Assert.Equal(grade, card.Field(0, "Grade - RC"))
        Assert.Equal("0", card.Field(0, "SPI - RC"))
        Assert.Equal("0", card.Field(0, "CPI - RC"))
        Assert.True(IsDate(card.Field(0, "Status Date - RC")))
    End Sub

    <Fact>
    Public Sub ScoresAHealthyProjectGreen()
        Using card As New Card(LinkedPlan({}))
            ' Available points are 13 planning plus 8 progress, and the linked plan earns 12 + 8 =
            ' 20.
            card.Shows("lblPointsAvailable", "21")
            card.Shows("lblPointsEarned", "20")
            ' Basic, planning and progress weigh 20%, 20% and 60%: 0.2 + 0.1846 + 0.6 is about
            ' 98.5%, shown green and graded 98.
            card.Shows("lblTotalScore", Format(0.2 + 12 / 13 * 0.2 + 0.6, "Percent"), Color.Green)
            AssertFields(card, "18", "60", "20", "98")
            Assert.Equal("Start Task; ", card.Details(1))
            Assert.Equal("Finish Task; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub ScoresLostProgressPointsYellow()
        Using card As New Card(LinkedPlan({"Duration=960", "Finish=2026-11-10 17:00"}))
            card.Shows("lblPointsEarned", "18")
            ' Duration and finish variance on task 2 cost two progress points: 0.2 + 0.1846 + 0.45
            ' is about 83.5%, yellow, grade 83.
            card.Shows("lblTotalScore", Format(0.2 + 12 / 13 * 0.2 + 6 / 8 * 0.6, "Percent"), Color.Yellow)
            AssertFields(card, "18", "44", "20", "83")
            Assert.Equal("Finish Task; Duration Variance; Finish Variance; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub ScoresLostPlanningAndProgressPointsRed()
        Dim plan As Plan = LinkedPlan({"Predecessors=1FS-1d", "Duration=960", "Finish=2026-11-10 17:00"})
        plan.Task("Milestone=Yes", "Duration=0", "Predecessors=2", "Start=2026-11-11 17:00", "Finish=2026-11-11 17:00", "BaselineStart=2026-11-10 17:00", "BaselineFinish=2026-11-10 17:00")
        Using card As New Card(plan)
            ' Negative lag drops a planning point and the missed milestone a third progress point:
            ' 0.2 + 0.1692 + 0.375 is about 74.4%, red, grade 74.
            card.Shows("lblTotalScore", Format(0.2 + 11 / 13 * 0.2 + 5 / 8 * 0.6, "Percent"), Color.Red)
            AssertFields(card, "16", "37", "20", "74")
            Assert.Equal("Negative Lag; Duration Variance; Finish Variance; ", card.Details(2))
            Assert.Equal("Finish Task; Missed Milestone; ", card.Details(3))
        End Using
    End Sub

    <Fact>
    Public Sub InvalidatesTheScoreWhenAStatusCheckFails()
        Dim plan As New Plan()
        plan.Task("Start=2026-11-03 08:00", "Finish=2026-11-03 17:00", "BaselineStart=2026-11-03 08:00", "BaselineFinish=2026-11-03 17:00").Task("Predecessors=1")
        Using card As New Card(plan)
            card.Shows("lblTotalScore", "Invalid", Color.Red)
            ' Besides the colour checked by Shows, the invalid score is written in yellow text,
            ' and progress and grade become 0.
            Assert.Equal(Color.Yellow, card.Label("lblTotalScore").ForeColor)
            AssertFields(card, "18", "0", "20", "0")
            Assert.Equal("Start Task; Should have Started; Should Have Finished; Incomplete Work; ", card.Details(1))
        End Using
    End Sub

    <Fact>
    Public Sub FailsTheScoreWhenABasicRequirementFails()
        Using card As New Card(LinkedPlan({"Resources="}))
            ' An empty resource list fails a basic requirement, so Basic and Grade become 0 while
            ' planning and progress keep their 18 and 60.
            card.Shows("lblTotalScore", "FAILED", Color.Red)
            Assert.Equal(Color.White, card.Label("lblTotalScore").ForeColor)
            AssertFields(card, "18", "60", "0", "0")
            Assert.Equal("Finish Task; No Assigned Resources; ", card.Details(2))
        End Using
    End Sub

End Class
