' Serves as the entry point of a Microsoft Project add-in that places a one-button toolbar in
' Project and opens the report-card form from it. Initialize gets the host's Application object
' and registers this instance in Globals before the remaining setup steps. FinishInitialization
' then calls OnStartup, which raises Startup. The Startup handler builds the toolbar and then adds
' the button, so addToolBar must run before addButton because both use the commandBar field. Each
' click creates and shows a new ReportCardForm, and Shutdown deletes the toolbar by name.
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports Microsoft.Office.Core
Imports Microsoft.Office.Tools
Imports System.Windows.Forms


<Microsoft.VisualStudio.Tools.Applications.Runtime.StartupObjectAttribute(0), _
 Global.System.Security.Permissions.PermissionSetAttribute(Global.System.Security.Permissions.SecurityAction.Demand, Name:="FullTrust")> _
Partial Public NotInheritable Class ThisAddIn
    Inherits Microsoft.Office.Tools.AddIn
    Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint

    ''' <summary>
    ''' This holds the host's Project application object, which Initialize fills in. The Startup and
    ''' Shutdown handlers read it, so it must be set before they run.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Friend WithEvents Application As MSProject.Application

    ''' <summary>
    ''' This is the toolbar that addToolBar builds and addButton fills, kept in a field so the
    ''' second call can use the bar the first one left.
    ''' </summary>
    Dim commandBar As CommandBar
    ''' <summary>
    ''' Keeping the button in a field instead of a local keeps the reference alive as long as the
    ''' add-in, and the Click subscription depends on that.
    ''' </summary>
    Dim firstButton As CommandBarButton

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Public Sub New()
        MyBase.New("AddIn", "ThisAddIn")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Protected Overrides Sub Initialize()
        MyBase.Initialize()
        Me.Application = Me.GetHostItem(Of MSProject.Application)(GetType(MSProject.Application), "Application")
        ' The Globals setter throws on a second non-Nothing assignment, so Initialize can succeed
        ' only once for the life of that shared field.
        Globals.ThisAddIn = Me
        ' Visual styles are switched on before any form such as ReportCardForm is created, so its
        ' controls use themed drawing.
        Global.System.Windows.Forms.Application.EnableVisualStyles()
        Me.InitializeCachedData()
        ' InitializeControls, InitializeComponents and InitializeData have empty bodies in this
        ' class, so at this point only the cached-data step does any work.
        Me.InitializeControls()
        Me.InitializeComponents()
        Me.InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub FinishInitialization()
        ' OnStartup raises Startup, which runs ThisAddIn_Startup and builds the toolbar only after
        ' Initialize has set Application.
        Me.OnStartup()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Protected Overrides Sub InitializeDataBindings()
        ' BindToData is bracketed by BeginInit and EndInit so that binding runs inside one
        ' initialization batch. BindToData has an empty body here.
        Me.BeginInitialization()
        Me.BindToData()
        Me.EndInitialization()
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitializeCachedData()
        ' With no DataHost there is no cache, so the method returns at once. When a DataHost
        ' exists, cached members are filled only if its cache is already initialized.
        If (Me.DataHost Is Nothing) Then
            Return
        End If
        If Me.DataHost.IsCacheInitialized Then
            Me.DataHost.FillCachedData(Me)
        End If
    End Sub

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeData()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Private Sub BindToData()
    End Sub

    ''' <summary>
    ''' StartCaching, StopCaching, IsCached and NeedsFill all forward to DataHost with this instance
    ''' and the member name. Unlike InitializeCachedData, they require DataHost to be non-Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Sub StartCaching(ByVal MemberName As String)
        Me.DataHost.StartCaching(Me, MemberName)
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Private Sub StopCaching(ByVal MemberName As String)
        Me.DataHost.StopCaching(Me, MemberName)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Function IsCached(ByVal MemberName As String) As Boolean
        Return Me.DataHost.IsCached(Me, MemberName)
    End Function

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub BeginInitialization()
        Me.BeginInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Private Sub EndInitialization()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
    Private Sub InitializeControls()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
    Private Sub InitializeComponents()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function NeedsFill(ByVal MemberName As String) As Boolean
        Return Me.DataHost.NeedsFill(Me, MemberName)
    End Function

    ''' <summary>
    ''' The same name goes to both calls: addToolBar uses it as the bar's name and addButton as the
    ''' button caption. ThisAddIn_Shutdown deletes the bar by the same literal, so all three must
    ''' stay equal.
    ''' </summary>
    Private Sub ThisAddIn_Startup(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Startup
        Call addToolBar("Project Reportcard")
        Call addButton("Project Reportcard")
    End Sub

    Private Sub ThisAddIn_Shutdown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shutdown
        ' The bar is looked up by name rather than through the commandBar field, and it is removed
        ' so that it does not stay in Project after the add-in unloads.
        Application.CommandBars("Project Reportcard").Delete()
    End Sub

    Private Sub addToolBar(ByVal barName As String)

        ' An ArgumentException from the lookup is ignored, and commandBar then keeps its previous
        ' value, which is Nothing on first use.
        Try
            commandBar = Application.CommandBars(barName)
        Catch ex As ArgumentException
        End Try

        ' A bar that already exists is deleted so it can be rebuilt holding only the single button
        ' that addButton adds.
        If (commandBar IsNot Nothing) Then
            Application.CommandBars(barName).Delete()
        End If

        ' The arguments dock the bar at the top, mark it as not a menu bar and make it not
        ' temporary. Because it is not temporary it would outlive the session, which is why
        ' Shutdown deletes it.
        Application.CommandBars.Add(barName, MsoBarPosition.msoBarTop, False, False)
        ' The bar is read again by name rather than taken from the return value of Add. commandBar
        ' must be set here because addButton uses it without a check.
        commandBar = Application.CommandBars(barName)

    End Sub

    ''' <summary>
    ''' Adds a button captioned with the bar name to the bar that addToolBar left in commandBar,
    ''' hands its Click to Button1Click and shows the bar.
    ''' </summary>
    Private Sub addButton(ByVal barName As String)

        ' This line needs addToolBar to have set commandBar first, and the call order in
        ' ThisAddIn_Startup ensures that.
        firstButton = commandBar.Controls.Add(MsoControlType.msoControlButton)
        firstButton.Caption = barName
        AddHandler firstButton.Click, AddressOf Button1Click
        commandBar.Visible = True

    End Sub
    
    ''' <summary>
    ''' The signature matches the CommandBarButton Click event, which passes the button and a ByRef
    ''' Cancel flag. Cancel is left unchanged.
    ''' </summary>
    Private Sub Button1Click(ByVal ctrl As CommandBarButton, ByRef Cancel As Boolean)

        ' Each click creates a new form, so repeated clicks open several independent windows. Show
        ' is modeless, so Project stays usable while a form is open.
        Dim form As New ReportCardForm()

        form.Show()
    End Sub

End Class
