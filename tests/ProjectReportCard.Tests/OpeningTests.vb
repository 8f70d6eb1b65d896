''' <summary>
''' These tests check what opening a report card does before grading: a status date that is missing
''' or stale, and enterprise fields absent from the file. Each case is read from the message box
''' titles the Card's answerer records, from the status date and score labels, and from fields in
''' the saved file. The button each test passes to Card decides whether grading goes on after the
''' missing-fields question.
''' </summary>
Public Class OpeningTests

    <Fact>
    Public Sub WarnsOfAMissingStatusDateAndUsesToday()
        ' With a status date of NA, the card falls back to today and marks the label with red text
        ' on yellow.
        Dim plan As New Plan() With {.StatusDate = "NA"}
        Using card As New Card(plan.Task())
            Assert.Equal({"No Project Status Date"}, card.Titles)
            Assert.Equal(Format(Today, "Short Date"), card.Label("lblStatusDate").Text)
            Assert.Equal(Color.Yellow, card.Label("lblStatusDate").BackColor)
            Assert.Equal(Color.Red, card.Label("lblStatusDate").ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub WarnsOfAnOldStatusDateAndInvalidatesTheScore()
        ' The status date is 29 days before the current date, so the score shows Invalid and the
        ' saved grade is 0.
        Dim plan As New Plan() With {.StatusDate = "2026-10-01", .CurrentDate = "2026-10-30"}
        Using card As New Card(plan.Task().Task("Predecessors=1"))
            Assert.Equal({"Invalid Status Data"}, card.Titles)
            Assert.Equal(Color.Red, card.Label("lblStatusDate").BackColor)
            Assert.Equal(Color.Yellow, card.Label("lblStatusDate").ForeColor)
            Assert.Equal("Invalid", card.Label("lblTotalScore").Text)
            Assert.Equal("0", card.Field(0, "Grade - RC"))
        End Using
    End Sub

    <Fact>
    Public Sub AsksNothingWhenEveryFieldIsThere()
        Using card As New Card(New Plan().Task())
            Assert.Empty(card.Titles)
            Assert.False(card.Label("lblPMOWarning").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GradesWithoutTheMissingFieldsWhenTheUserProceeds()
        ' Answering Yes to the missing-fields box still grades, shows the PMO warning, and saves
        ' results into the fields that remain.
        Dim plan As New Plan() With {.Fields = Plan.EnterpriseFields.Except({"Grade - RC", "PMO Waiver"}).ToArray()}
        Using card As New Card(plan.Task(), "Yes")
            Assert.Equal({"Emterprise Fields Missing"}, card.Titles)
            Assert.NotEqual("", card.Label("lblTotalScore").Text)
            Assert.True(card.Label("lblPMOWarning").Visible)
            Assert.NotEqual("", card.Field(0, "Status Date - RC"))
        End Using
    End Sub

    <Fact>
    Public Sub EndsWithoutGradingWhenTheUserDeclines()
        Dim plan As New Plan() With {.Fields = Plan.EnterpriseFields.Except({"Header Task"}).ToArray()}
        ' Answering No ends before any card opens, so nothing is written to the status date field
        ' in the saved file.
        Using card As New Card(plan.Task(), "No")
            Assert.Equal({"Emterprise Fields Missing"}, card.Titles)
            Assert.Null(card.Form)
            Assert.Equal("", card.Field(0, "Status Date - RC"))
        End Using
    End Sub

End Class
