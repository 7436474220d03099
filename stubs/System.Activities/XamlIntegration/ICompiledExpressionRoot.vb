' Stand-in for the System.Activities workflow runtime: what a workflow's compiled expressions
' give the runtime, which finds each expression by its text and evaluates it.
Namespace System.Activities.XamlIntegration

    Public Interface ICompiledExpressionRoot

        Function GetLanguage() As String

        Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean

        Function InvokeExpression(expressionId As Integer, locations As IList(Of LocationReference), activityContext As ActivityContext) As Object

        Function InvokeExpression(expressionId As Integer, locations As IList(Of Location)) As Object

        Function GetRequiredLocations(expressionId As Integer) As IList(Of String)

        Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As Expression

    End Interface

End Namespace
