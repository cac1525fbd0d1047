' Declares one public Boolean constant, fixed at True when compiled.
Namespace __UiPath_VelriRen.User_Options.Reset_test_data__
Public Module CompilationFlags

    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
End Namespace
