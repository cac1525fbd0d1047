' Holds one public Boolean constant, fixed at True at compile time.
Option Strict On
Option Explicit On

Namespace __UiPath_VelriRen.Navigation.Navigate_to_reset_test_data__
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module

End Namespace
