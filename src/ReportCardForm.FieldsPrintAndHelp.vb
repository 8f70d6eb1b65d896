' Checks that the active Microsoft Project document has the enterprise fields that report card
' data is stored in, prints a bitmap snapshot of this form, and shows explanatory text with a
' health formula when a metric label is clicked. ValidateEnterpriseFields assigns the form-level
' proj field from the active project and clears one Boolean flag for each field it cannot read;
' pDuration reads that same proj field. Printing is a two-step sequence: btnPrintForm_Click first
' fills formImage through GetFormImage, then calls pd.Print, and the PrintPage handler draws that
' bitmap. The label Click handlers only show message boxes and change no state.
Imports MSP = Microsoft.Office.Interop.MSProject

Partial Public Class ReportCardForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the project span in minutes, counting every calendar day between the summary task's
    ''' start and finish as 8 hours of 60 minutes. Weekends and holidays are not skipped, because
    ''' DateDiff works on plain dates rather than on a Project working calendar. It reads the
    ''' form-level proj field, so proj must already refer to an open project; if proj is Nothing,
    ''' the summary-task access throws.
    ''' </summary>
    Private Function pDuration() As Long
        Dim projStartDate As Date
        Dim projFinishDate As Date

        projStartDate = proj.ProjectSummaryTask.Start
        projFinishDate = proj.ProjectSummaryTask.Finish

        ' DateDiff with DateInterval.Day gives the days between the two dates, and multiplying by
        ' 8 and 60 turns days into minutes. Example: a start of Monday 08:00 and a finish of
        ' Friday 08:00 in the same week gives 4 days, so 4 * 8 * 60 = 1920. A finish on the same
        ' day as the start gives 0.
        Return (DateDiff(DateInterval.Day, projStartDate, projFinishDate) * 8 * 60)


    End Function
    ''' <summary>
    ''' Probes the project summary task for each of the thirteen enterprise fields the report card
    ''' uses, and asks the user whether to continue when any are missing. Returns True when every
    ''' field is readable or the user answers Yes. Returns False only when at least one field is
    ''' missing and the user answers No. Flags such as bStatusDate and bGrade are only ever set to
    ''' False here; a field that is found leaves its flag as it was, so a flag reads True afterwards
    ''' only if it was True before the call.
    ''' </summary>
    Function ValidateEnterpriseFields() As Boolean

        ' fMissing collects the outcome of all probes, so the user sees one prompt no matter how
        ' many fields fail.
        Dim fMissing As Boolean = False
        Dim sAns As String
        Dim eResult As MsgBoxResult

        ' proj is reassigned on every call, so later code that uses the form-level proj field,
        ' pDuration included, works on whichever project was active when validation last ran.
        proj = Globals.ThisAddIn.Application.ActiveProject

        ' Each probe sits in its own Try block, so one missing field does not stop the checks that
        ' follow, and every absent field gets its flag cleared. FieldNameToFieldConstant raises an
        ' error when no field has that name. The value stored in sAns is never inspected; only
        ' whether the read succeeds matters.
        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Status Date - RC"))
        Catch ex As Exception
            ' Any exception counts as a missing field, including one raised by GetField itself.
            ' This block marks the run as incomplete and clears bStatusDate; the twelve Catch
            ' blocks below follow the same pattern, each with its own flag.
            fMissing = True
            bStatusDate = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("SPI - RC"))
        Catch ex As Exception
            fMissing = True
            bSPI = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("CPI - RC"))
        Catch ex As Exception
            fMissing = True
            bCPI = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Basic - RC"))
        Catch ex As Exception
            fMissing = True
            bBasic = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Planning - RC"))
        Catch ex As Exception
            fMissing = True
            bPlanning = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Progress - RC"))
        Catch ex As Exception
            fMissing = True
            bProgress = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Grade - RC"))
        Catch ex As Exception
            fMissing = True
            bGrade = False
        End Try

        ' Template ID, PMO Waiver, Meeting Task, Reportcard Details, Template WBS and Header Task
        ' have no " - RC" suffix, so each name passed here has to match the enterprise field name
        ' exactly as it is defined.
        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Template ID"))
        Catch ex As Exception
            fMissing = True
            bTemplateID = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("PMO Waiver"))
        Catch ex As Exception
            fMissing = True
            bPMOWaiver = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Meeting Task"))
        Catch ex As Exception
            fMissing = True
            bMeetingTask = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Reportcard Details"))
        Catch ex As Exception
            fMissing = True
            bDetails = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Template WBS"))
        Catch ex As Exception
            fMissing = True
            bTWBS = False
        End Try

        Try
            sAns = proj.ProjectSummaryTask.GetField(Globals.ThisAddIn.Application.FieldNameToFieldConstant("Header Task"))
        Catch ex As Exception
            fMissing = True
            bHT = False
        End Try

        ' This branch runs only when at least one probe failed; when every field is readable, the
        ' method skips the prompt and returns True.
        If fMissing Then
            ' MsgBox with MsgBoxStyle.YesNo blocks until the user answers, and returns either Yes
            ' or No.
            eResult = MsgBox("" & _
                             "One or more of the Enterprise fields used to store" & vbCrLf & _
                             "Reportcard data on the project server can not be found." & vbCrLf & vbCrLf & _
                             "Please be sure this project has been saved on a project" & vbCrLf & _
                             "server configured to support the Project Reportcard tool." & vbCrLf & vbCrLf & _
                             "If you proceed, your results will not be saved on the " & vbCrLf & _
                             "on the project server or in your local project file." & vbCrLf & vbCrLf & _
                             "              Do you want to proceed?", _
                            MsgBoxStyle.YesNo, "Emterprise Fields Missing")

            ' Answering No aborts with False. Answering Yes falls through to True even though some
            ' flags are now False, so a True result does not mean every field exists; the cleared
            ' flags record which fields were missing.
            If eResult = MsgBoxResult.No Then
                Return False
            End If


        End If

        Return True
    End Function

#Region "Print Form Image"
    'DLL used to capture form image for printing purposes
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, _
                                 ByVal nXDest As Integer, _
                                 ByVal nYDest As Integer, _
                                 ByVal nWidth As Integer, _
                                 ByVal nHeight As Integer, _
                                 ByVal hdcSrc As IntPtr, _
                                 ByVal nXSrc As Integer, _
                                 ByVal nYSrc As Integer, _
                                 ByVal dwRop As Int32) As Long

    ''' <summary>
    ''' Draws the snapshot held in formImage with its top-left corner at (100, 100) in the page's
    ''' Graphics units, which for a printer page default to hundredths of an inch, giving a one-inch
    ''' offset. HasMorePages keeps its default of False, so each Print call produces a single page.
    ''' formImage must already hold a bitmap when this runs; btnPrintForm_Click captures one before
    ''' it prints.
    ''' </summary>
    Private Sub pd_PrintPage(ByVal sender As Object, _
          ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                                        Handles pd.PrintPage

        'print form image
        e.Graphics.DrawImage(formImage, 100, 100)

    End Sub
    ''' <summary>
    ''' Order matters here: the capture must run before pd.Print, because Print raises PrintPage,
    ''' which draws whatever formImage holds at that moment.
    ''' </summary>
    Private Sub btnPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintForm.Click

        'get an image of the Reportcard form
        GetFormImage()
        ' Landscape is set on pd's DefaultPageSettings each time before printing. Because pd is a
        ' form-level object, the setting also remains in place between clicks.
        pd.DefaultPageSettings.Landscape = True
        ' Print raises PrintPage while this call runs, and it shows no PrintDialog, so the output
        ' goes to whichever printer pd.PrinterSettings names.
        pd.Print()

    End Sub

    ''' <summary>
    ''' Replaces formImage with a fresh capture of the form as it looks at this moment. Each call
    ''' disposes the previous Bitmap, creates a new one and two Graphics objects, and disposes the
    ''' Graphics objects when the copy is done.
    ''' </summary>
    Private Sub GetFormImage()

        ' This takes a copy of the current form and allows a printable
        ' version to be stored

        'variables
        Dim xCorr As Integer                    ' Left Offset for Print
        Dim yCorr As Integer                    ' Top Offset for Print
        ' Delta_X and Delta_Y hold how much larger the whole window is than its client area; xCorr
        ' and yCorr are derived from them and move the BitBlt source origin left and up.
        Dim Delta_X As Integer
        Dim Delta_Y As Integer

        Dim formhdc As IntPtr, imagehdc As IntPtr   ' handles for device content
        ' so GDI commands can access it
        Dim imageGraphic As Graphics            ' graphics object for image
        Dim formGraphics As Graphics            ' graphics object of form

        ' This gets the graphic context of the form as it currently appears
        ' then creates a bitmap image from it
        formGraphics = Me.CreateGraphics
        If formImage IsNot Nothing Then formImage.Dispose()
        ' The Bitmap is sized to the whole window (Me.Size), not only the client area, and the
        ' Graphics argument gives it the screen's resolution. The result becomes the form-level
        ' image that pd_PrintPage draws.
        formImage = New Bitmap(Me.Size.Width, Me.Size.Height, formGraphics)

        ' This gets a graphic context for the bitmap image so we can access
        ' its resources
        imageGraphic = Graphics.FromImage(formImage)
        ' Then get handles for the form and image
        formhdc = formGraphics.GetHdc
        ' formhdc holds the form's device context and imagehdc holds the bitmap's, so the BitBlt
        ' below reads from formhdc and writes into imagehdc. Keep that pairing when editing.
        ' Swapping the two arguments would copy the blank bitmap onto the window instead of the
        ' window into the bitmap.
        imagehdc = imageGraphic.GetHdc

        ' This calculates the size of the frame around the form so we can
        ' remove it from the printed image
        Delta_X = Me.Width - Me.ClientRectangle.Width
        ' Delta_X is the non-client width, the frame's left and right parts together; Delta_Y is
        ' the non-client height, covering the title bar and the top and bottom frame. Example: a
        ' window 816 wide with an 800-wide client area gives Delta_X = 16, and one 639 tall with a
        ' 600-tall client area gives Delta_Y = 39.
        Delta_Y = Me.Height - Me.ClientRectangle.Height


        ' Now bitblt this onto the image
        xCorr = Delta_X \ 2
        ' Integer division halves Delta_X to get one side's border width. yCorr treats the rest of
        ' Delta_Y as lying above the client area, which takes the bottom border to be as wide as a
        ' side border. With the numbers above, xCorr = 16 \ 2 = 8 and yCorr = 39 - 8 = 31. An odd
        ' Delta_X drops its remainder, so 17 \ 2 also gives 8.
        yCorr = Delta_Y - xCorr

        ' The copy size, client size plus the deltas, works out to Me.Width by Me.Height, the same
        ' size as formImage. The source origin (-xCorr, -yCorr) lies up and to the left of the
        ' client origin by the computed frame widths. &HCC0020 is the GDI SRCCOPY raster
        ' operation, which copies source pixels unchanged.
        BitBlt(imagehdc, _
                          0, _
                          0, _
                          Me.ClientRectangle.Width + Delta_X, _
                          Me.ClientRectangle.Height + Delta_Y, _
                          formhdc, _
                          0 - xCorr, _
                          0 - yCorr, _
                         &HCC0020)
        ' Each handle goes back to the Graphics it came from before either Graphics is disposed;
        ' GDI+ rejects most calls on a Graphics while its device context is checked out.
        formGraphics.ReleaseHdc(formhdc)
        imageGraphic.ReleaseHdc(imagehdc)
        formGraphics.Dispose()
        imageGraphic.Dispose()

    End Sub

#End Region

    ''' <summary>
    ''' Shows the explanation and health rule for the Missing Template Tasks metric. OkOnly plus
    ''' Information gives a single OK button with the information icon, the same style every help
    ''' handler below uses. Under the stated rule, TTV = 0 gives YELLOW before MTT is considered, so
    ''' a project with no template and an MTT of 3 is YELLOW, not RED.
    ''' </summary>
    Private Sub lblMTT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMTT.Click

        MsgBox("" & _
               "Templates provide a common starting point for project planning.  " & _
               "Templates ensure structural consistency across a portfolio of " & _
               "similar projects and minimize key task oversights during the " & _
               "project planning process.  " & vbCrLf & vbCrLf & _
               "Good Project Management Office (PMO) policy prohibits the " & _
               "deletion or alteration of project template tasks.  The Template " & _
               "Task Value (TTV) is the number of tasks provided in the template " & _
               "you are using.  The Missing Template Tasks value (MTT) is a " & _
               "count of template tasks that can not be found in your project." & _
               vbCrLf & vbCrLf & vbCrLf & _
               "Health Formula:" & vbCrLf & vbCrLf & _
               "If the TTV = 0 [no template selected] then YELLOW" & vbCrLf & _
               "Else If MTT > 0 then RED else GREEN", _
               MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
               "Missing Template Tasks")
    End Sub

    ''' <summary>
    ''' Same rule shape as the MTT help, applied to template tasks whose WBS value changed.
    ''' Examples: TTV 40 and ATT 2 gives RED; TTV 40 and ATT 0 gives GREEN; TTV 0 gives YELLOW
    ''' whatever ATT is.
    ''' </summary>
    Private Sub lblATT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblATT.Click

        MsgBox("" & _
                   "Templates provide a common starting point for project planning.  " & _
                   "Templates ensure structural consistency across a portfolio of " & _
                   "similar projects and minimize key task oversights during the " & _
                   "project planning process.  " & vbCrLf & vbCrLf & _
                   "Good Project Management Office (PMO) policy prohibits any " & _
                   "alteration of the task work breakdown structure (WBS) provided " & _
                   "in project templates. The Template Task Value (TTV) is the " & _
                   "number of tasks provided in the template you are using.  The " & _
                   "Altered Template Tasks value (ATT) is the count of template " & _
                   "tasks that have a modified WBS value." & _
                   vbCrLf & vbCrLf & vbCrLf & _
                   "Health Formula:" & vbCrLf & vbCrLf & _
                   "If the TTV = 0 [no template selected] then YELLOW" & vbCrLf & _
                   "Else If ATT > 0 then RED else GREEN", _
                   MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                   "Altered Template Tasks")
    End Sub

    ''' <summary>
    ''' The stated rule has one threshold: a single task without a baseline start turns the metric
    ''' RED.
    ''' </summary>
    Private Sub lblBSDM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBSDM.Click

        MsgBox("" & _
                   "Baseline information is essential to managing a project and " & _
                   "forms the basis for measuring project progress, performance " & _
                   "and varience.  " & vbCrLf & vbCrLf & _
                   "Good Project Management Office (PMO) policy requires complete " & _
                   "baseline data for all tasks.  The Baseline Starts Missing " & _
                   "Value (BSMV) is a count of  tasks that do not have a baseline " & _
                   "start date." & vbCrLf & vbCrLf & _
                   "Health Formula:" & vbCrLf & vbCrLf & _
                   "If BSMV > 0 then RED else GREEN", _
                   MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                   "Baseline Start Dates Missing")
    End Sub

    ''' <summary>
    ''' Counterpart of lblBSDM_Click for baseline finish dates, with the same rule: any task missing
    ''' a baseline finish means RED.
    ''' </summary>
    Private Sub lblBFDM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblBFDM.Click

        MsgBox("" & _
                     "Baseline information is essential to managing a project and " & _
                     "forms the basis for measuring project progress, performance " & _
                     "and varience.  " & vbCrLf & vbCrLf & _
                     "Good Project Management Office (PMO) policy requires complete " & _
                     "baseline data for all tasks.  The Baseline Finishes Missing " & _
                     "Value (BFMV) is a count of tasks that do not have a baseline " & _
                     "finish date." & vbCrLf & vbCrLf & _
                     "Health Formula:" & vbCrLf & vbCrLf & _
                     "If BFMV > 0 then RED else GREEN", _
                     MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                     "Baseline Finish Dates Missing")

    End Sub

    ''' <summary>
    ''' The formula text has two lines. With no template (TTV 0), any ZDT gives YELLOW; with a
    ''' template, any ZDT gives RED. Examples: TTV 0 and ZDT 2 is YELLOW; TTV 25 and ZDT 2 is RED.
    ''' </summary>
    Private Sub lblZDT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblZDT.Click

        MsgBox("" & _
                     "Templates provide a common starting point for project planning.  " & _
                     "Templates ensure structural consistency across a portfolio of " & _
                     "similar projects and minimize key task oversights during the " & _
                     "project planning process.  When a template task is not required " & _
                     "for a project, the task duration can be set to zero and treated " & _
                     "as a milestone.  This practice ensures that the task will not " & _
                     "be considered during project evaluations and maintains the " & _
                     "template's work breakdown structure (WBS) integrity." & _
                     vbCrLf & vbCrLf & _
                     "Good Project Management Office (PMO) policy prohibits zero " & _
                     "length durations on any project template task without prior " & _
                     "approval.  The Template Task Value (TTV) is the number of " & _
                     "tasks provided in the template you are using.  The Zero Duration " & _
                     "Tasks value (ZDT) is the count of template tasks that have " & _
                     "zero duration without PMO approval." & _
                     vbCrLf & vbCrLf & _
                     "Health Formula:" & vbCrLf & vbCrLf & _
                     "If the TTV = 0 [no template selected] AND ZDT > 0 then YELLOW else GREEN" & vbCrLf & _
                     "Else If ZDT > 0 then RED else GREEN", _
                     MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                     "Zero Duration Tasks")
    End Sub

    ''' <summary>
    ''' The text counts incomplete, non-summary, non-milestone tasks longer than 10% of the project
    ''' duration. Example: if the project lasted 1920 minutes, 10% is 192 minutes, so a 240-minute
    ''' task would count unless it has a PMO waiver.
    ''' </summary>
    Private Sub lblLD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLD.Click

        MsgBox("" & _
                       "To objectively evaluate projects, it is important to have " & _
                       "task durations as discrete as possible.  It is recommended " & _
                       "that tasks be no longer than 10% of the total project " & _
                       "duration.  Tasks with durations longer than 10% should be " & _
                       "broken down into a number of more discrete tasks.  There " & _
                       "are cases when long duration tasks are justified.  The " & _
                       "most common include Level of Effort (LOE) and Planning " & _
                       "Packages." & vbCrLf & vbCrLf & _
                       "Good Project Management Office (PMO) policy requires a " & _
                       "review and approval of all tasks that exceed the 10% guideline.  " & _
                       "The PMO can provide a waiver when longer duration tasks are " & _
                       "justified. The Long Duration Value (LDV) is a count of the " & _
                       "incomplete, non-summary, non-milestone, tasks in the " & _
                       "schedule that are greater than 10% of the project duration " & _
                       "and do not have a PMO waiver." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If LDV > 0 and a PMO Waiver exists then YELLOW" & vbCrLf & vbCrLf & _
                         "Else If LDV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Long Durations")

    End Sub

    ''' <summary>
    ''' Mirror of the long-duration help, using a 1% floor. Example: for a 1920-minute project, 1%
    ''' is 19.2 minutes, so a 15-minute task would count toward SDV unless it is waived.
    ''' </summary>
    Private Sub lblSD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSD.Click

        MsgBox("" & _
                       "Tasks shorter than 1% tend to represent an excess of " & _
                       "detail and in most cases should not be separately reported.  " & _
                       "Short tasks should be listed as discrete deliverables in " & _
                       "the notes of a higher level task. Project planners will " & _
                       "frequently insert a short task to indicate the completion " & _
                       "of an event outside of the project managers control.  " & _
                       "These external events should instead be represented as an " & _
                       "external milestone." & vbCrLf & vbCrLf & _
                       "Good Project Management Office (PMO) policy requires a " & _
                       "review and approval of all tasks that fall below the 1% " & _
                       "guideline.  The PMO can provide a waiver when shorter " & _
                       "duration tasks are justified.  The Short Duration Value " & _
                       "(SDV) is a count of the incomplete, non-summary, " & _
                       "non-milestone, tasks in the schedule that are less than " & _
                       "1% of the total project duration (in minutes) and do not " & _
                       "have a PMO waiver." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If SDV > 0 and a PMO Waiver exists then YELLOW" & vbCrLf & vbCrLf & _
                         "Else If SDV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Short Durations")

    End Sub

    ''' <summary>
    ''' Per the text, a task with a constraint other than ASAP is flagged when its Notes field is
    ''' shorter than 32 characters. Notes of 31 characters are flagged, and 32 characters are enough
    ''' to avoid the flag.
    ''' </summary>
    Private Sub lblUC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUC.Click

        MsgBox("" & _
                       "Task constraints other than As Soon As Possible (ASAP) " & _
                       "limit project planning options and should only be used " & _
                       "where appropriate." & vbCrLf & vbCrLf & _
                       "Good Project Management Office (PMO) policy requires that " & _
                       "all task constraints other than ASAP be documented in the " & _
                       "task Notes field.  If a constraint other than ASAP is " & _
                       "set and the task Notes field is less than 32 characters " & _
                       "in length, the task is flagged as an undocumented constraint " & _
                       "(UDC)." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If UDC > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Undocumented Constraints")


    End Sub

    ''' <summary>
    ''' Uses the same 32-character Notes threshold as the constraint help, applied to tasks that
    ''' have a deadline set. Any flagged task means RED.
    ''' </summary>
    Private Sub lblUD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblUD.Click

        MsgBox("" & _
                       "Deadlines are used to indicate time based project objectives.  " & _
                       "Deadlines do not disrupt project scheduling are strongly " & _
                       "preferred over the use of constraints whenever possible. " & _
                       vbCrLf & vbCrLf & _
                       "Good Project Management Office (PMO) policy requires that " & _
                       "all task deadlines be documented in the task Notes field." & _
                       "If a deadline is set and the task Notes field is less " & _
                       "than 32 characters in length, the task is flagged as " & _
                       "an undocumented deadline (UDD)." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If UDD > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Undocumented Deadlines")
    End Sub

    ''' <summary>
    ''' The text excludes subproject summary tasks from STWLV. Any other summary task with a
    ''' predecessor or a successor link counts, and a single one means RED.
    ''' </summary>
    Private Sub lblLST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLST.Click

        MsgBox("" & _
        "Summary tasks should summarize the information of the tasks " & _
        "indented below them.  This may not be the case when links " & _
        "and constraints are applied to a summary task.  Only milestones, " & _
        "external and detail tasks should be linked.  Links and constraints " & _
        "should not be used with summary tasks.  Linking summary tasks " & _
        "can lead to circular logic and other calculation problems within " & _
        "MS Project.  " & vbCrLf & vbCrLf & _
        "The notable exception to this rule occurs when a subproject is " & _
        "inserted is a master project.  In this case the subproject is " & _
        "displayed as a summary task and should in most cases be linked " & _
        "to other tasks in the master project.  " & vbCrLf & vbCrLf & _
        "The Summary Tasks With Links Value (STWLV) is the number of " & _
        "non-subproject summary tasks that have either a linked predecessor " & _
        "or successor task." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If STWLV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Links on Summary Tasks")

    End Sub

    ''' <summary>
    ''' Per the text, NAR counts detail tasks with no assigned resource. One such task is enough for
    ''' RED.
    ''' </summary>
    Private Sub lblNAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNAR.Click

        MsgBox("" & _
        "Detail tasks, also known as work packages, are found at the " & _
        "lowest level in each branch of the project work breakdown " & _
        "structure (WBS).  Because this is where the real work is " & _
        "accomplished, at least one work resource should be assigned " & _
        "to each detail task.  If no work resource is required and " & _
        "the detail task is not a reoccurring meeting, the task should " & _
        "probably not be on the project schedule." & vbCrLf & vbCrLf & _
        "Good Project Management Office (PMO) policy requires that " & _
        "one (and preferably, only one) work resource be assigned " & _
        "to each detail task. The No Assigned Resource value (NAR) " & _
        "is the number of detail tasks that do not have an assigned " & _
        "resource." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If NAR > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "No Assigned Resources")

    End Sub

    ''' <summary>
    ''' Explains the rule that no resource may be assigned to a summary task. The STR count being
    ''' above zero means RED.
    ''' </summary>
    Private Sub lblSTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSTR.Click

        MsgBox("" & _
        "Summary tasks goup detail tasks and milestones into a hierarchical " & _
        "project work breakdown structure (WBS).  As the label suggests, " & _
        "summary tasks are intended to summarize lower elements in the " & _
        "WBS.  No resource should ever be assigned to a summary task." & _
        vbCrLf & vbCrLf & _
        "Good Project Management Office (PMO) policy prohibits the " & _
        "assignment of any resource to a summary task.  The summary " & _
        "task resources (STR) count indicates the number of tasks found " & _
        "with assigned resources." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If STR > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Summary Task Resources")

    End Sub

    ''' <summary>
    ''' Under the text's definition, only non-summary tasks with neither a predecessor nor a
    ''' successor are orphaned. A task linked on just one side does not count.
    ''' </summary>
    Private Sub lblOT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblOT.Click

        MsgBox("" & _
        "Orphaned Tasks are tasks without at least one link (to a " & _
        "predecessor or successor).  Every task has some effect on " & _
        "the schedule and or project resources.  If this is not the " & _
        "case, the task should probably not be in the project plan.  " & _
        "Unlinked tasks that consume resources are most often meetings " & _
        "and should be flagged as such to differentiate them from orphaned " & _
        "tasks." & vbCrLf & vbCrLf & _
        "Good Project Management Office (PMO) policy prohibits orphaned " & _
        "tasks.  The orphaned task value (OTV) is the number of non-summary " & _
        "tasks in the schedule without at least one predecessor or successor." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If OTV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Orphan Tasks")

    End Sub

    ''' <summary>
    ''' Two rule lines: a template (TTV &gt; 0) together with any unreviewed meeting task gives RED;
    ''' no template with meeting tasks gives YELLOW; an MTC of 0 gives GREEN either way.
    ''' </summary>
    Private Sub lblMT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMT.Click


        MsgBox("" & _
        "A meeting task is a task without links that has been flagged as " & _
        "a meeting." & vbCrLf & vbCrLf & _
        "Good Project Management Office (PMO) policy requires a PMO review " & _
        "and waiver for all meeting tasks." & _
        "The Meeting Task Count (MTC) indicates the number of unreviewed " & _
        "meeting tasks.  The Template Task Value (TTV) is the number of " & _
        "tasks provided in the template you are using.  " & vbCrLf & vbCrLf & _
        "Health Formula:" & vbCrLf & vbCrLf & _
        "If TTV>0 and MTC > 0 then RED else GREEN" & vbCrLf & _
        "If TTV=0 and MTC > 0 then YELLOW else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Meeting Tasks")

    End Sub

    ''' <summary>
    ''' The text explains that a zero standard rate makes earned value zero for any amount of work.
    ''' The ZCR count being above zero means RED.
    ''' </summary>
    Private Sub lblZCR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblZCR.Click

        MsgBox("" & _
        "A zero cost resource is an assigned working resource with a " & _
        "standard rate of zero." & vbCrLf & vbCrLf & _
        "When a resource with a standard rate of zero is assigned to " & _
        "work on a task, the assigned work can not be evaluated using " & _
        "earned value analysis. This because any amount of work, planned " & _
        "or actual, multiplied by a standard rate of zero will produce " & _
        "a zero result. " & vbCrLf & vbCrLf & _
        "Good Project Management Office (PMO) policy requires all assigned " & _
        "resources to have a standard rate value greater than zero." & vbCrLf & vbCrLf & _
        "The Zero Cost Resource Count (ZCR) indicates the number of " & _
        "tasks assigned to zero cost resources." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If ZCR > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Tasks with Zero Cost Resource Asignments")

    End Sub

    ''' <summary>
    ''' Ratio rule: 70 finish-to-start links out of 100 gives 0.70, below 0.80, so YELLOW; 85 out of
    ''' 100 gives GREEN. This link metric tops out at YELLOW.
    ''' </summary>
    Private Sub lblFSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFSL.Click

        MsgBox("" & _
        "For most projects, 80% or more of links in the schedule should " & _
        "be Finish to Start links.  Most work is done sequentially, " & _
        "one task after the other.   The more parallel work, the greater " & _
        "the potential for problems. " & vbCrLf & vbCrLf & _
        "The Finish to Start Links Value (FSLV) is the number of finish " & _
        "to start links found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If (FSLV / Total Schedule Links Count) < .80 then YELLOW else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Finish to Start Links")

    End Sub

    ''' <summary>
    ''' Two thresholds: any start-to-start link gives at least YELLOW, and a share above 20% gives
    ''' RED. Examples: 10 of 100 links (0.10) is YELLOW, and 25 of 100 is RED.
    ''' </summary>
    Private Sub lblSSL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSSL.Click

        MsgBox("" & _
        "Too many Start to Start links may mean that too much work is " & _
        "being done in parallel.  This can be an indication that the " & _
        "schedule is being changed to meet deliverable dates.  If project " & _
        "dependencies (links) are changed during project execution a " & _
        "comprehensive review of the schedule should be undertaken.  " & _
        "Start to Start links should only be used when they represent " & _
        "the logic found in the project execution process." & vbCrLf & vbCrLf & _
        "The Start to Start Link Value (SSLV) is the number of start " & _
        "to start links found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If SSLV > 0 then YELLOW" & vbCrLf & _
                         "If (SSLV / Total Schedule Links Count) > .20 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Start to Start Links")

    End Sub

    ''' <summary>
    ''' Uses counts rather than a ratio: one start-to-finish link gives YELLOW, and two or more give
    ''' RED.
    ''' </summary>
    Private Sub lblSFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSFL.Click

        MsgBox("" & _
        "Start to Finish links are rarely used and (more often than not) " & _
        "tend to be used in error.  This link is used when a task cannot " & _
        "finish before another task starts.  For example, a Start to " & _
        "Finish link might be used when building a new factory.  The " & _
        "old factory cannot be closed (finished) until the new one has " & _
        "started operations." & vbCrLf & vbCrLf & _
        "The Start to Finish Link Value (SFLV) is the number of start " & _
        "to finish links found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If SFLV > 0 then YELLOW" & vbCrLf & _
                         "If SFLV > 1 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Start to Finish Links")


    End Sub

    ''' <summary>
    ''' Same thresholds as the start-to-start help: any finish-to-finish link gives YELLOW, and more
    ''' than 20% of all links gives RED, as with 21 out of 100.
    ''' </summary>
    Private Sub lblFFL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFFL.Click


        MsgBox("" & _
        "Too many Finish to Finish links may mean that too much work is " & _
        "being done in parallel.  This can be an indication that the " & _
        "schedule is being changed to meet deliverable dates.  If project " & _
        "dependencies (links) are changed during project execution a " & _
        "comprehensive review of the schedule should be undertaken.  " & _
        "Finish to Finish links should only be used when they represent " & _
        "the logic found in the project execution process." & vbCrLf & vbCrLf & _
        "The Finish to Finish Link Value (FFLV) is the number of finish " & _
        "to finish links found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If FFLV > 0 then YELLOW" & vbCrLf & _
                         "If (FFLV / Total Schedule Links Count) > .20 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Finish to Finish Links")


    End Sub

    ''' <summary>
    ''' A 5% ratio rule: 6 negative-lag links out of 100 (0.06) is RED, while exactly 5 out of 100
    ''' (0.05) is not greater than .05 and stays GREEN.
    ''' </summary>
    Private Sub lblLeads_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLeads.Click

        MsgBox("" & _
        "Leads tend to be misused in the same manner as constraints (to " & _
        "set dates).  Leads should only be used if they simulate some " & _
        "part of the process.  An example of the proper use of lead " & _
        "(negative lag) is when an assembly task can start 5 days in " & _
        "advance of receipt of the final piece part.  The link between " & _
        "the final piece part receipt and the assembly start would be " & _
        "SF-5days. " & _
        vbCrLf & vbCrLf & _
        " The Negative Lags Value (NLV) is " & _
        "the number of links in the schedule that have negative lag. " & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If NLV/Total Schedule Links Count > .05 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Leads")


    End Sub

    ''' <summary>
    ''' The doubled quotes inside the string literal produce literal quote characters in the
    ''' message. The stated rule is the same 5% ratio as the leads help, applied to positive lags.
    ''' </summary>
    Private Sub lblLags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLags.Click
        MsgBox("" & _
        "Lags tend to be misused in the same manner as constraints (to " & _
        "set dates).  Lags should only be used if they simulate some " & _
        "part of the process.  The standard industry example for the " & _
        "proper use of positive lag is  ""curing concrete"".  After a " & _
        "slab is poured and leveled, it has to cure.  Framing cannot " & _
        "start until the slab has cured for some number of days.  " & _
        "Therefore the relationship between pouring the slab and framing " & _
        "would be FS+5days.   A positive lag is normally associated " & _
        "with the term ""LAG""." & vbCrLf & vbCrLf & _
        " The Positive Lags Value (PLV) is the number of links " & _
        "in the schedule that have positive lag." & _
                         vbCrLf & vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If PLV/Total Schedule Links Count > .05 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Lags")


    End Sub

    ''' <summary>
    ''' Must Start On is one of the hard constraints listed in the SNLT and FNLT help; any
    ''' occurrence means RED.
    ''' </summary>
    Private Sub lblMSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMSO.Click

        MsgBox("" & _
        "Hard constraints paired with the default Honor Constraints " & _
        "option in MS Project can cause inaccuracy in the calculation " & _
        "of dates.  In this case, the hard constraint dates are honored, " & _
        "thus if a constrained task has a Must Start On date that is " & _
        "earlier than the calculated dates, the Must Start On date will " & _
        "be honored, and all successors will be calculated from that " & _
        "constraint date versus dates derived from proper calculations.  " & _
        "This may lead to project completion dates that are earlier " & _
        "than they should be." & vbCrLf & vbCrLf & _
        "The Must Start On Constraints Value (MSOCV) is the number of " & _
        "Must Start On Constraints found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If MSOCV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Must Start On Constraints")


    End Sub

    ''' <summary>
    ''' Same rule as the Must Start On help, applied to Must Finish On constraints: any count above
    ''' zero means RED.
    ''' </summary>
    Private Sub lblMFO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMFO.Click

        MsgBox("" & _
        "Hard constraints paired with the Honor Constraints option in " & _
        "MS Project can cause inaccuracy in the calculation of dates.  " & _
        "In this case, the hard constraint dates are honored, thus if " & _
        "a constrained task has a Must Finish On date that is earlier " & _
        "than the calculated dates, the Must Finish On date will be " & _
        "honored, and all successors will be calculated from that " & _
        "constraint date versus dates derived from proper calculations.  " & _
        "This may lead to project completion dates that are earlier " & _
        "than they should be." & vbCrLf & vbCrLf & _
        "The Must Finish On Constraints Value (MFOCV) is the number " & _
        "of Must Finish On Constraints in the schedule." & _
                         vbCrLf & vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If MFOCV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Must Finish On Constraints")


    End Sub

    ''' <summary>
    ''' The message lists the three constraint groups with "·" bullets and a four-space indent.
    ''' lblFNLT_Click repeats the same list word for word, so a change to the list usually belongs
    ''' in both.
    ''' </summary>
    Private Sub lblSNLT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSNLT.Click


        MsgBox("" & _
        "There are three types of constraints, Hard, Moderate and Flexible." & vbCrLf & vbCrLf & _
        "Hard constraints are:" & vbCrLf & vbCrLf & _
        "    · Must Start On" & vbCrLf & _
        "    · Must Finish On" & vbCrLf & vbCrLf & _
        "Moderate constraints are:" & vbCrLf & vbCrLf & _
        "    · Start No Earlier Than" & vbCrLf & _
        "    · Finish No Earlier Than" & vbCrLf & _
        "    · Start No Later Than" & vbCrLf & _
        "    · Finish No Later Than" & vbCrLf & vbCrLf & _
        "Flexible Constraints are:" & vbCrLf & vbCrLf & _
        "    · As Soon As Possible" & vbCrLf & _
        "    · As Late As Possible" & vbCrLf & vbCrLf & _
        "Moderate constraints paired with the Honor Constraints option " & _
        "in MS Project can cause inaccuracy in the calculation of dates.  " & _
        "In this case, the Start No Later Than constraint date is honored " & _
        "unless logic allows the task to start earlier.  A predecessor " & _
        "is not allowed to push the start date later than the " & _
        "Start No Later Than date.  This may lead to project completion " & _
        "dates that are earlier than they should be." & vbCrLf & vbCrLf & _
        "The Start No Later Than Constraints Value (SNLTCV) is the number " & _
        "of Start No Later Than Constraints found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If SNLTCV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Start No Later Than Constraints")


    End Sub

    ''' <summary>
    ''' Shares the constraint-group list with lblSNLT_Click and differs only in the paragraph about
    ''' Finish No Later Than. Any FNLTCV above zero means RED.
    ''' </summary>
    Private Sub lblFNLT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblFNLT.Click
        MsgBox("" & _
        "There are three types of constraints, Hard, Moderate and Flexible." & vbCrLf & vbCrLf & _
        "Hard constraints are:" & vbCrLf & vbCrLf & _
        "    · Must Start On" & vbCrLf & _
        "    · Must Finish On" & vbCrLf & vbCrLf & _
        "Moderate constraints are:" & vbCrLf & vbCrLf & _
        "    · Start No Earlier Than" & vbCrLf & _
        "    · Finish No Earlier Than" & vbCrLf & _
        "    · Start No Later Than" & vbCrLf & _
        "    · Finish No Later Than" & vbCrLf & vbCrLf & _
        "Flexible Constraints are:" & vbCrLf & vbCrLf & _
        "    · As Soon As Possible" & vbCrLf & _
        "    · As Late As Possible" & vbCrLf & vbCrLf & _
        "Moderate constraints paired with the Honor Constraints option " & _
        "in MS Project can cause inaccuracy in the calculation of dates.  " & _
        "In this case, the Finish No Later Than constraint dates are " & _
        "honored unless logic allows the task to finish earlier.  A " & _
        "predecessor is not allowed to drive the task finish date later " & _
        "the the Finish No Later Than date. This may lead to project " & _
        "completion dates that are earlier than they should be." & vbCrLf & vbCrLf & _
        "The Finish No Later Than Constraints Value (FNLTCV) is the number " & _
        "of Finish No Later Than Constraints found in the schedule." & _
                         vbCrLf & vbCrLf & _
                         "Health Formula:" & vbCrLf & vbCrLf & _
                         "If FNLTCV > 0 then RED else GREEN", _
                         MsgBoxStyle.OkOnly + MsgBoxStyle.Information, _
                         "Finish No Later Than Constraints")


    End Sub
End Class
