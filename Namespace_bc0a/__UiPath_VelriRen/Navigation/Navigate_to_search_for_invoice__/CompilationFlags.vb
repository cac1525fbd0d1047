' Holds one public Boolean constant, fixed at True, for other code to read.
Imports System.Activities.Expressions
Imports System.Activities

Namespace __UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice__
Public Module CompilationFlags
    ''' <summary>
    ''' Being a Const, its value is compiled into each place that references it.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
