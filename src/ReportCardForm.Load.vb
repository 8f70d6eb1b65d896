' Loads the report card for the active project: it checks enterprise fields, picks the status date
' (falling back to today when none is set), colours the status label when the date is missing or
' stale, fills the header labels, then grades and prepares printing. ProjectStatusDate is set
' before ReportCardCalculate runs.
Partial Public Class ReportCardForm
    Inherits System.Windows.Forms.Form

    Private WithEvents pd As System.Drawing.Printing.PrintDocument

    Private Sub ReportCardForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        proj = Globals.ThisAddIn.Application.ActiveProject
        ' Answering No to the missing-fields question ends the report card without grading.
        If Not ValidateEnterpriseFields() Then
            Close()
            Return
        End If
        If Not IsDate(proj.StatusDate) Then
            MsgBox("          A status date has NOT been set for this project!" & vbCrLf & vbCrLf & "The current date will be used instead and may not generate accurate results." & vbCrLf & vbCrLf & " Please set the Project Status Date before running the Project Reportcard.", MsgBoxStyle.OkOnly, "No Project Status Date")
            lblStatusDate.BackColor = Color.Yellow
            lblStatusDate.ForeColor = Color.Red
            ProjectStatusDate = Today
        End If
        If IsDate(proj.StatusDate) Then
            ' Stale means more than 28 days before the project's current date: a status date of
            ' the 1st against the 30th gives 29 and triggers the warning, while exactly 28 days
            ' does not.
            If DateDiff(DateInterval.Day, CDate(proj.StatusDate), CDate(proj.CurrentDate)) > 28 Then
                lblStatusDate.BackColor = Color.Red
                lblStatusDate.ForeColor = Color.Yellow
                MsgBox("The last reported status date for this project is more than 4 weeks old!" & vbCrLf & vbCrLf & "The data presented in this report is out of date and no longer valid!", MsgBoxStyle.SystemModal, "Invalid Status Data")
            End If
            ' A stale date is still used after the warning.
            ProjectStatusDate = CDate(proj.StatusDate)
        End If
        lblProjectPath.Text = proj.FullName
        lblStatusDate.Text = Format(ProjectStatusDate, "Short Date")
        lblReportDate.Text = Format(proj.CurrentDate, "Short Date")
        If bPMOWaiver Then
            lblPMOWarning.Visible = False
        Else
            lblPMOWarning.Visible = True
        End If
        ' Runs only after ProjectStatusDate has its final value.
        ReportCardCalculate()
        pd = New System.Drawing.Printing.PrintDocument()
        StartPosition = FormStartPosition.CenterScreen
        ' The project reference is held only for the duration of Load.
        proj = Nothing
    End Sub

End Class
