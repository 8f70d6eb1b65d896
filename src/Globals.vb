''' <summary>
''' Keeps one add-in instance in a shared field so any code in the project can reach it through
''' Globals.ThisAddIn, and the private constructor stops anyone from creating a Globals object.
''' </summary>
<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Tools.Office.ProgrammingModel.dll", "9.0.0.0")> _
Friend NotInheritable Class Globals

    Private Shared _ThisAddIn As Global.ProjectReportCard.ThisAddIn

    Private Sub New()
    End Sub

    Friend Shared Property ThisAddIn() As Global.ProjectReportCard.ThisAddIn
        Get
            Return _ThisAddIn
        End Get
        Set(ByVal value As Global.ProjectReportCard.ThisAddIn)
            ' Only the first non-Nothing assignment is kept and any later set throws
            ' NotSupportedException, while assigning Nothing first leaves the field open for a
            ' later value.
            If (_ThisAddIn Is Nothing) Then
                _ThisAddIn = value
            Else
                Throw New System.NotSupportedException()
            End If
        End Set
    End Property

End Class
