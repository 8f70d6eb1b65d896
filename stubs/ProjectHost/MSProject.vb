' Stand-in for Microsoft Project's object model (Microsoft.Office.Interop.MSProject), which can't be
' had here. Only what the add-in and the host program call, written from their calls.
'
' A project file is tab-separated text in three blocks, parted by a blank line:
'   1. the project's settings, a name and its value a line: StatusDate and CurrentDate;
'   2. the resource table: a header line with the columns Name, Type and StandardRate, then a line
'      a resource;
'   3. the task table: a header line naming its columns, then a line a task. A column named like a
'      Task member sets it; every other column is one of the project's enterprise fields. The task
'      with ID 0 is the project summary task. A line with nothing but its ID is a blank row.
' Dates are written yyyy-MM-dd HH:mm, and a date left empty reads "NA". Durations and work are in
' minutes, flags are Yes or No, ConstraintType and Type are the enum's number, Predecessors are
' written as Project writes them ("2SS+1d,3"), and Resources are names parted by commas.

Namespace Microsoft.Office.Interop.MSProject

    Public Enum PjConstraint
        pjASAP = 0
        pjALAP = 1
        pjMSO = 2
        pjMFO = 3
        pjSNET = 4
        pjSNLT = 5
        pjFNET = 6
        pjFNLT = 7
    End Enum

    Public Enum PjResourceTypes
        pjResourceTypeWork = 0
        pjResourceTypeMaterial = 1
        pjResourceTypeCost = 2
    End Enum

    Public Enum PjFieldType
        pjTask = 0
    End Enum

    Public Enum PjTaskTimescaledData
        pjTaskTimescaledWork = 0
    End Enum

    Public Enum PjTimescaleUnit
        pjTimescaleHours = 5
    End Enum

    Public Class Application

        Public ReadOnly Property ActiveProject() As Project
        Public ReadOnly Property CommandBars() As New Microsoft.Office.Core.CommandBars

        ''' <summary>
        ''' Opens a project file and makes it the active project.
        ''' </summary>
        Public Sub FileOpen(ByVal name As String)
            _ActiveProject = New Project(name)
        End Sub

        ''' <summary>
        ''' Writes the active project back to its file, in the form it was read in.
        ''' </summary>
        Public Sub FileSave()
            Dim project As Project = ActiveProject
            Dim lines As New List(Of String) From {String.Join(vbTab, project.Columns)}
            For Each task As Task In project.AllTasks
                lines.Add(String.Join(vbTab, task.Cells))
            Next
            File.WriteAllText(project.FullName, project.Settings & vbLf & vbLf & project.ResourceTable & vbLf & vbLf & String.Join(vbLf, lines) & vbLf)
        End Sub

        ''' <summary>
        ''' The number of one of the active project's enterprise fields. Throws for any other name.
        ''' </summary>
        Public Function FieldNameToFieldConstant(ByVal fieldName As String, Optional ByVal fieldType As PjFieldType = PjFieldType.pjTask) As Integer
            Dim column As Integer = Array.IndexOf(ActiveProject.Columns, fieldName)
            If column < 0 OrElse GetType(Task).GetProperty(fieldName) IsNot Nothing Then
                Throw New ArgumentException("The project has no field named " & fieldName & ".")
            End If
            Return column
        End Function
    End Class

    Public Class Project

        Friend ReadOnly Settings As String
        Friend ReadOnly ResourceTable As String
        Friend ReadOnly Columns As String()
        Friend ReadOnly AllTasks As New List(Of Task)
        Friend ReadOnly ResourcesByName As New Dictionary(Of String, Resource)

        Friend Sub New(ByVal path As String)
            FullName = IO.Path.GetFullPath(path)
            Dim blocks As String() = File.ReadAllText(path).Replace(vbCr, "").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Settings = blocks(0).Trim(CChar(vbLf))
            ResourceTable = blocks(1).Trim(CChar(vbLf))
            Dim resources As List(Of String()) = Rows(ResourceTable)
            For Each row As String() In resources.Skip(1)
                Dim resource As New Resource(resources(0), row)
                ResourcesByName.Add(resource.Name, resource)
            Next
            Dim tasks As List(Of String()) = Rows(blocks(2))
            Columns = tasks(0)
            For Each row As String() In tasks.Skip(1)
                AllTasks.Add(New Task(Me, row))
            Next
        End Sub

        Private Shared Function Rows(ByVal block As String) As List(Of String())
            Return block.Split(CChar(vbLf)).Where(Function(line) line <> "").Select(Function(line) line.Split(CChar(vbTab))).ToList()
        End Function

        Private Function Setting(ByVal name As String) As String
            For Each row As String() In Rows(Settings)
                If row(0) = name Then Return row(1)
            Next
            Return ""
        End Function

        Friend Shared Function DateOrNA(ByVal text As String) As Object
            If text = "" OrElse text = "NA" Then Return "NA"
            Return Date.Parse(text, CultureInfo.InvariantCulture)
        End Function

        Public ReadOnly Property FullName() As String

        Public ReadOnly Property Name() As String
            Get
                Return IO.Path.GetFileName(FullName)
            End Get
        End Property

        ''' <summary>
        ''' Every task but the project summary task, in ID order, with Nothing for a blank row, as
        ''' Project yields it.
        ''' </summary>
        Public ReadOnly Property Tasks() As List(Of Task)
            Get
                Return AllTasks.Where(Function(task) task.ID <> 0).OrderBy(Function(task) task.ID).Select(Function(task) If(task.Cells.Count(Function(cell) cell <> "") = 1, Nothing, task)).ToList()
            End Get
        End Property

        Public ReadOnly Property ProjectSummaryTask() As Task
            Get
                Return AllTasks.First(Function(task) task.ID = 0)
            End Get
        End Property

        ''' <summary>
        ''' The status date, or "NA" when the project has none.
        ''' </summary>
        Public ReadOnly Property StatusDate() As Object
            Get
                Return DateOrNA(Setting("StatusDate"))
            End Get
        End Property

        ''' <summary>
        ''' The CurrentDate setting, or now when the file sets none.
        ''' </summary>
        Public ReadOnly Property CurrentDate() As Date
            Get
                If Setting("CurrentDate") = "" Then Return Now
                Return CDate(DateOrNA(Setting("CurrentDate")))
            End Get
        End Property
    End Class

    Public Class Resource

        Friend Sub New(ByVal header As String(), ByVal row As String())
            Name = row(Array.IndexOf(header, "Name"))
            Type = CType(Val(row(Array.IndexOf(header, "Type"))), PjResourceTypes)
            StandardRate = row(Array.IndexOf(header, "StandardRate"))
        End Sub

        Public ReadOnly Property Name() As String
        Public ReadOnly Property Type() As PjResourceTypes

        ''' <summary>
        ''' The rate as Project shows it, e.g. "$45.50/h".
        ''' </summary>
        Public ReadOnly Property StandardRate() As String
    End Class

    Public Class TimeScaleValues
        Inherits List(Of TimeScaleValue)
    End Class

    Public Class TimeScaleValue

        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub

        Public ReadOnly Property Value() As Object
    End Class

    ''' <summary>
    ''' A row of the task table. Its members read the cells of the columns named like them, and
    ''' GetField and SetField the cells of the enterprise fields.
    ''' </summary>
    Public Class Task

        Private ReadOnly owner As Project
        Friend ReadOnly Cells As String()

        Friend Sub New(ByVal project As Project, ByVal row As String())
            owner = project
            Cells = Enumerable.Range(0, owner.Columns.Length).Select(Function(column) If(column < row.Length, row(column), "")).ToArray()
        End Sub

        Private Function Text(ByVal column As String) As String
            Dim index As Integer = Array.IndexOf(owner.Columns, column)
            Return If(index < 0, "", Cells(index))
        End Function

        Private Function Number(ByVal column As String) As Double
            Return Val(Text(column))
        End Function

        Private Function Flag(ByVal column As String) As Boolean
            Return Text(column).ToLower = "yes"
        End Function

        Public ReadOnly Property ID() As Integer
            Get
                Return CInt(Number("ID"))
            End Get
        End Property

        Public ReadOnly Property Start() As Date
            Get
                Return CDate(Project.DateOrNA(Text("Start")))
            End Get
        End Property

        Public ReadOnly Property Finish() As Date
            Get
                Return CDate(Project.DateOrNA(Text("Finish")))
            End Get
        End Property

        Public ReadOnly Property BaselineStart() As Object
            Get
                Return Project.DateOrNA(Text("BaselineStart"))
            End Get
        End Property

        Public ReadOnly Property BaselineFinish() As Object
            Get
                Return Project.DateOrNA(Text("BaselineFinish"))
            End Get
        End Property

        Public ReadOnly Property ActualStart() As Object
            Get
                Return Project.DateOrNA(Text("ActualStart"))
            End Get
        End Property

        Public ReadOnly Property ActualFinish() As Object
            Get
                Return Project.DateOrNA(Text("ActualFinish"))
            End Get
        End Property

        Public ReadOnly Property Deadline() As Object
            Get
                Return Project.DateOrNA(Text("Deadline"))
            End Get
        End Property

        Public ReadOnly Property Duration() As Double
            Get
                Return Number("Duration")
            End Get
        End Property

        Public ReadOnly Property BaselineDuration() As Double
            Get
                Return Number("BaselineDuration")
            End Get
        End Property

        Public ReadOnly Property Work() As Double
            Get
                Return Number("Work")
            End Get
        End Property

        Public ReadOnly Property ActualWork() As Double
            Get
                Return Number("ActualWork")
            End Get
        End Property

        Public ReadOnly Property PercentComplete() As Integer
            Get
                Return CInt(Number("PercentComplete"))
            End Get
        End Property

        Public ReadOnly Property BCWS() As Double
            Get
                Return Number("BCWS")
            End Get
        End Property

        Public ReadOnly Property BCWP() As Double
            Get
                Return Number("BCWP")
            End Get
        End Property

        Public ReadOnly Property ACWP() As Double
            Get
                Return Number("ACWP")
            End Get
        End Property

        Public ReadOnly Property Summary() As Boolean
            Get
                Return Flag("Summary")
            End Get
        End Property

        Public ReadOnly Property Milestone() As Boolean
            Get
                Return Flag("Milestone")
            End Get
        End Property

        Public ReadOnly Property ExternalTask() As Boolean
            Get
                Return Flag("ExternalTask")
            End Get
        End Property

        ''' <summary>
        ''' The path of the inserted project, or "" for a task.
        ''' </summary>
        Public ReadOnly Property Subproject() As String
            Get
                Return Text("Subproject")
            End Get
        End Property

        Public ReadOnly Property ConstraintType() As PjConstraint
            Get
                Return CType(Number("ConstraintType"), PjConstraint)
            End Get
        End Property

        Public ReadOnly Property Notes() As String
            Get
                Return Text("Notes")
            End Get
        End Property

        Public ReadOnly Property WBS() As String
            Get
                Return Text("WBS")
            End Get
        End Property

        ''' <summary>
        ''' The links as Project writes them: each predecessor's ID, its type unless FS, and its
        ''' lag, parted by commas, e.g. "2SS+1d,3".
        ''' </summary>
        Public ReadOnly Property Predecessors() As String
            Get
                Return Text("Predecessors")
            End Get
        End Property

        Public ReadOnly Property PredecessorTasks() As List(Of Task)
            Get
                Dim links As String() = Predecessors.Split(","c).Where(Function(link) link.Trim() <> "").ToArray()
                Return links.Select(Function(link) owner.AllTasks.First(Function(task) task.ID = CInt(Val(link)))).ToList()
            End Get
        End Property

        Public ReadOnly Property SuccessorTasks() As List(Of Task)
            Get
                Return owner.AllTasks.Where(Function(task) task.PredecessorTasks.Contains(Me)).ToList()
            End Get
        End Property

        Public ReadOnly Property Resources() As List(Of Resource)
            Get
                Dim names As String() = Text("Resources").Split(","c).Where(Function(name) name.Trim() <> "").ToArray()
                Return names.Select(Function(name) owner.ResourcesByName(name.Trim())).ToList()
            End Get
        End Property

        ''' <summary>
        ''' The text of an enterprise field, "" when unset.
        ''' </summary>
        Public Function GetField(ByVal fieldID As Integer) As String
            Return Cells(fieldID)
        End Function

        Public Sub SetField(ByVal fieldID As Integer, ByVal value As String)
            Cells(fieldID) = value
        End Sub

        ''' <summary>
        ''' One value an hour from startDate to endDate: the minutes of the task's planned work in
        ''' that hour, or "" where it plans none. The work follows Project's standard calendar
        ''' (Monday to Friday, 8 to 12 and 13 to 17), spread evenly over the task's Duration: Work
        ''' / Duration × 60 minutes in each working hour from the task's Start until its Work is
        ''' used, e.g. 30 for a resource at 50%.
        ''' </summary>
        Public Function TimeScaleData(ByVal startDate As Object, ByVal endDate As Object, ByVal type As PjTaskTimescaledData, ByVal timescaleUnit As PjTimescaleUnit) As TimeScaleValues
            Dim values As New TimeScaleValues
            Dim firstHour As Date = HourOf(CDate(startDate))
            Dim workStart As Date = HourOf(Start)
            Dim workLeft As Double = Work
            Dim perHour As Double = If(Duration > 0, Work / Duration * 60, 60)
            Dim hour As Date = If(firstHour < workStart, firstHour, workStart)
            Do While hour < CDate(endDate)
                Dim minutes As Object = ""
                If hour >= workStart AndAlso workLeft > 0 AndAlso IsWorkingHour(hour) Then
                    minutes = Math.Min(perHour, workLeft)
                    workLeft = workLeft - minutes
                End If
                If hour >= firstHour Then values.Add(New TimeScaleValue(minutes))
                hour = hour.AddHours(1)
            Loop
            Return values
        End Function

        Private Shared Function HourOf(ByVal moment As Date) As Date
            Return moment.Date.AddHours(moment.Hour)
        End Function

        Private Shared Function IsWorkingHour(ByVal hour As Date) As Boolean
            Return hour.DayOfWeek <> DayOfWeek.Saturday AndAlso hour.DayOfWeek <> DayOfWeek.Sunday _
                AndAlso (hour.Hour >= 8 AndAlso hour.Hour < 12 OrElse hour.Hour >= 13 AndAlso hour.Hour < 17)
        End Function
    End Class

End Namespace
