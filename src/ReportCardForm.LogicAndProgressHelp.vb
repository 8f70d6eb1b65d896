' Shows help text for each report-card measure when the user clicks that measure's label on the
' form. Each handler is tied to one label through Handles, which requires the label to be a
' WithEvents field. Its only action is to raise a modal MsgBox that defines the measure, names its
' value and gives the RED, YELLOW or GREEN rule. The handlers share no state and need no call
' order, and every box's return value is discarded. The mixed + and & operators give the same text
' because every operand is a String.
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools
Imports System.Windows.Forms


Partial Public Class ReportCardForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' MsgBox blocks until the user closes it. The stated rule tests RED first: an STV of 5 gives
    ''' RED, an STV of 2 to 4 gives YELLOW, and an STV of 0 or 1 gives GREEN.
    ''' </summary>
    Private Sub lblST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblST.Click
        MsgBox("Start Tasks are non-summary tasks with successors, but no predecessors.  They are the starting point of a string of schedule logic.  In an ideal schedule there is only one start task, a start milestone.  It is hard to determine whether a start task is the start of a project, or sub project, or a mistake made by the scheduler.  Even if a project is composed of other projects, such as a project that has a number of independent deliverables, it is a good idea to create a single start milestone and link these deliverable starts to it.  Better yet, create start milestones for related deliverables and then link these milestones to the project start milestone.  It helps the scheduler find mistakes, such as a deleted link that creates a start task, which may in turn change the finish date of the deliverable or project." + vbCrLf + vbCrLf + "The Start Tasks Value(STV) is the number of non-summary tasks in the schedule with successors, but no predecessors." + vbCrLf + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If STV > 4 then RED, If STV > 1 then YELLOW, else GREEN", MsgBoxStyle.Information, "Start Tasks")

    End Sub
    ''' <summary>
    ''' This box uses MsgBoxStyle.OkOnly, so it shows an OK button and no icon, while the other
    ''' boxes use the Information icon. By the stated rule an FTV of 2 is RED. An FTV of 0 or 1 with
    ''' an FMV of 1 is YELLOW, and an FTV of 1 with an FMV of 0 is GREEN.
    ''' </summary>
    Private Sub lblFT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFT.Click
        MsgBox("Finish Tasks are non-summary tasks with predecessors, but no successors.  They are the finishing point of a string of logic.  In an ideal schedule there is only one finish task, a finish milestone.  Finish milestones however can be used to show the finish of some deliverable.  In that way, if finish tasks exceed the number of deliverables, the scheduler knows there is a problem.  Incomplete linking can lead to overly optimistic end dates of the project or individual deliverables." + vbCrLf + vbCrLf + "The Finish Tasks Value (FTV) is the number of non-summary, non-milestone tasks in the schedule with predecessors, but no successors.  The Finish Milestone Value (FMV) is the number of non-summary, tasks in the schedule with predecessors, but no successors." + vbCrLf + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If FTV > 1 then RED, If FMV > 0 then YELLOW, else GREEN", MsgBoxStyle.OkOnly, "Finish Tasks")

    End Sub
    ''' <summary>
    ''' By the stated rule, 110 predecessors over 100 non-summary tasks gives an LTRV of 1.1, which
    ''' is not below 1.0 but is below 1.2, so the result is YELLOW. 120 over 100 gives exactly 1.2,
    ''' which is GREEN, and 90 over 100 is RED.
    ''' </summary>
    Private Sub lblRLT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRLT.Click
        MsgBox("The number of links is compared to the number of non-summary tasks to give the Link to Task Ratio.  This is an indicator of whether there is enough logic to the schedule.  A 1.0 ratio would mean one link per task.  Look for a minimum ratio of about 1.2.  This takes into account working tasks in parallel and some tasks requiring multiple predecessors.  Ratios over 2.0 tend to be on the excessive side." + vbCrLf + vbCrLf + "The Link to Task Ratio Value(LTRV) is the number of predecessors in the schedule, divided by the total number of non-summary tasks in the schedule." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If LTRV < 1.0 then RED, If LTRV <1.2 YELLOW, else GREEN", MsgBoxStyle.Information, "Ratio of Links to Tasks")

    End Sub
    ''' <summary>
    ''' The rule splits on completion. When DVV is above zero, completed tasks give YELLOW and
    ''' incomplete ones give RED. A DVV of zero is GREEN whatever the completion state.
    ''' </summary>
    Private Sub lblPDV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPDV.Click
        MsgBox("Duration Variance is the difference between the current duration and the baseline duration.   It's principle use in analysis is to indicate duration increases or decreases so that these changes can be questioned.  A positive duration variance means that the current duration of the task is greater than then was originally planned." + vbCrLf + vbCrLf + "The Duration Variance Value (DVV) is a count of the baselined tasks in the schedule which have a duration variance greater than zero." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If DVV > 0 and tasks are complete then YELLOW" & vbCrLf & "ELSE If DVV > 0 And the task is Not complete then RED, Else GREEN", MsgBoxStyle.Information, "Duration Variance")

    End Sub
    ''' <summary>
    ''' The rule has the same shape as the duration-variance rule and counts only baselined tasks.
    ''' For example, 3 slipped tasks that are all complete give YELLOW, 3 slipped tasks still open
    ''' give RED, and no slipped tasks give GREEN.
    ''' </summary>
    Private Sub lblPFV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblPFV.Click
        MsgBox("The Finish Variance is the difference between the baseline finish and the current finish dates.  This is an indicator of tasks that are not on plan.  Positive values mean that tasks have slipped.  Large numbers of positive values can mean trouble.  Moderate numbers of positive values can mean that all the tasks associated with a single deliverable have slipped.  Use the Finish Variance information with the total slack information to determine if the project is in trouble or if the available total slack will take care of the problem." + vbCrLf + vbCrLf + "The Positive Finish Variance Value (PFVV) is a count of baselined tasks which have a finish variance greater than zero." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If PFVV > 0 and tasks are complete then YELLOW" & vbCrLf & "Else If PFVV > 0 And tasks Not complete then RED Else GREEN", MsgBoxStyle.Information, "Finish Variance")

    End Sub
    ''' <summary>
    ''' This rule has only two outcomes and no YELLOW band, so a single task with incomplete work
    ''' before the status date already makes the result RED.
    ''' </summary>
    Private Sub lblIW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblIW.Click

        MsgBox("By comparing the Work scheduled prior to the status date and Actual Work, it is possible to identify tasks with incomplete work prior to the start date." + vbCrLf + vbCrLf + "Incomplete work can not be completed in the past and must be  rescheduled sometime after the status date.  The task in question may have dependents, and by not rescheduling the tasks, inaccurate and overly optimistic finish datescan be projected." + vbCrLf + vbCrLf + "The Incomplete Work Value (IW) is a count of tasks with incomplete work scheduled prior to the status date." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "IF IW > 0 then RED" & vbCrLf & "Else GREEN", MsgBoxStyle.Information, "Incomplete Work")

    End Sub
    ''' <summary>
    ''' The count includes only baselined tasks with no actual start whose start falls before the
    ''' status date. By this wording a start equal to the status date is not counted, whereas the
    ''' finish check below does include the status date.
    ''' </summary>
    Private Sub lblSHS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSHS.Click

        MsgBox("By comparing the planned Start and Actual Start dates to the current Status date, it is possible to identify tasks which should have already started." + vbCrLf + vbCrLf + "If it is found that the task did not start, the task should be rescheduled to start sometime after the status date.  The task in question may have dependents, and by not rescheduling the task, inaccurate and overly optimistic dates can occur.  It is important to input the actual start and finish dates.  All the changes that occur to the original plan aid in planning future projects and ensure the accuracy of the current plan." + vbCrLf + vbCrLf + "The Should Have Started Value (SHSV) is a count of the baselined tasks in the schedule that do not have an actual start date, yet have a start date before the current status date." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If SHSV > 0 then RED" & vbCrLf & "Else GREEN", MsgBoxStyle.Information, "Should Have Started")

    End Sub
    ''' <summary>
    ''' As with Should Have Started, one counted task gives RED and there is no YELLOW. The
    ''' comparison is on or before the status date, so a task due to finish on the status date is
    ''' counted.
    ''' </summary>
    Private Sub lblSHF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSHF.Click

        MsgBox("By comparing the planned Finish and Actual Finish dates to the current Status date, it is possible to identify tasks which should have already finished.  If it is found that the task has not finished, the task should be rescheduled to finish sometime after the status date.  The task in question may have dependents, and by not rescheduling the task, inaccurate and overly optimistic dates can occur.  It is important to input the actual start and finish dates.  All the changes that occur to the original plan aid in planning future projects and ensure the accuracy of the current plan." + vbCrLf + vbCrLf + "The Should Have Finished Value (SHFV) is a count of the baselined tasks in the schedule that do not have an actual finish date, yet have a finish date on or before the current status date." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If SHFV > 0 then RED" & vbCrLf & "Else GREEN", MsgBoxStyle.Information, "Should Have Finished")

    End Sub
    ''' <summary>
    ''' The count needs a status date to compare against. An FSV of 2 with those tasks complete
    ''' gives YELLOW, an FSV of 2 with them still open gives RED, and an FSV of 0 gives GREEN.
    ''' </summary>
    Private Sub lblFAS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFAS.Click

        MsgBox("Future Actual Starts are tasks that have an Actual Start date after the current status date.  Reporting work done in the future generally indicates a reporting problem.  Work scheduled later in the project that has been started early, MUST indicate an Actual Start date before the current status date." + vbCrLf + vbCrLf + "The Future Starts Value (FSV) is a count of the tasks in the schedule that have an Actual Start date after the current Status date." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If FSV > 0 and tasks are complete YELLOW" & vbCrLf & "Else If FSV > 0 And tasks Not complete then RED" & vbCrLf & "Else GREEN", MsgBoxStyle.Information, "Future Actual Starts")

    End Sub
    ''' <summary>
    ''' This mirrors Future Actual Starts but checks Actual Finish dates. An FFV of 1 with the task
    ''' complete gives YELLOW, an FFV of 1 with the task still open gives RED, and an FFV of 0 gives
    ''' GREEN.
    ''' </summary>
    Private Sub lblFAF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFAF.Click

        MsgBox("Future Actual Finishes are tasks that have an Actual Finish date after the current status date.  Reporting work finished in the future generally indicates a reporting problem.  Work scheduled later in the project that has been finished early, MUST indicate an Actual Finish date before the current status date." + vbCrLf + vbCrLf + "The Future Finishes Value (FFV) is a count of the tasks in the schedule that have an Actual Finish date after the current Status date." + vbCrLf + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If FFV > 0 and tasks are complete YELLOW, If FFV > 0 And tasks Not complete then RED" & vbCrLf & "Else GREEN", MsgBoxStyle.Information, "Future Actual Finishes")

    End Sub
    ''' <summary>
    ''' The count compares Actual Finish with the baseline finish. A task that finishes one day
    ''' after its baseline finish is counted and alone turns the result RED, while finishing on or
    ''' before the baseline leaves it GREEN.
    ''' </summary>
    Private Sub lblMM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMM.Click

        MsgBox("Milestones are used to monitor important events in the project life cycle and missing a milestone is generally a strong indication that project objectives are at risk." + vbCrLf + vbCrLf + "The Missed Milestones Value (MMV) is a count of the tasks in the schedule that have an Actual Finish date later than their baseline finish date." + vbCrLf + vbCrLf + "Health Formula:" + vbCrLf + vbCrLf + "If MMV > 0 then RED, else GREEN", MsgBoxStyle.Information, "Missed Milestones")

    End Sub

    ''' <summary>
    ''' By the stated formula, an EV of 80 with a PV of 100 gives an SPI of 80%, which is behind
    ''' schedule, and an EV of 110 with a PV of 100 gives 110%, which is ahead. If EV, PV or AC is
    ''' zero, the result is YELLOW and no ratio is taken, which also avoids dividing by a zero PV.
    ''' </summary>
    Private Sub lblSPI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSPI.Click

        MsgBox("The schedule performance index (SPI) indicates whether a project is ahead of or behind its baseline schedule.  If the SPI is 100% the project is said to be on schedule.  If the SPI is above 100% the project is ahead of schedule.  If the SPI is below 100% the project is behind schedule." + vbCrLf + vbCrLf + "The SPI value is generated using earned value (EV) analysis.  EV requires that a unit (most often hourly) cost be assigned to each resource in the project schedule.  The assigned unit cost can be real or made up.  As long at it is consistently applied, the baseline cost of work scheduled (BCWS, PV), the baseline cost of work performed (BCWP, EV) and the actual cost of work performed (ACWP, AC) can by analyzed." + vbCrLf + vbCrLf + "If EV = 0 Or PV = 0 Or AC = 0 then YELLOW" & vbCrLf & "Else SPI = EV / PV", MsgBoxStyle.Information, "Schedule Performance Index")

    End Sub
    ''' <summary>
    ''' The zero check is the same as for SPI, but the ratio divides by AC. An EV of 90 with an AC
    ''' of 100 gives a CPI of 90%, meaning the project costs more than planned, while an EV of 100
    ''' with an AC of 80 gives 125%.
    ''' </summary>
    Private Sub lblCPI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblCPI.Click

        MsgBox("The cost performance index (CPI) indicates whether the actual expense for a project is above or below its planned cost.  If the SPI is 100% the project is  said to be on plan.  If the SPI is above 100% the project is running below cost.  If the SPI is below 100% the project is costing more than planned. " + vbCrLf + vbCrLf + "The CPI value is generated using earned value (EV) analysis.  EV requires that  a unit (most often hourly) cost be assigned to each resource in the project schedule.  The assigned unit cost can be real or made up.  As long at it is consistently applied, the baseline cost of work scheduled (BCWS, PV), the baseline cost of work performed (BCWP, EV) and the actual cost of work performed (ACWP, AC) can by analyzed." + vbCrLf + vbCrLf + "If EV = 0 Or PV = 0 Or AC = 0 then YELLOW" & vbCrLf & "Else CPI = EV / AC", MsgBoxStyle.Information, "Cost Performance Index")

    End Sub

End Class
