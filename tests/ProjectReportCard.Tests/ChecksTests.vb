''' <summary>
''' The report card's checks, each group on a project file of its own. The plans' project runs four
''' weeks, so a baseline duration under 134.4 minutes is short and one over 1344 is long.
''' </summary>
Public Class ChecksTests

    ''' <summary>
    ''' The rows are a summary, a zero-duration milestone, a plain task, a blank row, an external
    ''' task and a subproject. Six rows give an expected count of 5, so the blank row, which
    ''' Plan.BlankRow writes with an ID and no other cell, is left out. Only the plain task is
    ''' expected to count as a detail task.
    ''' </summary>
    <Fact>
    Public Sub ShowsTheTaskCountsOfTheFile()
        Dim plan As New Plan()
        plan.Task("Summary=Yes").Task("Milestone=Yes", "Duration=0").Task().BlankRow().Task("ExternalTask=Yes").Task("Subproject=sub.tsv")
        Using card As New Card(plan)
            card.Shows("lblTaskCount", "5")
            card.Shows("lblSummaryCount", "1")
            card.Shows("lblMilestoneCount", "1")
            card.Shows("lblDetailCount", "1")
            card.Shows("lblExternalCount", "1")
            card.Shows("lblSubProjects", "1")
        End Using
    End Sub

    <Fact>
    Public Sub ChecksTemplateTasksAgainstTheTemplateKey()
        ' The Template ID cell goes on task 0, the summary row that Plan.Text writes first. With
        ' this key present, the missing and altered checks are graded red with a fail, not shown
        ' as '---' as in the next test.
        Dim plan As New Plan() With {.SummaryTask = {"Template ID=6"}}
        ' Task 2 sits at WBS 1.2 against template WBS 1.1, so it is the one altered task, and its
        ' note names the template value. Task 3 differs the same way but is a header task, and no
        ' altered note is expected for it.
        plan.Task("Template WBS=1", "WBS=1").Task("Template WBS=1.1", "WBS=1.2").Task("Template WBS=1.2", "WBS=1.3", "Header Task=Yes")
        ' Both tasks have zero duration, but only the unwaived task 4 is counted and noted as
        ' needing a PMO waiver. Task 5's waiver keeps the zero-duration note off it.
        plan.Task("Template WBS=1.3", "WBS=1.3", "Duration=0").Task("Template WBS=1.4", "WBS=1.4", "Duration=0", "PMO Waiver=Yes")
        Using card As New Card(plan)
            card.Shows("lblTemplateCount", "5")
            card.Shows("lblMTTValue", "1", Color.Red)
            card.Shows("lblMTTPF", "F")
            card.Shows("lblATTValue", "1", Color.Red)
            card.Shows("lblATTPF", "F")
            card.Shows("lblZDTValue", "1", Color.Red)
            card.Shows("lblZDTPF", "F")
            Assert.StartsWith("Altered Template Task - should be 1.1; ", card.Details(2))
            Assert.DoesNotContain("Altered", card.Details(3))
            Assert.Contains("Zero Duration Template Task - PMO Waiver Needed; ", card.Details(4))
            Assert.DoesNotContain("Zero Duration", card.Details(5))
        End Using
    End Sub

    <Fact>
    Public Sub PassesTemplateChecksWithoutATemplateKey()
        ' Without a usable key, the missing and altered checks show '---' on yellow, so the WBS 2
        ' against template WBS 1 mismatch is not graded. The zero-duration task is still counted
        ' but passes.
        Dim plan As New Plan() With {.SummaryTask = {"Template ID=none"}}
        Using card As New Card(plan.Task("Template WBS=1", "WBS=2", "Duration=0"))
            card.Shows("lblMTTValue", "---", Color.Yellow)
            card.Shows("lblATTValue", "---", Color.Yellow)
            card.Shows("lblZDTValue", "1", Color.Yellow)
            card.Shows("lblZDTPF", "P")
        End Using
    End Sub

    <Fact>
    Public Sub FailsTasksWithoutBaselineDates()
        ' A task's own cells come after the default detail cells, and Plan.Text fills values in
        ' that order, so an empty BaselineStart= cell overrides the baselined default. Each task
        ' loses one baseline date, so each check counts one and fails.
        Using card As New Card(New Plan().Task("BaselineStart=").Task("BaselineFinish="))
            card.Shows("lblBSDMValue", "1", Color.Red)
            card.Shows("lblBSDMPF", "F")
            card.Shows("lblBFDMValue", "1", Color.Red)
            card.Shows("lblBFDMPF", "F")
            Assert.StartsWith("Baseline Start Date Missing; ", card.Details(1))
            Assert.StartsWith("Baseline Finish Date Missing; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub FailsUnwaivedShortDurationsAndPassesWaivedLongOnes()
        ' With the 134.4 and 1344 minute bounds, the 60-minute tasks are short and the 2400-minute
        ' ones are long, while the default 480 minutes is neither. Only the unwaived short task is
        ' noted as needing a waiver; a waived task still gets the plain note.
        Dim plan As New Plan()
        plan.Task("BaselineDuration=60").Task("BaselineDuration=60", "PMO Waiver=Yes").Task("BaselineDuration=2400", "PMO Waiver=Yes")
        ' Task 4 is long but 100% complete, and the milestone has a zero baseline; neither gets
        ' any duration note.
        plan.Task("BaselineDuration=2400", "PercentComplete=100").Task("Milestone=Yes", "BaselineDuration=0")
        Using card As New Card(plan)
            card.Shows("lblSDValue", "1", Color.Red)
            card.Shows("lblSDPF", "F")
            ' The long check passes on yellow because the only long task with a note is the waived
            ' task 3.
            card.Shows("lblLDValue", "1", Color.Yellow)
            card.Shows("lblLDPF", "P")
            Assert.Contains("Short Duration Task - PMO Waiver Needed; ", card.Details(1))
            Assert.Contains("Short Duration Task; ", card.Details(2))
            Assert.Contains("Long Duration Task; ", card.Details(3))
            Assert.DoesNotContain("Duration Task", card.Details(4))
        End Using
    End Sub

    <Fact>
    Public Sub PassesWaivedShortDurationsAndFailsUnwaivedLongOnes()
        ' This is the reverse case: a waived short task passes on yellow, while two unwaived long
        ' tasks each count and fail the long check on red, with a waiver-needed note.
        Using card As New Card(New Plan().Task("BaselineDuration=60", "PMO Waiver=Yes").Task("BaselineDuration=2400").Task("BaselineDuration=2400"))
            card.Shows("lblSDValue", "1", Color.Yellow)
            card.Shows("lblSDPF", "P")
            card.Shows("lblLDValue", "2", Color.Red)
            card.Shows("lblLDPF", "F")
            Assert.Contains("Long Duration Task - PMO Waiver Needed; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub FailsConstraintsAndDeadlinesWithoutNotes()
        ' A 31-character note leaves a constraint undocumented and a 32-character note documents
        ' it, so the boundary is expected between these two lengths.
        Dim shortNote As String = "Notes=" & New String("n"c, 31)
        Dim note As String = "Notes=" & New String("n"c, 32)
        Dim plan As New Plan()
        ' Task 1 has no note and task 2 has the short one, which gives the 2 undocumented
        ' constraints; task 3's 32-character note clears it.
        plan.Task("ConstraintType=4").Task("ConstraintType=1", shortNote).Task("ConstraintType=2", note)
        ' Of the two deadlines, only the one without a note is counted.
        plan.Task("Deadline=2026-11-10 17:00").Task("Deadline=2026-11-10 17:00", note)
        Using card As New Card(plan)
            card.Shows("lblUCValue", "2", Color.Red)
            card.Shows("lblUCPF", "F")
            card.Shows("lblUDValue", "1", Color.Red)
            card.Shows("lblUDPF", "F")
            Assert.Contains("Undocumented Constraint; ", card.Details(2))
            Assert.DoesNotContain("Undocumented", card.Details(3))
            Assert.Contains("Undocumented Deadline; ", card.Details(4))
        End Using
    End Sub

    <Fact>
    Public Sub FailsSummaryTasksWithLinksOrWorkResourcesAndTasksWithoutResources()
        Dim plan As New Plan()
        ' Each resource line holds a name, a type and a standard rate, split by tabs under the
        ' header Plan.Text writes. Ann has type 0 and Kit has type 1.
        plan.Resources = {"Ann" & vbTab & "0" & vbTab & "$40.00/h", "Kit" & vbTab & "1" & vbTab & "$5.00"}
        ' Every Task row starts with Resources=Ann, so task 2, a linked summary, carries both a
        ' link and Ann. Task 3's summary carries only Kit and is not counted. Of the two rows with
        ' an empty Resources cell, only the plain task counts, not the milestone.
        plan.Task().Task("Summary=Yes", "Predecessors=1").Task("Summary=Yes", "Resources=Kit").Task("Resources=").Task("Milestone=Yes", "Resources=")
        Using card As New Card(plan)
            card.Shows("lblLSTValue", "1", Color.Red)
            card.Shows("lblLSTPF", "F")
            card.Shows("lblSTRValue", "1", Color.Red)
            card.Shows("lblSTRPF", "F")
            card.Shows("lblNARValue", "1", Color.Red)
            card.Shows("lblNARPF", "F")
            ' Equal, not Contains, checks that task 2 gets exactly these two notes and nothing
            ' more.
            Assert.Equal("Links On Summary Task; Resources On Summary Task; ", card.Details(2))
            Assert.Contains("No Assigned Resources; ", card.Details(4))
        End Using
    End Sub

    <Fact>
    Public Sub FailsOrphansAndPassesMeetingTasksWithoutATemplateKey()
        ' Both tasks are unlinked, yet only one orphan is expected, and it is task 1, so the
        ' meeting task is left out of the orphan count. Without a template key, the meeting task
        ' passes on yellow.
        Using card As New Card(New Plan().Task().Task("Meeting Task=Yes"))
            card.Shows("lblOTValue", "1", Color.Red)
            card.Shows("lblOTPF", "F")
            card.Shows("lblMTValue", "1", Color.Yellow)
            card.Shows("lblMTPF", "P")
            Assert.Contains("Orphan Task; ", card.Details(1))
            Assert.Contains("Meeting Task; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub FailsUnwaivedMeetingTasksWithATemplateKey()
        ' With a template key, both meeting tasks are counted and the check fails, but only the
        ' unwaived one is noted as needing a waiver. Neither counts as an orphan.
        Dim plan As New Plan() With {.SummaryTask = {"Template ID=1"}}
        Using card As New Card(plan.Task("Meeting Task=Yes").Task("Meeting Task=Yes", "PMO Waiver=Yes"))
            card.Shows("lblOTValue", "0", Color.Green)
            card.Shows("lblMTValue", "2", Color.Red)
            card.Shows("lblMTPF", "F")
            Assert.Contains("Meeting Task - PMO Waiver Needed; ", card.Details(1))
            Assert.Contains("Meeting Task; ", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub FailsEachAssignmentOfAZeroCostWorkResource()
        Dim plan As New Plan()
        ' Bob is a type 0 resource at a zero hourly rate, and Kit is a type 1 resource at zero.
        plan.Resources = {"Bob" & vbTab & "0" & vbTab & "$0.00/h", "Kit" & vbTab & "1" & vbTab & "$0.00"}
        ' Tasks 1 and 3 assign Bob, the summary included, which gives the count of 2; task 2's
        ' assignment of Kit is not counted.
        Using card As New Card(plan.Task("Resources=Bob").Task("Resources=Kit").Task("Summary=Yes", "Resources=Bob"))
            card.Shows("lblZCRValue", "2", Color.Red)
            card.Shows("lblZCRF", "F")
            Assert.Contains("Zero Cost Resource Assigned; ", card.Details(1))
            Assert.DoesNotContain("Zero Cost", card.Details(2))
        End Using
    End Sub

    <Fact>
    Public Sub GradesLinkTypesLeadsLagsAndConstraints()
        ' Task 1 has no predecessors, so it is the start task. The seven links are FS on tasks 2,
        ' 6 and 7, SS twice on task 3, FF on task 4 and SF on task 5. The -1d and +2d give one
        ' lead and one lag.
        Dim plan As New Plan()
        plan.Task("ConstraintType=2").Task("Predecessors=1", "ConstraintType=3").Task("Predecessors=1SS,2SS", "ConstraintType=5")
        plan.Task("Predecessors=3FF", "ConstraintType=7").Task("Predecessors=4SF", "ConstraintType=1")
        plan.Task("Predecessors=5FS-1d", "ConstraintType=4").Task("Predecessors=6FS+2d", "ConstraintType=6")
        Using card As New Card(plan)
            card.Shows("lblFSLValue", "3", Color.Yellow)
            card.Shows("lblSSLValue", "2", Color.Red)
            card.Shows("lblSSLPoints", "0")
            card.Shows("lblFFLValue", "1", Color.Yellow)
            card.Shows("lblFFLPoints", "1")
            card.Shows("lblSFLValue", "1", Color.Yellow)
            card.Shows("lblSFLPoints", "1")
            card.Shows("lblLeadsValue", "1", Color.Red)
            card.Shows("lblLeadsPoints", "0")
            card.Shows("lblLagsValue", "1", Color.Red)
            card.Shows("lblLagsPoints", "0")
            ' Each of these four constraint kinds appears on exactly one task and scores no
            ' points.
            For Each constraint As String In {"MSO", "MFO", "SNLT", "FNLT"}
                card.Shows("lbl" & constraint & "Value", "1", Color.Red)
                card.Shows("lbl" & constraint & "Points", "0")
            Next
            ' Equal pins task 1 to these three notes in this order: the undocumented constraint,
            ' the start task, then its constraint type 2, reported as MSO.
            Assert.Equal("Undocumented Constraint; Start Task; MSO Constraint; ", card.Details(1))
            Assert.Contains("SS Link; ", card.Details(3))
            Assert.Contains("ALAP Constraint; ", card.Details(5))
            Assert.Contains("Negative Lag; SNET Constraint; ", card.Details(6))
            Assert.Contains("Positive Lag; FNET Constraint; ", card.Details(7))
        End Using
    End Sub

    <Fact>
    Public Sub GradesStartToFinishAndFinishToFinishLinksByTheirLimits()
        ' The single FF link was yellow among the seven links of the previous test but is red
        ' among these three, so its grade is not set by the count alone. Two SF links score 0,
        ' where one scored 1.
        Using card As New Card(New Plan().Task().Task("Predecessors=1SF").Task("Predecessors=2SF").Task("Predecessors=3FF"))
            card.Shows("lblSFLValue", "2", Color.Red)
            card.Shows("lblSFLPoints", "0")
            card.Shows("lblFFLValue", "1", Color.Red)
            card.Shows("lblSSLValue", "0", Color.Green)
            card.Shows("lblLeadsValue", "0", Color.Green)
        End Using
    End Sub

    <Fact>
    Public Sub GradesSeveralStartAndFinishTasksAndTooFewLinks()
        ' Tasks 1 and 2 have no predecessors and tasks 4 and 5 have no successors, which gives two
        ' start and two finish tasks. Four links over five tasks give a ratio of 0.8, shown as
        ' '.8', which fails.
        Using card As New Card(New Plan().Task().Task().Task("Predecessors=1,2").Task("Predecessors=3").Task("Predecessors=3"))
            card.Shows("lblSTValue", "2", Color.Yellow)
            card.Shows("lblSTPoints", "0")
            card.Shows("lblFTValue", "2", Color.Yellow)
            card.Shows("lblFTPoints", "0")
            card.Shows("lblRLTValue", ".8", Color.Red)
            card.Shows("lblRLTPoints", "0")
            Assert.Contains("Start Task; ", card.Details(2))
            Assert.Contains("Finish Task; ", card.Details(5))
        End Using
    End Sub

    <Fact>
    Public Sub GradesOneStartAndFinishTaskAndEnoughLinks()
        ' Only task 1 starts and only task 4 finishes. Six links over four tasks give 1.5, which
        ' passes with a point.
        Using card As New Card(New Plan().Task().Task("Predecessors=1").Task("Predecessors=1,2").Task("Predecessors=1,2,3"))
            card.Shows("lblSTValue", "1", Color.Green)
            card.Shows("lblFTValue", "1", Color.Green)
            card.Shows("lblRLTValue", "1.5", Color.Green)
            card.Shows("lblRLTPoints", "1")
        End Using
    End Sub

    <Fact>
    Public Sub ChecksProgressAgainstTheStatusDate()
        Dim plan As New Plan()
        ' Task 1 keeps the default 480-minute baseline finishing on its start day, but it runs 960
        ' minutes and finishes a day later. This gives the one duration variance and the one
        ' finish variance.
        plan.Task("Start=2026-11-02 08:00", "Finish=2026-11-03 17:00", "Duration=960", "BaselineStart=2026-11-02 08:00", "BaselineFinish=2026-11-02 17:00",
                  "ActualStart=2026-11-02 08:00", "ActualFinish=2026-11-03 17:00", "PercentComplete=100", "Work=960", "ActualWork=960")
        plan.Task("Start=2026-11-02 08:00", "Finish=2026-11-05 17:00", "Duration=1920", "BaselineStart=2026-11-02 08:00", "BaselineFinish=2026-11-05 17:00",
                  "BaselineDuration=1920", "ActualStart=2026-11-02 08:00", "PercentComplete=25", "Work=1920", "ActualWork=480")
        ' Task 3 was due to start and finish the day before the status date but has no actual
        ' dates, so it should have started and should have finished.
        plan.Task("Start=2026-11-03 08:00", "Finish=2026-11-03 17:00", "BaselineStart=2026-11-03 08:00", "BaselineFinish=2026-11-03 17:00")
        ' Tasks 4 and 5 record actual starts after the status date, which gives the two future
        ' starts. Only task 5 also has a future actual finish, and that one passes on yellow.
        plan.Task("ActualStart=2026-11-09 08:00", "PercentComplete=50")
        plan.Task("ActualStart=2026-11-09 08:00", "ActualFinish=2026-11-09 17:00", "PercentComplete=100")
        ' The milestone's finish lies a day after its baseline finish, so it is counted as the
        ' missed milestone.
        plan.Task("Milestone=Yes", "Duration=0", "Start=2026-11-10 17:00", "Finish=2026-11-10 17:00", "BaselineStart=2026-11-09 17:00", "BaselineFinish=2026-11-09 17:00")
        ' Work at 31.25%: 18.75 minutes an hour, 5 hours by the status date, against 2 done.
        plan.Task("Start=2026-11-02 08:00", "Finish=2026-11-05 17:00", "Duration=1920", "BaselineStart=2026-11-02 08:00", "BaselineFinish=2026-11-05 17:00",
                  "BaselineDuration=1920", "ActualStart=2026-11-02 08:00", "Work=600", "ActualWork=120")
        Using card As New Card(plan)
            card.Shows("lblPDVValue", "1", Color.Yellow)
            card.Shows("lblPDVPoints", "1")
            card.Shows("lblPFVValue", "1", Color.Yellow)
            card.Shows("lblPFVPoints", "1")
            ' Three tasks are expected to have incomplete work; tasks 2 and 7 are among them.
            card.Shows("lblIWValue", "3", Color.Red)
            card.Shows("lblIWPoints", "F")
            card.Shows("lblSHSValue", "1", Color.Red)
            card.Shows("lblSHFValue", "1", Color.Red)
            card.Shows("lblFASValue", "2", Color.Red)
            card.Shows("lblFASPoints", "F")
            card.Shows("lblFAFValue", "1", Color.Yellow)
            card.Shows("lblFAFPoints", "P")
            card.Shows("lblMMValue", "1", Color.Red)
            card.Shows("lblMMPoints", "0")
            Assert.Contains("Incomplete Work; ", card.Details(2))
            Assert.Contains("Should have Started; Should Have Finished; ", card.Details(3))
            Assert.Contains("Future Actual Start; Future Actual Finish; ", card.Details(5))
            Assert.Contains("Missed Milestone; ", card.Details(6))
            Assert.Contains("Incomplete Work; ", card.Details(7))
        End Using
    End Sub

    <Fact>
    Public Sub ComputesSpiAndCpiFromTheDetailTasks()
        ' SPI is BCWP over BCWS, 900/1000 = 0.9, and CPI is BCWP over ACWP, 900/1200 = 0.75. The
        ' summary's far larger values would change both ratios, so only detail tasks are used. The
        ' saved fields hold the same ratios as whole percentages, 90 and 75.
        Using card As New Card(New Plan().Task("BCWS=1000", "BCWP=900", "ACWP=1200").Task("Summary=Yes", "BCWS=5000", "BCWP=1", "ACWP=1"))
            card.Shows("lblSPIValue", Format(0.9, "0.00%"))
            card.Shows("lblCPIValue", Format(0.75, "0.00%"))
            Assert.Equal("90", card.Field(0, "SPI - RC"))
            Assert.Equal("75", card.Field(0, "CPI - RC"))
        End Using
    End Sub

    <Fact>
    Public Sub ShowsNoSpiOrCpiWithoutEarnedValue()
        ' With no ACWP, both indexes show 0% on yellow and save 0, including SPI, even though BCWS
        ' and BCWP are set.
        Using card As New Card(New Plan().Task("BCWS=1000", "BCWP=900"))
            card.Shows("lblSPIValue", Format(0, "0.00%"), Color.Yellow)
            card.Shows("lblCPIValue", Format(0, "0.00%"), Color.Yellow)
            Assert.Equal("0", card.Field(0, "SPI - RC"))
            Assert.Equal("0", card.Field(0, "CPI - RC"))
        End Using
    End Sub

End Class
