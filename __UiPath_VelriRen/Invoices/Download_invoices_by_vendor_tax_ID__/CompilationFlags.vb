' Enforces strict, explicit typing and defines one constant Boolean switch, set True.
Option Strict On
Option Explicit On
Option Infer Off

Public Module CompilationFlags
Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
