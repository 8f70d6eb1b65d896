''' <summary>
''' Clicking each metric caption on a report card brings up a message box that explains that metric.
''' The test raises each caption's click, and the card's MessageBoxAnswerer records every box's
''' title and text in the order the boxes appear. So the recorded titles must match the expected
''' titles one for one, in the same order as the captions are clicked.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub ClickingACaptionExplainsItsMetric()
        Dim titles As New Dictionary(Of String, String) From {
            {"lblMTT", "Missing Template Tasks"}, {"lblATT", "Altered Template Tasks"}, {"lblBSDM", "Baseline Start Dates Missing"},
            {"lblBFDM", "Baseline Finish Dates Missing"}, {"lblZDT", "Zero Duration Tasks"}, {"lblLD", "Long Durations"},
            {"lblSD", "Short Durations"}, {"lblUC", "Undocumented Constraints"}, {"lblUD", "Undocumented Deadlines"},
            {"lblLST", "Links on Summary Tasks"}, {"lblNAR", "No Assigned Resources"}, {"lblSTR", "Summary Task Resources"},
            {"lblOT", "Orphan Tasks"}, {"lblMT", "Meeting Tasks"}, {"lblZCR", "Tasks with Zero Cost Resource Asignments"},
            {"lblFSL", "Finish to Start Links"}, {"lblSSL", "Start to Start Links"}, {"lblSFL", "Start to Finish Links"},
            {"lblFFL", "Finish to Finish Links"}, {"lblLeads", "Leads"}, {"lblLags", "Lags"},
            {"lblMSO", "Must Start On Constraints"}, {"lblMFO", "Must Finish On Constraints"},
            {"lblSNLT", "Start No Later Than Constraints"}, {"lblFNLT", "Finish No Later Than Constraints"},
            {"lblST", "Start Tasks"}, {"lblFT", "Finish Tasks"}, {"lblRLT", "Ratio of Links to Tasks"},
            {"lblPDV", "Duration Variance"}, {"lblPFV", "Finish Variance"}, {"lblIW", "Incomplete Work"},
            {"lblSHS", "Should Have Started"}, {"lblSHF", "Should Have Finished"}, {"lblFAS", "Future Actual Starts"},
            {"lblFAF", "Future Actual Finishes"}, {"lblMM", "Missed Milestones"},
            {"lblSPI", "Schedule Performance Index"}, {"lblCPI", "Cost Performance Index"}}
        ' OnClick is protected on Control, so it is reached by reflection to raise each label's
        ' Click as a user's click would.
        Dim click As Reflection.MethodInfo = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Using card As New Card(New Plan().Task().Task("Predecessors=1"))
            For Each caption As String In titles.Keys
                click.Invoke(card.Label(caption), {EventArgs.Empty})
            Next
            Assert.Equal(titles.Values, card.Titles)
            ' Each explanation must be over 100 characters and no two may be alike, so every
            ' caption has its own text.
            Assert.Equal(titles.Count, card.Texts.Where(Function(text) text.Length > 100).Distinct().Count())
        End Using
    End Sub

End Class
