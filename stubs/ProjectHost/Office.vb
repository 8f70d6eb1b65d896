' Stand-in for Office's command bars (Microsoft.Office.Core), which can't be had here. Only what the
' add-in and the host program call, written from their calls.

Namespace Microsoft.Office.Core

    Public Enum MsoBarPosition
        msoBarTop = 1
    End Enum

    Public Enum MsoControlType
        msoControlButton = 1
    End Enum

    ''' <summary>
    ''' The host's command bars, in the order they were added.
    ''' </summary>
    Public Class CommandBars
        Inherits List(Of CommandBar)

        ''' <summary>
        ''' The bar with this name. Throws ArgumentException when no bar has it.
        ''' </summary>
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As CommandBar
            Get
                For Each bar As CommandBar In Me
                    If bar.Name = name Then Return bar
                Next
                Throw New ArgumentException("No command bar is named " & name & ".")
            End Get
        End Property

        Public Overloads Function Add(ByVal name As String, ByVal position As MsoBarPosition, ByVal menuBar As Boolean, ByVal temporary As Boolean) As CommandBar
            Dim bar As New CommandBar(name, Me)
            Add(bar)
            Return bar
        End Function
    End Class

    Public Class CommandBar

        Private ReadOnly owner As CommandBars

        Friend Sub New(ByVal name As String, ByVal owner As CommandBars)
            Me.Name = name
            Me.owner = owner
        End Sub

        Public ReadOnly Property Name() As String
        Public Property Visible() As Boolean
        Public ReadOnly Property Controls() As New CommandBarControls

        ''' <summary>
        ''' Removes the bar from the host's command bars.
        ''' </summary>
        Public Sub Delete()
            owner.Remove(Me)
        End Sub
    End Class

    Public Class CommandBarControls
        Inherits List(Of CommandBarButton)

        Public Overloads Function Add(ByVal type As MsoControlType) As CommandBarButton
            Dim button As New CommandBarButton
            Add(button)
            Return button
        End Function
    End Class

    Public Class CommandBarButton

        Public Event Click(ByVal Ctrl As CommandBarButton, ByRef CancelDefault As Boolean)

        Public Property Caption() As String

        ''' <summary>
        ''' Does what a click on the button does: raises Click.
        ''' </summary>
        Public Sub Execute()
            Dim cancelDefault As Boolean = False
            RaiseEvent Click(Me, cancelDefault)
        End Sub
    End Class

End Namespace
