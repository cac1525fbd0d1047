Option Strict Off

Namespace __UiPath_VelriRen.General.Check_browser_exists__

''' <summary>
''' These flags are used to enable different coding patterns at activity level.
''' </summary>
Public Module CompilationFlags
    ''' <summary>
        ''' Relevant when generating UiPath compliant code.
    ''' Set to True the CurrentDirectory will be wrapped with CurrentDirectoryWrapper so backward compatibility in
        ''' version 1 will be assured. It is used to avoid having the behavior of CurrentDirectory propery changed between
    ''' Net Framework and Net Core.
    ''' Set to False to restore the standard behaviour of VB.Net CurrentDirectory
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True 
End Module
End Namespace
