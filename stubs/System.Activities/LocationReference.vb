' Stand-in for the System.Activities workflow runtime: a variable's or argument's name and type.
Namespace System.Activities

    Public Class LocationReference

        Public Sub New(name As String, type As Type)
            Me.Name = name
            Me.Type = type
        End Sub

        Public ReadOnly Property Name As String

        Public ReadOnly Property Type As Type

    End Class

End Namespace
