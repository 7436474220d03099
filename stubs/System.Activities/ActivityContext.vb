' Stand-in for the System.Activities workflow runtime: where a running workflow keeps the
' locations of the variables and arguments in scope, and that context's compiled data contexts.
Namespace System.Activities

    Public Class ActivityContext

        Private ReadOnly locations As IDictionary(Of LocationReference, Location)

        Friend CompiledDataContexts As XamlIntegration.CompiledDataContext()

        Public Sub New(locations As IDictionary(Of LocationReference, Location))
            Me.locations = locations
        End Sub

        Public Function GetLocation(locationReference As LocationReference) As Location
            Return locations(locationReference)
        End Function

    End Class

End Namespace
