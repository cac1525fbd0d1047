''' <summary>
''' Provides an implementation for ICompiledExpressionRoot that exposes pre-compiled 
''' expressions.
''' </summary>
Public Class Reset_test_data_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' The activity tree these expressions belong to. It goes to every cache lookup and to
    ''' GetLocation, so cached data contexts and returned locations are keyed to this root and not
    ''' to some other activity.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Starts as Nothing and is filled on the first context-aware InvokeExpression call, then
    ''' reused by every later call on this instance. It is only ever handed back into
    ''' GetCompiledDataContextCache, so its contents are never inspected here.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Set to true at declaration and never reassigned in this class, so every lookup of
    ''' data-context activities and every cache request treats the expressions as part of the root
    ''' activity's implementation.
    ''' </summary>
    Private forImplementation As Boolean = true

    ''' <summary>
    ''' Fails fast on a missing root, because both the lazy data-context lookup and every cache
    ''' request in InvokeExpression pass rootActivity on and could not work without it.
    ''' </summary>
    Public Sub New(rootActivity As System.Activities.Activity)
        If rootActivity Is Nothing Then
            Throw new ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub


    ''' <summary>
    ''' Reports the expression language as "VB". This is why the texts compared in
    ''' CanExecuteExpression use VB syntax, such as doubled quotes inside string literals and
    ''' Convert calls without a namespace prefix.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function



    ''' <summary>
    ''' Runs the expression chosen by expressionId inside a live activity context. Each branch asks
    ''' for this context's cache array of five CompiledDataContext slots and builds its data context
    ''' only when its slot is still empty. It then either evaluates through a ValueType___ExprNGet
    ''' wrapper, which first refreshes the Int32 field, or returns a location for reference forms.
    ''' The branches share these slots: 0 holds TypedDataContext2_ForReadOnly, 1 holds
    ''' TypedDataContext2, 2 holds TypedDataContext3_ForReadOnly, 3 holds
    ''' TypedDataContext4_ForReadOnly and 4 holds TypedDataContext4. A slot must always hold the
    ''' same class, or the CType casts below fail.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Computed once per instance and reused for every expression id. The helper sits on
        ' TypedDataContext0_ForReadOnly, but every GetDataContextActivitiesHelper forwards to the
        ' same CompiledDataContext.GetDataContextActivities call, so the class chosen here does
        ' not change the result.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Reset_test_data_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Branches are tested one after another, and a matching branch always returns. Their order
        ' therefore only affects how many comparisons run before the right one, not which result
        ' is produced.
        If (expressionId = 0) Then
            ' The 5 is the length of the cache array and matches the five slot indices used across
            ' all branches, 0 through 4. Raising a slot index without raising this count in every
            ' branch would index past the array.
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                ' Passing true makes the constructor compute locationsOffset as locations.Count
                ' minus the class's expectedLocationsCount. That count is set by Validate during
                ' CanExecuteExpression. For example, with 5 references and 3 expected, the offset
                ' is 2.
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Expression 0 is the value form of System.Environment.CurrentDirectory. The wrapper
            ' reloads TimeoutDesired first, although the expression itself only reads the
            ' process-wide current directory.
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get()
        End If
        ' Expression 2 is the reference form of CurrentDirectory. It needs the writable
        ' TypedDataContext2, which shares no slot with the read-only contexts, so it lives in slot
        ' 1 and not slot 0.
        If (expressionId = 2) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(1) Is Nothing Then
                compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext2)
            ' Reference expressions return a location built by the base GetLocation from a getter
            ' and a setter delegate, so the activity can later assign through ValueType___Expr2Set
            ' instead of receiving a one-off string.
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Set), expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 3) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        End If
        ' Expressions 5 and 7 are both reference forms of Browser and share slot 1 with expression
        ' 2. One cached TypedDataContext2 per activity context serves all three, and later 16 as
        ' well.
        If (expressionId = 5) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(1) Is Nothing Then
                compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext2)
            ' The getter and setter are bound to the cached instance, so the returned location
            ' reads and writes the Browser variable at index 1 plus this instance's
            ' locationsOffset.
            Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr5Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr5Set), expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 6) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(1) Is Nothing Then
                compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext2)
            Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr7Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr7Set), expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 8) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()
        End If
        ' Expressions 9 to 13 evaluate in the scope that also has WSSessionData, so they use
        ' TypedDataContext3_ForReadOnly in slot 2. Its offset is computed against four expected
        ' locations instead of three.
        If (expressionId = 9) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(2) Is Nothing Then
                compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),Reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(2) Is Nothing Then
                compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),Reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(2) Is Nothing Then
                compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),Reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(2) Is Nothing Then
                compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),Reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(2) Is Nothing Then
                compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),Reset_test_data_Expressions_TypedDataContext3_ForReadOnly).ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(0) Is Nothing Then
                compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(1) Is Nothing Then
                compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext2)
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr16Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr16Set), expressionId, Me.rootActivity, activityContext)
        End If
        ' Expression 17 reads ____currentDirectory____ through TypedDataContext4_ForReadOnly in
        ' slot 3. It is kept apart from expression 15 in slot 0 even though both read the same
        ' variable index.
        If (expressionId = 17) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(3) Is Nothing Then
                compiledDataContextCache(3) = New Reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(3),Reset_test_data_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr17Get()
        End If
        ' Expression 18 is the last reference form of CurrentDirectory and the only user of slot
        ' 4. Its setter assigns the process-wide current directory.
        If (expressionId = 18) Then
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If compiledDataContextCache(4) Is Nothing Then
                compiledDataContextCache(4) = New Reset_test_data_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext4 = CType(compiledDataContextCache(4), Reset_test_data_Expressions_TypedDataContext4)
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr18Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr18Set), expressionId, Me.rootActivity, activityContext)
        End If
        ' An id outside 0 to 18 produces Nothing and not an exception, so a caller that passes an
        ' id not returned by CanExecuteExpression gets a null result.
        Return Nothing
    End Function


    ''' <summary>
    ''' Overload for callers that hold concrete Location objects and no activity context. It uses no
    ''' cache: every call builds a new data context, so each evaluation reads the locations afresh
    ''' and nothing carries over between calls. The id-to-class mapping matches the other overload
    ''' branch for branch.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' The constructor's true flag still derives locationsOffset from the class's shared
            ' expectedLocationsCount. That value comes from the last Validate run for this class,
            ' not from anything passed here.
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = New Reset_test_data_Expressions_TypedDataContext2(locations, true)
            ' With no activity context, GetLocation receives only the two delegates. The returned
            ' location still writes back through ValueType___Expr2Set, which changes
            ' System.Environment.CurrentDirectory.
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr2Set))
        End If
        If (expressionId = 3) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = New Reset_test_data_Expressions_TypedDataContext2(locations, true)
            Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr5Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr5Set))
        End If
        If (expressionId = 6) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = New Reset_test_data_Expressions_TypedDataContext2(locations, true)
            Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr7Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr7Set))
        End If
        If (expressionId = 8) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext3_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            ' Uses the four-location context, so locations must end with TimeoutDesired, Browser,
            ' ____currentDirectory____ and WSSessionData for the offset to put TimeoutDesired at
            ' index offset plus 0.
            Return compiledDataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext3_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext3_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext3_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext3_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext2 = New Reset_test_data_Expressions_TypedDataContext2(locations, true)
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr16Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr16Set))
        End If
        If (expressionId = 17) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext4_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return compiledDataContext.ValueType___Expr17Get()
        End If
        If (expressionId = 18) Then
            Dim compiledDataContext As Reset_test_data_Expressions_TypedDataContext4 = New Reset_test_data_Expressions_TypedDataContext4(locations, true)
            Return compiledDataContext.GetLocation(Of System.String)(New System.Func(Of System.String)(AddressOf compiledDataContext.ValueType___Expr18Get), New System.Action(Of System.String)(AddressOf compiledDataContext.ValueType___Expr18Set))
        End If
        ' Unknown ids give Nothing here as well, matching the context-aware overload.
        Return Nothing
    End Function



    ''' <summary>
    ''' Maps an expression text, its value or reference form, and the visible location references to
    ''' an expression id. Each test compares the exact text and the isReference flag, then asks a
    ''' data-context class whether the last entries of locations have the names and types that class
    ''' reads. The first test that passes sets expressionId and returns true, so block order decides
    ''' the id when several blocks could match.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate receives validateLocationCount true and an offset of 0. Validate then replaces
        ' the offset with Count minus its expected count, so only the innermost entries are
        ' checked. It also sets expectedLocationsCount, which later drives the constructor's
        ' offset in InvokeExpression.
        If ((isReference=false)  AndAlso (expressionText = "System.Environment.CurrentDirectory")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 0
            Return true
        End If
        ' Matches the text that builds the directory of the assembly containing the named type.
        ' This value form is read-only, so it pairs with the ForReadOnly context.
        If ((isReference=false)  AndAlso (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.User_Options.Reset_test_data, UiPath.VelriRen"").Assembly.Location).Directory.FullName")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 1
            Return true
        End If
        ' Same text as id 0, but with isReference true. The write-capable TypedDataContext2 must
        ' validate, and the id then leads InvokeExpression to return a settable location instead
        ' of a value.
        If (isReference AndAlso (expressionText = "System.Environment.CurrentDirectory")) AndAlso Reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            expressionId = 2
            Return true
        End If
        ' The text includes the doubled quotes of a VB string literal, so it matches the literal
        ' expression and not a variable with that name.
        If ((isReference=false)  AndAlso (expressionText = """Start resetting test data""")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 3
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = "TimeoutDesired")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 4
            Return true
        End If
        ' isReference true picks the writable context for Browser, and the value form below picks
        ' the read-only one. The same text can therefore map to id 5 or id 6 depending on whether
        ' the activity needs to assign to it.
        If (isReference AndAlso (expressionText = "Browser")) AndAlso Reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            expressionId = 5
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = "Browser")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 6
            Return true
        End If
        If (isReference AndAlso (expressionText = "Browser")) AndAlso Reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            expressionId = 7
            Return true
        End If
        ' Example: with references ending TimeoutDesired, Browser, ____currentDirectory____, this
        ' block gives 8. If WSSessionData comes last, TypedDataContext2_ForReadOnly rejects it
        ' because the last entry is not ____currentDirectory____, and the next block's four-entry
        ' check gives 9.
        If ((isReference=false)  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 8
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) AndAlso Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 9
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)*2")) AndAlso Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 10
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = """Data reset successfully""")) AndAlso Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 11
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = """Could not reset test data""")) AndAlso Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 12
            Return true
        End If
        ' Matches an expression that creates a new exception object. Only the four-location layout
        ' accepts it, so it is recognised only in the scope that has WSSessionData.
        If ((isReference=false)  AndAlso (expressionText = "new System.Exception(""Could not reset test data"")")) AndAlso Reset_test_data_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 13
            Return true
        End If
        If ((isReference=false)  AndAlso (expressionText = """End resetting test data""")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 14
            Return true
        End If
        ' Reads the variable ____currentDirectory____ at index 2 of the three-location layout, not
        ' the process directory. The two can differ once the reference forms assign
        ' CurrentDirectory.
        If ((isReference=false)  AndAlso (expressionText = "____currentDirectory____")) AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 15
            Return true
        End If
        If (isReference AndAlso (expressionText = "System.Environment.CurrentDirectory")) AndAlso Reset_test_data_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
            expressionId = 16
            Return true
        End If
        ' Same text and value form as id 15, checked against TypedDataContext4_ForReadOnly. It is
        ' tested after id 15 in this sequence.
        If ((isReference=false)  AndAlso (expressionText = "____currentDirectory____")) AndAlso Reset_test_data_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 17
            Return true
        End If
        If (isReference AndAlso (expressionText = "System.Environment.CurrentDirectory")) AndAlso Reset_test_data_Expressions_TypedDataContext4.Validate(locations, true, 0) Then
            expressionId = 18
            Return true
        End If
        ' No match sets the id to -1 and returns false, so the caller learns that no precompiled
        ' expression fits this text and location layout.
        expressionId = - 1
        Return false
    End Function


    ''' <summary>
    ''' Lists, by name, the variables an expression reads, so a caller can supply their locations
    ''' before invoking it. The method always returns a new list. Ids that read no workflow
    ''' variable, such as 0, 1, 3 and 11, return it empty, and ids outside the known range also get
    ''' an empty list, never Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Dim requiredLocations As System.Collections.Generic.List(Of String) = New System.Collections.Generic.List(Of String)
        If (expressionId = 4) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        ' Ids 5, 6 and 7 read or write Browser. Ids 2, 16 and 18 read or write only
        ' System.Environment.CurrentDirectory and so need no variable.
        If (expressionId = 5) Then
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 6) Then
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 7) Then
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 8) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 9) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 10) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        ' Ids 15 and 17 both read ____currentDirectory____. Each id adds at most one name, so no
        ' list here has more than one entry.
        If (expressionId = 15) Then
            requiredLocations.Add("____currentDirectory____")
        End If
        If (expressionId = 17) Then
            requiredLocations.Add("____currentDirectory____")
        End If
        Return requiredLocations
    End Function

    ''' <summary>
    ''' Returns the LINQ expression tree for an id instead of running it. Each branch builds a data
    ''' context from location references alone, with no activity context or values, and calls that
    ''' class's __ExprNGetTree. The class used for each id matches the one InvokeExpression uses, so
    ''' the tree and the compiled code see the same variable layout.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            ' The one-argument constructor never sets locationsOffset, so the field stays at its
            ' default of zero. The tree is built only for its shape and never reads variable
            ' values.
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            Return (New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Return (New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Return (New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            Return (New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Return (New Reset_test_data_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Return (New Reset_test_data_Expressions_TypedDataContext2(locationReferences)).__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Return (New Reset_test_data_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Return (New Reset_test_data_Expressions_TypedDataContext4(locationReferences)).__Expr18GetTree()
        End If
        ' Unknown ids produce Nothing instead of a tree.
        Return Nothing
    End Function


    ''' <summary>
    ''' Root of the writable data-context chain. It declares no variables and expects zero
    ''' locations. Its job is to hold this level's offset and to forward the two static helpers to
    ''' CompiledDataContext. Every writable context below inherits from it through
    ''' TypedDataContext1.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext0   
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        ''' <summary>
        ''' Each class in the chain declares its own private copy of this field. The
        ''' SetLocationsOffset chain must reach every level so that each copy holds the same value.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by all instances of this class and overwritten by every Validate call.
        ''' Constructors read it, so its value depends on which Validate ran last for this class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' With computelocationsOffset true, the offset becomes the number of references before the
        ''' expected tail. With zero expected, that is locations.Count itself. Derived classes
        ''' always pass false here and set the offset from their own level.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub


        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities. The root's InvokeExpression
        ''' calls this only once, because it stores the result in dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function


        ''' <summary>
        ''' Forwards all five arguments unchanged. compiledDataContextCount sets the cache array
        ''' length, and every caller in this file passes 5.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Bottom of the offset chain: stores the value and forwards nothing further, because
        ''' CompiledDataContext has no SetLocationsOffset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' A list's Count is never below zero, so for any non-null list this returns true. It also
        ''' resets expectedLocationsCount to 0 as the final step of every derived Validate.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class


    ''' <summary>
    ''' Read-only twin of TypedDataContext0, at the root of the chain used by value expressions. Its
    ''' members match TypedDataContext0 line for line, so each chain keeps its own shared
    ''' expectedLocationsCount and its own offset fields.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext0_ForReadOnly   
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Same offset rule as the writable root. With no variables at this level, the offset is
        ''' simply the number of references passed in, unless the flag is false.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function


        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Always succeeds for a non-null list and sets this class's expectedLocationsCount to 0.
        ''' It ends the read-only Validate chain started by the ForReadOnly classes above it.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class


    ''' <summary>
    ''' Adds the two innermost-scope variables: TimeoutDesired, an Int32 at relative index 0, and
    ''' Browser at relative index 1. Every writable context above it reads them at those indices
    ''' plus its locationsOffset.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext1   
        Inherits Reset_test_data_Expressions_TypedDataContext0
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' TimeoutDesired is an Int32, so it is held as a field copied from its location instead of
        ''' a property read on demand. GetValueTypeValues must fill it before any expression reads
        ''' it.
        ''' </summary>
        Protected TimeoutDesired As System.Int32


        ''' <summary>
        ''' Passes false to the base so that only the most-derived constructor computes the offset.
        ''' Its SetLocationsOffset then pushes the same value down through every level.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub


        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Reads and writes the location at index 1 plus locationsOffset on every access, so no
        ''' copy is kept. Example: with 6 references and 3 expected, the offset is 3 and Browser
        ''' lives at index 4.
        ''' </summary>
        Protected Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Overloads with the same signature hide the base method. The MyBase call is what keeps
        ''' the base class's private locationsOffset equal to this one, so that base-level
        ''' properties read the same indices.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Copies the location at index 0 plus offset into the TimeoutDesired field, then lets the
        ''' base class do its own loading. The ValueType___ wrappers call this before evaluating.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes the TimeoutDesired field back to its location after a setter has run. Without
        ''' this step, a change made through the field would stay in this object only.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue((0 + Me.locationsOffset), Me.TimeoutDesired)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks the last two references. For example, with 5 references the offset becomes 3:
        ''' index 4 must be Browser of type UiElement and index 3 must be TimeoutDesired of type
        ''' Integer. Earlier entries from outer scopes are ignored, and a list shorter than two
        ''' fails at once.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            expectedLocationsCount = 2
            ' Browser is checked before TimeoutDesired, and both checks require an exact Type
            ' match, so a variable declared with a derived or boxed type fails validation.
            If ((locationReferences((offset + 1)).Name <> "Browser") OrElse (locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 0)).Name <> "TimeoutDesired") OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Calls the base Validate with validateLocationCount false so it keeps this offset
            ' instead of recomputing one. That call also resets the base's own
            ' expectedLocationsCount to 0.
            Return Reset_test_data_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1 with the same two variables. It overrides
    ''' GetValueTypeValues but not SetValueTypeValues, so TimeoutDesired is loaded but never written
    ''' back from this chain.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext1_ForReadOnly   
        Inherits Reset_test_data_Expressions_TypedDataContext0_ForReadOnly
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Protected TimeoutDesired As System.Int32

        ''' <summary>
        ''' Base constructor gets false, so the offset is set once here or by a more-derived class
        ''' and then propagated down by SetLocationsOffset.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Get-only Browser property. Expressions compiled against this chain can read the variable
        ''' but have no setter to assign it.
        ''' </summary>
        Protected ReadOnly Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps this level's and the base level's private offsets equal, so TimeoutDesired and
        ''' Browser are read from the same indices the derived class expects.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Loads TimeoutDesired from index 0 plus offset. Value-form expressions such as 4 and 8
        ''' call this through their wrappers before they read the field.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),System.Int32)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same name and type checks as the writable twin, against the last two references. It
        ''' finishes by calling the read-only root's Validate so the two chains never share a static
        ''' count.
        ''' </summary>
        Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            expectedLocationsCount = 2
            If ((locationReferences((offset + 1)).Name <> "Browser") OrElse (locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 0)).Name <> "TimeoutDesired") OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            Return Reset_test_data_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Writable context for the three-variable layout. It adds ____currentDirectory____ at relative
    ''' index 2 and holds the settable expressions 2, 5, 7 and 16. It is the base of
    ''' TypedDataContext3 and TypedDataContext4.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext2   
        Inherits Reset_test_data_Expressions_TypedDataContext1
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' When the flag is true, the offset is locations.Count minus 3, taken from the
        ''' expectedLocationsCount that this class's Validate set. Example: 3 references give offset
        ''' 0.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' String variable at index 2 plus offset, read and written straight through the location,
        ''' so no GetValueTypeValues step is needed.
        ''' </summary>
        Protected Property ____currentDirectory____() As System.String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),System.String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Wraps System.Environment.CurrentDirectory in an expression lambda and hands it to
        ''' RewriteExpressionTree from the base class. The result is what
        ''' GetExpressionTreeForExpression returns for id 2.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As System.String
            Return System.Environment.CurrentDirectory
        End Function

        ''' <summary>
        ''' The value-type refresh runs even though this expression reads no Int32. Every wrapper in
        ''' this file follows the same load-then-evaluate order.
        ''' </summary>
        Public Function ValueType___Expr2Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(value As System.String)
            ' Assigning CurrentDirectory changes the working directory of the whole process. Every
            ' later relative path and every read of expressions 0, 2, 16 and 18 sees the new
            ' value. A path that does not exist makes the assignment throw.
            System.Environment.CurrentDirectory = value
        End Sub

        ''' <summary>
        ''' Order matters: load value-type fields, run the setter, then write the fields back.
        ''' Skipping the first step could write a stale TimeoutDesired over its location.
        ''' </summary>
        Public Sub ValueType___Expr2Set(value As System.String)
            Me.GetValueTypeValues()
            Me.__Expr2Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Builds the tree for reading Browser. The lambda refers to the Browser property of this
        ''' data context, which RewriteExpressionTree receives as written.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function () Browser
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As UiPath.Core.UiElement
            Return Browser
        End Function

        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(value As UiPath.Core.UiElement)
            ' Goes through the Browser property setter, so the new element is stored straight into
            ' the location at index 1 plus offset.
            Browser = value
        End Sub

        ''' <summary>
        ''' After the assignment, SetValueTypeValues copies TimeoutDesired back unchanged, because
        ''' only Browser was touched. This keeps the order load, set, store the same for every
        ''' setter.
        ''' </summary>
        Public Sub ValueType___Expr5Set(value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for expression 7, identical in shape to expression 5 because both are reference
        ''' forms of Browser.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function () Browser
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As UiPath.Core.UiElement
            Return Browser
        End Function

        Public Function ValueType___Expr7Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr7Set(value As UiPath.Core.UiElement)
            Browser = value
        End Sub

        Public Sub ValueType___Expr7Set(value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            Me.__Expr7Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree for expression 16, the same lambda as expression 2. Only the id differs.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As System.String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr16Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr16Get()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr16Set(value As System.String)
            System.Environment.CurrentDirectory = value
        End Sub

        ''' <summary>
        ''' Same load, set, store order as the other setters. Like expression 2, the assignment
        ''' changes the process-wide current directory.
        ''' </summary>
        Public Sub ValueType___Expr16Set(value As System.String)
            Me.GetValueTypeValues()
            Me.__Expr16Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Requires at least three references and checks that the last one is
        ''' ____currentDirectory____ of type String. It then delegates the two entries before it to
        ''' TypedDataContext1 with the same offset. Example: 4 references give offset 1, and indices
        ''' 3, 2 and 1 are checked.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            If ((locationReferences((offset + 2)).Name <> "____currentDirectory____") OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Reset_test_data_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-only context for the three-variable layout. It holds the value-form expressions 0, 1,
    ''' 3, 4, 6, 8, 14 and 15 and is the base of TypedDataContext3_ForReadOnly and
    ''' TypedDataContext4_ForReadOnly.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext2_ForReadOnly   
        Inherits Reset_test_data_Expressions_TypedDataContext1_ForReadOnly
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Offset is locations.Count minus this class's expectedLocationsCount of 3 once Validate
        ''' has run. If Validate never ran for this class, the count is still zero and the offset
        ''' equals Count.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Get-only view of ____currentDirectory____ at index 2 plus offset. Expressions 15 and 17
        ''' read it through this property.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As System.String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),System.String)
            End Get
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for expression 0: the value of System.Environment.CurrentDirectory, the same lambda
        ''' as the writable expression 2 but with no setter.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As System.String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr0Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            
            ' Resolves the assembly-qualified type name, takes the assembly's file path, and
            ' returns the full path of that file's directory. If the name cannot be resolved,
            ' Type.GetType returns Nothing and reading .Assembly throws.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.User_Options.Reset_test_data, UiPath.VelriRen").Assembly.Location).Directory.FullName
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As System.String
            ' Evaluated afresh on every call: the lookup and the FileInfo are rebuilt each time.
            ' The result is the assembly's directory, which need not equal the process current
            ' directory read by expression 0.
            Return New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.User_Options.Reset_test_data, UiPath.VelriRen").Assembly.Location).Directory.FullName
        End Function

        Public Function ValueType___Expr1Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            
            ' Typed as Object, not String, so the literal is returned boxed in a general result.
            ' Each evaluation returns the same literal text.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function () "Start resetting test data"
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As System.Object
            Return "Start resetting test data"
        End Function

        Public Function ValueType___Expr3Get() As System.Object
            Me.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            
            ' Tree that reads the TimeoutDesired field. The field is a copy, so it is only
            ' meaningful after GetValueTypeValues has loaded it.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function () TimeoutDesired
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As System.Int32
            ' Returns whatever GetValueTypeValues last copied into the field. Called directly,
            ' without the wrapper, it would return zero on a fresh instance.
            Return TimeoutDesired
        End Function

        Public Function ValueType___Expr4Get() As System.Int32
            Me.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function () Browser
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As UiPath.Core.UiElement
            Return Browser
        End Function

        Public Function ValueType___Expr6Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function () System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As System.Double
            ' Widening an Int32 to Double is exact, so no value of TimeoutDesired loses precision
            ' here.
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        Public Function ValueType___Expr8Get() As System.Double
            Me.GetValueTypeValues()
            Return Me.__Expr8Get()
        End Function

        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            
            ' Object-typed literal like expression 3, returned unchanged on every evaluation.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function () "End resetting test data"
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As System.Object
            Return "End resetting test data"
        End Function

        Public Function ValueType___Expr14Get() As System.Object
            Me.GetValueTypeValues()
            Return Me.__Expr14Get()
        End Function

        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            
            ' Tree that reads the ____currentDirectory____ property of this read-only context.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () ____currentDirectory____
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As System.String
            ' Reads the location at index 2 plus offset directly, without relying on
            ' GetValueTypeValues.
            Return ____currentDirectory____
        End Function

        Public Function ValueType___Expr15Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr15Get()
        End Function

        ''' <summary>
        ''' Same checks as the writable TypedDataContext2.Validate: the last entry must be
        ''' ____currentDirectory____ of type String, then TimeoutDesired and Browser are checked
        ''' through the read-only chain. It sets this class's expectedLocationsCount to 3.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            If ((locationReferences((offset + 2)).Name <> "____currentDirectory____") OrElse (locationReferences((offset + 2)).Type IsNot GetType(System.String))) Then
                Return false
            End If
            Return Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Writable context for the four-variable layout, which adds WSSessionData at relative index 3.
    ''' No InvokeExpression branch creates it, but its Validate shows the layout its read-only twin
    ''' also checks.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext3   
        Inherits Reset_test_data_Expressions_TypedDataContext2
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Offset is locations.Count minus 4 once Validate has run. Its SetLocationsOffset passes
        ''' the value down through TypedDataContext2, TypedDataContext1 and TypedDataContext0.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Object-typed variable at index 3 plus offset, read and written straight through the
        ''' location on each access.
        ''' </summary>
        Protected Property WSSessionData() As System.Object
            Get
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Needs at least four references and checks that the last is WSSessionData typed exactly
        ''' as Object, then hands the same offset to TypedDataContext2.Validate. Example: 4
        ''' references give offset 0, so indices 3 down to 0 are checked.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            If ((locationReferences((offset + 3)).Name <> "WSSessionData") OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.Object))) Then
                Return false
            End If
            Return Reset_test_data_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-only context for the four-variable layout. It holds expressions 9 to 13, which are
    ''' chosen when WSSessionData is the innermost variable after the three-variable tail.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext3_ForReadOnly   
        Inherits Reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Example: 6 references with 4 expected give offset 2, so TimeoutDesired is read from
        ''' index 2 and WSSessionData from index 5.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Get-only view of WSSessionData. No expression in this class reads it, but Validate still
        ''' requires it, so that the layout and offsets match the scope.
        ''' </summary>
        Protected ReadOnly Property WSSessionData() As System.Object
            Get
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            
            ' Same expression text as id 8, compiled here against the four-variable layout so that
            ' TimeoutDesired is found at the right index when WSSessionData is present.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function () System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As System.Double
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        Public Function ValueType___Expr9Get() As System.Double
            Me.GetValueTypeValues()
            Return Me.__Expr9Get()
        End Function

        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            
            ' Converts to Double first and then doubles. Example: a TimeoutDesired of 30 gives
            ' 60.0, and an Int32 near its maximum still doubles without overflow because the
            ' arithmetic is in Double.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = Function () (System.Convert.ToDouble(TimeoutDesired)*2)
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As System.Double
            ' Reads the TimeoutDesired field, so the value is the one loaded by the preceding
            ' GetValueTypeValues call in the wrapper.
            Return (System.Convert.ToDouble(TimeoutDesired)*2)
        End Function

        Public Function ValueType___Expr10Get() As System.Double
            Me.GetValueTypeValues()
            Return Me.__Expr10Get()
        End Function

        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            
            ' Object-typed literal returned unchanged on each evaluation.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function () "Data reset successfully"
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As System.Object
            Return "Data reset successfully"
        End Function

        Public Function ValueType___Expr11Get() As System.Object
            Me.GetValueTypeValues()
            Return Me.__Expr11Get()
        End Function

        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function () "Could not reset test data"
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As System.Object
            ' Object-typed literal whose text is the same as the message of expression 13.
            Return "Could not reset test data"
        End Function

        Public Function ValueType___Expr12Get() As System.Object
            Me.GetValueTypeValues()
            Return Me.__Expr12Get()
        End Function

        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function () New System.Exception("Could not reset test data")
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As System.Exception
            ' Creates a new exception each time it is evaluated, so no two evaluations share one
            ' instance. It is returned here, not thrown.
            Return New System.Exception("Could not reset test data")
        End Function

        Public Function ValueType___Expr13Get() As System.Exception
            Me.GetValueTypeValues()
            Return Me.__Expr13Get()
        End Function

        ''' <summary>
        ''' Mirrors TypedDataContext3.Validate: four-entry minimum, last entry WSSessionData of type
        ''' Object, then the ForReadOnly three-variable checks with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            expectedLocationsCount = 4
            If ((locationReferences((offset + 3)).Name <> "WSSessionData") OrElse (locationReferences((offset + 3)).Type IsNot GetType(System.Object))) Then
                Return false
            End If
            Return Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Writable context for the three-variable layout. It adds no variable of its own and expects
    ''' three locations like TypedDataContext2. It holds expression 18, the settable form of
    ''' CurrentDirectory.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext4   
        Inherits Reset_test_data_Expressions_TypedDataContext2
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' With 3 expected, 5 references give offset 2. The value is stored here and then passed
        ''' down to every base level.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for expression 18, the same CurrentDirectory lambda used for ids 2 and 16.
        ''' </summary>
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr18Get() As System.String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr18Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr18Get()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr18Set(value As System.String)
            ' Changes the working directory of the whole process, the same effect as the setters
            ' of expressions 2 and 16.
            System.Environment.CurrentDirectory = value
        End Sub

        ''' <summary>
        ''' Load, set, store order as in the other setters. TimeoutDesired is written back unchanged
        ''' because only the directory changes.
        ''' </summary>
        Public Sub ValueType___Expr18Set(value As System.String)
            Me.GetValueTypeValues()
            Me.__Expr18Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks only the count itself and sets expectedLocationsCount to 3. All name and type
        ''' checks come from TypedDataContext2.Validate, so it accepts exactly the layouts that
        ''' class accepts.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            Return Reset_test_data_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-only context for the three-variable layout with no variables of its own. It holds
    ''' expression 17, a read of ____currentDirectory____.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Reset_test_data_Expressions_TypedDataContext4_ForReadOnly   
        Inherits Reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes false to the base and computes the offset once here, as locations.Count minus 3.
        ''' </summary>
        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            
            ' Tree reading the ____currentDirectory____ property inherited from
            ' TypedDataContext2_ForReadOnly.
            Dim func As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function () ____currentDirectory____
            Return MyBase.RewriteExpressionTree(func)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr17Get() As System.String
            ' Reads the inherited property, which uses the base level's locationsOffset. That
            ' field matches this level only because SetLocationsOffset forwards the value.
            Return ____currentDirectory____
        End Function

        Public Function ValueType___Expr17Get() As System.String
            Me.GetValueTypeValues()
            Return Me.__Expr17Get()
        End Function

        ''' <summary>
        ''' After the count check and offset step, it defers every name and type check to
        ''' TypedDataContext2_ForReadOnly.Validate, so a layout passes here exactly when it passes
        ''' there.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            Return Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
