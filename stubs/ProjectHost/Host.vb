' The host program, a stand-in for Microsoft Project that plays its part for the add-in and no more.
' It opens a project file, loads the add-in, drives the add-in's life cycle, and shows a small main
' window in Project's stead, with each visible command bar as a tool strip. When that window closes,
' it shuts the add-in down and saves the project back to its file.
'
' Usage: mono ProjectHost.exe PROJECT-FILE ADD-IN-ASSEMBLY
Imports MSProject = Microsoft.Office.Interop.MSProject
Imports Microsoft.VisualStudio.Tools.Office
Imports Microsoft.VisualStudio.Tools.Applications.Runtime

Namespace ProjectHost

    Public Class Host

        Public ReadOnly Property Application() As New MSProject.Application
        Public ReadOnly Property Window() As Form

        <STAThread()> _
        Public Shared Sub Main(ByVal args As String())
            Dim host As New Host()
            host.Start(args(0), args(1))
            System.Windows.Forms.Application.Run(host.Window)
        End Sub

        ''' <summary>
        ''' Opens the project, loads the add-in and builds the main window. Each start loads its
        ''' own copy of the add-in assembly, as Project gives each add-in a domain of its own.
        ''' </summary>
        Public Sub Start(ByVal projectFile As String, ByVal addInAssembly As String)
            Application.FileOpen(projectFile)
            Dim addInTypes As Type() = Reflection.Assembly.Load(File.ReadAllBytes(addInAssembly)).GetTypes()
            Dim entryType As Type = addInTypes.First(Function(type) type.IsDefined(GetType(StartupObjectAttribute), False) AndAlso GetType(IOfficeEntryPoint).IsAssignableFrom(type))
            Dim addIn As IOfficeEntryPoint = CType(Activator.CreateInstance(entryType), IOfficeEntryPoint)
            Dim services As New ComponentModel.Design.ServiceContainer()
            services.AddService(GetType(MSProject.Application), Application)
            addIn.Initialize(services)
            addIn.InitializeDataBindings()
            addIn.FinishInitialization()

            _Window = New Form With {.Text = Application.ActiveProject.Name, .Width = 480, .Height = 160}
            For Each bar As Microsoft.Office.Core.CommandBar In Application.CommandBars.Where(Function(b) b.Visible)
                Dim strip As New ToolStrip With {.Name = bar.Name}
                For Each button As Microsoft.Office.Core.CommandBarButton In bar.Controls
                    Dim control As Microsoft.Office.Core.CommandBarButton = button
                    strip.Items.Add(button.Caption, Nothing, Sub() control.Execute())
                Next
                Window.Controls.Add(strip)
            Next
            AddHandler Window.FormClosed, Sub()
                                              addIn.OnShutdown()
                                              Application.FileSave()
                                          End Sub
        End Sub

    End Class

End Namespace
