' Evaluates the compiled Visual Basic expressions of one workflow by numeric id.
' CanExecuteExpression matches an expression text, a reference flag and the tail of the location
' list to an id, and the two InvokeExpression overloads, GetRequiredLocations and
' GetExpressionTreeForExpression then dispatch on that same id. The nested contexts form a
' writable chain and a ForReadOnly chain, and each level reads its variables at fixed positions
' past an offset taken from the list count. CanExecuteExpression has to run first, because its
' Validate calls record the shared counts that the constructors subtract. Contexts built with an
' activity context are cached per scope in a five-slot array.
Option Strict On
Option Explicit On
Option Infer Off

''' <summary>
''' Compiled expressions for the navigation workflow. CanExecuteExpression maps each expression text
''' and location layout to an id. The other members evaluate that id, build its tree or list the
''' variables it needs. The nested classes map workflow variables to positions at the end of the
''' location list.
''' </summary>
Public Class Navigate_to_home_page_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot



    ''' <summary>
    ''' Takes the activity whose compiled expressions these are. Construction does no lookup work.
    ''' dataContextActivities stays Nothing, and no data context is built until InvokeExpression
    ''' first needs one, so creating the object is cheap and has no effect on any workflow state.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)

        MyBase.New

        ' CObj forces a reference comparison. A missing root is rejected here because every later
        ' lookup passes it along.
        If (CObj(rootActivity) Is Nothing) Then

            ' Thrown before any field is written, so a missing argument never leaves a half-built
            ' instance behind.
            Throw New System.ArgumentNullException("rootActivity")

        End If

        ' Kept for the life of the instance. InvokeExpression passes it to each cache lookup, to
        ' the data-context lookup and, in the assignable branches of the context overload, to
        ' GetLocation as well.
        Me.rootActivity = rootActivity

    End Sub

    ''' <summary>
    ''' The three attributes mark the member as produced by a code generator and hide it from
    ''' designer property grids and from IntelliSense. They change nothing about what the method
    ''' returns or when it can be called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage

        ' Tells the runtime that the expression texts matched in CanExecuteExpression are Visual
        ' Basic.
        Return "VB"

    End Function

    ''' <summary>
    ''' Runs the expression that CanExecuteExpression chose. Each branch fetches the cache array for
    ''' the current scope and builds its context class in that class's fixed slot if the slot is
    ''' empty. It then casts the slot back and either returns the ValueType_ getter's result or, for
    ''' an assignable id, a Location that wraps both the getter and the setter. The locations passed
    ''' here must have the layout that Validate accepted for the id, because the constructor derives
    ''' the offset from the count alone and does not check names again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' GetDataContextActivitiesHelper is declared only on the two level-0 classes, and here it
        ' is reached through TypedDataContext0_ForReadOnly. It forwards straight to
        ' CompiledDataContext.GetDataContextActivities, so which of the two classes is named makes
        ' no difference to the result that is stored.
        If (Me.dataContextActivities Is Nothing) Then

            ' Looked up once per instance and kept for all later calls. The lookup depends only on
            ' rootActivity and forImplementation, which do not change after construction.
            Me.dataContextActivities = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)

        End If

        ' Slot 0 is shared by ids 0, 1, 3, 4, 6, 12 and 13, so within one scope these expressions
        ' reuse a single TypedDataContext2_ForReadOnly instance. Slot 1 serves ids 2, 5 and 14,
        ' slot 2 serves ids 7 to 11, slot 3 serves id 15 and slot 4 serves id 16.
        If (expressionId = 0) Then

            ' The cache has 5 slots, one for each context class built here: 0 for
            ' TypedDataContext2_ForReadOnly, 1 for TypedDataContext2, 2 for
            ' TypedDataContext3_ForReadOnly, 3 for TypedDataContext4_ForReadOnly and 4 for
            ' TypedDataContext4. A slot must only ever hold its own type, or the CType below
            ' throws InvalidCastException. A new context type needs a new slot and a larger count
            ' in every call.
            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

            ' The context is built once per slot and reused by later expressions in the same
            ' scope. Passing True makes its constructor compute the offset from the count that
            ' Validate recorded.
            If (cachedCompiledDataContext(0) Is Nothing) Then

                ' With 5 references in the list, the constructor subtracts the recorded count of 3
                ' and stores offset 2. TimeoutDesired is then read at index 2, Browser at 3 and
                ' ____currentDirectory____ at 4. The constructor pushes the same offset down to
                ' both levels below through SetLocationsOffset.
                cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

            End If

            ' The slot is typed as the base CompiledDataContext, so CType narrows it back to the
            ' class whose getters this branch calls. The cast holds because, in this method, slot
            ' 0 is filled only with this class.
            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

            ' Returns the value itself. Ids 2, 5, 14 and 16 return a Location instead, so the
            ' workflow can assign through it.
            Return dataContext.ValueType___Expr0Get

        Else

            ' Id 1 shares slot 0 with id 0. When both run in one scope, the second call finds the
            ' context already built and skips the constructor.
            If (expressionId = 1) Then

                Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                ' A slot that is already filled is reused as it is. Its offset stays the one
                ' computed when it was first built, even if a later call in the same scope passes
                ' a list of a different length.
                If (cachedCompiledDataContext(0) Is Nothing) Then

                    cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                End If

                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                ' The result is the full path of the folder that holds the assembly file of the
                ' named type. It comes back as a String inside the Object return value.
                Return dataContext.ValueType___Expr1Get

            Else

                ' Id 2 is the assignable use of System.Environment.CurrentDirectory, so it needs
                ' the writable TypedDataContext2 rather than a read-only class.
                If (expressionId = 2) Then

                    ' Every level's cache helper forwards the same arguments to the same base
                    ' method. The class named here therefore does not change which array comes
                    ' back for this scope, and slot 1 sits in the same array as slot 0.
                    Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                    If (cachedCompiledDataContext(1) Is Nothing) Then

                        ' In this method, slot 1 is filled only with TypedDataContext2, so the
                        ' cast below holds for ids 2, 5 and 14 alike.
                        cachedCompiledDataContext(1) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, activityContext, true)

                    End If

                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2)

                    ' GetLocation wraps the getter and the setter, so an assignment made by the
                    ' workflow runs ValueType___Expr2Set. The id, root and context are passed
                    ' along to the base class.
                    Return dataContext.GetLocation(Function() dataContext.ValueType___Expr2Get, Sub(assignedValue As String) dataContext.ValueType___Expr2Set(assignedValue), expressionId, Me.rootActivity, activityContext)

                Else

                    ' Id 3 returns fixed text, yet it still builds or reuses the slot-0 context.
                    ' The TimeoutDesired copy step therefore runs for it as it does for the ids
                    ' that read variables.
                    If (expressionId = 3) Then

                        Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                        If (cachedCompiledDataContext(0) Is Nothing) Then

                            cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                        End If

                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                        Return dataContext.ValueType___Expr3Get

                    Else

                        ' Id 4 reads Browser for a read-only use. Id 5 below is the same text used
                        ' as an assignment target.
                        If (expressionId = 4) Then

                            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                            If (cachedCompiledDataContext(0) Is Nothing) Then

                                cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                            End If

                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                            ' The getter reads the location at offset+1 on every call. Two
                            ' evaluations in one scope can therefore return different elements if
                            ' Browser was assigned in between.
                            Return dataContext.ValueType___Expr4Get

                        Else

                            ' Id 5 pairs the Browser getter with its setter. It takes slot 1, so
                            ' it shares a context with ids 2 and 14.
                            If (expressionId = 5) Then

                                Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                If (cachedCompiledDataContext(1) Is Nothing) Then

                                    cachedCompiledDataContext(1) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, activityContext, true)

                                End If

                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2)

                                ' The setter writes Browser back through the location at offset+1.
                                Return dataContext.GetLocation(Function() dataContext.ValueType___Expr5Get, Sub(assignedValue As UiPath.Core.UiElement) dataContext.ValueType___Expr5Set(assignedValue), expressionId, Me.rootActivity, activityContext)

                            Else

                                ' Id 6 converts TimeoutDesired to Double in the three-variable
                                ' scope. Ids 7 and 8 carry the same text for the four-variable
                                ' scope.
                                If (expressionId = 6) Then

                                    Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                    If (cachedCompiledDataContext(0) Is Nothing) Then

                                        cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                                    End If

                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                                    ' The Double is boxed into the Object return value. With
                                    ' TimeoutDesired at 60, the caller receives 60.0.
                                    Return dataContext.ValueType___Expr6Get

                                Else

                                    ' Ids 7 to 11 use TypedDataContext3_ForReadOnly, whose layout
                                    ' adds WSSessionData as a fourth variable, and all of them
                                    ' share slot 2.
                                    If (expressionId = 7) Then

                                        Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                        If (cachedCompiledDataContext(2) Is Nothing) Then

                                            ' Here the constructor subtracts 4. With exactly 4
                                            ' references the offset is 0, so TimeoutDesired is
                                            ' index 0 and WSSessionData is index 3.
                                            cachedCompiledDataContext(2) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)

                                        End If

                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly)

                                        Return dataContext.ValueType___Expr7Get

                                    Else

                                        ' Id 8 names the same class and slot as id 7, so it reads
                                        ' TimeoutDesired from the same cached context.
                                        If (expressionId = 8) Then

                                            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                            If (cachedCompiledDataContext(2) Is Nothing) Then

                                                cachedCompiledDataContext(2) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)

                                            End If

                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly)

                                            Return dataContext.ValueType___Expr8Get

                                        Else

                                            ' Ids 9 and 10 return fixed text. They read no
                                            ' variable but still build or reuse the slot-2
                                            ' context.
                                            If (expressionId = 9) Then

                                                Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                If (cachedCompiledDataContext(2) Is Nothing) Then

                                                    cachedCompiledDataContext(2) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)

                                                End If

                                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly)

                                                Return dataContext.ValueType___Expr9Get

                                            Else

                                                If (expressionId = 10) Then

                                                    Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                    If (cachedCompiledDataContext(2) Is Nothing) Then

                                                        cachedCompiledDataContext(2) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)

                                                    End If

                                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly)

                                                    Return dataContext.ValueType___Expr10Get

                                                Else

                                                    ' Id 11 returns a new Exception object from
                                                    ' __Expr11Get. This method only hands the object
                                                    ' back, and nothing here throws it.
                                                    If (expressionId = 11) Then

                                                        Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                        If (cachedCompiledDataContext(2) Is Nothing) Then

                                                            cachedCompiledDataContext(2) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)

                                                        End If

                                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = CType(cachedCompiledDataContext(2), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly)

                                                        Return dataContext.ValueType___Expr11Get

                                                    Else

                                                        ' Id 12 returns fixed text from the slot-0 context,
                                                        ' as id 3 does.
                                                        If (expressionId = 12) Then

                                                            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                            If (cachedCompiledDataContext(0) Is Nothing) Then

                                                                cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                                                            End If

                                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                                                            Return dataContext.ValueType___Expr12Get

                                                        Else

                                                            ' Id 13 reads the workflow variable
                                                            ' ____currentDirectory____ at offset+2. It does not
                                                            ' consult the process working directory.
                                                            If (expressionId = 13) Then

                                                                Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                                If (cachedCompiledDataContext(0) Is Nothing) Then

                                                                    cachedCompiledDataContext(0) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)

                                                                End If

                                                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = CType(cachedCompiledDataContext(0), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)

                                                                ' Returns whatever String the variable holds. That
                                                                ' is Nothing if the location holds Nothing, because
                                                                ' CType of Nothing to String gives Nothing.
                                                                Return dataContext.ValueType___Expr13Get

                                                            Else

                                                                ' Id 14 is assignable like id 2 and uses the same
                                                                ' text, the same class and slot 1.
                                                                If (expressionId = 14) Then

                                                                    Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                                    If (cachedCompiledDataContext(1) Is Nothing) Then

                                                                        cachedCompiledDataContext(1) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, activityContext, true)

                                                                    End If

                                                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = CType(cachedCompiledDataContext(1), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2)

                                                                    Return dataContext.GetLocation(Function() dataContext.ValueType___Expr14Get, Sub(assignedValue As String) dataContext.ValueType___Expr14Set(assignedValue), expressionId, Me.rootActivity, activityContext)

                                                                Else

                                                                    ' Id 15 reads the same variable as id 13, but
                                                                    ' through TypedDataContext4_ForReadOnly in slot 3.
                                                                    ' It therefore gets its own context instance, even
                                                                    ' though the layout has the same three variables.
                                                                    If (expressionId = 15) Then

                                                                        Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                                        If (cachedCompiledDataContext(3) Is Nothing) Then

                                                                            cachedCompiledDataContext(3) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)

                                                                        End If

                                                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly = CType(cachedCompiledDataContext(3), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly)

                                                                        ' TypedDataContext4_ForReadOnly inherits this
                                                                        ' property from TypedDataContext2_ForReadOnly, so
                                                                        ' the String comes from offset+2 as it does for id
                                                                        ' 13.
                                                                        Return dataContext.ValueType___Expr15Get

                                                                    Else

                                                                        ' Id 16 is the assignable CurrentDirectory use for
                                                                        ' the TypedDataContext4 layout, and it fills slot 4.
                                                                        If (expressionId = 16) Then

                                                                            Dim cachedCompiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() = Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)

                                                                            If (cachedCompiledDataContext(4) Is Nothing) Then

                                                                                cachedCompiledDataContext(4) = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4(locations, activityContext, true)

                                                                            End If

                                                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4 = CType(cachedCompiledDataContext(4), Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4)

                                                                            ' Writing through this Location runs
                                                                            ' ValueType___Expr16Set. That changes the process
                                                                            ' working directory, not a workflow variable.
                                                                            Return dataContext.GetLocation(Function() dataContext.ValueType___Expr16Get, Sub(assignedValue As String) dataContext.ValueType___Expr16Set(assignedValue), expressionId, Me.rootActivity, activityContext)

                                                                        Else

                                                                            ' Unknown ids give Nothing. The id numbering here
                                                                            ' must match CanExecuteExpression, the other
                                                                            ' InvokeExpression, GetRequiredLocations and
                                                                            ' GetExpressionTreeForExpression exactly.
                                                                            Return Nothing

                                                                        End If

                                                                    End If

                                                                End If

                                                            End If

                                                        End If

                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Uses the same id mapping as the context overload, but for resolved Location objects. Nothing
    ''' is cached and dataContextActivities is not touched. Each call constructs a context and
    ''' evaluates once. For an assignable id it returns a Location from the two-argument
    ''' GetLocation, and that Location's getter and setter keep using the new context.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' This overload receives resolved Location objects and no activity context. It therefore
        ' builds a fresh context on every call instead of using the cache.
        If (expressionId = 0) Then

            ' Passing True makes the constructor compute the offset from the count that Validate
            ' stored for this class.
            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

            ' The new context still calls GetValueTypeValues inside the ValueType_ getter, so
            ' TimeoutDesired is copied from the given locations before the body runs.
            Return dataContext.ValueType___Expr0Get

        Else

            If (expressionId = 1) Then

                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr1Get

            Else

                If (expressionId = 2) Then

                    ' The Location-list constructor of TypedDataContext2 subtracts 3. With 4
                    ' locations the offset is 1, so ____currentDirectory____ is read from index 3
                    ' and index 0 is left alone.
                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, true)

                    ' The returned Location routes reads and writes through the context built just
                    ' above.
                    Return dataContext.GetLocation(Function() dataContext.ValueType___Expr2Get, Sub(assignedValue As String) dataContext.ValueType___Expr2Set(assignedValue))

                Else

                    If (expressionId = 3) Then

                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                        Return dataContext.ValueType___Expr3Get

                    Else

                        If (expressionId = 4) Then

                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                            Return dataContext.ValueType___Expr4Get

                        Else

                            If (expressionId = 5) Then

                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, true)

                                ' The lambdas capture dataContext, so later reads and writes
                                ' through the returned Location keep using this context and its
                                ' offset.
                                Return dataContext.GetLocation(Function() dataContext.ValueType___Expr5Get, Sub(assignedValue As UiPath.Core.UiElement) dataContext.ValueType___Expr5Set(assignedValue))

                            Else

                                If (expressionId = 6) Then

                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                                    Return dataContext.ValueType___Expr6Get

                                Else

                                    If (expressionId = 7) Then

                                        ' TypedDataContext3_ForReadOnly subtracts 4. With 4
                                        ' locations the offset is 0, and TimeoutDesired comes from
                                        ' the first one.
                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, true)

                                        Return dataContext.ValueType___Expr7Get

                                    Else

                                        If (expressionId = 8) Then

                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, true)

                                            Return dataContext.ValueType___Expr8Get

                                        Else

                                            If (expressionId = 9) Then

                                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, true)

                                                Return dataContext.ValueType___Expr9Get

                                            Else

                                                If (expressionId = 10) Then

                                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, true)

                                                    Return dataContext.ValueType___Expr10Get

                                                Else

                                                    If (expressionId = 11) Then

                                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locations, true)

                                                        Return dataContext.ValueType___Expr11Get

                                                    Else

                                                        If (expressionId = 12) Then

                                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                                                            Return dataContext.ValueType___Expr12Get

                                                        Else

                                                            If (expressionId = 13) Then

                                                                Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                                                                Return dataContext.ValueType___Expr13Get

                                                            Else

                                                                If (expressionId = 14) Then

                                                                    Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2 = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locations, true)

                                                                    Return dataContext.GetLocation(Function() dataContext.ValueType___Expr14Get, Sub(assignedValue As String) dataContext.ValueType___Expr14Set(assignedValue))

                                                                Else

                                                                    If (expressionId = 15) Then

                                                                        ' This is the slot-free form of id 15. The class
                                                                        ' subtracts 3, so with 3 locations the offset is 0
                                                                        ' and the variable comes from index 2.
                                                                        Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly(locations, true)

                                                                        Return dataContext.ValueType___Expr15Get

                                                                    Else

                                                                        If (expressionId = 16) Then

                                                                            Dim dataContext As Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4 = New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4(locations, true)

                                                                            Return dataContext.GetLocation(Function() dataContext.ValueType___Expr16Get, Sub(assignedValue As String) dataContext.ValueType___Expr16Set(assignedValue))

                                                                        Else

                                                                            ' Unknown ids, including the -1 that a failed
                                                                            ' CanExecuteExpression leaves, return Nothing
                                                                            ' without building any context.
                                                                            Return Nothing

                                                                        End If

                                                                    End If

                                                                End If

                                                            End If

                                                        End If

                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Maps an expression text to an id by trying the branches in order. AndAlso short-circuits, so
    ''' a Validate call runs only when the flag and the text already match. Each Validate level
    ''' writes its class's Shared expected count before checking names. So even a Validate that
    ''' returns False leaves the counts of the levels it reached already set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

        ' The first branch whose text, isReference flag and location layout all match wins, so the
        ' order of branches matters where texts repeat. Texts are compared exactly, including the
        ' doubled quotes around string literals.
        If ((isReference = false) _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory") _
                    AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

            ' Id 0 is the read-only use of System.Environment.CurrentDirectory in the
            ' three-variable layout. The same text with isReference True leads to id 2.
            expressionId = 0

            Return true

        Else

            ' The literal is split with & _ only to keep the lines short. The compared value is
            ' the joined text, and each doubled quote stands for one quote character in the
            ' workflow's expression.
            If ((isReference = false) _
                        AndAlso (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Navigatio"& _ 
                          "n.Navigate_to_home_page, UiPath.VelriRen"").Assembly.Location).Dir"& _ 
                          "ectory.FullName") _
                        AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                expressionId = 1

                Return true

            Else

                ' isReference True means the workflow assigns to the expression. The writable
                ' TypedDataContext2 is validated instead, and the id leads to a Location rather
                ' than a value.
                If ((isReference = true) _
                            AndAlso (expressionText = "System.Environment.CurrentDirectory") _
                            AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then

                    ' Chosen for the reference form of the CurrentDirectory text when
                    ' TypedDataContext2.Validate accepts the layout. InvokeExpression then returns
                    ' a Location for this id rather than a value.
                    expressionId = 2

                    Return true

                Else

                    If ((isReference = false) _
                                AndAlso (expressionText = """Start navigating to Home""") _
                                AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                        ' The text includes its own quotes because the workflow expression is a
                        ' string literal. __Expr3Get returns the text without them.
                        expressionId = 3

                        Return true

                    Else

                        If ((isReference = false) _
                                    AndAlso (expressionText = "Browser") _
                                    AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                            ' Browser read as a value. The last three positions must hold
                            ' TimeoutDesired, Browser and ____currentDirectory____, with those
                            ' exact types.
                            expressionId = 4

                            Return true

                        Else

                            If ((isReference = true) _
                                        AndAlso (expressionText = "Browser") _
                                        AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then

                                ' Browser as an assignment target. It is validated against the
                                ' writable layout, which checks the same names and types as the
                                ' read-only one.
                                expressionId = 5

                                Return true

                            Else

                                ' The same text maps to ids 6, 7 and 8, and the location layout
                                ' decides which one is returned. When the tail holds
                                ' TimeoutDesired, Browser and ____currentDirectory____, this check
                                ' passes and id 6 is returned. When WSSessionData is last, index
                                ' Count-1 is not ____currentDirectory____, so this check fails and
                                ' the next one is tried.
                                If ((isReference = false) _
                                            AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)") _
                                            AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                                    expressionId = 6

                                    Return true

                                Else

                                    If ((isReference = false) _
                                                AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)") _
                                                AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then

                                        ' Id 7 evaluates in slot 2, so in one scope it shares its
                                        ' context with ids 9, 10 and 11.
                                        expressionId = 7

                                        Return true

                                    Else

                                        If ((isReference = false) _
                                                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)") _
                                                    AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then

                                            ' Id 8 maps to __Expr8Get, whose body matches
                                            ' __Expr7Get.
                                            expressionId = 8

                                            Return true

                                        Else

                                            If ((isReference = false) _
                                                        AndAlso (expressionText = """Navigated to Home successfully""") _
                                                        AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then

                                                ' A fixed success text in the four-variable scope.
                                                ' Like id 3, it reads no variable but is still tied
                                                ' to that layout through Validate.
                                                expressionId = 9

                                                Return true

                                            Else

                                                If ((isReference = false) _
                                                            AndAlso (expressionText = """Could not navigate to Home successfully""") _
                                                            AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then

                                                    ' The failure text belongs to the same scope and
                                                    ' slot as id 11.
                                                    expressionId = 10

                                                    Return true

                                                Else

                                                    If ((isReference = false) _
                                                                AndAlso (expressionText = "new System.Exception(""Could not navigate to home"")") _
                                                                AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then

                                                        ' The text constructs an exception. As __Expr11Get
                                                        ' shows, evaluating it only creates the object.
                                                        expressionId = 11

                                                        Return true

                                                    Else

                                                        If ((isReference = false) _
                                                                    AndAlso (expressionText = """End navigating to Home""") _
                                                                    AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                                                            ' The closing text for the three-variable scope,
                                                            ' served from slot 0 like id 3.
                                                            expressionId = 12

                                                            Return true

                                                        Else

                                                            If ((isReference = false) _
                                                                        AndAlso (expressionText = "____currentDirectory____") _
                                                                        AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then

                                                                ' The text is the variable name itself, so the
                                                                ' expression reads the workflow variable at
                                                                ' offset+2.
                                                                expressionId = 13

                                                                Return true

                                                            Else

                                                                If ((isReference = true) _
                                                                            AndAlso (expressionText = "System.Environment.CurrentDirectory") _
                                                                            AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then

                                                                    ' Id 14 has the same text, flag and class as id 2.
                                                                    ' It maps to slot 1 and to ValueType___Expr14Set.
                                                                    expressionId = 14

                                                                    Return true

                                                                Else

                                                                    If ((isReference = false) _
                                                                                AndAlso (expressionText = "____currentDirectory____") _
                                                                                AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then

                                                                        ' TypedDataContext4_ForReadOnly validates by handing
                                                                        ' its own offset to TypedDataContext2_ForReadOnly,
                                                                        ' so it accepts the same three-variable tail.
                                                                        expressionId = 15

                                                                        Return true

                                                                    Else

                                                                        If ((isReference = true) _
                                                                                    AndAlso (expressionText = "System.Environment.CurrentDirectory") _
                                                                                    AndAlso Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then

                                                                            ' Id 16 validates through TypedDataContext4, which
                                                                            ' delegates to TypedDataContext2.Validate with the
                                                                            ' offset it computed.
                                                                            expressionId = 16

                                                                            Return true

                                                                        Else

                                                                            ' -1 means no match. Callers must check the False
                                                                            ' result before using the id.
                                                                            expressionId = -1

                                                                        End If

                                                                    End If

                                                                End If

                                                            End If

                                                        End If

                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If

        ' Every matching branch has already returned True. Reaching this line therefore means no
        ' branch matched, and the id was set to -1.
        Return false

    End Function

    ''' <summary>
    ''' Returns the names of the workflow variables that an id's body reads. The names match the
    ''' properties used in the bodies: Browser for ids 4 and 5, TimeoutDesired for ids 6, 7 and 8,
    ''' and ____currentDirectory____ for ids 13 and 15.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

        ' A new list is built on every call, so callers may change it. Ids with no entry read no
        ' workflow variable: they return fixed text or use only
        ' System.Environment.CurrentDirectory.
        Dim result As System.Collections.Generic.List(Of String) = New System.Collections.Generic.List(Of String)

        ' Each id is tested with its own If rather than ElseIf. Since the id can equal only one
        ' value, at most one test passes, and the list holds no more than one name.
        If (expressionId = 4) Then

            result.Add("Browser")

        End If

        If (expressionId = 5) Then

            result.Add("Browser")

        End If

        If (expressionId = 6) Then

            result.Add("TimeoutDesired")

        End If

        If (expressionId = 7) Then

            result.Add("TimeoutDesired")

        End If

        If (expressionId = 8) Then

            result.Add("TimeoutDesired")

        End If

        If (expressionId = 13) Then

            ' ____currentDirectory____ is a workflow variable, separate from the process-wide
            ' System.Environment.CurrentDirectory that ids 0, 2, 14 and 16 read.
            result.Add("____currentDirectory____")

        End If

        If (expressionId = 15) Then

            result.Add("____currentDirectory____")

        End If

        ' For an id with no entry, -1 included, the list is empty rather than Nothing.
        Return result

    End Function

    ''' <summary>
    ''' Builds a context with the single-argument constructor, which sets no offset, and asks it for
    ''' the expression tree of the id. Each id uses the same class as in InvokeExpression, so the
    ''' tree's property accesses resolve against the same members that the compiled getter uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

        ' Builds the context without an activity context and computes no offset; the tree is
        ' handed to RewriteExpressionTree in the base class.
        If (expressionId = 0) Then

            ' The tree and the getter are written out separately in the context class. A change to
            ' this expression body therefore has to be made in both __Expr0GetTree and __Expr0Get.
            Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree()

        Else

            If (expressionId = 1) Then

                Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree()

            Else

                If (expressionId = 2) Then

                    Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree()

                Else

                    If (expressionId = 3) Then

                        Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree()

                    Else

                        If (expressionId = 4) Then

                            Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree()

                        Else

                            If (expressionId = 5) Then

                                Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree()

                            Else

                                If (expressionId = 6) Then

                                    Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree()

                                Else

                                    If (expressionId = 7) Then

                                        Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr7GetTree()

                                    Else

                                        If (expressionId = 8) Then

                                            Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr8GetTree()

                                        Else

                                            If (expressionId = 9) Then

                                                Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr9GetTree()

                                            Else

                                                If (expressionId = 10) Then

                                                    Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr10GetTree()

                                                Else

                                                    If (expressionId = 11) Then

                                                        Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr11GetTree()

                                                    Else

                                                        If (expressionId = 12) Then

                                                            Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree()

                                                        Else

                                                            If (expressionId = 13) Then

                                                                Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree()

                                                            Else

                                                                If (expressionId = 14) Then

                                                                    Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2(locationReferences)).__Expr14GetTree()

                                                                Else

                                                                    If (expressionId = 15) Then

                                                                        Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr15GetTree()

                                                                    Else

                                                                        If (expressionId = 16) Then

                                                                            Return (New Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4(locationReferences)).__Expr16GetTree()

                                                                        Else

                                                                            ' Unknown ids give Nothing, as both InvokeExpression
                                                                            ' overloads do.
                                                                            Return Nothing

                                                                        End If

                                                                    End If

                                                                End If

                                                            End If

                                                        End If

                                                    End If

                                                End If

                                            End If

                                        End If

                                    End If

                                End If

                            End If

                        End If

                    End If

                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Bottom of the writable chain. It declares no variables of its own. It gives the chain its
    ''' constructors, the cache and data-context helpers, and the last SetLocationsOffset, which
    ''' stores the offset without forwarding it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Each level declares its own private offset field, and the SetLocationsOffset chain
        ''' writes the same value into every one of them.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared, so there is one value per class for the whole process. Only Validate writes it,
        ''' and only this class's constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            ' The base class receives the references and the activity context that later variable
            ' reads and writes resolve against.
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then

                ' Only runs when this class itself is built with True; derived classes always pass
                ' False.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount))

            End If

        End Sub

        ''' <summary>
        ''' Overload for resolved Location objects, used by the InvokeExpression overload that has
        ''' no activity context. It computes the offset the same way as the reference-list overload.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount))

            End If

        End Sub

        ''' <summary>
        ''' Tree-only constructor. No offset is set, so the offset field keeps its default of 0.
        ''' This path is reached only through the single-argument constructors that
        ''' GetExpressionTreeForExpression calls.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities. InvokeExpression calls it once
        ''' per instance and keeps the result for every later cache lookup.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)

        End Function

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetCompiledDataContextCache. The derived levels shadow
        ''' it with an identical body, so any class name the caller uses gives the same array for
        ''' the same arguments.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Last level of the writable offset chain. It stores the value and forwards nothing
        ''' further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

        End Sub

        ''' <summary>
        ''' Derived levels call it with validateLocationCount False and the offset they computed.
        ''' For them it only writes its count and returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            ' A list count is never negative, so this root level accepts any list. It owns no
            ' locations and only records an expected count of 0.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then

                Return false

            End If

            ' Only this class's constructors read this value, and no class in the file builds one
            ' with True.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount = 0

            Return true

        End Function

    End Class

    ''' <summary>
    ''' Bottom of the read-only chain, with the same members as TypedDataContext0. Its Shared count
    ''' and offset field are its own, so the read-only classes keep their state apart from the
    ''' writable ones.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Each derived read-only constructor passes False here, so this level's own subtraction
        ''' does not run for them.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)

        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

        End Sub

        ''' <summary>
        ''' Read-only counterpart of TypedDataContext0.Validate. It writes only its own Shared
        ''' count.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then

                Return false

            End If

            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0

            Return true

        End Function

    End Class

    ''' <summary>
    ''' First writable level with variables: TimeoutDesired at offset+0 and Browser at offset+1. It
    ''' also overrides the copy steps for TimeoutDesired, the only value-typed variable in the
    ''' chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext1
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0

        ''' <summary>
        ''' Hides the base field of the same name. The Browser property and the copy steps read this
        ''' one, and SetLocationsOffset keeps it equal to the base copy.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Protected, so bodies in derived classes, such as the timeout expressions, can read it by
        ''' name. A change made to this field reaches the location only when SetValueTypeValues runs
        ''' afterwards.
        ''' </summary>
        Protected TimeoutDesired As Integer

        ''' <summary>
        ''' If this class were built directly with True, a list of 5 references would give offset 3
        ''' here.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount))

            End If

        End Sub

        ''' <summary>
        ''' Same as the constructor above, but for resolved Location objects. It passes False to
        ''' TypedDataContext0 for the same reason.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        Protected Property Browser As UiPath.Core.UiElement
            Get
                ' Reference-typed variables are read through the location on every access, so
                ' unlike TimeoutDesired they need no refresh step.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
            Set
                ' Writes straight to the location at offset+1. The new element therefore reaches
                ' the location without waiting for SetValueTypeValues, which handles only
                ' TimeoutDesired.
                Me.SetVariableValue((1 + Me.locationsOffset), CType(value,UiPath.Core.UiElement))
            End Set
        End Property

        ''' <summary>
        ''' Shadows the level-0 helper with an identical forwarder.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Declared Overridable Shadows, so it starts a new overridable member at this level. It
        ''' stores the value here and then forwards it to TypedDataContext0, which stores it too.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        Protected Overrides Sub GetValueTypeValues()

            ' TimeoutDesired is an Integer, so it is copied into this field rather than read live.
            ' Expression bodies read the field, so they must run after this copy or they see a
            ' stale value. A location holding Nothing converts to 0.
            Me.TimeoutDesired = CInt(Me.GetVariableValue((0 + Me.locationsOffset)))

            ' Runs the base copy step after this level's own. TypedDataContext0 does not override
            ' it, so the call reaches CompiledDataContext directly.
            MyBase.GetValueTypeValues

        End Sub

        Protected Overrides Sub SetValueTypeValues()

            ' Writes the copy back after a setter expression, so the field and the location stay
            ' in step. A value that was not changed is written back as it is.
            Me.SetVariableValue((0 + Me.locationsOffset), Me.TimeoutDesired)

            ' Passes on to CompiledDataContext's own write-back after TimeoutDesired has been
            ' written.
            MyBase.SetValueTypeValues

        End Sub

        ''' <summary>
        ''' Checks this level's two variables against the tail of the list, then hands the same
        ''' offset to TypedDataContext0.Validate. When TypedDataContext2.Validate calls it with
        ''' validateLocationCount False, it uses the offset it is given and runs no count check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With 5 references the offset is 3, so TimeoutDesired must be index 3 and Browser
                ' index 4.
                offset = (locationReferences.Count - 2)

            End If

            ' Written before the name checks, so it is set even when this call then returns False.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount = 2

            ' Names and types are compared exactly. A TimeoutDesired typed Long, or a Browser
            ' typed as a subclass of UiElement, fails the IsNot test, and the expression does not
            ' match.
            If ((locationReferences(offset+1).Name <> "Browser") _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(UiPath.Core.UiElement))) Then

                Return false

            End If

            ' Checked after Browser. Either failure returns False before the base level is
            ' reached, so this call then leaves TypedDataContext0's count unwritten.
            If ((locationReferences(offset+0).Name <> "TimeoutDesired") _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Integer))) Then

                Return false

            End If

            ' Inner levels get validateLocationCount False, so they reuse this offset instead of
            ' recomputing it from their own smaller count.
            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext1, deriving from TypedDataContext0_ForReadOnly. Its Shared
    ''' count and offset field are separate from those of the writable class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Holds a copy of the location value made by GetValueTypeValues, not a live link to it.
        ''' </summary>
        Protected TimeoutDesired As Integer

        ''' <summary>
        ''' Passes False down, as the writable chain does, so only the outermost read-only class
        ''' subtracts its count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Read-only copy of the layout for value expressions. It has no setter and no
        ''' SetValueTypeValues override, so nothing is written back.
        ''' </summary>
        Protected ReadOnly Property Browser As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Stores the offset and forwards it to TypedDataContext0_ForReadOnly, so both levels hold
        ''' the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        Protected Overrides Sub GetValueTypeValues()

            ' Same copy step as the writable form. Without it, the timeout expressions would read
            ' 0.
            Me.TimeoutDesired = CInt(Me.GetVariableValue((0 + Me.locationsOffset)))

            ' Continues to CompiledDataContext's copy step, since the read-only level 0 adds none.
            MyBase.GetValueTypeValues

        End Sub

        ''' <summary>
        ''' Makes the same checks as TypedDataContext1.Validate. It records
        ''' TypedDataContext1_ForReadOnly's own count and descends into the read-only level 0.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With exactly 2 references the offset is 0, so TimeoutDesired is index 0 and
                ' Browser index 1.
                offset = (locationReferences.Count - 2)

            End If

            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 2

            If ((locationReferences(offset+1).Name <> "Browser") _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(UiPath.Core.UiElement))) Then

                Return false

            End If

            If ((locationReferences(offset+0).Name <> "TimeoutDesired") _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Integer))) Then

                Return false

            End If

            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds ____currentDirectory____ at offset+2. It holds the assignable
    ''' expressions 2, 5 and 14, each with a getter, a setter and a tree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext2
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            ' Passing False stops each base constructor from computing an offset from its own
            ' smaller expected count. For example, TypedDataContext1 would subtract 2 instead of 3
            ' and shift every index by one. Only this level computes the offset, and it pushes the
            ' value down through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                ' With 3 references the offset is 0, so TimeoutDesired, Browser and
                ' ____currentDirectory____ are indices 0, 1 and 2.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount))

            End If

        End Sub

        ''' <summary>
        ''' Location-list form, used by the second InvokeExpression overload for ids 2, 5 and 14.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount))

            End If

        End Sub

        ''' <summary>
        ''' Tree-only form. It sets no offset and is used by GetExpressionTreeForExpression for ids
        ''' 2, 5 and 14.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' String is a reference type, so the property reads and writes the location at offset+2
        ''' directly and takes no part in the copy steps.
        ''' </summary>
        Protected Property ____currentDirectory____ As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), CType(value,String))
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            ' Each level keeps its own private locationsOffset, so the value has to be handed
            ' down. Without this call, Browser and TimeoutDesired, which are declared one level
            ' below, would be read with an offset of 0.
            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression

            ' Same body as the getter, kept as an expression tree for the base class to rewrite.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() System.Environment.CurrentDirectory

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this body, so the ValueType_
        ''' wrapper is where stepping stops.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As System.String

            Return System.Environment.CurrentDirectory

        End Function

        Public Function ValueType___Expr2Get() As System.String

            ' Refreshes TimeoutDesired before the body runs. Every ValueType_ getter takes this
            ' step, even when the body reads no value-type variable.
            Me.GetValueTypeValues

            Return Me.__Expr2Get

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As System.String)

            ' This changes the working directory of the whole process, which affects every
            ' relative path resolved afterwards by anything running in it. Setting a folder that
            ' does not exist throws.
            System.Environment.CurrentDirectory = value

        End Sub

        Public Sub ValueType___Expr2Set(ByVal value As System.String)

            ' The order is refresh, assign, write back. The value-type copy is refreshed first so
            ' that SetValueTypeValues does not write a stale TimeoutDesired over the location.
            Me.GetValueTypeValues

            Me.__Expr2Set(value)

            ' Writes TimeoutDesired back to offset+0. The assignment above did not change it, so
            ' the location receives the value copied at the start of this method.
            Me.SetValueTypeValues

        End Sub

        ''' <summary>
        ''' The tree refers to Me.Browser, so it reads through this context's property and offset
        ''' rather than a value captured when the tree was built.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As UiPath.Core.UiElement

            Return Me.Browser

        End Function

        ''' <summary>
        ''' Returns the current Browser element after the refresh step. Browser itself is read live,
        ''' so the refresh does not affect the result.
        ''' </summary>
        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement

            Me.GetValueTypeValues

            Return Me.__Expr5Get

        End Function

        ''' <summary>
        ''' Assigns through the Browser property, which writes the location at offset+1 immediately.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)

            Me.Browser = value

        End Sub

        ''' <summary>
        ''' Refresh, assign, write back. After Browser is assigned, the write-back only rewrites
        ''' TimeoutDesired with the value read at the start.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)

            Me.GetValueTypeValues

            Me.__Expr5Set(value)

            Me.SetValueTypeValues

        End Sub

        ''' <summary>
        ''' The tree for id 14 has the same lambda as the CurrentDirectory trees for ids 0, 2 and
        ''' 16.
        ''' </summary>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() System.Environment.CurrentDirectory

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As System.String

            Return System.Environment.CurrentDirectory

        End Function

        ''' <summary>
        ''' Read side of the id-14 Location. It reads the working directory at the moment the
        ''' Location is read.
        ''' </summary>
        Public Function ValueType___Expr14Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr14Get

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr14Set(ByVal value As System.String)

            ' Same process-wide effect as id 2; a Nothing or nonexistent folder throws instead of
            ' leaving the directory unchanged.
            System.Environment.CurrentDirectory = value

        End Sub

        ''' <summary>
        ''' Takes the same three steps as ValueType___Expr2Set.
        ''' </summary>
        Public Sub ValueType___Expr14Set(ByVal value As System.String)

            Me.GetValueTypeValues

            Me.__Expr14Set(value)

            Me.SetValueTypeValues

        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            ' Fewer than 3 references cannot hold this layout. Checking first keeps offset+2
            ' inside the list; with 2 references the offset would be -1 and the index below would
            ' throw.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With 7 references the offset is 4, so TimeoutDesired is index 4, Browser 5 and
                ' ____currentDirectory____ 6.
                offset = (locationReferences.Count - 3)

            End If

            ' Recorded for this class's constructors, which subtract it from the count. It is
            ' written before the name check, so it is kept even when the check fails.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount = 3

            ' Only this level's variable is checked here. TimeoutDesired and Browser are checked
            ' by TypedDataContext1.Validate with the same offset.
            If ((locationReferences(offset+2).Name <> "____currentDirectory____") _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(String))) Then

                Return false

            End If

            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext2, with the same three-variable layout. It holds ids 0, 1,
    ''' 3, 4, 6, 12 and 13 and is the class kept in cache slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Getter only, so no expression in a read-only context can assign the variable.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____ As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        ''' <summary>
        ''' The tree for id 0 has the same lambda as the CurrentDirectory trees for ids 2, 14 and
        ''' 16.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() System.Environment.CurrentDirectory

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As System.String

            ' Reads the process working directory when called. Two evaluations can therefore
            ' differ if the directory changes between them, for example after id 2 is assigned.
            Return System.Environment.CurrentDirectory

        End Function

        Public Function ValueType___Expr0Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr0Get

        End Function

        ''' <summary>
        ''' Type.GetType takes an assembly-qualified name: the type's full name, a comma, then the
        ''' assembly's simple name. The tree repeats the body of __Expr1Get.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_home_page, UiPath.VelriRen").Assembly.Location).Directory.FullName

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As System.String

            ' Type.GetType returns Nothing when the named type cannot be loaded, and the Assembly
            ' access then throws NullReferenceException. On success the result is the folder that
            ' holds the assembly file; a file D\lib\x.dll yields D\lib.
            Return New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_home_page, UiPath.VelriRen").Assembly.Location).Directory.FullName

        End Function

        Public Function ValueType___Expr1Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr1Get

        End Function

        ''' <summary>
        ''' The lambda is typed Func(Of Object), so the literal is returned as Object, matching the
        ''' return type of __Expr3Get.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() "Start navigating to Home"

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As System.Object

            ' Fixed text that reads no location; it still validates against this layout, so its id
            ' stays tied to the scope it appears in.
            Return "Start navigating to Home"

        End Function

        Public Function ValueType___Expr3Get() As System.Object

            Me.GetValueTypeValues

            Return Me.__Expr3Get

        End Function

        ''' <summary>
        ''' The tree for id 4 has the same lambda as the writable id-5 tree, but here it binds to
        ''' the read-only Browser property.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As UiPath.Core.UiElement

            Return Me.Browser

        End Function

        Public Function ValueType___Expr4Get() As UiPath.Core.UiElement

            Me.GetValueTypeValues

            Return Me.__Expr4Get

        End Function

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As System.Double

            ' Converting an Integer to Double is exact, so a TimeoutDesired of 30000 becomes
            ' 30000.0. A location holding Nothing gives 0.0, because GetValueTypeValues stores 0.
            Return System.Convert.ToDouble(Me.TimeoutDesired)

        End Function

        ''' <summary>
        ''' With the location holding 45, the copy step stores 45 and the method returns 45.0.
        ''' </summary>
        Public Function ValueType___Expr6Get() As System.Double

            Me.GetValueTypeValues

            Return Me.__Expr6Get

        End Function

        ''' <summary>
        ''' A fixed closing text, typed Object like id 3.
        ''' </summary>
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() "End navigating to Home"

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As System.Object

            Return "End navigating to Home"

        End Function

        Public Function ValueType___Expr12Get() As System.Object

            Me.GetValueTypeValues

            Return Me.__Expr12Get

        End Function

        ''' <summary>
        ''' The tree reads Me.____currentDirectory____, the read-only property at offset+2.
        ''' </summary>
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Me.____currentDirectory____

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As System.String

            Return Me.____currentDirectory____

        End Function

        ''' <summary>
        ''' Returns the workflow variable's String. GetRequiredLocations lists
        ''' ____currentDirectory____ for this id.
        ''' </summary>
        Public Function ValueType___Expr13Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr13Get

        End Function

        ''' <summary>
        ''' Read-only copy of TypedDataContext2.Validate. It descends into the read-only level 1 and
        ''' level 0.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With 4 references the offset is 1. Index 0 is left to outer scopes, and index 3
                ' must be ____currentDirectory____.
                offset = (locationReferences.Count - 3)

            End If

            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3

            If ((locationReferences(offset+2).Name <> "____currentDirectory____") _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(String))) Then

                Return false

            End If

            ' Level 1 gets the same offset and False, so it checks TimeoutDesired and Browser at
            ' offset+0 and offset+1.
            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Writable level on top of TypedDataContext2 that adds WSSessionData at offset+3. It declares
    ''' no expression members of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext3
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                ' Subtracts 4, the full length of this layout, so with 4 references the offset is
                ' 0.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Declared Object, so the getter returns the stored value without a cast and the setter
        ''' accepts any value.
        ''' </summary>
        Protected Property WSSessionData As Object
            Get
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then

                Return false

            End If

            If validateLocationCount Then

                ' Variables are matched from the tail of the list, and earlier entries belong to
                ' outer scopes. For example, with 6 references the offset is 2. TimeoutDesired is
                ' then read at index 2, Browser at 3, ____currentDirectory____ at 4 and
                ' WSSessionData at 5.
                offset = (locationReferences.Count - 4)

            End If

            ' expectedLocationsCount is Shared, and only Validate writes it. Constructors subtract
            ' it from the list count to find the offset. If a context is built before its Validate
            ' has run in this process, the field is still 0, so the offset equals Count and every
            ' variable index lands past the end of the list. This level always stores the constant
            ' 4, so repeated calls leave the same value.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3.expectedLocationsCount = 4

            ' WSSessionData must be declared exactly as Object; any narrower type fails the match.
            If ((locationReferences(offset+3).Name <> "WSSessionData") _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(Object))) Then

                Return false

            End If

            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Read-only level that adds WSSessionData at offset+3. It holds ids 7 to 11 and is the class
    ''' kept in cache slot 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                ' Subtracts 4, so with 5 references the offset is 1 and WSSessionData is read at
                ' index 4.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        ''' <summary>
        ''' Read-only view of the fourth variable, at offset+3, with no setter.
        ''' </summary>
        Protected ReadOnly Property WSSessionData As Object
            Get
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        ''' <summary>
        ''' The tree for id 7 has the same lambda as the id-6 tree. Here it is built on this class,
        ''' so Me refers to a TypedDataContext3_ForReadOnly context.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As System.Double

            ' Same conversion as id 6, evaluated where WSSessionData is also in scope; 15000
            ' becomes 15000.0.
            Return System.Convert.ToDouble(Me.TimeoutDesired)

        End Function

        ''' <summary>
        ''' Refresh first, then convert. No range check is applied, so a TimeoutDesired of -1 gives
        ''' -1.0.
        ''' </summary>
        Public Function ValueType___Expr7Get() As System.Double

            Me.GetValueTypeValues

            Return Me.__Expr7Get

        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        ''' <summary>
        ''' Its body is identical to __Expr7Get: TimeoutDesired converted to Double.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As System.Double

            Return System.Convert.ToDouble(Me.TimeoutDesired)

        End Function

        Public Function ValueType___Expr8Get() As System.Double

            Me.GetValueTypeValues

            Return Me.__Expr8Get

        End Function

        ''' <summary>
        ''' A fixed success text, returned as Object.
        ''' </summary>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() "Navigated to Home successfully"

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As System.Object

            Return "Navigated to Home successfully"

        End Function

        Public Function ValueType___Expr9Get() As System.Object

            Me.GetValueTypeValues

            Return Me.__Expr9Get

        End Function

        ''' <summary>
        ''' A fixed failure text, returned as Object.
        ''' </summary>
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() "Could not navigate to Home successfully"

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As System.Object

            Return "Could not navigate to Home successfully"

        End Function

        Public Function ValueType___Expr10Get() As System.Object

            Me.GetValueTypeValues

            Return Me.__Expr10Get

        End Function

        ''' <summary>
        ''' The tree for id 11. Evaluating it constructs an Exception with a fixed message.
        ''' </summary>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() New System.Exception("Could not navigate to home")

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As System.Exception

            ' A new exception object is created on each evaluation, so every throw carries its own
            ' stack trace.
            Return New System.Exception("Could not navigate to home")

        End Function

        Public Function ValueType___Expr11Get() As System.Exception

            Me.GetValueTypeValues

            Return Me.__Expr11Get

        End Function

        ''' <summary>
        ''' Read-only copy of TypedDataContext3.Validate. It continues into
        ''' TypedDataContext2_ForReadOnly.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With 4 references the offset is 0. WSSessionData must then be index 3,
                ' ____currentDirectory____ index 2, Browser index 1 and TimeoutDesired index 0.
                offset = (locationReferences.Count - 4)

            End If

            ' Written before the WSSessionData check, so a list that is then rejected still leaves
            ' 4 recorded.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 4

            If ((locationReferences(offset+3).Name <> "WSSessionData") _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(Object))) Then

                Return false

            End If

            ' Hands the computed offset down with False, so level 2 checks index offset+2 without
            ' counting again.
            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Writable class that adds no variables to TypedDataContext2. It holds only id 16 and is the
    ''' class kept in cache slot 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext4
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                ' Subtracts 3, the same count TypedDataContext2 records. Once Validate has
                ' recorded 3 for each class, both give the same offset for the same list.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        ''' <summary>
        ''' The tree for id 16, with the same CurrentDirectory lambda as ids 0, 2 and 14.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() System.Environment.CurrentDirectory

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As System.String

            Return System.Environment.CurrentDirectory

        End Function

        ''' <summary>
        ''' Read side of the id-16 Location. It reads the working directory at the moment of the
        ''' read.
        ''' </summary>
        Public Function ValueType___Expr16Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr16Get

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr16Set(ByVal value As System.String)

            ' Same process-wide effect as ids 2 and 14.
            System.Environment.CurrentDirectory = value

        End Sub

        ''' <summary>
        ''' Refresh, assign the working directory, then write TimeoutDesired back unchanged.
        ''' </summary>
        Public Sub ValueType___Expr16Set(ByVal value As System.String)

            Me.GetValueTypeValues

            Me.__Expr16Set(value)

            Me.SetValueTypeValues

        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then

                Return false

            End If

            If validateLocationCount Then

                ' This level adds no locations. It expects the same 3 as TypedDataContext2 and
                ' leaves the check to that class, giving ids 15 and 16 their own class and cache
                ' slot.
                offset = (locationReferences.Count - 3)

            End If

            ' Recorded for this class's constructors, which subtract 3. It is written before
            ' delegating, so it is kept even if the level-2 checks fail.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4.expectedLocationsCount = 3

            ' Every name and type check happens in TypedDataContext2.Validate and the levels below
            ' it, using this level's offset.
            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Read-only class that adds no variables to TypedDataContext2_ForReadOnly. It holds only id 15
    ''' and is the class kept in cache slot 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly
        Inherits Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then

                ' Subtracts 3, so with 4 references the offset is 1 and ____currentDirectory____
                ' is read at index 3.
                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)

            MyBase.New(locations, false)

            If computelocationsOffset Then

                Me.SetLocationsOffset((locations.Count - Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))

            End If

        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)

            Me.locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(Me.locationsOffset)

        End Sub

        ''' <summary>
        ''' The tree for id 15 has the same lambda as the id-13 tree, here built on this class.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression

            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Me.____currentDirectory____

            Return Me.RewriteExpressionTree(exprTree)

        End Function

        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As System.String

            Return Me.____currentDirectory____

        End Function

        ''' <summary>
        ''' Returns the ____currentDirectory____ variable after the refresh step. The variable is a
        ''' String read live, so the refresh does not affect the result.
        ''' </summary>
        Public Function ValueType___Expr15Get() As System.String

            Me.GetValueTypeValues

            Return Me.__Expr15Get

        End Function

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then

                Return false

            End If

            If validateLocationCount Then

                ' With 3 references the offset is 0, and ____currentDirectory____ must be index 2.
                offset = (locationReferences.Count - 3)

            End If

            ' Written before delegating, so it is set even if the level-2 checks then fail.
            Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 3

            ' Every name and type check is delegated to TypedDataContext2_ForReadOnly.Validate and
            ' the levels below it.
            Return Namespace_a14f16d4fd794d6.Navigate_to_home_page_Expressions.Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)

        End Function

    End Class

    ''' <summary>
    ''' Set once in the constructor and never Nothing afterwards.
    ''' </summary>
    Private rootActivity As System.Activities.Activity

    ''' <summary>
    ''' Nothing until the first InvokeExpression call that has an activity context; filled there and
    ''' then reused.
    ''' </summary>
    Private dataContextActivities As Object

    ''' <summary>
    ''' Always True; passed unchanged to every data context and cache lookup.
    ''' </summary>
    Private forImplementation As Boolean = true

End Class
