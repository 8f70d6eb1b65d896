' Scores an open Microsoft Project schedule and shows the result on ReportCardForm.
' ReportCardCalculate uses state kept elsewhere on the class: proj, ProjectStatusDate, pDuration
' and the b* option flags. It writes to the form's labels and check boxes and to custom task
' fields. It walks proj.Tasks twice, once to count rows and once to tally every check and build
' each task's reason text. Only after both walks does it paint the labels, because its thresholds
' divide by totals such as iLinkCount and iLinkTaskCount. The painting stage sets boolPass and
' ticks check boxes that the final grading then reads, so the order of the blocks matters.
Imports MSP = Microsoft.Office.Interop.MSProject

Partial Public Class ReportCardForm
    Inherits System.Windows.Forms.Form

#Region "Calculate"

    ''' <summary>
    ''' Grades the active project in one pass over its tasks. Each check keeps a count, and each
    ''' task builds a text of "; "-separated reasons in strDetails. The counts are then painted onto
    ''' the form and turned into points, SPI/CPI and a total score. Results are written to
    ''' project fields only where the matching b* flag is set. Any exception shows its message
    ''' and skips the remaining steps, but labels and fields already set keep their new values.
    ''' </summary>
    Private Sub ReportCardCalculate()

        ' Counts every non-blank task row in the first walk. It is the base for iLinkTaskCount and
        ' for the derived detail count, so external and subproject rows are inside it.
        Dim iTaskCount As Integer = 0
        Dim iSummaryCount As Integer = 0
        Dim iDetailCount As Integer = 0
        Dim iMilestoneTaskCount As Integer = 0
        Dim iExternal As Integer = 0
        Dim iLinkTaskCount As Integer = 0
        Dim iLinkCount As Integer = 0
        Dim iStartTasks As Integer = 0
        Dim iFinishTasks As Integer = 0
        Dim iMissedMilestones As Integer = 0
        Dim iOrphanTasks As Integer = 0
        Dim iSummaryWithLinks As Integer = 0
        Dim objTaskLink As MSP.Task
        Dim objResource As MSP.Resource
        ' Scratch copies of the Predecessors text that the SS, FF and SF loops shorten as they
        ' count. Each is reloaded from the task before its loop reads it, so the starting "0" is
        ' not read.
        Dim strTempTaskss As String = "0"
        Dim strTempTaskff As String = "0"
        Dim strTempTasksf As String = "0"

        'Sub totals
        Dim iFSLinks As Integer = 0
        Dim iSSLinks As Integer = 0
        Dim iFFLinks As Integer = 0
        Dim iSFLinks As Integer = 0
        Dim iNLeadLinks As Integer = 0
        Dim iNLagLinks As Integer = 0
        Dim iALAPCount As Integer = 0
        Dim iBasicConstraint As Integer = 0
        Dim iFNetCount As Integer = 0
        Dim iFNLTCount As Integer = 0
        Dim iMFOCount As Integer = 0
        Dim iMSOCount As Integer = 0
        Dim iSNetCount As Integer = 0
        Dim iSNLTCount As Integer = 0
        Dim iLongDuration As Integer = 0
        Dim iShortDuration As Integer = 0
        Dim iDurationVariance As Integer = 0
        Dim iDurationVarianceC As Integer = 0
        Dim iFinishVariance As Integer = 0
        Dim iFinishVarianceC As Integer = 0
        Dim iStartBeforeStatusDate As Integer = 0
        Dim iFinishBeforeStatusDate As Integer = 0
        Dim iStartActualsStart As Integer = 0
        Dim iStartActualsFinish As Integer = 0
        Dim iFinishActualStart As Integer = 0
        Dim iFinishActualFinish As Integer = 0
        Dim iBSDMCount As Integer = 0
        Dim iBFDMCount As Integer = 0
        ' Progress points, one each for PDV, PFV, IW, SHS, SHF, FAS, FAF and MM when they pass.
        ' That makes eight at most, which is the divisor in the progress score.
        Dim iPointsEarnedP As Integer = 0
        ' Holds the value from pDuration. The short-duration test uses a hundredth of it and the
        ' long-duration test a tenth, so with 48000 a baseline duration under 480 is short and one
        ' over 4800 is long.
        Dim dblMaxDuration As Long = 0
        Dim iTemp As Integer = 0
        ' Starts True and is set False by fifteen checks when they fail: the template, baseline,
        ' zero-duration, duration, constraint-note, deadline-note, summary, resource, orphan,
        ' meeting and zero-cost checks. The IW, SHS, SHF, FAS and FAF F labels do not touch it.
        ' When it is False the total reads FAILED and the Grade and Basic fields get 0, whatever
        ' the points.
        Dim boolPass As Boolean = True
        Dim iAlteredTasks As Integer = 0
        Dim iCheckpointTasks As Integer = 0
        Dim iZDTCount As Integer = 0
        Dim iSummaryWithResources As Integer = 0
        Dim iUCCount As Integer = 0
        Dim iUDCount As Integer = 0
        Dim iNoResources As Integer = 0
        Dim iIncompleteWork As Integer = 0
        ' Planning points, one each for FSL, SSL, SFL, FFL, leads, lags, MSO, MFO, SNLT, FNLT,
        ' start tasks, finish tasks and link ratio. That makes thirteen at most, the divisor in
        ' the planning score.
        Dim iPointsEarnedL As Integer = 0

        'Summary
        Dim dblFinalScore As Double = 0
        Dim dblBCWS As Double = 0
        Dim dblBCWP As Double = 0
        Dim dblACWP As Double = 0
        Dim dblSPIValue As Double = 0
        Dim dblCPIValue As Double = 0
        Dim iLongDurationWaived As Integer = 0
        Dim iShortDurationWaived As Integer = 0
        Dim iMeetingTask As Integer = 0
        Dim iMeetingTaskP As Integer = 0
        ' Holds the Template ID of the project summary as a number, or 0 when the field is not
        ' read or is not numeric. Zero switches the template, zero-duration and meeting checks to
        ' their no-template colours. A nonzero value decides which meeting tasks need a waiver.
        Dim iKeyValue As Integer = 0
        Dim dblPlanningScore As Double = 0
        Dim dblProgressScore As Double = 0
        Dim iSubProject As Integer = 0

        Dim strTempTasklead As String
        Dim strTempTasklag As String
        Dim objTask As MSP.Task
        Dim iResourceTaskHours As Double = 0
        Dim tsvResourceTaskHour As MSP.TimeScaleValue
        Dim tsvResourceTaskHours As MSP.TimeScaleValues
        Dim iTaskHours As Double = 0
        Dim iZeroResources As Integer = 0
        ' Declared As Object, so it holds either the boxed Double from the link division or the
        ' Integer 0. Its comparisons with 1 and 1.2 below are therefore made late-bound.
        Dim dblLinkRatio As Object
        Dim strTemplateID As String
        Dim boolHeaderTask As Boolean
        Dim boolPMOWaiver As Boolean
        Dim strDetails As String
        Dim strTemplateWBS As String
        Dim boolMeetingTask As Boolean
        ' Standard rate of one work resource, cut out of the rate text by the digit scan below.
        ' Zero or less marks a zero-cost resource.
        Dim dblRate As Double

        Try
            iTaskCount = 0

            ' This counts every task row, including summary, external and subproject rows, but
            ' not blank rows, which the collection yields as Nothing. Both derived counts below
            ' start from this total.
            For Each objTask In proj.Tasks
                If objTask IsNot Nothing Then iTaskCount = iTaskCount + 1
            Next

            'Get maximum duration
            dblMaxDuration = pDuration()

            ' The "x" default is not numeric, so with bTemplateID off iKeyValue falls to 0. With
            ' it on, a Template ID such as "40" gives 40, and text that is not numeric gives 0.
            strTemplateID = "x"

            If bTemplateID Then strTemplateID = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Template ID", MSP.PjFieldType.pjTask))
            If IsNumeric(strTemplateID) Then
                iKeyValue = Val(strTemplateID)
            Else
                iKeyValue = 0
            End If

            For Each objTask In proj.Tasks
                ' Blank rows are skipped. External and subproject rows get no checks and no
                ' details text; they are only counted in the ElseIf branches at the bottom.
                If objTask Is Nothing Then Continue For
                If Not objTask.ExternalTask And objTask.Subproject = "" Then

                    ' Waiver, header and template-WBS state are reset for every task, so a value
                    ' read for one row never carries into the next. Each is read from its custom
                    ' field only when the matching b* flag is on, and the "yes" test ignores case.
                    boolPMOWaiver = False

                    If bPMOWaiver Then
                        If objTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("PMO Waiver", MSP.PjFieldType.pjTask)).ToLower = "yes" Then
                            boolPMOWaiver = True
                        End If
                    End If

                    boolHeaderTask = False

                    If bHT Then
                        If objTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Header Task", MSP.PjFieldType.pjTask)).ToLower = "yes" Then
                            boolHeaderTask = True
                        End If
                    End If

                    ' strTemplateWBS stays empty when Template WBS is not read, so neither the
                    ' altered nor the template-task count can rise.
                    strTemplateWBS = ""

                    If bTWBS Then
                        strTemplateWBS = objTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Template WBS", MSP.PjFieldType.pjTask))
                    End If

                    strDetails = ""

                    ' A template task whose current WBS no longer matches its Template WBS counts
                    ' as altered, unless it is a header task. With Template WBS "1.2.3" and WBS
                    ' "1.2.4", the details start with "Altered Template Task - should be 1.2.3; ".
                    ' This is an assignment, not an append, so it must be the first reason written
                    ' after strDetails is cleared.
                    If objTask.WBS <> strTemplateWBS And strTemplateWBS <> "" And Not boolHeaderTask Then
                        iAlteredTasks = iAlteredTasks + 1
                        strDetails = "Altered Template Task - should be " & strTemplateWBS & "; "
                    End If

                    If strTemplateWBS <> "" Then
                        ' Every task with a Template WBS, altered or not and header or not, is a
                        ' checkpoint task. After the loop this total is compared with iKeyValue.
                        iCheckpointTasks = iCheckpointTasks + 1
                    End If

                    ' Baseline checks run on summary and detail tasks alike, and a baseline value
                    ' that is not a date counts as missing. The same IsDate tests gate the
                    ' variance and status-date checks further down.
                    If Not IsDate(objTask.BaselineStart) Then
                        iBSDMCount = iBSDMCount + 1
                        strDetails = strDetails & "Baseline Start Date Missing; "
                    End If

                    If Not IsDate(objTask.BaselineFinish) Then
                        iBFDMCount = iBFDMCount + 1
                        strDetails = strDetails & "Baseline Finish Date Missing; "
                    End If

                    ' Template milestones also have Duration = 0, so they are caught here too.
                    ' Only a PMO waiver keeps a zero-duration template task out of this count.
                    If objTask.Duration = 0 And strTemplateWBS <> "" And Not boolPMOWaiver Then
                        iZDTCount = iZDTCount + 1
                        strDetails = strDetails & "Zero Duration Template Task - PMO Waiver Needed; "
                    End If

                    ' Any constraint other than ASAP, and any date in Deadline, needs a note of at
                    ' least 32 characters, so a 31-character note still counts as undocumented.
                    ' One note can document both.
                    If objTask.ConstraintType <> MSP.PjConstraint.pjASAP And Len(objTask.Notes) < 32 Then
                        iUCCount = iUCCount + 1
                        strDetails = strDetails & "Undocumented Constraint; "
                    End If

                    If IsDate(objTask.Deadline) And Len(objTask.Notes) < 32 Then
                        iUDCount = iUDCount + 1
                        strDetails = strDetails & "Undocumented Deadline; "
                    End If

                    ' Summary rows are checked only for links and work resources. All the
                    ' scheduling, progress and earned-value checks below run in the Else branch
                    ' for non-summary rows.
                    If objTask.Summary Then
                        iSummaryCount = iSummaryCount + 1
                        If (objTask.SuccessorTasks.Count > 0 Or objTask.PredecessorTasks.Count > 0) And objTask.Subproject = "" Then
                            iSummaryWithLinks = iSummaryWithLinks + 1
                            strDetails = strDetails & "Links On Summary Task; "
                        End If

                        iTemp = 0
                        For Each objResource In objTask.Resources
                            ' Only work resources count here, so a summary task carrying only
                            ' material or cost resources is not flagged.
                            If objResource.Type = MSP.PjResourceTypes.pjResourceTypeWork Then
                                iTemp = iTemp + 1
                            End If
                        Next
                        If iTemp > 0 Then
                            iSummaryWithResources = iSummaryWithResources + 1
                            strDetails = strDetails & "Resources On Summary Task; "
                        End If
                    Else
                        iDetailCount = iDetailCount + 1
                        ' The earned-value sums cover every non-summary row, milestones included,
                        ' and feed SPI and CPI after the loop.
                        dblBCWS = dblBCWS + objTask.BCWS
                        dblBCWP = dblBCWP + objTask.BCWP
                        dblACWP = dblACWP + objTask.ACWP
                        If objTask.Milestone Then
                            iMilestoneTaskCount = iMilestoneTaskCount + 1
                        End If

                        ' A task with predecessors but no successors is a finish task. In the Else
                        ' below, one with successors but no predecessors is a start task. Header
                        ' tasks are exempt from both.
                        If objTask.SuccessorTasks.Count < 1 And objTask.PredecessorTasks.Count > 0 And Not boolHeaderTask Then
                            iFinishTasks = iFinishTasks + 1
                            strDetails = strDetails & "Finish Task; "
                        End If

                        If objTask.PredecessorTasks.Count > 0 Then
                            'count predecessors not external
                            For Each objTaskLink In objTask.PredecessorTasks
                                ' iLinkCount counts predecessor links whose predecessor is not
                                ' external. It is the denominator of the FS, SS, FF, lead and lag
                                ' ratios and the numerator of the link ratio.
                                If Not objTaskLink.ExternalTask Then
                                    iLinkCount = iLinkCount + 1
                                End If
                            Next
                            'SS LINKS
                            If InStr(objTask.Predecessors, "SS") > 0 Then
                                ' Counts every "SS" in the Predecessors text by cutting the string
                                ' just past each hit until none is left. "4SS,7SS+1 day" adds 2 to
                                ' iSSLinks but only one "SS Link; " reason. The FF and SF loops
                                ' below work the same way.
                                strTempTaskss = objTask.Predecessors
                                Do Until InStr(strTempTaskss, "SS") = 0
                                    iSSLinks = iSSLinks + 1
                                    strTempTaskss = Mid(strTempTaskss, InStr(strTempTaskss, "SS") + 2)
                                Loop
                                strDetails = strDetails & "SS Link; "
                            End If

                            'FF LINKS
                            If InStr(objTask.Predecessors, "FF") > 0 Then
                                strTempTaskff = objTask.Predecessors
                                Do Until InStr(strTempTaskff, "FF") = 0
                                    iFFLinks = iFFLinks + 1
                                    strTempTaskff = Mid(strTempTaskff, InStr(strTempTaskff, "FF") + 2)
                                Loop
                                strDetails = strDetails & "FF Link; "
                            End If

                            'SF LINKS
                            If InStr(objTask.Predecessors, "SF") > 0 Then
                                strTempTasksf = objTask.Predecessors
                                Do Until InStr(strTempTasksf, "SF") = 0
                                    iSFLinks = iSFLinks + 1
                                    strTempTasksf = Mid(strTempTasksf, InStr(strTempTasksf, "SF") + 2)
                                Loop
                                strDetails = strDetails & "SF Link; "
                            End If

                            'NEGATIVE LAG
                            If InStr(objTask.Predecessors, "-") > 0 Then
                                ' Counts every "-" character in the Predecessors text, stepping
                                ' one character past each. "5FS-2 days,6SS-1 day" adds 2 to
                                ' iNLeadLinks. The plus loop below counts "+" into iNLagLinks the
                                ' same way.
                                strTempTasklead = objTask.Predecessors
                                Do Until InStr(strTempTasklead, "-") = 0
                                    iNLeadLinks = iNLeadLinks + 1
                                    strTempTasklead = Mid(strTempTasklead, InStr(strTempTasklead, "-") + 1)
                                Loop
                                strDetails = strDetails & "Negative Lag; "
                            End If

                            'POSITIVE LAG
                            If InStr(objTask.Predecessors, "+") > 0 Then
                                strTempTasklag = objTask.Predecessors
                                Do Until InStr(strTempTasklag, "+") = 0
                                    iNLagLinks = iNLagLinks + 1
                                    strTempTasklag = Mid(strTempTasklag, InStr(strTempTasklag, "+") + 1)
                                Loop
                                strDetails = strDetails & "Positive Lag; "
                            End If
                        Else
                            ' Reached only when the task has no predecessors, so a task here with
                            ' successors starts a chain.
                            If objTask.SuccessorTasks.Count > 0 And Not boolHeaderTask Then
                                iStartTasks = iStartTasks + 1
                                strDetails = strDetails & "Start Task; "
                            End If
                        End If

                        If objTask.SuccessorTasks.Count < 1 And objTask.PredecessorTasks.Count < 1 Then

                            ' A task with no links in either direction is an orphan unless its
                            ' Meeting Task field says yes. Meeting tasks go into iMeetingTask
                            ' instead. With a nonzero Template ID, those with a PMO waiver also go
                            ' into iMeetingTaskP, which the painting stage treats as permitted.
                            boolMeetingTask = False
                            If bMeetingTask Then
                                If objTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Meeting Task", MSP.PjFieldType.pjTask)).ToUpper = "YES" Then
                                    boolMeetingTask = True
                                End If
                            End If

                            If Not boolMeetingTask Then
                                iOrphanTasks = iOrphanTasks + 1
                                strDetails = strDetails & "Orphan Task; "
                            Else
                                iMeetingTask = iMeetingTask + 1
                                If iKeyValue <> 0 And boolPMOWaiver Then
                                    iMeetingTaskP = iMeetingTaskP + 1
                                End If
                                If iKeyValue <> 0 And Not boolPMOWaiver Then
                                    strDetails = strDetails & "Meeting Task - PMO Waiver Needed; "
                                Else
                                    strDetails = strDetails & "Meeting Task; "
                                End If
                            End If

                        End If

                        ' The Summary and ExternalTask tests always hold on this branch, and
                        ' milestones and 100% complete tasks are skipped. With a threshold of
                        ' 48000, a baseline duration of 400 is short. A waiver still counts the
                        ' task but also adds it to iShortDurationWaived, which the painting stage
                        ' subtracts.
                        If Not objTask.ExternalTask And Not objTask.Summary And Not objTask.Milestone _
                                And objTask.BaselineDuration < dblMaxDuration / 100 And objTask.PercentComplete < 100 Then
                            iShortDuration = iShortDuration + 1
                            If boolPMOWaiver Then
                                iShortDurationWaived = iShortDurationWaived + 1
                            End If
                            If Not boolPMOWaiver Then
                                strDetails = strDetails & "Short Duration Task - PMO Waiver Needed; "
                            Else
                                strDetails = strDetails & "Short Duration Task; "
                            End If
                        End If

                        ' Uses the same filter as the short test, but with a baseline above a
                        ' tenth of the maximum. With a positive maximum a task cannot be both
                        ' short and long.
                        If Not objTask.ExternalTask And Not objTask.Summary And Not objTask.Milestone _
                                And objTask.BaselineDuration > dblMaxDuration / 10 And objTask.PercentComplete < 100 Then
                            iLongDuration = iLongDuration + 1
                            If boolPMOWaiver Then
                                iLongDurationWaived = iLongDurationWaived + 1
                            End If
                            If Not boolPMOWaiver Then
                                strDetails = strDetails & "Long Duration Task - PMO Waiver Needed; "
                            Else
                                strDetails = strDetails & "Long Duration Task; "
                            End If
                        End If

                        ' Needs both baseline dates. A task whose current duration exceeds its
                        ' baseline counts, and a 100% complete one also counts in
                        ' iDurationVarianceC, so the painting stage can tell finished slips from
                        ' open ones.
                        If IsDate(objTask.BaselineStart) And IsDate(objTask.BaselineFinish) Then
                            If objTask.Duration > objTask.BaselineDuration Then
                                iDurationVariance = iDurationVariance + 1
                                If objTask.PercentComplete = 100 Then
                                    iDurationVarianceC = iDurationVarianceC + 1
                                End If
                                strDetails = strDetails & "Duration Variance; "
                            End If
                        End If

                        ' A milestone is missed when it finishes after its baseline finish. When
                        ' Finish is not a date, it is missed if its baseline finish is on or
                        ' before the status date.
                        If objTask.Milestone And IsDate(objTask.BaselineFinish) Then
                            If IsDate(objTask.Finish) And objTask.Finish > objTask.BaselineFinish Then
                                iMissedMilestones = iMissedMilestones + 1
                                strDetails = strDetails & "Missed Milestone; "
                            ElseIf Not IsDate(objTask.Finish) And objTask.BaselineFinish <= ProjectStatusDate Then
                                iMissedMilestones = iMissedMilestones + 1
                                strDetails = strDetails & "Missed Milestone; "
                            End If
                        End If

                        If Not objTask.Milestone And IsDate(objTask.BaselineFinish) Then
                            ' The DateDiff day test counts calendar-day boundaries. A finish later
                            ' on the same day as the baseline finish does not count, while a
                            ' baseline of Monday 17:00 against a finish of Tuesday 08:00 gives 1
                            ' and does.
                            If IsDate(objTask.Finish) And objTask.Finish > objTask.BaselineFinish _
                                            And DateDiff(DateInterval.Day, objTask.BaselineFinish, objTask.Finish) > 0 Then
                                iFinishVariance = iFinishVariance + 1
                                If objTask.PercentComplete = 100 Then
                                    iFinishVarianceC = iFinishVarianceC + 1
                                End If
                                strDetails = strDetails & "Finish Variance; "
                            End If
                        End If

                        If Not objTask.Milestone And IsDate(objTask.BaselineStart) And IsDate(objTask.BaselineFinish) Then
                            ' Compares scheduled dates, not baselines, with ProjectStatusDate: a
                            ' non-milestone with no actual start whose Start is on or before the
                            ' status date should have started. The next block does the same for
                            ' Finish against ActualFinish. The baseline dates only decide which
                            ' tasks are checked.
                            If Not IsDate(objTask.ActualStart) And objTask.Start <= ProjectStatusDate Then
                                iStartBeforeStatusDate = iStartBeforeStatusDate + 1
                                strDetails = strDetails & "Should have Started; "
                            End If
                        End If

                        If Not objTask.Milestone And IsDate(objTask.BaselineStart) And IsDate(objTask.BaselineFinish) Then
                            If Not IsDate(objTask.ActualFinish) And objTask.Finish <= ProjectStatusDate Then
                                iFinishBeforeStatusDate = iFinishBeforeStatusDate + 1
                                strDetails = strDetails & "Should Have Finished; "
                            End If
                        End If

                        If IsDate(objTask.BaselineStart) And IsDate(objTask.BaselineFinish) Then
                            ' This is the reverse case: an actual start is recorded but Start lies
                            ' after the status date. Completed tasks also go into
                            ' iStartActualsFinish, and the next block does the same for finish
                            ' dates.
                            If IsDate(objTask.ActualStart) And objTask.Start > ProjectStatusDate Then
                                iStartActualsStart = iStartActualsStart + 1
                                If objTask.PercentComplete = 100 Then
                                    iStartActualsFinish = iStartActualsFinish + 1
                                End If
                                strDetails = strDetails & "Future Actual Start; "
                            End If
                        End If

                        If IsDate(objTask.BaselineStart) And IsDate(objTask.BaselineFinish) Then
                            If IsDate(objTask.ActualFinish) And objTask.Finish > ProjectStatusDate Then
                                iFinishActualStart = iFinishActualStart + 1
                                If objTask.PercentComplete = 100 Then
                                    iFinishActualFinish = iFinishActualFinish + 1
                                End If
                                strDetails = strDetails & "Future Actual Finish; "
                            End If
                        End If

                        ' Counts resources of any type on the task. A task with none is flagged,
                        ' unless it is a milestone.
                        If Not objTask.Summary And Not objTask.Milestone Then
                            iTemp = 0
                            For Each objResource In objTask.Resources
                                iTemp = iTemp + 1
                            Next
                            If iTemp < 1 Then
                                iNoResources = iNoResources + 1
                                strDetails = strDetails & "No Assigned Resources; "
                            End If
                        End If

                        ' Runs only for tasks started before the status date and not finished. It
                        ' sums the task's timescaled work in hours from the project start to the
                        ' status date. It flags the task when ActualWork, converted from minutes
                        ' to hours, is lower: 24 scheduled hours against 1200 minutes (20 hours)
                        ' of actual work flags it.
                        If objTask.Start < ProjectStatusDate And Not IsDate(objTask.ActualFinish) Then
                            iTaskHours = 0

                            tsvResourceTaskHours = objTask.TimeScaleData(proj.ProjectSummaryTask.Start, ProjectStatusDate, _
                                MSP.PjTaskTimescaledData.pjTaskTimescaledWork, MSP.PjTimescaleUnit.pjTimescaleHours)

                            ' Each slot is one hour of timescaled work between the project
                            ' start and the status date. Double.TryParse sets
                            ' iResourceTaskHours to 0 when the text is not a number, so blank
                            ' slots add nothing. A slot holding 60 (minutes) adds one hour, and
                            ' one holding 18.75, from a resource at 31.25%, adds 0.3125 hours.
                            For Each tsvResourceTaskHour In tsvResourceTaskHours
                                Try
                                    Double.TryParse(tsvResourceTaskHour.Value.ToString, iResourceTaskHours)
                                    iTaskHours = iTaskHours + (iResourceTaskHours / 60)
                                Catch
                                End Try
                                ' Forces a full collection and waits for finalizers after every
                                ' hourly slot, so the cost grows with the length of the range. A
                                ' range of 2000 hours from the project start to the status date
                                ' runs it 2000 times for each task that reaches this loop.
                                System.GC.Collect()
                                System.GC.WaitForPendingFinalizers()
                            Next

                            If (objTask.ActualWork / 60) < iTaskHours Then
                                iIncompleteWork = iIncompleteWork + 1
                                strDetails = strDetails & "Incomplete Work; "
                            End If
                        End If

                    End If

                    ' Runs for every non-external, non-subproject row, summaries included. ASAP is
                    ' only counted, as the basic case, while every other listed constraint adds
                    ' one reason. The MSO, MFO, SNLT and FNLT counts each cost a planning point
                    ' later when nonzero.
                    Select Case objTask.ConstraintType

                        Case MSP.PjConstraint.pjALAP
                            iALAPCount = iALAPCount + 1
                            strDetails = strDetails & "ALAP Constraint; "

                        Case MSP.PjConstraint.pjASAP
                            iBasicConstraint = iBasicConstraint + 1

                        Case MSP.PjConstraint.pjFNET
                            iFNetCount = iFNetCount + 1
                            strDetails = strDetails & "FNET Constraint; "

                        Case MSP.PjConstraint.pjFNLT
                            iFNLTCount = iFNLTCount + 1
                            strDetails = strDetails & "FNLT Constraint; "

                        Case MSP.PjConstraint.pjMFO
                            iMFOCount = iMFOCount + 1
                            strDetails = strDetails & "MFO Constraint; "

                        Case MSP.PjConstraint.pjMSO
                            iMSOCount = iMSOCount + 1
                            strDetails = strDetails & "MSO Constraint; "

                        Case MSP.PjConstraint.pjSNET
                            iSNetCount = iSNetCount + 1
                            strDetails = strDetails & "SNET Constraint; "

                        Case MSP.PjConstraint.pjSNLT
                            iSNLTCount = iSNLTCount + 1
                            strDetails = strDetails & "SNLT Constraint; "

                    End Select

                    ' Also runs for summary rows. A resource is checked once for each task it is
                    ' assigned to, so one zero-cost resource on three tasks adds 3 to
                    ' iZeroResources.
                    For Each objResource In objTask.Resources

                        If objResource.Type = MSP.PjResourceTypes.pjResourceTypeWork Then

                            Dim intNumStart As Integer
                            Dim intNumEnd As Integer
                            Dim X As Integer

                            intNumStart = -1
                            intNumEnd = -1

                            ' Finds the first and last digit in the StandardRate text: for
                            ' "$45.50/h" the start is 2 and the end is 6. Text with no digit
                            ' leaves intNumStart at -1, and Mid with a start below 1 throws, which
                            ' ends the run in the Catch.
                            For X = 1 To Len(objResource.StandardRate)

                                If intNumStart = -1 And IsNumeric(Mid(CStr(objResource.StandardRate), X, 1)) = True Then
                                    intNumStart = X
                                    intNumEnd = X
                                ElseIf intNumStart <> -1 And IsNumeric(Mid(CStr(objResource.StandardRate), X, 1)) = True Then
                                    intNumEnd = X
                                End If
                            Next

                            ' 1 + end - start is the span length including both ends, so
                            ' "$45.50/h" yields "45.50" and a rate of 45.5. Any non-digit inside
                            ' the span, such as "." or ",", is passed on to Double.Parse, which
                            ' reads it with the current culture.
                            dblRate = Double.Parse(Mid(CStr(objResource.StandardRate), intNumStart, 1 + intNumEnd - intNumStart))

                            If dblRate <= 0 Then
                                iZeroResources = iZeroResources + 1
                                strDetails = strDetails & "Zero Cost Resource Assigned; "
                            End If

                        End If

                    Next

                    ' When bDetails is off the field is not written, so text from an earlier run
                    ' stays. When it is on, a task with no findings gets an empty string.
                    If bDetails Then
                        objTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Reportcard Details", MSP.PjFieldType.pjTask), strDetails)
                    End If
                ElseIf objTask.ExternalTask Then
                    ' External and subproject rows are only counted. The subproject count later
                    ' offsets iFinishTasks.
                    iExternal = iExternal + 1
                ElseIf objTask.Subproject <> "" Then
                    iSubProject = iSubProject + 1
                End If
            Next

            ' The link-task count excludes summaries and meeting tasks but keeps milestones,
            ' external rows and subproject rows, since iTaskCount holds them.
            iLinkTaskCount = iTaskCount - iSummaryCount - iMeetingTask

            lblSubProjects.Text = iSubProject.ToString

            ' Each check below paints a Value label and a P/F or Points label, and ticks its check
            ' box only in passing branches; red F branches also clear boolPass. With no Template
            ' ID (iKeyValue 0), the template checks show "---" in yellow and neither pass nor
            ' fail.
            If iKeyValue = 0 Then
                lblMTTValue.BackColor = Color.Yellow
                lblMTTValue.ForeColor = Color.Black
                lblMTTValue.Text = "---"

                lblMTTPF.BackColor = Color.Yellow
                lblMTTPF.ForeColor = Color.Black
                lblMTTPF.Text = "---"
            ElseIf iKeyValue - iCheckpointTasks > 0 Then
                lblMTTValue.BackColor = Color.Red
                lblMTTValue.ForeColor = Color.White
                lblMTTValue.Text = iKeyValue - iCheckpointTasks
                lblMTTPF.ForeColor = Color.Red
                lblMTTPF.Text = "F"
                boolPass = False
            Else
                lblMTTValue.BackColor = Color.Green
                lblMTTValue.ForeColor = Color.White
                lblMTTValue.Text = "0"
                chkMTT.Checked = True
                lblMTTPF.Text = "P"
            End If

            If iKeyValue = 0 Then
                lblATTValue.BackColor = Color.Yellow
                lblATTValue.ForeColor = Color.Black
                lblATTValue.Text = "---"
                lblATTPF.BackColor = Color.Yellow
                lblATTPF.ForeColor = Color.Black
                lblATTPF.Text = "---"
            ElseIf iAlteredTasks > 0 Then
                lblATTValue.BackColor = Color.Red
                lblATTValue.ForeColor = Color.White
                lblATTValue.Text = iAlteredTasks
                lblATTPF.ForeColor = Color.Red
                lblATTPF.Text = "F"
                boolPass = False
            Else
                lblATTValue.BackColor = Color.Green
                lblATTValue.ForeColor = Color.White
                lblATTValue.Text = iAlteredTasks
                chkATT.Checked = True
                lblATTPF.Text = "P"
            End If

            ' Any task, summary or detail, missing a baseline start fails the whole card through
            ' boolPass. The finish block below does the same.
            If iBSDMCount > 0 Then
                lblBSDMValue.BackColor = Color.Red
                lblBSDMValue.ForeColor = Color.White
                lblBSDMValue.Text = iBSDMCount
                lblBSDMPF.ForeColor = Color.Red
                lblBSDMPF.Text = "F"
                boolPass = False
            Else
                lblBSDMValue.BackColor = Color.Green
                lblBSDMValue.ForeColor = Color.White
                lblBSDMValue.Text = iBSDMCount
                chkBSDM.Checked = True
                lblBSDMPF.Text = "P"
            End If

            If iBFDMCount > 0 Then
                lblBFDMValue.BackColor = Color.Red
                lblBFDMValue.ForeColor = Color.White
                lblBFDMValue.Text = iBFDMCount
                lblBFDMPF.ForeColor = Color.Red
                lblBFDMPF.Text = "F"
                boolPass = False
            Else
                lblBFDMValue.BackColor = Color.Green
                lblBFDMValue.ForeColor = Color.White
                lblBFDMValue.Text = iBFDMCount
                chkBFDM.Checked = True
                lblBFDMPF.Text = "P"
            End If

            ' Without a Template ID, zero-duration template tasks are shown in yellow but pass.
            ' With one, any unwaived zero-duration template task fails.
            If iKeyValue = 0 Then
                If iZDTCount > 0 Then
                    lblZDTValue.BackColor = Color.Yellow
                    lblZDTValue.ForeColor = Color.Black
                    chkZDT.Checked = True
                    lblZDTValue.Text = iZDTCount
                    lblZDTPF.Text = "P"
                Else
                    lblZDTValue.BackColor = Color.Green
                    lblZDTValue.ForeColor = Color.White
                    lblZDTValue.Text = iZDTCount
                    chkZDT.Checked = True
                    lblZDTPF.Text = "P"
                End If

            Else
                If iZDTCount > 0 Then
                    lblZDTValue.BackColor = Color.Red
                    lblZDTValue.ForeColor = Color.White
                    lblZDTValue.Text = iZDTCount
                    lblZDTPF.ForeColor = Color.Red
                    lblZDTPF.Text = "F"
                    boolPass = False
                Else
                    lblZDTValue.BackColor = Color.Green
                    lblZDTValue.ForeColor = Color.White
                    lblZDTValue.Text = iZDTCount
                    chkZDT.Checked = True
                    lblZDTPF.Text = "P"
                End If
            End If

            ' Only unwaived short tasks fail. Five short with 2 waived shows 3 in red, five short
            ' with 0 waived shows 5 in red, and five short all waived shows 5 in yellow as a pass.
            ' The long-duration block below follows the same rule.
            If iShortDuration - iShortDurationWaived > 0 Then
                If iShortDurationWaived > 0 Then
                    lblSDValue.BackColor = Color.Red
                    lblSDValue.ForeColor = Color.White
                    lblSDValue.Text = iShortDuration - iShortDurationWaived
                    lblSDPF.ForeColor = Color.Red
                    lblSDPF.Text = "F"
                    boolPass = False
                Else
                    lblSDValue.BackColor = Color.Red
                    lblSDValue.ForeColor = Color.White
                    lblSDValue.Text = iShortDuration
                    lblSDPF.ForeColor = Color.Red
                    lblSDPF.Text = "F"
                    boolPass = False
                End If
            Else
                If iShortDuration > 0 Then
                    lblSDValue.BackColor = Color.Yellow
                    lblSDValue.ForeColor = Color.Black
                    lblSDValue.Text = iShortDuration
                    lblSDPF.Text = "P"
                    chkSD.Checked = True
                Else
                    lblSDValue.BackColor = Color.Green
                    lblSDValue.ForeColor = Color.White
                    lblSDValue.Text = iShortDuration
                    chkSD.Checked = True
                    lblSDPF.Text = "P"
                End If
            End If

            If iLongDuration - iLongDurationWaived > 0 Then
                If iLongDurationWaived > 0 Then
                    lblLDValue.BackColor = Color.Red
                    lblLDValue.ForeColor = Color.White
                    lblLDValue.Text = iLongDuration - iLongDurationWaived
                    lblLDPF.ForeColor = Color.Red
                    lblLDPF.Text = "F"
                    boolPass = False
                Else
                    lblLDValue.BackColor = Color.Red
                    lblLDValue.ForeColor = Color.White
                    lblLDValue.Text = iLongDuration
                    lblLDPF.ForeColor = Color.Red
                    lblLDPF.Text = "F"
                    boolPass = False
                End If
            Else
                If iLongDuration > 0 Then
                    lblLDValue.BackColor = Color.Yellow
                    lblLDValue.ForeColor = Color.Black
                    lblLDValue.Text = iLongDuration
                    lblLDPF.Text = "P"
                    chkLD.Checked = True
                Else
                    lblLDValue.BackColor = Color.Green
                    lblLDValue.ForeColor = Color.White
                    lblLDValue.Text = iLongDuration
                    chkLD.Checked = True
                    lblLDPF.Text = "P"
                End If
            End If

            If iUCCount > 0 Then
                lblUCValue.BackColor = Color.Red
                lblUCValue.ForeColor = Color.White
                lblUCValue.Text = iUCCount
                lblUCPF.ForeColor = Color.Red
                lblUCPF.Text = "F"
                boolPass = False
            Else
                lblUCValue.BackColor = Color.Green
                lblUCValue.ForeColor = Color.White
                lblUCValue.Text = iUCCount
                chkUC.Checked = True
                lblUCPF.Text = "P"
            End If

            If iUDCount > 0 Then
                lblUDValue.BackColor = Color.Red
                lblUDValue.ForeColor = Color.White
                lblUDValue.Text = iUDCount
                lblUDPF.ForeColor = Color.Red
                lblUDPF.Text = "F"
                boolPass = False
            Else
                lblUDValue.BackColor = Color.Green
                lblUDValue.ForeColor = Color.White
                lblUDValue.Text = iUDCount
                chkUD.Checked = True
                lblUDPF.Text = "P"
            End If

            If iSummaryWithLinks > 0 Then
                lblLSTValue.BackColor = Color.Red
                lblLSTValue.ForeColor = Color.White
                lblLSTValue.Text = iSummaryWithLinks
                lblLSTPF.ForeColor = Color.Red
                lblLSTPF.Text = "F"
                boolPass = False
            Else
                lblLSTValue.BackColor = Color.Green
                lblLSTValue.ForeColor = Color.White
                lblLSTValue.Text = iSummaryWithLinks
                chkLST.Checked = True
                lblLSTPF.Text = "P"
            End If

            If iNoResources > 0 Then
                lblNARValue.BackColor = Color.Red
                lblNARValue.ForeColor = Color.White
                lblNARValue.Text = iNoResources
                lblNARPF.ForeColor = Color.Red
                lblNARPF.Text = "F"
                boolPass = False
            Else
                lblNARValue.BackColor = Color.Green
                lblNARValue.ForeColor = Color.White
                lblNARValue.Text = iNoResources
                chkNAR.Checked = True
                lblNARPF.Text = "P"
            End If
            If iSummaryWithResources > 0 Then
                lblSTRValue.BackColor = Color.Red
                lblSTRValue.ForeColor = Color.White
                lblSTRValue.Text = iSummaryWithResources
                lblSTRPF.ForeColor = Color.Red
                lblSTRPF.Text = "F"
                boolPass = False
            Else
                lblSTRValue.BackColor = Color.Green
                lblSTRValue.ForeColor = Color.White
                lblSTRValue.Text = iSummaryWithResources
                chkSTR.Checked = True
                lblSTRPF.Text = "P"
            End If

            If iOrphanTasks > 0 Then
                lblOTValue.BackColor = Color.Red
                lblOTValue.ForeColor = Color.White
                lblOTValue.Text = iOrphanTasks
                lblOTPF.ForeColor = Color.Red
                lblOTPF.Text = "F"
                boolPass = False
            Else
                lblOTValue.BackColor = Color.Green
                lblOTValue.ForeColor = Color.White
                lblOTValue.Text = iOrphanTasks
                chkOT.Checked = True
                lblOTPF.Text = "P"
            End If

            ' Without a Template ID every meeting task passes, in yellow if any exist. With one,
            ' the check fails when any meeting task lacks a PMO waiver, and the label then shows
            ' the total meeting count rather than the unwaived part.
            If iKeyValue = 0 Then
                If iMeetingTask > 0 Then
                    lblMTValue.BackColor = Color.Yellow
                    lblMTValue.ForeColor = Color.Black
                    lblMTValue.Text = iMeetingTask
                    lblMTPF.Text = "P"
                    chkMT.Checked = True
                Else
                    lblMTValue.BackColor = Color.Green
                    lblMTValue.ForeColor = Color.White
                    lblMTValue.Text = iMeetingTask
                    chkMT.Checked = True
                    lblMTPF.Text = "P"
                End If
            Else
                If iMeetingTask - iMeetingTaskP > 0 Then
                    lblMTValue.BackColor = Color.Red
                    lblMTValue.ForeColor = Color.White
                    lblMTValue.Text = iMeetingTask
                    lblMTPF.ForeColor = Color.Red
                    lblMTPF.Text = "F"
                    boolPass = False
                Else
                    lblMTValue.BackColor = Color.Green
                    lblMTValue.ForeColor = Color.White
                    lblMTValue.Text = iMeetingTask
                    chkMT.Checked = True
                    lblMTPF.Text = "P"
                End If
            End If

            ' The value is the number of zero-rate assignments found across all rows, not the
            ' number of distinct resources.
            If iZeroResources > 0 Then
                lblZCRValue.BackColor = Color.Red
                lblZCRValue.ForeColor = Color.White
                lblZCRValue.Text = iZeroResources
                lblZCRF.ForeColor = Color.Red
                lblZCRF.Text = "F"
                boolPass = False
            Else
                lblZCRValue.BackColor = Color.Green
                lblZCRValue.ForeColor = Color.White
                lblZCRValue.Text = iZeroResources
                chkZCR.Checked = True
                lblZCRF.Text = "P"
            End If

            ' Finish-to-start links are not counted directly but derived from the others. 10 links
            ' with 2 SS, 1 FF and 0 SF give 7, a ratio of 0.7 that falls below 0.8.
            iFSLinks = iLinkCount - (iSSLinks + iFFLinks + iSFLinks)
            ' When there are no non-external links, every ratio check below is red with no point,
            ' and none of the divisions runs with a zero denominator.
            If iLinkCount <> 0 Then
                ' Below 0.8 is yellow with no point; only the green branch adds to
                ' iPointsEarnedL.
                If iFSLinks / iLinkCount < 0.8 Then
                    lblFSLValue.BackColor = Color.Yellow
                    lblFSLValue.ForeColor = Color.Black
                    lblFSLValue.Text = iFSLinks
                    lblFSLPoints.Text = 0
                Else
                    lblFSLValue.BackColor = Color.Green
                    lblFSLValue.ForeColor = Color.White
                    lblFSLValue.Text = iFSLinks
                    chkFSL.Checked = True
                    lblFSLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblFSLValue.BackColor = Color.Red
                lblFSLValue.ForeColor = Color.White
                lblFSLValue.Text = 0
                lblFSLPoints.Text = 0
            End If

            If iLinkCount <> 0 Then
                ' More than 20% SS links is red with no point; any lower nonzero share is yellow
                ' but still earns the point, as does none. With 10 links, 3 SS is red and 2 SS
                ' (exactly 0.2) is yellow. The FF block below uses the same bands.
                If iSSLinks / iLinkCount > 0.2 Then
                    lblSSLValue.BackColor = Color.Red
                    lblSSLValue.ForeColor = Color.White
                    lblSSLValue.Text = iSSLinks
                    lblSSLPoints.Text = 0
                ElseIf iSSLinks > 0 Then
                    lblSSLValue.BackColor = Color.Yellow
                    lblSSLValue.ForeColor = Color.Black
                    lblSSLValue.Text = iSSLinks
                    chkSSL.Checked = True
                    lblSSLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                Else
                    lblSSLValue.BackColor = Color.Green
                    lblSSLValue.ForeColor = Color.White
                    lblSSLValue.Text = iSSLinks
                    chkSSL.Checked = True
                    lblSSLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblSSLValue.BackColor = Color.Red
                lblSSLValue.ForeColor = Color.White
                lblSSLValue.Text = 0
                lblSSLPoints.Text = 0
            End If

            If iLinkCount <> 0 Then
                ' SF is judged by count, not share: two or more is red, one is yellow with the
                ' point, and none is green.
                If iSFLinks > 1 Then
                    lblSFLValue.BackColor = Color.Red
                    lblSFLValue.ForeColor = Color.White
                    lblSFLValue.Text = iSFLinks
                    lblSFLPoints.Text = 0
                ElseIf iSFLinks > 0 Then
                    lblSFLValue.BackColor = Color.Yellow
                    lblSFLValue.ForeColor = Color.Black
                    lblSFLValue.Text = iSFLinks
                    chkSFL.Checked = True
                    lblSFLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                Else
                    lblSFLValue.BackColor = Color.Green
                    lblSFLValue.ForeColor = Color.White
                    lblSFLValue.Text = iSFLinks
                    chkSFL.Checked = True
                    lblSFLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblSFLValue.BackColor = Color.Red
                lblSFLValue.ForeColor = Color.White
                lblSFLValue.Text = 0
                lblSFLPoints.Text = 0
            End If

            If iLinkCount <> 0 Then
                If iFFLinks / iLinkCount > 0.2 Then
                    lblFFLValue.BackColor = Color.Red
                    lblFFLValue.ForeColor = Color.White
                    lblFFLValue.Text = iFFLinks
                    lblFFLPoints.Text = 0
                ElseIf iFFLinks > 0 Then
                    lblFFLValue.BackColor = Color.Yellow
                    lblFFLValue.ForeColor = Color.Black
                    lblFFLValue.Text = iFFLinks
                    chkFFL.Checked = True
                    lblFFLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                Else
                    lblFFLValue.BackColor = Color.Green
                    lblFFLValue.ForeColor = Color.White
                    lblFFLValue.Text = iFFLinks
                    chkFFL.Checked = True
                    lblFFLPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblFFLValue.BackColor = Color.Red
                lblFFLValue.ForeColor = Color.White
                lblFFLValue.Text = iFFLinks
                lblFFLPoints.Text = 0
            End If

            If iLinkCount <> 0 Then
                ' Leads fail above 5% of links: with 40 links, 2 minus signs (0.05) still pass and
                ' 3 (0.075) fail. The lag block below applies the same cut to iNLagLinks.
                If iNLeadLinks / iLinkCount > 0.05 Then
                    lblLeadsValue.BackColor = Color.Red
                    lblLeadsValue.ForeColor = Color.White
                    lblLeadsValue.Text = iNLeadLinks
                    lblLeadsPoints.Text = 0
                Else
                    lblLeadsValue.BackColor = Color.Green
                    lblLeadsValue.ForeColor = Color.White
                    lblLeadsValue.Text = iNLeadLinks
                    chkLeads.Checked = True
                    lblLeadsPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblLeadsValue.BackColor = Color.Red
                lblLeadsValue.ForeColor = Color.White
                lblLeadsValue.Text = 0
                lblLeadsPoints.Text = 0
            End If

            If iLinkCount <> 0 Then
                If iNLagLinks / iLinkCount > 0.05 Then
                    lblLagsValue.BackColor = Color.Red
                    lblLagsValue.ForeColor = Color.White
                    lblLagsValue.Text = iNLagLinks
                    lblLagsPoints.Text = 0
                Else
                    lblLagsValue.BackColor = Color.Green
                    lblLagsValue.ForeColor = Color.White
                    lblLagsValue.Text = iNLagLinks
                    chkLags.Checked = True
                    lblLagsPoints.Text = 1
                    iPointsEarnedL = iPointsEarnedL + 1
                End If
            Else
                lblLagsValue.BackColor = Color.Red
                lblLagsValue.ForeColor = Color.White
                lblLagsValue.Text = 0
                lblLagsPoints.Text = 0
            End If

            ' Each of the MSO, MFO, SNLT and FNLT blocks earns its point only when no task,
            ' summary or detail, carries that constraint.
            If iMSOCount > 0 Then
                lblMSOValue.BackColor = Color.Red
                lblMSOValue.ForeColor = Color.White
                lblMSOValue.Text = iMSOCount
                lblMSOPoints.Text = 0
            Else
                lblMSOValue.BackColor = Color.Green
                lblMSOValue.ForeColor = Color.White
                lblMSOValue.Text = iMSOCount
                chkMSO.Checked = True
                lblMSOPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            If iMFOCount > 0 Then
                lblMFOValue.BackColor = Color.Red
                lblMFOValue.ForeColor = Color.White
                lblMFOValue.Text = iMFOCount
                lblMFOPoints.Text = 0
            Else
                lblMFOValue.BackColor = Color.Green
                lblMFOValue.ForeColor = Color.White
                lblMFOValue.Text = iMFOCount
                chkMFO.Checked = True
                lblMFOPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            If iSNLTCount > 0 Then
                lblSNLTValue.BackColor = Color.Red
                lblSNLTValue.ForeColor = Color.White
                lblSNLTValue.Text = iSNLTCount
                lblSNLTPoints.Text = 0
            Else
                lblSNLTValue.BackColor = Color.Green
                lblSNLTValue.ForeColor = Color.White
                lblSNLTValue.Text = iSNLTCount
                chkSNLT.Checked = True
                lblSNLTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            If iFNLTCount > 0 Then
                lblFNLTValue.BackColor = Color.Red
                lblFNLTValue.ForeColor = Color.White
                lblFNLTValue.Text = iFNLTCount
                lblFNLTPoints.Text = 0
            Else
                lblFNLTValue.BackColor = Color.Green
                lblFNLTValue.ForeColor = Color.White
                lblFNLTValue.Text = iFNLTCount
                chkFNLT.Checked = True
                lblFNLTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            ' Zero or one start task earns the point. Two to four is yellow and five or more is
            ' red, both without it. Finish tasks below use the same bands.
            If iStartTasks > 4 Then
                lblSTValue.BackColor = Color.Red
                lblSTValue.ForeColor = Color.White
                lblSTValue.Text = iStartTasks
                lblSTPoints.Text = 0
            ElseIf iStartTasks > 1 Then
                lblSTValue.BackColor = Color.Yellow
                lblSTValue.ForeColor = Color.Black
                lblSTValue.Text = iStartTasks
                lblSTPoints.Text = 0
            Else
                lblSTValue.BackColor = Color.Green
                lblSTValue.ForeColor = Color.White
                lblSTValue.Text = iStartTasks
                chkST.Checked = True
                lblSTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            ' Each subproject row is taken off the finish-task count before grading, so 3 finish
            ' tasks with 2 subprojects grade as 1 and earn the point. A negative result also lands
            ' in the green branch.
            iFinishTasks = iFinishTasks - iSubProject

            If iFinishTasks > 4 Then
                lblFTValue.BackColor = Color.Red
                lblFTValue.ForeColor = Color.White
                lblFTValue.Text = iFinishTasks
                lblFTPoints.Text = 0
            ElseIf iFinishTasks > 1 Then
                lblFTValue.BackColor = Color.Yellow
                lblFTValue.ForeColor = Color.Black
                lblFTValue.Text = iFinishTasks
                lblFTPoints.Text = 0
            Else
                lblFTValue.BackColor = Color.Green
                lblFTValue.ForeColor = Color.White
                lblFTValue.Text = iFinishTasks
                chkFT.Checked = True
                lblFTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            ' Gives the average links per link task. 120 links over 100 tasks is 1.2 and green,
            ' 110 gives 1.1 and yellow with the point, and 95 gives 0.95, red with none. With no
            ' link tasks the ratio is 0.
            If iLinkTaskCount > 0 Then
                dblLinkRatio = iLinkCount / iLinkTaskCount
            Else
                dblLinkRatio = 0
            End If

            If dblLinkRatio < 1 Then
                lblRLTValue.BackColor = Color.Red
                lblRLTValue.ForeColor = Color.White
                lblRLTValue.Text = Format(dblLinkRatio, "###.#")
                ' The "###.#" pattern prints no digits for a zero value, so zero is written out as
                ' "0".
                If dblLinkRatio = 0 Then
                    lblRLTValue.Text = "0"
                End If

                lblRLTPoints.Text = 0
            ElseIf dblLinkRatio < 1.2 Then
                lblRLTValue.BackColor = Color.Yellow
                lblRLTValue.ForeColor = Color.Black
                lblRLTValue.Text = Format(dblLinkRatio, "###.#")
                chkRLT.Checked = True
                lblRLTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            Else
                lblRLTValue.BackColor = Color.Green
                lblRLTValue.ForeColor = Color.White
                lblRLTValue.Text = Format(dblLinkRatio, "###.#")
                chkRLT.Checked = True
                lblRLTPoints.Text = 1
                iPointsEarnedL = iPointsEarnedL + 1
            End If

            ' Duration variance earns its point when there is none, or in yellow when every task
            ' with variance is 100% complete. Any open task with variance makes it red. Finish
            ' variance below is graded the same way.
            If iDurationVariance > 0 And (iDurationVariance - iDurationVarianceC = 0) Then
                lblPDVValue.BackColor = Color.Yellow
                lblPDVValue.ForeColor = Color.Black
                lblPDVValue.Text = iDurationVariance
                chkPDV.Checked = True
                lblPDVPoints.Text = 1
                iPointsEarnedP = iPointsEarnedP + 1
            ElseIf iDurationVariance > 0 Then
                lblPDVValue.BackColor = Color.Red
                lblPDVValue.ForeColor = Color.White
                lblPDVValue.Text = iDurationVariance
                lblPDVPoints.Text = 0
            Else
                lblPDVValue.BackColor = Color.Green
                lblPDVValue.ForeColor = Color.White
                lblPDVValue.Text = iDurationVariance
                chkPDV.Checked = True
                lblPDVPoints.Text = 1
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            If iFinishVariance > 0 And (iFinishVariance - iFinishVarianceC = 0) Then
                lblPFVValue.BackColor = Color.Yellow
                lblPFVValue.ForeColor = Color.Black
                lblPFVValue.Text = iFinishVariance
                chkPFV.Checked = True
                lblPFVPoints.Text = 1
                iPointsEarnedP = iPointsEarnedP + 1
            ElseIf iFinishVariance > 0 Then
                lblPFVValue.BackColor = Color.Red
                lblPFVValue.ForeColor = Color.White
                lblPFVValue.Text = iFinishVariance
                lblPFVPoints.Text = 0
            Else
                lblPFVValue.BackColor = Color.Green
                lblPFVValue.ForeColor = Color.White
                lblPFVValue.Text = iFinishVariance
                chkPFV.Checked = True
                lblPFVPoints.Text = 1
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            ' These five progress checks show P or F instead of a point count, but each pass still
            ' adds a progress point. It also ticks the check box that the final validity test
            ' reads. Their failures do not clear boolPass.
            If iIncompleteWork > 0 Then
                lblIWValue.BackColor = Color.Red
                lblIWValue.ForeColor = Color.White
                lblIWValue.Text = iIncompleteWork
                lblIWPoints.Text = "F"
                lblIWPoints.ForeColor = Color.Red
            Else
                lblIWValue.BackColor = Color.Green
                lblIWValue.ForeColor = Color.White
                lblIWValue.Text = iIncompleteWork
                chkIW.Checked = True
                lblIWPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            If iStartBeforeStatusDate > 0 Then
                lblSHSValue.BackColor = Color.Red
                lblSHSValue.ForeColor = Color.White
                lblSHSValue.Text = iStartBeforeStatusDate
                lblSHSPoints.Text = "F"
                lblSHSPoints.ForeColor = Color.Red
            Else
                lblSHSValue.BackColor = Color.Green
                lblSHSValue.ForeColor = Color.White
                lblSHSValue.Text = iStartBeforeStatusDate
                chkSHS.Checked = True
                lblSHSPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            If iFinishBeforeStatusDate > 0 Then
                lblSHFValue.BackColor = Color.Red
                lblSHFValue.ForeColor = Color.White
                lblSHFValue.Text = iFinishBeforeStatusDate
                lblSHFPoints.Text = "F"
                lblSHFPoints.ForeColor = Color.Red
            Else
                lblSHFValue.BackColor = Color.Green
                lblSHFValue.ForeColor = Color.White
                lblSHFValue.Text = iFinishBeforeStatusDate
                chkSHF.Checked = True
                lblSHFPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            ' Future actual starts pass in yellow when every such task is complete, and fail when
            ' any is still open. Future actual finishes below are graded the same way.
            If iStartActualsStart > 0 And (iStartActualsStart - iStartActualsFinish = 0) Then
                lblFASValue.BackColor = Color.Yellow
                lblFASValue.ForeColor = Color.Black
                lblFASValue.Text = iStartActualsStart
                chkFAS.Checked = True
                lblFASPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            ElseIf iStartActualsStart > 0 Then
                lblFASValue.BackColor = Color.Red
                lblFASValue.ForeColor = Color.White
                lblFASValue.Text = iStartActualsStart
                lblFASPoints.Text = "F"
                lblFASPoints.ForeColor = Color.Red
            Else
                lblFASValue.BackColor = Color.Green
                lblFASValue.ForeColor = Color.White
                lblFASValue.Text = iStartActualsStart
                chkFAS.Checked = True
                lblFASPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            If iFinishActualStart > 0 And (iFinishActualStart - iFinishActualFinish = 0) Then
                lblFAFValue.BackColor = Color.Yellow
                lblFAFValue.ForeColor = Color.Black
                lblFAFValue.Text = iFinishActualStart
                chkFAF.Checked = True
                lblFAFPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            ElseIf iFinishActualStart > 0 Then
                lblFAFValue.BackColor = Color.Red
                lblFAFValue.ForeColor = Color.White
                lblFAFValue.Text = iFinishActualStart
                lblFAFPoints.Text = "F"
                lblFAFPoints.ForeColor = Color.Red
            Else
                lblFAFValue.BackColor = Color.Green
                lblFAFValue.ForeColor = Color.White
                lblFAFValue.Text = iFinishActualStart
                chkFAF.Checked = True
                lblFAFPoints.Text = "P"
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            ' A single missed milestone costs the progress point.
            If iMissedMilestones > 0 Then
                lblMMValue.BackColor = Color.Red
                lblMMValue.ForeColor = Color.White
                lblMMValue.Text = iMissedMilestones
                lblMMPoints.Text = 0
            Else
                lblMMValue.BackColor = Color.Green
                lblMMValue.ForeColor = Color.White
                lblMMValue.Text = iMissedMilestones
                chkMM.Checked = True
                lblMMPoints.Text = 1
                iPointsEarnedP = iPointsEarnedP + 1
            End If

            'Calculate Indexes
            If dblBCWP <> 0 And dblACWP <> 0 And dblBCWS <> 0 Then
                ' SPI and CPI are computed only when BCWP, ACWP and BCWS are all nonzero, which
                ' keeps both divisions off zero. BCWP 900 over BCWS 1000 gives 0.9, shown as
                ' 90.00% and stored as "90". Otherwise both show 0.00% in yellow and the fields
                ' get "0".
                dblSPIValue = dblBCWP / dblBCWS
                dblCPIValue = dblBCWP / dblACWP

                If bSPI Then
                    ' Int truncates before storing, so an SPI of 0.987 is stored as "98", not 99.
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("SPI - RC", MSP.PjFieldType.pjTask), (Int(dblSPIValue * 100)).ToString)
                End If

                If bCPI Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("CPI - RC", MSP.PjFieldType.pjTask), (Int(dblCPIValue * 100)).ToString)
                End If
                lblSPIValue.Text = Format(dblSPIValue, "0.00%")

                lblCPIValue.Text = Format(dblCPIValue, "0.00%")
            Else
                If bSPI Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("SPI - RC", MSP.PjFieldType.pjTask), "0")
                End If
                If bCPI Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("CPI - RC", MSP.PjFieldType.pjTask), "0")
                End If

                lblSPIValue.Text = Format(0, "0.00%")

                lblCPIValue.Text = Format(0, "0.00%")
                lblSPIValue.BackColor = Color.Yellow
                lblCPIValue.BackColor = Color.Yellow
            End If

            'Summary Count
            iDetailCount = iTaskCount - iSummaryCount - iMilestoneTaskCount - iExternal - iSubProject

            lblTaskCount.Text = iTaskCount
            lblSummaryCount.Text = iSummaryCount
            lblDetailCount.Text = iDetailCount
            lblMilestoneCount.Text = iMilestoneTaskCount
            lblTemplateCount.Text = iCheckpointTasks
            lblExternalCount.Text = iExternal

            ' 21 is the sum of the thirteen planning points and the eight progress points.
            lblPointsAvailable.Text = 21
            lblPointsEarned.Text = iPointsEarnedP + iPointsEarnedL

            'Calculate Score
            dblPlanningScore = (iPointsEarnedL / 13) * 0.2
            ' Planning points scale to at most 0.2 and progress points to at most 0.6: 10 of 13
            ' gives 0.1538 and 6 of 8 gives 0.45.
            dblProgressScore = (iPointsEarnedP / 8) * 0.6

            ' The fixed 0.2 makes the lowest possible score 20% and the highest 100%. The example
            ' above totals 0.8038, which is shown in yellow and stored as Grade 80.
            dblFinalScore = 0.2 + dblPlanningScore + dblProgressScore

            If bPlanning Then
                ' Planning - RC gets the planning share only, so a full 13 points stores "20", not
                ' 100.
                proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Planning - RC", MSP.PjFieldType.pjTask), (Int(dblPlanningScore * 100)).ToString)
            End If

            If bProgress Then
                ' Progress - RC gets "0" while the project summary has no actual work, even if
                ' progress points were earned.
                If proj.ProjectSummaryTask.ActualWork > 0 Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Progress - RC", MSP.PjFieldType.pjTask), (Int(dblProgressScore * 100)).ToString)
                Else
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Progress - RC", MSP.PjFieldType.pjTask), "0")
                End If
            End If

            ' A numeric grade is shown only when every basic check passed and the validity test
            ' below also holds.
            If boolPass Then

                If bBasic Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Basic - RC", MSP.PjFieldType.pjTask), "20")
                End If

                ' Valid means the status date is at most 28 days before the project's current
                ' date, so a status date after it always qualifies. The IW, FAF, FAS, SHF and SHS
                ' boxes must also be ticked.
                If DateDiff(DateInterval.Day, ProjectStatusDate, proj.CurrentDate) <= 28 And _
                    chkIW.Checked = True And chkFAF.Checked = True And chkFAS.Checked = True And _
                     chkSHF.Checked = True And chkSHS.Checked = True Then
                    lblTotalScore.Text = Format(dblFinalScore, "Percent")
                    ' A score of 90% or more is green, 75% up to 90% is yellow, and below 75% is
                    ' red.
                    If dblFinalScore >= 0.9 Then
                        lblTotalScore.BackColor = Color.Green
                        lblTotalScore.ForeColor = Color.White
                    Else
                        If dblFinalScore >= 0.75 Then
                            lblTotalScore.BackColor = Color.Yellow
                            lblTotalScore.ForeColor = Color.Black
                        Else
                            lblTotalScore.BackColor = Color.Red
                            lblTotalScore.ForeColor = Color.White
                        End If
                    End If
                    If bGrade Then
                        proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant( _
                                  "Grade - RC", MSP.PjFieldType.pjTask), _
                                  (Int(dblFinalScore * 100)).ToString)
                    End If
                Else
                    ' An invalid result keeps Basic - RC at the 20 written above, but Grade - RC
                    ' is set to 0.
                    lblTotalScore.Text = "Invalid"
                    lblTotalScore.BackColor = Color.Red
                    lblTotalScore.ForeColor = Color.Yellow
                    If bGrade Then
                        proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant( _
                                                      "Grade - RC", MSP.PjFieldType.pjTask), _
                                                      "0")
                    End If
                End If
            Else
                ' A failed basic check zeroes both Grade - RC and Basic - RC, though the planning,
                ' progress, SPI and CPI fields written earlier keep their values.
                lblTotalScore.Text = "FAILED"
                lblTotalScore.BackColor = Color.Red
                lblTotalScore.ForeColor = Color.White
                If bGrade Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant( _
                              "Grade - RC", MSP.PjFieldType.pjTask), _
                              "0")
                End If
                If bBasic Then
                    proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant( _
                              "Basic - RC", MSP.PjFieldType.pjTask), _
                              "0")
                End If
            End If

            ' The stamp is the time the calculation ran, from DateTime.Now in the current
            ' culture's format, not ProjectStatusDate.
            If bStatusDate Then
                proj.ProjectSummaryTask.SetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant( _
                    "Status Date - RC", MSP.PjFieldType.pjTask), DateTime.Now.ToString)
            End If

        Catch ex As Exception
            ' Only the message is shown, and every step after the one that threw is skipped.
            MsgBox(ex.Message)
        End Try

    End Sub

#End Region

End Class
