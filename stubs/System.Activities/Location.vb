' Stand-in for the System.Activities workflow runtime: a value that can be read and written.
Namespace System.Activities

    Public MustInherit Class Location

        Public MustOverride Property Value As Object

    End Class

    ''' <summary>
    ''' Holds a value of type T, or reads and writes it through a getter and a setter.
    ''' </summary>
    Public Class Location(Of T)
        Inherits Location

        Private ReadOnly getter As Func(Of T)
        Private ReadOnly setter As Action(Of T)
        Private stored As T

        Public Sub New()
            getter = Function() stored
            setter = Sub(value) stored = value
        End Sub

        Friend Sub New(getter As Func(Of T), setter As Action(Of T))
            Me.getter = getter
            Me.setter = setter
        End Sub

        Public Overrides Property Value As Object
            Get
                Return getter()
            End Get
            Set(value As Object)
                setter(CType(value, T))
            End Set
        End Property

    End Class

End Namespace
