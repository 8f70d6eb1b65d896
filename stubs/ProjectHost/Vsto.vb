' Stand-in for the VSTO add-in runtime, which can't be had here: the base class of an application
' add-in, the entry point through which the host drives it, and the attribute that marks it. Only
' what the add-in calls, written from its calls.

Namespace Microsoft.VisualStudio.Tools.Office

    ''' <summary>
    ''' The life cycle that the host drives, in this order: Initialize with the host's services,
    ''' InitializeDataBindings, FinishInitialization, and OnShutdown when the host closes.
    ''' </summary>
    Public Interface IOfficeEntryPoint
        Sub Initialize(ByVal hostContext As IServiceProvider)
        Sub InitializeDataBindings()
        Sub FinishInitialization()
        Sub OnShutdown()
    End Interface

End Namespace

Namespace Microsoft.VisualStudio.Tools.Applications.Runtime

    ''' <summary>
    ''' Marks the class that the host creates when it loads the add-in.
    ''' </summary>
    <AttributeUsage(AttributeTargets.Class)> _
    Public NotInheritable Class StartupObjectAttribute
        Inherits Attribute

        Public Sub New(ByVal index As Integer)
        End Sub
    End Class

End Namespace

Namespace Microsoft.Office.Tools

    ''' <summary>
    ''' The cached data of a document add-in. An application add-in has none.
    ''' </summary>
    Public Interface ICachedDataHost
        ReadOnly Property IsCacheInitialized() As Boolean
        Sub FillCachedData(ByVal component As Object)
        Sub StartCaching(ByVal component As Object, ByVal memberName As String)
        Sub StopCaching(ByVal component As Object, ByVal memberName As String)
        Function IsCached(ByVal component As Object, ByVal memberName As String) As Boolean
        Function NeedsFill(ByVal component As Object, ByVal memberName As String) As Boolean
    End Interface

    ''' <summary>
    ''' The base of an application add-in. The host drives it through IOfficeEntryPoint, and it
    ''' hands each step on to the Overridable members of the add-in.
    ''' </summary>
    Public MustInherit Class AddIn
        Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint

        Private hostContext As IServiceProvider

        Public Event Startup As EventHandler
        Public Event Shutdown As EventHandler

        Protected Sub New(ByVal primaryCookie As String, ByVal identifier As String)
        End Sub

        ''' <summary>
        ''' Nothing, because an application add-in has no cached data.
        ''' </summary>
        Protected ReadOnly Property DataHost() As ICachedDataHost
            Get
                Return Nothing
            End Get
        End Property

        Protected Overridable Sub Initialize()
        End Sub

        Protected Overridable Sub InitializeDataBindings()
        End Sub

        Protected Overridable Sub FinishInitialization()
        End Sub

        Protected Sub BeginInit()
        End Sub

        Protected Sub EndInit()
        End Sub

        ''' <summary>
        ''' Answers with the host's object of the given type.
        ''' </summary>
        Protected Function GetHostItem(Of T)(ByVal type As Type, ByVal name As String) As T
            Return CType(hostContext.GetService(type), T)
        End Function

        Protected Sub OnStartup()
            RaiseEvent Startup(Me, EventArgs.Empty)
        End Sub

        Private Sub EntryInitialize(ByVal hostContext As IServiceProvider) Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint.Initialize
            Me.hostContext = hostContext
            Initialize()
        End Sub

        Private Sub EntryInitializeDataBindings() Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint.InitializeDataBindings
            InitializeDataBindings()
        End Sub

        Private Sub EntryFinishInitialization() Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint.FinishInitialization
            FinishInitialization()
        End Sub

        Private Sub EntryOnShutdown() Implements Microsoft.VisualStudio.Tools.Office.IOfficeEntryPoint.OnShutdown
            RaiseEvent Shutdown(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
