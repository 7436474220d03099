' Stand-in for the System.Activities workflow runtime: the base of a compiled expression's data
' context, which reads and writes the workflow's variables by their position in scope.
Namespace System.Activities.XamlIntegration

    Public MustInherit Class CompiledDataContext

        Private ReadOnly locations As IList(Of Location)

        ''' <summary>
        ''' Resolves the location of each reference through the activity context.
        ''' </summary>
        Protected Sub New(locationReferences As IList(Of LocationReference), activityContext As ActivityContext)
            locations = locationReferences.Select(Function(reference) activityContext.GetLocation(reference)).ToList()
        End Sub

        Protected Sub New(locations As IList(Of Location))
            Me.locations = locations
        End Sub

        ''' <summary>
        ''' Holds no locations: a context made this way only builds expression trees.
        ''' </summary>
        Protected Sub New(locationReferences As IList(Of LocationReference))
        End Sub

        Protected Shared Function GetDataContextActivities(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return compiledRoot
        End Function

        ''' <summary>
        ''' The array that the activity context keeps, made with the given length on the first call.
        ''' </summary>
        Protected Shared Function GetCompiledDataContextCache(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            If activityContext.CompiledDataContexts Is Nothing Then
                activityContext.CompiledDataContexts = New CompiledDataContext(compiledDataContextCount - 1) {}
            End If
            Return activityContext.CompiledDataContexts
        End Function

        Protected Function GetVariableValue(index As Integer) As Object
            Return locations(index).Value
        End Function

        Protected Sub SetVariableValue(index As Integer, value As Object)
            locations(index).Value = value
        End Sub

        ''' <summary>
        ''' No context here keeps copies of value-type variables, so there is nothing to refresh.
        ''' </summary>
        Protected Overridable Sub GetValueTypeValues()
        End Sub

        Protected Overridable Sub SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' The runtime's rewrite of the tree is not rebuilt: the tree is returned as it is.
        ''' </summary>
        Protected Function RewriteExpressionTree(originalExpression As Expression) As Expression
            Return originalExpression
        End Function

        Public Function GetLocation(Of T)(getter As Func(Of T), setter As Action(Of T), expressionId As Integer, compiledRootActivity As Activity, activityContext As ActivityContext) As Location(Of T)
            Return GetLocation(getter, setter)
        End Function

        Public Function GetLocation(Of T)(getter As Func(Of T), setter As Action(Of T)) As Location(Of T)
            Return New Location(Of T)(getter, setter)
        End Function

    End Class

End Namespace
