' Holds one compile-time Boolean flag constant for the tests namespace.
Namespace __UiPath_VelriRen.Tests.Test__
    Public Module CompilationFlags
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module
End Namespace
