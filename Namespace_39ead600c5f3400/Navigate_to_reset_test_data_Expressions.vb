' Lets a workflow runtime evaluate the workflow's VB expressions through compiled methods.
' CanExecuteExpression matches an expression's exact text, its value-or-reference flag and the
' visible variables to a numeric id. InvokeExpression evaluates that id, GetRequiredLocations
' names the variables it reads, and GetExpressionTreeForExpression returns it as a LINQ tree. Each
' expression runs inside one of a chain of nested typed data contexts whose properties find
' variables by position counted back from the end of the locations list. A context class's
' Validate must run before that class is built with offset computation, because Validate stores
' the expected variable count its constructors subtract.
Option Strict Off
Option Explicit On

Partial Public Class Navigate_to_reset_test_data_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Root activity of the compiled workflow. It is passed to every data-context cache lookup and
    ''' to the context-aware GetLocation calls, so both are tied to this workflow. The constructor
    ''' throws before storing Nothing, so it is never Nothing afterwards.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Held As Object and filled lazily by the first InvokeExpression call that has an activity
    ''' context. Each later such call passes the same object to the cache lookup. This class never
    ''' inspects its contents; it only carries them from one CompiledDataContext helper to the
    ''' other.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Set to True in the constructor and never changed, so every data-context and cache request
    ''' below is made with forImplementation True.
    ''' </summary>
    Private forImplementation As Boolean
    
    ''' <summary>
    ''' Requires a root activity; passing Nothing raises ArgumentNullException naming rootActivity,
    ''' and no usable object results, since the cache lookups below all depend on the root.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        Me.forImplementation = true
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Context-aware evaluation. The id must come from CanExecuteExpression, which picks the
    ''' context class for it and runs that class's Validate. Validate stores the expected variable
    ''' count the constructor below subtracts to find the variables at the end of locations. For an
    ''' id whose class's Validate never ran, the offset would be computed from a count of 0 and
    ''' equal locations.Count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities depend only on the root and on forImplementation, both fixed
        ' for this object, so they are fetched once and reused by every later call. The
        ' Context0_ForReadOnly helper used here only forwards to
        ' CompiledDataContext.GetDataContextActivities.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids are tested in turn from 0 to 19. Value ids return the evaluated result directly.
        ' Reference ids (2, 5, 7, 17 and 19) return a location whose getter and setter delegates
        ' are bound to the cached context instance, so a later read or assignment runs through
        ' that same instance.
        If (expressionId = 0) Then
            ' Every branch asks for the cache with a count of 5, and each slot holds one context
            ' class: 0 Context2_ForReadOnly, 1 Context2, 2 Context3_ForReadOnly, 3
            ' Context4_ForReadOnly, 4 Context4. Which class's helper fetches the array makes no
            ' difference here, since each helper forwards the same arguments to
            ' CompiledDataContext.GetCompiledDataContextCache.
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 0 is filled on first use and then reused by every id that maps to it (0, 1, 3,
            ' 4, 6, 8, 15 and 16). True makes the constructor compute the offset: for example,
            ' five location references with an expected count of 3 give offset 2.
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' The ValueType wrapper refreshes the TimeoutDesired snapshot before evaluating, so
            ' even a reused cached context reads current values. For id 0 the result is simply
            ' Environment.CurrentDirectory.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 1 returns the full path of the folder that holds the assembly of a type found by
            ' name. If the type cannot be resolved, Type.GetType gives Nothing and the evaluation
            ' throws NullReferenceException from inside this call.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            ' Id 2 is the reference form of Environment.CurrentDirectory, so it needs the writable
            ' Context2 in slot 1 rather than the read-only class used by id 0.
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(1) Is Nothing) Then
                cache(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            With CType(cache(1),Navigate_to_reset_test_data_Expressions_TypedDataContext2)
                ' The location is of type String and is tagged with the id, root and context.
                ' Assigning through it calls ValueType___Expr2Set, which changes the current
                ' directory of the whole process. A path that does not exist makes that assignment
                ' throw DirectoryNotFoundException.
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr2Get, AddressOf .ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        If (expressionId = 3) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 3 returns a fixed message typed as Object. It reads no variables, yet the context
            ' is still built and its TimeoutDesired snapshot refreshed.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 4 returns the Integer held in TimeoutDesired; for example, 30 comes back boxed as
            ' 30. The snapshot is taken from position 0 past the offset, and GetRequiredLocations
            ' lists TimeoutDesired as the only name this id needs.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(1) Is Nothing) Then
                cache(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            With CType(cache(1),Navigate_to_reset_test_data_Expressions_TypedDataContext2)
                ' Location for the Browser variable. Unlike TimeoutDesired, Browser is a property
                ' that reads and writes the variable slot at offset plus 1 on every access. An
                ' assignment through this location therefore lands in the variable at once, before
                ' SetValueTypeValues runs.
                Return .GetLocation(Of UiPath.Core.UiElement)(AddressOf .ValueType___Expr5Get, AddressOf .ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        If (expressionId = 6) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 6 reads Browser as a value through the read-only context. The property there has
            ' no setter, so nothing on this path can change the variable.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get
        End If
        If (expressionId = 7) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(1) Is Nothing) Then
                cache(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            With CType(cache(1),Navigate_to_reset_test_data_Expressions_TypedDataContext2)
                ' Id 7 uses the same slot, class and property as id 5 but its own getter and
                ' setter pair, so the location it returns is tagged with id 7.
                Return .GetLocation(Of UiPath.Core.UiElement)(AddressOf .ValueType___Expr7Get, AddressOf .ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        If (expressionId = 8) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 8 converts TimeoutDesired to Double; for example, 30 becomes 30.0. Every Integer
            ' converts exactly, so no rounding occurs.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get
        End If
        If (expressionId = 9) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Ids 9 to 14 share slot 2. Their context class maps four trailing variables ending
            ' with WSSessionData at position 3, so CanExecuteExpression chooses them only when the
            ' visible list ends with that variable.
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 9 gives the same Double conversion as id 8, but from a context whose offset was
            ' computed against four expected variables. For example, six references give offset 2,
            ' and TimeoutDesired is then read from index 2.
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Ids 10 and 11 evaluate exactly like id 9, against the same cached instance in slot
            ' 2.
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr10Get
        End If
        If (expressionId = 11) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr11Get
        End If
        If (expressionId = 12) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 12 returns the success message as Object; no variable is read, although the
            ' snapshot refresh still runs.
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get
        End If
        If (expressionId = 13) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 13 returns the failure message as Object. It is the same text that id 14 wraps in
            ' an exception.
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(2) Is Nothing) Then
                cache(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 14 returns a new Exception carrying the failure message on each call. Nothing is
            ' thrown here; the object is only handed back as the expression's value.
            Return CType(cache(2),Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 15 returns the closing message from slot 0, the instance shared with ids 0, 1, 3,
            ' 4, 6, 8 and 16.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr15Get
        End If
        If (expressionId = 16) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(0) Is Nothing) Then
                cache(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Id 16 returns the ____currentDirectory____ variable at position 2 past the offset.
            ' It is read live through the property rather than from a snapshot.
            Return CType(cache(0),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            ' Id 17 repeats the reference form of id 2 with the same class and slot, returning a
            ' location tagged with 17.
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(1) Is Nothing) Then
                cache(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            With CType(cache(1),Navigate_to_reset_test_data_Expressions_TypedDataContext2)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr17Get, AddressOf .ValueType___Expr17Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        If (expressionId = 18) Then
            ' Id 18 uses slot 3 and Context4_ForReadOnly, whose layout is the same three variables
            ' as Context2_ForReadOnly.
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (cache(3) Is Nothing) Then
                cache(3) = New Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(cache(3),Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim cache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_reset_test_data_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Id 19 uses slot 4 and the writable Context4. Like ids 2 and 17, assigning through
            ' its location changes the process-wide current directory.
            If (cache(4) Is Nothing) Then
                cache(4) = New Navigate_to_reset_test_data_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With CType(cache(4),Navigate_to_reset_test_data_Expressions_TypedDataContext4)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr19Get, AddressOf .ValueType___Expr19Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        ' Any other id, including the -1 that CanExecuteExpression reports for no match, falls
        ' through to Nothing rather than an exception.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Evaluation with already-resolved Location objects and no activity context. No cache exists
    ''' on this path, so each call builds a new context. Its offset is locations.Count minus the
    ''' expected count last stored by that class's Validate; for example, three locations and a
    ''' count of 3 give offset 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' A throwaway Context2_ForReadOnly is built, read once and dropped; nothing from it is
            ' kept on this object.
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            ' For reference ids, the two-argument GetLocation is used, which takes only the getter
            ' and setter. The delegates stay bound to the new context built on this line.
            With New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, true)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr2Get, AddressOf .ValueType___Expr2Set)
            End With
        End If
        If (expressionId = 3) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            With New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, true)
                ' Same shape for Browser: assigning through the returned location writes the
                ' Browser variable through the new context's locations list at offset plus 1.
                Return .GetLocation(Of UiPath.Core.UiElement)(AddressOf .ValueType___Expr5Get, AddressOf .ValueType___Expr5Set)
            End With
        End If
        If (expressionId = 6) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr6Get
        End If
        If (expressionId = 7) Then
            With New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, true)
                Return .GetLocation(Of UiPath.Core.UiElement)(AddressOf .ValueType___Expr7Get, AddressOf .ValueType___Expr7Set)
            End With
        End If
        If (expressionId = 8) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr8Get
        End If
        If (expressionId = 9) Then
            ' Ids 9 to 14 build Context3_ForReadOnly, so the locations list must supply four
            ' trailing variables for the offset, and so every property index, to land correctly.
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr10Get
        End If
        If (expressionId = 11) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr11Get
        End If
        If (expressionId = 12) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr12Get
        End If
        If (expressionId = 13) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)).ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr15Get
        End If
        If (expressionId = 16) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)).ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            With New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locations, true)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr17Get, AddressOf .ValueType___Expr17Set)
            End With
        End If
        If (expressionId = 18) Then
            ' Id 18 reads ____currentDirectory____ at position 2 of the Context4_ForReadOnly
            ' layout, which is inherited unchanged from Context2_ForReadOnly.
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locations, true)).ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            With New Navigate_to_reset_test_data_Expressions_TypedDataContext4(locations, true)
                ' Id 19 returns a String location whose setter changes
                ' Environment.CurrentDirectory, as in the context-aware overload.
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr19Get, AddressOf .ValueType___Expr19Set)
            End With
        End If
        ' Unknown ids give Nothing here as well.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Maps an expression to an id. The text and the isReference flag are compared exactly, then
    ''' the candidate class's Validate checks the visible variables. Blocks run in order and the
    ''' first full match wins. Where several blocks share text and flag, the earlier block takes
    ''' precedence, and later ones are reached only when earlier Validate calls reject the list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If ((isReference = false)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            ' Validate is called with count checking on and offset 0, so it works out the real
            ' offset from the end of the list. As a side effect, it stores the expected count that
            ' InvokeExpression's constructor later subtracts. For example, references
            ' TimeoutDesired, Browser and ____currentDirectory____ make it store 3 and return
            ' True.
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 0
                Return true
            End If
        End If
        ' The concatenated pieces form a single line of text that must equal the expression
        ' exactly. Inside the literal, doubled quotes stand for the quote characters of the inner
        ' string.
        If ((isReference = false)  _
                    AndAlso (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Naviga"& _ 
                        "tion.Navigate_to_reset_test_data, UiPath.VelriRen"").Assembly.Loca"& _ 
                        "tion).Directory.FullName")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 1
                Return true
            End If
        End If
        ' Same text as id 0 but with isReference True, meaning the expression is used as an
        ' assignment target. The writable Context2 validates it, and id 2 is returned.
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 2
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = """Start navigating to reset test data""")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 3
                Return true
            End If
        End If
        ' The text is a plain variable name, but Context2_ForReadOnly must still find all three
        ' trailing variables, not only TimeoutDesired, before id 4 is given.
        If ((isReference = false)  _
                    AndAlso (expressionText = "TimeoutDesired")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 4
                Return true
            End If
        End If
        ' Browser as a reference is checked here and again for id 7 below, with identical text,
        ' flag and Validate call. This block comes first, so a list it accepts gets id 5.
        If ((isReference = true)  _
                    AndAlso (expressionText = "Browser")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 5
                Return true
            End If
        End If
        ' Browser read as a value maps to id 6 through the read-only class, whose property has no
        ' setter.
        If ((isReference = false)  _
                    AndAlso (expressionText = "Browser")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 6
                Return true
            End If
        End If
        If ((isReference = true)  _
                    AndAlso (expressionText = "Browser")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 7
                Return true
            End If
        End If
        ' Ids 8 to 11 share this text. Worked case with references TimeoutDesired, Browser,
        ' ____currentDirectory____, WSSessionData: Context2_ForReadOnly takes offset 1 and finds
        ' WSSessionData at index 3, where it expects ____currentDirectory____, so id 8 is refused.
        ' Context3_ForReadOnly then takes offset 0, finds every name and type in place, and id 9
        ' is returned.
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 8
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 9
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 10
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 11
                Return true
            End If
        End If
        ' The status messages of ids 12 to 14 are matched only against the four-variable layout,
        ' so they need WSSessionData last in the list.
        If ((isReference = false)  _
                    AndAlso (expressionText = """Navigating successfully to reset test data""")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 12
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = """Could not navigate to reset test data""")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 13
                Return true
            End If
        End If
        ' The text is compared verbatim with the default binary string comparison, so the same
        ' call written with different casing or spacing would not match and would end with -1.
        If ((isReference = false)  _
                    AndAlso (expressionText = "new System.Exception(""Could not navigate to reset test data"")")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 14
                Return true
            End If
        End If
        ' The closing message for id 15 needs only the three-variable layout, unlike the success
        ' and failure messages above.
        If ((isReference = false)  _
                    AndAlso (expressionText = """End navigating to reset test data""")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 15
                Return true
            End If
        End If
        ' Variable name text for id 16. Id 18 below has the same text and flag but validates with
        ' Context4_ForReadOnly, and it is tried only after this block.
        If ((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 16
                Return true
            End If
        End If
        ' Reference to Environment.CurrentDirectory again. This block and the one for id 19 come
        ' after the block for id 2, which has the same text and flag.
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 17
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 18
                Return true
            End If
        End If
        ' Context4.Validate adds no name check of its own; it stores its count and defers to
        ' Context2.Validate with the offset it computed.
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            If Navigate_to_reset_test_data_Expressions_TypedDataContext4.Validate(locations, true, 0) Then
                expressionId = 19
                Return true
            End If
        End If
        ' Every path assigns expressionId. -1 together with False means no block matched, and
        ' InvokeExpression answers that id with Nothing.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' Names the variables an id's expression reads. Literals, the current-directory expressions
    ''' and unknown ids (0 to 3, 12 to 15, 17, 19 and any other number) produce an empty list, and
    ''' no id yields more than one name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' A new list is built on every call, so a caller changing the returned list does not
        ' affect later calls.
        Dim locationsResult As System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
        If (expressionId = 4) Then
            locationsResult.Add("TimeoutDesired")
        End If
        If (expressionId = 5) Then
            locationsResult.Add("Browser")
        End If
        If (expressionId = 6) Then
            locationsResult.Add("Browser")
        End If
        If (expressionId = 7) Then
            locationsResult.Add("Browser")
        End If
        If (expressionId = 8) Then
            locationsResult.Add("TimeoutDesired")
        End If
        If (expressionId = 9) Then
            locationsResult.Add("TimeoutDesired")
        End If
        If (expressionId = 10) Then
            locationsResult.Add("TimeoutDesired")
        End If
        If (expressionId = 11) Then
            locationsResult.Add("TimeoutDesired")
        End If
        ' Ids 16 and 18 read the ____currentDirectory____ variable, not
        ' Environment.CurrentDirectory, so only they list it; ids 0, 2, 17 and 19 use the process
        ' property and list nothing.
        If (expressionId = 16) Then
            locationsResult.Add("____currentDirectory____")
        End If
        If (expressionId = 18) Then
            locationsResult.Add("____currentDirectory____")
        End If
        Return locationsResult
    End Function
    
    ''' <summary>
    ''' Returns the LINQ expression tree for an id, taken from a context built only from location
    ''' references. That constructor sets no offset, leaving it 0, and a new context is built on
    ''' every call. Unknown ids give Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr10GetTree
        End If
        If (expressionId = 11) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr11GetTree
        End If
        If (expressionId = 12) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr12GetTree
        End If
        If (expressionId = 13) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr13GetTree
        End If
        If (expressionId = 14) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr14GetTree
        End If
        If (expressionId = 15) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr15GetTree
        End If
        If (expressionId = 16) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr16GetTree
        End If
        If (expressionId = 17) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr17GetTree
        End If
        If (expressionId = 18) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr18GetTree
        End If
        If (expressionId = 19) Then
            Return (New Navigate_to_reset_test_data_Expressions_TypedDataContext4(locationReferences)).__Expr19GetTree
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the writable context chain. It maps no variables and provides only the offset
    ''' plumbing and the shared helpers the derived classes reuse. Every class in both chains
    ''' declares its own private locationsOffset and shared expectedLocationsCount, so each level
    ''' keeps separate values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Offset from the start of the locations list to the first variable this chain maps. It is
        ''' set through SetLocationsOffset and stays 0 until then, as with the reference-only
        ''' constructor.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances of this class only; Validate writes it and the constructors read
        ''' it. Here Validate always stores 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With computelocationsOffset True, the offset is locations.Count minus the stored
        ''' expected count. Derived classes pass False, so only the most-derived class computes the
        ''' offset and then pushes it down.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule for resolved Location lists used without an activity context; for example, two
        ''' locations with an expected count of 0 would give offset 2.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only form used when building expression trees; no offset is set, so it stays
        ''' 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities unchanged; InvokeExpression
        ''' reaches it only through the read-only twin.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards unchanged. InvokeExpression reads slots 0 to 4 of the returned array and always
        ''' passes a count of 5.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset at this level. It has no base context to pass it to, so the downward
        ''' cascade from derived classes stops here.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Adds no name checks: it stores an expected count of 0 and returns True, ending the
        ''' recursive Validate chain started by the derived classes.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of Context0 with the same members. It roots the ForReadOnly chain, whose
    ''' classes expose variables without setters and never write value-type copies back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Called once per root object from InvokeExpression to fetch the data-context activities;
        ''' it forwards to CompiledDataContext.GetDataContextActivities.
        ''' </summary>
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
        ''' Ends the read-only Validate chain the same way: it stores 0 and returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Maps two variables, TimeoutDesired at position 0 and Browser at position 1 past the offset.
    ''' TimeoutDesired is an Integer copied into a field, while Browser is read and written live
    ''' through the variable slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext1
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Hides the base class's field of the same name. SetLocationsOffset writes both, so they
        ''' stay in step.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 2 by this class's Validate. It is used only if this class itself is built with
        ''' offset computation.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Snapshot of the variable at offset plus 0. It is valid only after GetValueTypeValues and
        ''' is written back only by SetValueTypeValues; reads in between see this copy, not the
        ''' variable.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False to the base so the base does not compute its own offset from its count
            ' of 0, which would equal the list length, for example 3 for three locations. The real
            ' offset arrives later through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Cast from the slot at offset plus 1. The setter writes straight to the variable, so it
        ''' needs no SetValueTypeValues step.
        ''' </summary>
        Protected Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue(1+Me.locationsOffset),UiPath.Core.UiElement)
            End Get
            Set
                Me.SetVariableValue(1+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Declared Overloads rather than Overrides, so a call inside a constructor binds to the
        ''' declaring class's own version. That version stores the value and hands it to the base,
        ''' so every level ends with the same offset. For example, offset 2 set on Context2 sets the
        ''' fields of Context2, Context1 and Context0 all to 2.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Copies the Integer variable into the field, then lets the base class run its own step.
        ''' Each ValueType wrapper calls this before evaluating. Under Option Strict Off, a Nothing
        ''' slot converts to 0.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue(0+Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes the field back to offset plus 0 and then runs the base step. The ValueType
        ''' setters call this after their assignment, so a change to TimeoutDesired made between the
        ''' two calls would reach the variable.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue(0+Me.locationsOffset, Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the last two references. With five references and count validation on, the offset
        ''' is 3: index 4 must be Browser As UiElement and index 3 TimeoutDesired As Integer. When a
        ''' derived class calls it with validation off, it uses the offset it is given. Fewer than
        ''' two references fail before any index is read.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 2)
            End If
            expectedLocationsCount = 2
            ' Checked from the end backwards, position 1 before position 0. A mismatch in name or
            ' in exact type returns False; for example, a Browser reference typed Object fails.
            If ((locationReferences(offset+1).Name <> "Browser")  _
                        OrElse (locationReferences(offset+1).Type <> GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences(offset+0).Type <> GetType(Integer))) Then
                Return false
            End If
            ' Passes the same offset down; the root check adds nothing and returns True.
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of Context1. Browser has no setter, and there is no SetValueTypeValues
    ''' override, so the TimeoutDesired copy is only ever read in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same slot as the writable version, offset plus 1, but with no setter, so expressions on
        ''' this chain can only read Browser.
        ''' </summary>
        Protected ReadOnly Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue(1+Me.locationsOffset),UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Same downward cascade as in the writable chain: it stores the offset, then hands it to
        ''' the read-only root.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Only the copy-in half exists here. The read-only chain has no path that writes
        ''' TimeoutDesired back.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue(0+Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Performs the same name and type checks as Context1, at the same positions, but ends in
        ''' the read-only root's Validate.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 2)
            End If
            expectedLocationsCount = 2
            If ((locationReferences(offset+1).Name <> "Browser")  _
                        OrElse (locationReferences(offset+1).Type <> GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences(offset+0).Type <> GetType(Integer))) Then
                Return false
            End If
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ____currentDirectory____ at position 2 and holds the writable expressions, the
    ''' current-directory and Browser references (ids 2, 5, 7 and 17). Validate requires three
    ''' trailing references in the order TimeoutDesired, Browser, ____currentDirectory____.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext2
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Hides Context1's field. The cascade in SetLocationsOffset keeps both equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by Validate. The constructors subtract it; for example, five locations give
        ''' offset 2, so ____currentDirectory____ sits at index 4.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Computes the offset only when asked; derived classes pass False and push their own
        ''' offset down instead.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read and written live at offset plus 2 and cast to String; a Nothing slot yields
        ''' Nothing.
        ''' </summary>
        Protected Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue(2+Me.locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(2+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds the same expression as __Expr2Get as a lambda tree and passes it through the
        ''' base's RewriteExpressionTree before returning it.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this one-line body.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        ''' <summary>
        ''' Refreshes value-type snapshots first, which here reaches Context1's override. The
        ''' expression does not read TimeoutDesired, but every wrapper keeps the same order.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr2Get()
        End Function
        
        ''' <summary>
        ''' Assigning Environment.CurrentDirectory affects the whole process, not only this
        ''' workflow's variables.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As String)
            System.Environment.CurrentDirectory = value
        End Sub
        
        ''' <summary>
        ''' Order matters: copy in, assign, copy out. Skipping the final step would drop any change
        ''' to a snapshot field. Skipping the first would write back a field that was never
        ''' refreshed, for example 0 in a new context.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' The tree captures Me, so it reads Browser through this context's property and
            ' offset.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr5Get()
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)
            ' Writes the UiElement straight into the slot at offset plus 1 through the property
            ' setter.
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' Identical tree to id 5; it exists separately because id 7 has its own entry points.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr7Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr7Get()
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.UiElement)
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same tree as id 2, kept apart so id 17 has its own getter and setter.
        ''' </summary>
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr17Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr17Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr17Get()
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr17Set(ByVal value As String)
            System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr17Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr17Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' With count validation on and, for example, three references, the offset is 0: index 2
        ''' must be ____currentDirectory____ As String, then Context1 checks indexes 1 and 0. The
        ''' count 3 is stored before the name check, so a failed check still leaves 3 stored.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            If ((locationReferences(offset+2).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences(offset+2).Type <> GetType(String))) Then
                Return false
            End If
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of Context2. It holds every value expression that needs only the
    ''' three-variable layout: ids 0, 1, 3, 4, 6, 8, 15 and 16.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to the slot at offset plus 2, used by id 16.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue(2+Me.locationsOffset),String)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Same expression as id 2's getter but with no setter counterpart, because id 0 is only
        ''' read.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr0Get()
        End Function
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_reset_test_data, UiPath.ACME_Ob"& _ 
                    "jectRepository").Assembly.Location).Directory.FullName
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            ' Resolves the type by its assembly-qualified name, takes its assembly's file path and
            ' returns the full path of the containing folder. An unresolvable name makes GetType
            ' return Nothing, and the next member access throws.
            Return New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_reset_test_data, UiPath.ACME_Ob"& _ 
                    "jectRepository").Assembly.Location).Directory.FullName
        End Function
        
        ''' <summary>
        ''' The snapshot refresh runs even though this expression reads no variable.
        ''' </summary>
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get()
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' Typed as Object, so the string is returned without any conversion.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "Start navigating to reset test data"
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As Object
            Return "Start navigating to reset test data"
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr3Get()
        End Function
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' The tree reads the TimeoutDesired field, so it sees whatever the last
            ' GetValueTypeValues copied.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.TimeoutDesired
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As Integer
            ' Returns the snapshot field, not the variable, which is why the wrapper below
            ' refreshes it first.
            Return Me.TimeoutDesired
        End Function
        
        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get()
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr6Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr6Get()
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr8Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr8Get()
        End Function
        
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "End navigating to reset test data"
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As Object
            Return "End navigating to reset test data"
        End Function
        
        Public Function ValueType___Expr15Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr15Get()
        End Function
        
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            ' Reads the variable live through the property at offset plus 2.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.____currentDirectory____
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As String
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr16Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr16Get()
        End Function
        
        ''' <summary>
        ''' Same checks as Context2.Validate but ends in the read-only Context1 chain. Count 3 is
        ''' stored only when at least three references exist.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            If ((locationReferences(offset+2).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences(offset+2).Type <> GetType(String))) Then
                Return false
            End If
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds WSSessionData, typed Object, at position 3, so its chain needs four trailing
    ''' references: TimeoutDesired, Browser, ____currentDirectory____, WSSessionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext3
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' No cast is needed because the variable is Object; the raw slot value at offset plus 3 is
        ''' returned.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue(3+Me.locationsOffset)
            End Get
            Set
                Me.SetVariableValue(3+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' For example, six references give offset 2: index 5 must be WSSessionData As Object, then
        ''' Context2 checks indexes 4, 3 and 2 with the same offset.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            If ((locationReferences(offset+3).Name <> "WSSessionData")  _
                        OrElse (locationReferences(offset+3).Type <> GetType(Object))) Then
                Return false
            End If
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of Context3. It holds ids 9 to 14, the Double timeouts and the success and
    ''' failure results, none of which reads WSSessionData itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext3_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only access to the slot at offset plus 3.
        ''' </summary>
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue(3+Me.locationsOffset)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' Same conversion as id 8, evaluated against this four-variable layout's offset.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr9Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr9Get()
        End Function
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr10Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr10Get()
        End Function
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr11Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr11Get()
        End Function
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "Navigating successfully to reset test data"
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As Object
            Return "Navigating successfully to reset test data"
        End Function
        
        Public Function ValueType___Expr12Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr12Get()
        End Function
        
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "Could not navigate to reset test data"
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As Object
            Return "Could not navigate to reset test data"
        End Function
        
        Public Function ValueType___Expr13Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr13Get()
        End Function
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' The tree builds a new Exception each time it runs, like the compiled getter.
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() New System.Exception("Could not navigate to reset test data")
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As System.Exception
            Return New System.Exception("Could not navigate to reset test data")
        End Function
        
        Public Function ValueType___Expr14Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr14Get()
        End Function
        
        ''' <summary>
        ''' Stores 4 only after the length check passes, then checks WSSessionData at offset plus 3
        ''' and defers the remaining three positions to Context2_ForReadOnly.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            If ((locationReferences(offset+3).Name <> "WSSessionData")  _
                        OrElse (locationReferences(offset+3).Type <> GetType(Object))) Then
                Return false
            End If
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds no variable of its own and keeps Context2's three-variable layout plus expression 19.
    ''' Its Validate only stores its own count of 3 and defers every name check to Context2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext4
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Hides Context2's field; the cascade keeps the two equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Same tree shape as ids 2 and 17.
        ''' </summary>
        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr19Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr19Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr19Get()
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr19Set(ByVal value As String)
            ' Changes the process-wide current directory, like the setters of ids 2 and 17.
            System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr19Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr19Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Needs at least three references. It computes the offset the same way as Context2, so the
        ''' checks it defers land on the same indexes.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of Context4. It adds no variable and holds only expression 18.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext4_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions.Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree reads ____currentDirectory____ through the inherited read-only property.
        ''' </summary>
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            Dim ___expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.____currentDirectory____
            Return MyBase.RewriteExpressionTree(___expressionTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr18Get() As String
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr18Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr18Get()
        End Function
        
        ''' <summary>
        ''' Stores 3 and defers all checks to Context2_ForReadOnly with the computed offset; for
        ''' example, four references give offset 1.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If ((validateLocationCount = true)  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            Return Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
