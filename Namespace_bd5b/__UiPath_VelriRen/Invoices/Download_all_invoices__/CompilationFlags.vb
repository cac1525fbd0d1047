' Declares one public Boolean constant, fixed at True, for shared compile-time use.
Option Strict Off
Option Explicit On

Namespace __UiPath_VelriRen.Invoices.Download_all_invoices__
Public Module CompilationFlags
    ''' <summary>
    ''' Being Const, its value is compiled into callers, so changes need a rebuild.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
