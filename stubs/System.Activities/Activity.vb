' Stand-in for the System.Activities workflow runtime: the root activity of a workflow, handed to
' the compiled expression root so that its data contexts can be looked up.
Namespace System.Activities

    Public Class Activity
    End Class

End Namespace
