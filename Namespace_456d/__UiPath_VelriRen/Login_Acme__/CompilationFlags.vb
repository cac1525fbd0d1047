' Holds one compile-time Boolean switch, fixed on, for other code.
Option Strict On
Option Explicit On
Namespace __UiPath_VelriRen.Login_Acme__
Public Module CompilationFlags
''' <summary>
''' Constants compile into callers, so changing this requires rebuilding them.
''' </summary>
Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
