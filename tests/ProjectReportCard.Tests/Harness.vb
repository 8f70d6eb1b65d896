Imports ProjectHost
Imports MSProject = Microsoft.Office.Interop.MSProject

' The add-in's forms and the host share one display; the tests take turns.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A project file that a test writes: its settings, its resources, and a task table with every
''' Task member and the enterprise fields. Task 0 is the summary task of a four-week project. Each
''' other task starts as a one-day detail task after the status date, baselined and worked by Ann,
''' and takes "Column=value" cells over that.
''' </summary>
Public Class Plan
    Public Shared ReadOnly EnterpriseFields As String() = {"Status Date - RC", "SPI - RC", "CPI - RC", "Basic - RC", "Planning - RC", "Progress - RC", "Grade - RC", "Template ID", "PMO Waiver", "Meeting Task", "Reportcard Details", "Template WBS", "Header Task"}
    Private Shared ReadOnly Members As String() = {"ID", "Name", "Summary", "Milestone", "ExternalTask", "Subproject", "Start", "Finish", "Duration", "BaselineStart", "BaselineFinish", "BaselineDuration", "ActualStart", "ActualFinish", "Deadline", "Work", "ActualWork", "PercentComplete", "ConstraintType", "Notes", "WBS", "Predecessors", "Resources", "BCWS", "BCWP", "ACWP"}
    Private Shared ReadOnly DetailTask As String() = {"Start=2026-11-09 08:00", "Finish=2026-11-09 17:00", "Duration=480", "BaselineStart=2026-11-09 08:00", "BaselineFinish=2026-11-09 17:00", "BaselineDuration=480", "Work=480", "Resources=Ann"}

    Public StatusDate As String = "2026-11-04"
    Public CurrentDate As String = "2026-11-05"
    Public Fields As String() = EnterpriseFields
    Public Resources As String() = {"Ann" & vbTab & "0" & vbTab & "$40.00/h"}
    Public SummaryTask As String() = {}
    Private ReadOnly tasks As New List(Of String())

    Public Function Task(ParamArray cells As String()) As Plan
        tasks.Add(DetailTask.Concat({"ID=" & (tasks.Count + 1)}).Concat(cells).ToArray())
        Return Me
    End Function

    ''' <summary>
    ''' A blank row: an ID and nothing else.
    ''' </summary>
    Public Function BlankRow() As Plan
        tasks.Add({"ID=" & (tasks.Count + 1)})
        Return Me
    End Function

    Public Function Text() As String
        Dim columns As String() = Members.Concat(Fields).ToArray()
        Dim lines As New List(Of String) From {String.Join(vbTab, columns)}
        Dim summary As String() = {"ID=0", "Summary=Yes", "Start=2026-11-02 08:00", "Finish=2026-11-30 17:00"}
        For Each row As String() In {summary.Concat(SummaryTask).ToArray()}.Concat(tasks)
            Dim values As String() = columns.Select(Function(column) "").ToArray()
            For Each cell As String In row
                Dim parts As String() = cell.Split({"="c}, 2)
                values(Array.IndexOf(columns, parts(0))) = parts(1)
            Next
            lines.Add(String.Join(vbTab, values))
        Next
        Return "StatusDate" & vbTab & StatusDate & vbLf & "CurrentDate" & vbTab & CurrentDate & vbLf & vbLf &
            "Name" & vbTab & "Type" & vbTab & "StandardRate" & vbLf & String.Join(vbLf, Resources) & vbLf & vbLf &
            String.Join(vbLf, lines) & vbLf
    End Function
End Class

''' <summary>
''' Answers each message box that comes up with the given button, and keeps its title and text.
''' </summary>
Public Class MessageBoxAnswerer
    Implements IDisposable

    Public ReadOnly Titles As New List(Of String)
    Public ReadOnly Texts As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 50}

    Public Sub New(ByVal answer As String)
        AddHandler timer.Tick, Sub() AnswerMessageBoxes(answer)
        timer.Start()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal answer As String)
        For Each box As Form In Application.OpenForms.OfType(Of Form)().Where(Function(open) open.GetType().Name = "MessageBoxForm" AndAlso open.Visible).ToList()
            Titles.Add(box.Text)
            Texts.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            Dim buttons As List(Of Button) = box.Controls.OfType(Of Button)().ToList()
            Dim chosen As Button = buttons.FirstOrDefault(Function(button) button.Text.Replace("&", "") = answer)
            If chosen Is Nothing Then chosen = buttons.First()
            chosen.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' A report card opened as the host program opens it: the host starts on the plan's file with the
''' add-in, its toolbar button is pressed, and the host is closed, which saves the file. Each message
''' box is answered with the given button.
''' </summary>
Public Class Card
    Implements IDisposable

    Public Const AddIn As String = "ProjectReportCard.dll"
    Public ReadOnly File As String = Path.GetTempFileName()
    Public ReadOnly Form As Form
    Private ReadOnly answerer As MessageBoxAnswerer
    Public ReadOnly Titles As List(Of String)
    Public ReadOnly Texts As List(Of String)

    Public Sub New(ByVal plan As Plan, Optional ByVal answer As String = "Yes")
        IO.File.WriteAllText(File, plan.Text())
        answerer = New MessageBoxAnswerer(answer)
        Titles = answerer.Titles
        Texts = answerer.Texts
        Dim host As Host = StartHost(File)
        PressButton(host)
        Form = ReportCards().LastOrDefault()
        host.Window.Close()
    End Sub

    Public Shared Function StartHost(ByVal file As String) As Host
        Dim host As New Host()
        host.Start(file, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, AddIn))
        host.Window.Show()
        Return host
    End Function

    Public Shared Sub PressButton(ByVal host As Host)
        Dim strip As ToolStrip = host.Window.Controls.OfType(Of ToolStrip)().Single(Function(bar) bar.Name = "Project Reportcard")
        strip.Items(0).PerformClick()
    End Sub

    Public Shared Function ReportCards() As List(Of Form)
        Return Application.OpenForms.OfType(Of Form)().Where(Function(open) open.GetType().Name = "ReportCardForm" AndAlso Not open.IsDisposed).ToList()
    End Function

    Public Function Label(ByVal name As String) As Control
        Return Form.Controls.Find(name, True).Single()
    End Function

    ''' <summary>
    ''' Asserts a label's text and, where given, its back colour.
    ''' </summary>
    Public Sub Shows(ByVal name As String, ByVal text As String, Optional ByVal back As Color = Nothing)
        Assert.Equal(text, Label(name).Text)
        If Not back.IsEmpty Then Assert.Equal(back, Label(name).BackColor)
    End Sub

    Public Function Details(ByVal taskID As Integer) As String
        Return Field(taskID, "Reportcard Details")
    End Function

    ''' <summary>
    ''' The text of a task's enterprise field in the saved file.
    ''' </summary>
    Public Function Field(ByVal taskID As Integer, ByVal name As String) As String
        Return SavedField(File, taskID, name)
    End Function

    Public Shared Function SavedField(ByVal file As String, ByVal taskID As Integer, ByVal name As String) As String
        Dim saved As New MSProject.Application()
        saved.FileOpen(file)
        Dim task As MSProject.Task = saved.ActiveProject.Tasks.Concat({saved.ActiveProject.ProjectSummaryTask}).Single(Function(t) t IsNot Nothing AndAlso t.ID = taskID)
        Return task.GetField(saved.FieldNameToFieldConstant(name))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open As Form In ReportCards()
            open.Close()
        Next
        answerer.Dispose()
        IO.File.Delete(File)
    End Sub
End Class
