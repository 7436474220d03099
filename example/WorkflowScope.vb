''' <summary>
''' The variables and arguments in scope of one running activity, as the workflow runtime keeps
''' them: their references in the order they were declared, their locations, and the activity
''' context through which the compiled expressions are evaluated.
''' </summary>
Public Class WorkflowScope

    Private ReadOnly root As ICompiledExpressionRoot
    Private ReadOnly references As List(Of LocationReference)
    Private ReadOnly locations As Dictionary(Of LocationReference, Location)
    Private ReadOnly context As System.Activities.ActivityContext

    Public Sub New(root As ICompiledExpressionRoot)
        Me.New(root, New List(Of LocationReference), New Dictionary(Of LocationReference, Location))
    End Sub

    Private Sub New(root As ICompiledExpressionRoot, references As List(Of LocationReference), locations As Dictionary(Of LocationReference, Location))
        Me.root = root
        Me.references = references
        Me.locations = locations
        context = New System.Activities.ActivityContext(locations)
    End Sub

    ''' <summary>
    ''' A scope inside this one, with this scope's variables, the ones it declares itself, and an
    ''' activity context of its own.
    ''' </summary>
    Public Function Nested() As WorkflowScope
        Return New WorkflowScope(root, New List(Of LocationReference)(references), New Dictionary(Of LocationReference, Location)(locations))
    End Function

    Public Function DeclareVariable(Of T)(name As String) As Location(Of T)
        Dim reference As New LocationReference(name, GetType(T))
        Dim location As New Location(Of T)
        references.Add(reference)
        locations.Add(reference, location)
        Return location
    End Function

    Public Function Evaluate(Of T)(expressionText As String) As T
        Return CType(root.InvokeExpression(Find(GetType(T), expressionText, False), references, context), T)
    End Function

    Public Sub Assign(Of T)(expressionText As String, value As T)
        DirectCast(root.InvokeExpression(Find(GetType(T), expressionText, True), references, context), Location).Value = value
    End Sub

    Private Function Find(type As Type, expressionText As String, isReference As Boolean) As Integer
        Dim expressionId As Integer
        If Not root.CanExecuteExpression(type, expressionText, isReference, references, expressionId) Then
            Throw New InvalidOperationException($"No compiled expression for {expressionText}")
        End If
        Return expressionId
    End Function

End Class
