' Exposes one Boolean constant; as a Const, its value is fixed at compile time and copied into the
' code that reads it.
Namespace __REFProject.Framework.InitAllSettings__

    Module CompilationFlags
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module

End Namespace
