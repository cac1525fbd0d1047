' Evaluates one workflow's compiled expressions by integer id. CanExecuteExpression turns an
' expression's exact text, its reference flag and the shape of its location list into an id. The
' two InvokeExpression overloads, GetRequiredLocations and GetExpressionTreeForExpression then
' dispatch on that same id. Each id is tied to one nested typed data-context class, and these form
' a writable chain and a read-only chain. Each level names the variables at the tail of the
' location list and reads them at a fixed index plus an offset. A class's Shared count, recorded
' by its Validate, sets that offset when the class is constructed, so Validate must succeed for a
' class before the class is built with offset computation turned on.
Option Strict On
Option Explicit On
Option Infer Off

Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration

''' <summary>
''' Evaluates the navigation workflow's expressions by id. The runtime first asks
''' CanExecuteExpression for the id that matches an expression's text and location list, then calls
''' InvokeExpression with that id. Every method below must agree on what each id means.
''' </summary>
Public Class Navigate_to_search_for_invoice_Expressions
     Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Set once in the constructor and never replaced. The cached InvokeExpression passes it to the
    ''' data-context lookup and to every cache lookup, and passes it again to GetLocation for
    ''' reference ids.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    ''' <summary>
    ''' This is filled on the first cached InvokeExpression and kept for the lifetime of this
    ''' instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Read only by the cached InvokeExpression, which forwards it unchanged to the data-context
    ''' lookup and to each cache lookup, so both lookups always receive the same flag for this
    ''' instance.
    ''' </summary>
    Private forImplementation As Boolean

    ''' <summary>
    ''' Takes the root activity of the compiled workflow, which must not be Nothing. Nothing is
    ''' evaluated or looked up here. The data-context activities are resolved lazily, on the first
    ''' call of the cached InvokeExpression.
    ''' </summary>
    Sub New(ByVal rootActivity As System.Activities.Activity)
        ' This is True for every instance. Every lookup of data-context activities and caches
        ' passes it along.
        Me.forImplementation = True
        If (rootActivity Is Nothing) Then
            ' Every evaluation uses the root to find its cache, so a missing root fails here
            ' rather than on the first expression.
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' "VB" tells the host that these expression texts are Visual Basic. The texts matched in
        ' CanExecuteExpression use VB syntax, and the log messages are matched together with their
        ' surrounding quote marks.
        Return "VB"
    End Function

    ''' <summary>
    ''' Cached evaluation path. It receives the id chosen by CanExecuteExpression, the location
    ''' references validated for it and the running activity context. Each branch fetches the cache
    ''' array, builds its context on first use and returns either the expression's value or, for
    ''' reference ids, a location. A branch's context class must be the same class whose Validate
    ''' matched that id in CanExecuteExpression, because the constructor subtracts that class's
    ''' Shared count from the list length to find the offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
            ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' dataContextActivities starts as Nothing. The first call of any id resolves it and every
        ' later call reuses it. The lookup depends only on rootActivity and forImplementation, and
        ' both are fixed at construction.
        If dataContextActivities Is Nothing Then
            ' The helper is declared on the two level 0 classes and forwards straight to
            ' CompiledDataContext.GetDataContextActivities. Which of the two is named here makes
            ' no difference to the result.
            dataContextActivities = Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        If (expressionId = 0) Then
            ' The cache array has 5 slots, one for each context type. Slot 0 holds read-only level
            ' 2, slot 1 writable level 2, slot 2 read-only level 3, slot 3 read-only level 4 and
            ' slot 4 writable level 4. Each slot must hold only its own type, or the CType below
            ' throws. Adding a context type means raising the 5 in every one of these calls.
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            ' A context is built once per slot and then reused for later evaluations that use the
            ' same cache. Its offset is fixed by the location list seen on that first build.
            If dataContextCache(0) Is Nothing Then
                ' With True, the constructor computes the offset from the Shared count that the
                ' read-only level 2 Validate recorded, which is 3. For example, a list of 3
                ' references gives offset 0, and a list of 5 gives offset 2.
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 0 reads System.Environment.CurrentDirectory. The wrapper first runs
            ' GetValueTypeValues, which copies the TimeoutDesired location into its field. That
            ' copy runs, and can fail, even though this expression never uses the variable.
            Return dataContext.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' The String comes back boxed as Object, because InvokeExpression has a single untyped
            ' return for every id. The caller converts it back to the expression's type.
            Return dataContext.ValueType___Expr1Get()
        End If
        ' Id 2 is a reference id, so it uses the writable level 2 class in cache slot 1. Only the
        ' writable classes define the __ExprNSet methods that GetLocation needs as a setter. The
        ' read-only classes have getters alone.
        If (expressionId = 2) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(1) Is Nothing Then
                ' The offset comes from the Shared count of the writable level 2 class. Each
                ' class, writable or read-only, keeps its own Private Shared field, so this count
                ' is separate from the one used in slot 0.
                dataContextCache(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = CType(dataContextCache(1), Navigate_to_search_for_invoice_Expressions_TypedDataContext2)
            ' Reference ids return a location backed by the getter and setter pair. Assigning
            ' through that location runs ValueType___Expr2Set and changes the process current
            ' directory.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext)
        End If
        If (expressionId = 3) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 3 returns a fixed log text boxed as Object. No workflow variable is read, but the
            ' wrapper still copies TimeoutDesired first.
            Return dataContext.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 4 returns TimeoutDesired boxed as Integer. The wrapper copies the location at
            ' offset plus 0 into the field on this call, so the result reflects the location's
            ' value now, not its value when the cached context was first built.
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            ' The cache array is looked up from the activityContext of this call, so calls with
            ' different activity contexts can receive different arrays and therefore different
            ' context instances.
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(1) Is Nothing Then
                dataContextCache(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = CType(dataContextCache(1), Navigate_to_search_for_invoice_Expressions_TypedDataContext2)
            ' This returns a location over Browser, so the consuming activity can write the
            ' variable through it, not just read it.
            Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If
        If (expressionId = 6) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 6 reads Browser through the read-only property, which casts the stored object to
            ' UiElement. A location holding Nothing yields Nothing rather than an exception.
            Return dataContext.ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(1) Is Nothing Then
                dataContextCache(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = CType(dataContextCache(1), Navigate_to_search_for_invoice_Expressions_TypedDataContext2)
            ' Id 7 builds a UiElement location from its own getter and setter pair. It passes 7 as
            ' the id so GetLocation receives the id that CanExecuteExpression matched.
            Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set, expressionId, rootActivity, activityContext)
        End If
        If (expressionId = 8) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 8 returns TimeoutDesired converted to Double and boxed. For example, a stored 45
            ' comes back as 45.0.
            Return dataContext.ValueType___Expr8Get()
        End If
        ' Ids 9 to 14 switch to the read-only level 3 class in slot 2, whose offset is Count minus
        ' 4. For the list TimeoutDesired, Browser, ____currentDirectory____, WSSessionData the
        ' offset is 0, so TimeoutDesired is read from index 0 and WSSessionData sits at index 3.
        If (expressionId = 9) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                ' The True flag uses the count recorded by the read-only level 3 Validate, which
                ' is 4. For example, a 6-entry list gives offset 2, which puts TimeoutDesired at
                ' index 2 and WSSessionData at index 5.
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            ' Id 12 returns the success message text as Object. The level 3 context is needed only
            ' because this expression's location list validated against the four-entry layout.
            Return dataContext.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            ' Id 13 returns the failure message text. The value is a constant inside __Expr13Get,
            ' so it is the same on every call.
            Return dataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(2) Is Nothing Then
                dataContextCache(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = CType(dataContextCache(2), Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly)
            ' Id 14 returns a new Exception object but does not throw it. Throwing is left to the
            ' activity that consumes the value.
            Return dataContext.ValueType___Expr14Get()
        End If
        ' Id 15 goes back to the read-only level 2 class in slot 0. It shares whatever context the
        ' first of the slot 0 ids built in this cache, including the offset fixed at that build.
        If (expressionId = 15) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(0) Is Nothing Then
                dataContextCache(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(0), Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)
            ' Id 16 reads ____currentDirectory____ from index 2 past the offset. With 3 references
            ' the offset is 0, so the value comes from index 2. With 4 references it comes from
            ' index 3.
            Return dataContext.ValueType___Expr16Get()
        End If
        If (expressionId = 17) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(1) Is Nothing Then
                dataContextCache(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = CType(dataContextCache(1), Navigate_to_search_for_invoice_Expressions_TypedDataContext2)
            ' Id 17 returns a String location whose setter assigns
            ' System.Environment.CurrentDirectory, which has the same process-wide effect as
            ' writing through the location of id 2.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set, expressionId, rootActivity, activityContext)
        End If
        ' Id 18 uses the read-only level 4 class in slot 3. That class adds no variable, so its
        ' offset is Count minus 3, the same offset read-only level 2 computes for the same list.
        If (expressionId = 18) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(3) Is Nothing Then
                dataContextCache(3) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly = CType(dataContextCache(3), Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly)
            ' The value comes from ____currentDirectory____, read through the property inherited
            ' from read-only level 2 at slot 2 past the offset.
            Return dataContext.ValueType___Expr18Get()
        End If
        ' Id 19 is the only id that uses slot 4, the writable level 4 class. It yields a String
        ' location whose setter changes System.Environment.CurrentDirectory.
        If (expressionId = 19) Then
            Dim dataContextCache() As System.Activities.XamlIntegration.CompiledDataContext = Navigate_to_search_for_invoice_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 5)
            If dataContextCache(4) Is Nothing Then
                dataContextCache(4) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4 = CType(dataContextCache(4), Navigate_to_search_for_invoice_Expressions_TypedDataContext4)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set, expressionId, rootActivity, activityContext)
        End If
        ' An id not listed here returns Nothing instead of throwing. The ids must stay in step
        ' with CanExecuteExpression, with the other InvokeExpression overload, with
        ' GetRequiredLocations and with GetExpressionTreeForExpression.
        Return Nothing
    End Function

    ''' <summary>
    ''' This overload's signature gives it resolved Location objects and no activity context. No
    ''' cache array is fetched, and dataContextActivities is neither read nor set, so this path
    ''' works whether or not the cached overload has ever run. Each id maps to the same context
    ''' class and expression method as in the cached overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives concrete locations and no activity context. It skips the cache
        ' and builds a new context on every call. The True flag still computes the offset from the
        ' Shared count that Validate left behind, so Validate must have run for that class first.
        If (expressionId = 0) Then
            ' This context is discarded when the call returns, so the TimeoutDesired copy made by
            ' the wrapper is used once and never reused.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, True)
            ' Without a root or an activity context, GetLocation gets only the getter and the
            ' setter.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
        End If
        If (expressionId = 3) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            ' With no cache, each call for id 5 creates its own context and its own location
            ' wrapper over the Location found at offset plus 1 in the given list.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If
        If (expressionId = 6) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set)
        End If
        If (expressionId = 8) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            ' Ids 9 to 14 build the read-only level 3 class here too, so the offset comes from its
            ' count of 4. With 4 Locations the offset is 0 and TimeoutDesired is read from index
            ' 0.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr16Get()
        End If
        If (expressionId = 17) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locations, True)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set)
        End If
        If (expressionId = 18) Then
            ' Id 18 reads index 2 past an offset of Count minus 3. For example, with 5 Locations
            ' that is index 4, the last entry.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr18Get()
        End If
        If (expressionId = 19) Then
            ' Id 19 returns the writable level 4 location. Writing through it sets the process
            ' current directory exactly as in the cached overload.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4(locations, True)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set)
        End If
        ' An unknown id returns Nothing, as in the cached overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches one expression to an id. Each test compares the reference flag and the exact text,
    ''' then runs a Validate that checks the tail of the location list and writes that class's
    ''' Shared expected count. Because AndAlso short-circuits, Validate runs only once flag and text
    ''' already match, so text that matches no test leaves every count untouched. expressionId is
    ''' written on every path, either with the matched id or with -1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(ByVal expressionText As String, _
            ByVal isReference As Boolean, _
            ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), _
            ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The tests run in order and the first one that matches fixes the id. The id an expression
        ' gets therefore depends on its text, on whether a reference is asked for, and on which
        ' layout validates the location list. The text must match as written here, so a change in
        ' spacing or quoting in the workflow expression gives no match.
        If Not isReference AndAlso _
                (expressionText = "System.Environment.CurrentDirectory") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Id 0 is the current directory read as a value, checked against the read-only level 2
            ' layout of TimeoutDesired, Browser and ____currentDirectory____ at the tail.
            expressionId = 0
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice, UiPath.VelriRen"").Assembly.Location).Directory.FullName") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' The VB literal doubles each inner quote mark, so the expression text compared here
            ' contains ordinary single quote marks around the type name.
            expressionId = 1
            Return True
        End If
        ' This is the same text as id 0, but asked for as a reference. It needs a writable
        ' location, so it uses the writable level 2 layout.
        If isReference AndAlso _
                (expressionText = "System.Environment.CurrentDirectory") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = """Start navigating to search for invoice""") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "TimeoutDesired") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' TimeoutDesired as a value needs the list to end with TimeoutDesired as Integer,
            ' Browser as UiElement and ____currentDirectory____ as String. Read-only level 2
            ' checks the last of these, then read-only level 1 checks the other two at the same
            ' offset.
            expressionId = 4
            Return True
        End If
        ' Browser asked for as a reference maps to id 5 through the writable level 2 context. The
        ' value form is id 6 below.
        If isReference AndAlso _
                (expressionText = "Browser") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "Browser") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' A Browser read as a value goes to id 6 and to the read-only class, whose Browser
            ' property has no setter.
            expressionId = 6
            Return True
        End If
        If isReference AndAlso _
                (expressionText = "Browser") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "Convert.ToDouble(TimeoutDesired)") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If
        ' This is the same text as id 8, tried again against the level 3 layout. Level 2 wants
        ' ____currentDirectory____ at Count minus 1, so a list whose last entry is WSSessionData
        ' fails there and falls through to here. For example, the entries TimeoutDesired, Browser,
        ' ____currentDirectory____, WSSessionData fail id 8 and get id 9.
        If Not isReference AndAlso _
                (expressionText = "Convert.ToDouble(TimeoutDesired)") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "Convert.ToDouble(TimeoutDesired)") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 10
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "Convert.ToDouble(TimeoutDesired)") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 11
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = """Navigated successfully to search for invoices""") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            ' The log messages of ids 12 and 13 are matched only against the level 3 layout. The
            ' same texts, in a scope whose list does not end in WSSessionData of type Object,
            ' reach the end of this method and return False.
            expressionId = 12
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = """Could not navigate to search for invoices""") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 13
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "new System.Exception(""Could not navigate to Search for invoices"")") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
            ' The text must match with its exact spelling, including the capital S in Search,
            ' which differs from the log messages of ids 12 and 13.
            expressionId = 14
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = """End navigating to search for invoice""") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Id 15 returns to the level 2 layout, so the end message is matched in a scope whose
            ' list ends at ____currentDirectory____.
            expressionId = 15
            Return True
        End If
        If Not isReference AndAlso _
                (expressionText = "____currentDirectory____") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            ' Reading the workflow variable ____currentDirectory____ as a value gives id 16 when
            ' the list's last entry has that name and the type String, with Browser and
            ' TimeoutDesired just before it.
            expressionId = 16
            Return True
        End If
        If isReference AndAlso _
                (expressionText = "System.Environment.CurrentDirectory") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 17
            Return True
        End If
        ' This reads ____currentDirectory____ in a scope whose list validates against the
        ' read-only level 4 layout.
        If Not isReference AndAlso _
                (expressionText = "____currentDirectory____") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 18
            Return True
        End If
        If isReference AndAlso _
                (expressionText = "System.Environment.CurrentDirectory") AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            expressionId = 19
            Return True
        End If
        ' Text that matches nothing, or a location list that no layout accepts, ends here with -1
        ' and False, so no compiled expression handles it.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' Builds a new list on each call, so a caller may change it without affecting later calls. The
    ''' names must be those the matching Validate checks. For example, id 8 lists TimeoutDesired
    ''' because __Expr8Get reads that field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' This lists the workflow variables each id reads. Ids that use only literals or
        ' System.Environment, such as 0, 1, 2, 3 and 14, get an empty list, and so does any
        ' unknown id.
        Dim requiredLocations As List(Of String) = New List(Of String)()
        ' Ids 4, 8, 9, 10 and 11 need TimeoutDesired. Only the name is returned, not the type or
        ' the position in the list.
        If (expressionId = 4) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        ' Browser is required both for the value read of id 6 and for the reference forms of ids 5
        ' and 7.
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
        If (expressionId = 11) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        ' Ids 16 and 18 need ____currentDirectory____. Ids 2, 17 and 19 read
        ' System.Environment.CurrentDirectory instead, so they add nothing.
        If (expressionId = 16) Then
            requiredLocations.Add("____currentDirectory____")
        End If
        If (expressionId = 18) Then
            requiredLocations.Add("____currentDirectory____")
        End If
        ' Every test above compares against a different single id, so the returned list holds
        ' either no entry or exactly one.
        Return requiredLocations
    End Function

    ''' <summary>
    ''' Returns the LINQ form of an id's expression. Each branch uses the same context class as
    ''' InvokeExpression for that id, because the tree's lambda refers to that class's properties
    ''' and fields before RewriteExpressionTree processes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' The context is built from references only, with no values and no offset. It is used only
        ' to produce a LINQ expression tree and evaluates nothing.
        If (expressionId = 0) Then
            ' The one-argument constructor computes no offset and reads no Shared count, so this
            ' path does not depend on Validate having run.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            ' For a reference id only the getter's tree is returned. No tree is built for the
            ' setter.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            ' Id 4's tree reads the TimeoutDesired field of the new context, the same member that
            ' __Expr4Get returns.
            Return dataContext.__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            ' Ids 9 to 14 build their trees against the read-only level 3 class, the same type
            ' whose methods the delegate paths call for these ids.
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return dataContext.__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dataContext.__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext2 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2(locationReferences)
            Return dataContext.__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return dataContext.__Expr18GetTree()
        End If
        If (expressionId = 19) Then
            Dim dataContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext4 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext4(locationReferences)
            Return dataContext.__Expr19GetTree()
        End If
        ' An unknown id gives Nothing, not a tree.
        Return Nothing
    End Function

    ''' <summary>
    ''' Level 0 of the writable chain. It declares no variables. Each deeper level adds the
    ''' variables that follow its base's variables in the location list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' This level's copy of the offset, set only through SetLocationsOffset. Every level in the
        ''' chain holds its own copy, and the chain of SetLocationsOffset calls gives all of them
        ''' the same value.
        ''' </summary>
        Private locationsOffset As Integer = 0

        ''' <summary>
        ''' This is Shared, so every instance of the class sees the value written by the latest
        ''' Validate call.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The form used by the cached path. It hands the references and the activity context to
        ''' CompiledDataContext, and derived levels then read and write variables by index through
        ''' GetVariableValue and SetVariableValue.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Level 1 always passes False here. Level 0's offset comes only from
                ' SetLocationsOffset called by the derived level.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' The form used by the uncached InvokeExpression. It takes concrete Location objects
        ''' rather than references, but follows the same offset rule.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' The form used only for expression trees. It takes no flag, so locationsOffset keeps its
        ''' initial 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' The outer class calls this once per instance, on the first cached evaluation. It
        ''' forwards the root and the flag unchanged.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Every level re-declares this Shared helper with Overloads, and every copy forwards the
        ''' same five arguments to CompiledDataContext.GetCompiledDataContextCache. All callers in
        ''' this file pass 5 as the count.
        ''' </summary>
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each derived level declares its own SetLocationsOffset with Overloads, ending in a call
        ''' to MyBase.SetLocationsOffset. A call made by the most derived constructor therefore
        ''' walks down every level to this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Level 0 declares nothing. It accepts any list and records 0 expected entries.
            If validateLocationCount Then
                If locationReferences.Count < 0 Then
                    Return False
                End If
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' This is the read-only twin of level 0. Read-only levels serve value expressions, and
    ''' writable levels serve reference expressions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' The read-only chain's copy of the offset at level 0. It is written only by
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer = 0

        ''' <summary>
        ''' A separate Shared field from writable level 0's count. Every class in both chains keeps
        ''' its own count, written only by its own Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Used by the outer class's InvokeExpression to fetch the data-context activities. It
        ''' passes the root and the flag through unchanged.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Ends the read-only chain. It accepts the list at whatever offset the caller passes,
        ''' records 0 and returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 0 Then
                    Return False
                End If
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Level 1 adds TimeoutDesired at slot 0 and Browser at slot 1 past the offset. Browser can be
    ''' set here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext1
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext0

        ''' <summary>
        ''' This level's copy of the offset. Browser and TimeoutDesired index from it, so it must
        ''' equal the offset that the most derived level computed and pushed down.
        ''' </summary>
        Private locationsOffset As Integer = 0

        ''' <summary>
        ''' Set to 2 by Validate once the list is at least 2 entries long. Only this class's own
        ''' constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' A value-type copy of the TimeoutDesired location. Expressions read this field rather
        ''' than the location, so GetValueTypeValues must run before them. Every deeper level
        ''' inherits it.
        ''' </summary>
        Protected TimeoutDesired As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base level is built with False so that only the most derived level computes the
            ' offset. That single value is then pushed down through SetLocationsOffset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The variables a level knows about are always the last entries in the location
                ' list, so the offset is the list's count minus the number this level expects. For
                ' example, with 6 locations and 2 expected, the offset is 4: TimeoutDesired is at
                ' index 4 and Browser at index 5. expectedLocationsCount is Shared and only
                ' Validate sets it. Validate must therefore have succeeded for this class before a
                ' constructor runs with computelocationsOffset True. While the count is still 0,
                ' the offset equals Count and every index lies past the end of the list.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' The uncached form. It applies the same offset rule, with the same Shared count, to
        ''' concrete Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property Browser() As UiPath.Core.UiElement
            Get
                ' Index 1 past the offset must stay the same slot that Validate checks for
                ' Browser. If one changes without the other, the property reads a different
                ' variable. If the slot holds some other object, the cast throws
                ' InvalidCastException.
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset), UiPath.Core.UiElement)
            End Get
            Set(ByVal value As UiPath.Core.UiElement)
                ' Writes straight to the location at offset plus 1. Unlike TimeoutDesired, Browser
                ' has no copied field, so there is no write-back step.
                Me.SetVariableValue(1 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Each level keeps its own private locationsOffset, and its properties index with it.
            ' The value therefore has to reach every base level. If the chain stopped here, the
            ' base levels would stay at 0 and their reads would be off by the offset.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Protected Overrides Sub GetValueTypeValues()
            ' TimeoutDesired is an Integer field, not a property over the location. It must be
            ' copied in before any expression reads it. Without this call, an expression would see
            ' the field's last copied value, or 0 on a new context. The CType relies on Validate
            ' having checked that this slot is declared as Integer.
            Me.TimeoutDesired = CType(Me.GetVariableValue(0 + Me.locationsOffset), Integer)
            ' Base levels run after this level's field is filled. Level 0 declares no override, so
            ' the chain ends in CompiledDataContext's own method.
            MyBase.GetValueTypeValues()
        End Sub

        Protected Overrides Sub SetValueTypeValues()
            ' This writes the field back after a set, so the location sees any change made through
            ' the field. Only after that does the call pass on to the base class.
            Me.SetVariableValue(0 + Me.locationsOffset, Me.TimeoutDesired)
            MyBase.SetValueTypeValues()
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                ' With fewer than 2 entries there is no room for the two variables, so the list is
                ' rejected before any index is read.
                If locationReferences.Count < 2 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                ' Validate works from the tail. With validateLocationCount True it sets the offset
                ' to Count minus 2, then checks that offset+1 is Browser of type UiElement and
                ' offset+0 is TimeoutDesired of type Integer. For example, Count 4 gives offset 2,
                ' so index 3 must be Browser and index 2 must be TimeoutDesired. Name and exact
                ' type must both match. A Long named TimeoutDesired fails.
                offset = locationReferences.Count - 2
            End If
            ' This value is kept in a Shared field so the constructors can compute the offset
            ' later. Every instance of this class sees the last value written, which here is
            ' always 2.
            expectedLocationsCount = 2
            ' Browser is checked first, at the higher index. A failure returns False, but
            ' expectedLocationsCount has already been set to 2.
            If locationReferences(offset + 1).Name <> "Browser" OrElse locationReferences(offset + 1).Type IsNot GetType(UiPath.Core.UiElement) Then
                Return False
            End If
            If locationReferences(offset + 0).Name <> "TimeoutDesired" OrElse locationReferences(offset + 0).Type IsNot GetType(Integer) Then
                Return False
            End If
            ' Level 0 receives the same offset and adds no checks, so this call returns True once
            ' both slots above have matched.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level 1. Browser has no setter, and TimeoutDesired is only copied in, never
    ''' written back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer = 0

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Filled by GetValueTypeValues from offset plus 0 and read by the TimeoutDesired
        ''' expressions of ids 4, 8 and 9 to 11.
        ''' </summary>
        Protected TimeoutDesired As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property Browser() As UiPath.Core.UiElement
            Get
                ' The getter only. This slot must match the one checked for Browser in Validate.
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset), UiPath.Core.UiElement)
            End Get
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Passes the same offset on to read-only level 0, so both levels of the read-only chain
        ''' hold one value.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The read-only form has no SetValueTypeValues override. Nothing evaluated through it ever
        ''' writes TimeoutDesired back to its location.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue(0 + Me.locationsOffset), Integer)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Makes the same checks as writable level 1, for the read-only chain. It writes its own
        ''' Shared count, not the writable class's.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 2 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                ' For example, a list of 5 gives offset 3, so index 4 must be Browser and index 3
                ' must be TimeoutDesired.
                offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If locationReferences(offset + 1).Name <> "Browser" OrElse locationReferences(offset + 1).Type IsNot GetType(UiPath.Core.UiElement) Then
                Return False
            End If
            If locationReferences(offset + 0).Name <> "TimeoutDesired" OrElse locationReferences(offset + 0).Type IsNot GetType(Integer) Then
                Return False
            End If
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Level 2 adds ____currentDirectory____ at slot 2. It holds the getter and setter pairs for
    ''' reference ids 2, 5, 7 and 17, which use cache slot 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext2
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext1

        Private locationsOffset As Integer = 0

        ''' <summary>
        ''' Set to 3 by Validate. Writable level 4 keeps a separate count of its own, even though
        ''' that count is also 3.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Level 2 expects 3 locations. For example, Count 5 gives offset 2, so
                ' ____currentDirectory____ is read at index 4, Browser at 3 and TimeoutDesired at
                ' 2.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property ____currentDirectory____() As String
            Get
                ' This is slot 2 past the offset, one after Browser. Validate checks this slot for
                ' the name ____currentDirectory____ with type String.
                Return CType(Me.GetVariableValue(2 + Me.locationsOffset), String)
            End Get
            Set(ByVal value As String)
                Me.SetVariableValue(2 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The tree form of id 2. The lambda touches no member of this class, only the static
        ''' System.Environment.CurrentDirectory.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr2Get() As String
            ' Reads the process current directory at call time. Nothing from the location list is
            ' involved in the result.
            Return System.Environment.CurrentDirectory
        End Function

        ''' <summary>
        ''' Like every ValueType wrapper, this copies TimeoutDesired into its field first and then
        ''' evaluates the expression.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr2Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr2Set(ByVal value As String)
            ' Environment.CurrentDirectory belongs to the whole process. Setting it changes how
            ' relative paths resolve for everything running in the process, not only for this
            ' workflow. The setter throws for Nothing, for an empty string or for a directory that
            ' does not exist, and the current directory then stays as it was.
            System.Environment.CurrentDirectory = value
        End Sub

        Public Sub ValueType___Expr2Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr2Set(value)
            ' The set runs between copying the value-type fields in and writing them back, so no
            ' field copied in is lost.
            Me.SetValueTypeValues()
        End Sub

        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of UiPath.Core.UiElement)) = Function() _
                Browser
            ' The lambda refers to this instance's Browser property. It goes through the base
            ' class's RewriteExpressionTree before it is returned.
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr5Get() As UiPath.Core.UiElement
            ' Reads Browser through the writable property at offset plus 1. The value is whatever
            ' the location holds at this moment.
            Return Browser
        End Function

        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)
            ' Assigns through the property setter, which writes the location at offset plus 1
            ' immediately.
            Browser = value
        End Sub

        ''' <summary>
        ''' The setter half of the pair that id 5 hands to GetLocation. The copy of TimeoutDesired
        ''' taken before the write and written back after it keeps that field and its location in
        ''' step.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            Me.__Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' The tree for id 7, identical in shape to the tree for id 5.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of UiPath.Core.UiElement)) = Function() _
                Browser
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr7Get() As UiPath.Core.UiElement
            Return Browser
        End Function

        Public Function ValueType___Expr7Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr7Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.UiElement)
            Browser = value
        End Sub

        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            Me.__Expr7Set(value)
            Me.SetValueTypeValues()
        End Sub

        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr17Get() As String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr17Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr17Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr17Set(ByVal value As String)
            System.Environment.CurrentDirectory = value
        End Sub

        Public Sub ValueType___Expr17Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr17Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks only the slot this level adds, then hands the same offset to level 1 for the two
        ''' slots below it. For example, a list of 4 gives offset 1: index 3 must be
        ''' ____currentDirectory____ of type String, index 2 Browser and index 1 TimeoutDesired.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 3 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            ' Written before the name check, so a list that is long enough but has the wrong names
            ' still sets the count. The value is 3 in every case.
            expectedLocationsCount = 3
            If locationReferences(offset + 2).Name <> "____currentDirectory____" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            End If
            ' Level 1 is called with validateLocationCount False so that it keeps this offset. If
            ' it recomputed the offset from its own count of 2, it would check the last two slots.
            ' For example, with Count 3 this offset is 0 and level 1 must check slots 0 and 1.
            ' Recomputing would make it check slots 1 and 2, which hold Browser and
            ' ____currentDirectory____.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level 2. Value ids 0, 1, 3, 4, 6, 8, 15 and 16 use it through cache slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer = 0

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' A read-only view of offset plus 2 with no setter, so ids 16 and 18 can read the variable
        ''' but never write it.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue(2 + Me.locationsOffset), String)
            End Get
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr0Get() As String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr0Get()
        End Function

        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice, UiPath.VelriRen").Assembly.Location).Directory.FullName
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr1Get() As String
            ' Type.GetType with an assembly-qualified name returns Nothing when the type cannot be
            ' loaded, so the .Assembly access then throws NullReferenceException. The result is
            ' the folder holding that assembly's file. It can differ from
            ' System.Environment.CurrentDirectory, which id 0 reads.
            Return New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_search_for_invoice, UiPath.VelriRen").Assembly.Location).Directory.FullName
        End Function

        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr1Get()
        End Function

        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' The tree is typed Func(Of Object) to match __Expr3Get, so the string literal is
            ' widened with CObj.
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() _
                CObj("Start navigating to search for invoice")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr3Get() As Object
            Return "Start navigating to search for invoice"
        End Function

        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr3Get()
        End Function

        ''' <summary>
        ''' The tree for id 4. The lambda reads this instance's TimeoutDesired field, not the
        ''' location behind it.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Integer)) = Function() _
                TimeoutDesired
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr4Get() As Integer
            ' This reads the field that GetValueTypeValues copied in, not the location itself.
            ' Calling __Expr4Get directly skips that copy and can return a stale value or 0.
            Return TimeoutDesired
        End Function

        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues()
            Return Me.__Expr4Get()
        End Function

        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of UiPath.Core.UiElement)) = Function() _
                Browser
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr6Get() As UiPath.Core.UiElement
            ' Browser is a property over the location, not a copied field, so this returns the
            ' location's value at the time of the call.
            Return Browser
        End Function

        Public Function ValueType___Expr6Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return Me.__Expr6Get()
        End Function

        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Double)) = Function() _
                System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr8Get() As Double
            ' Converting Int32 to Double is exact for every Integer value, so no rounding or
            ' overflow can occur. For example, 30000 becomes 30000.0.
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        Public Function ValueType___Expr8Get() As Double
            Me.GetValueTypeValues()
            Return Me.__Expr8Get()
        End Function

        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() _
                CObj("End navigating to search for invoice")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr15Get() As Object
            Return "End navigating to search for invoice"
        End Function

        Public Function ValueType___Expr15Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr15Get()
        End Function

        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                ____currentDirectory____
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr16Get() As String
            ' This reads through the read-only property, so it sees the current location value
            ' without any copy step.
            Return ____currentDirectory____
        End Function

        Public Function ValueType___Expr16Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr16Get()
        End Function

        ''' <summary>
        ''' The read-only copy of level 2's check. It records 3 in its own count and then has
        ''' read-only level 1 check TimeoutDesired and Browser at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 3 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            If locationReferences(offset + 2).Name <> "____currentDirectory____" OrElse locationReferences(offset + 2).Type IsNot GetType(String) Then
                Return False
            End If
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Level 3 adds WSSessionData at slot 3, after the three variables of level 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext3
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext2

        Private locationsOffset As Integer = 0

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Level 3 expects 4 locations. For example, Count 4 gives offset 0, so
                ' WSSessionData is at index 3.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property WSSessionData() As Object
            Get
                ' This is slot 3, the last of the four this level knows. It is typed Object, so
                ' the value comes back uncast.
                Return Me.GetVariableValue(3 + Me.locationsOffset)
            End Get
            Set(ByVal value As Object)
                ' Writes any object to offset plus 3. The location is declared as Object, so no
                ' cast is needed in either direction.
                Me.SetVariableValue(3 + Me.locationsOffset, value)
            End Set
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                ' Four entries is the minimum. For example, a list of 3 fails here without any
                ' index being read.
                If locationReferences.Count < 4 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            ' Only the tail slot is checked here. The three slots below it are checked by the
            ' level 2 Validate at the same offset.
            If locationReferences(offset + 3).Name <> "WSSessionData" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            ' Level 2 then records its own count of 3 and checks indexes offset plus 0 to offset
            ' plus 2. Through that call, level 1's count is also rewritten, to 2.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level 3. Ids 9 to 14 use it through cache slot 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext3_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer = 0

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' A read-only view of WSSessionData at offset plus 3, returned uncast as Object.
        ''' </summary>
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue(3 + Me.locationsOffset)
            End Get
        End Property

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Double)) = Function() _
                System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr9Get() As Double
            ' This is the same conversion as id 8, evaluated in the level 3 layout, so that
            ' TimeoutDesired is found below WSSessionData.
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        ''' <summary>
        ''' The wrapper copies TimeoutDesired from offset plus 0 before converting it. With offset 0
        ''' that is index 0 of a four-entry list.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Double
            Me.GetValueTypeValues()
            Return Me.__Expr9Get()
        End Function

        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Double)) = Function() _
                System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr10Get() As Double
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        Public Function ValueType___Expr10Get() As Double
            Me.GetValueTypeValues()
            Return Me.__Expr10Get()
        End Function

        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Double)) = Function() _
                System.Convert.ToDouble(TimeoutDesired)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr11Get() As Double
            Return System.Convert.ToDouble(TimeoutDesired)
        End Function

        Public Function ValueType___Expr11Get() As Double
            Me.GetValueTypeValues()
            Return Me.__Expr11Get()
        End Function

        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() _
                CObj("Navigated successfully to search for invoices")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr12Get() As Object
            Return "Navigated successfully to search for invoices"
        End Function

        Public Function ValueType___Expr12Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr12Get()
        End Function

        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of Object)) = Function() _
                CObj("Could not navigate to search for invoices")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr13Get() As Object
            Return "Could not navigate to search for invoices"
        End Function

        Public Function ValueType___Expr13Get() As Object
            Me.GetValueTypeValues()
            Return Me.__Expr13Get()
        End Function

        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of System.Exception)) = Function() _
                New System.Exception("Could not navigate to Search for invoices")
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr14Get() As System.Exception
            ' A new Exception is built on each evaluation, so every throw has its own instance and
            ' its own stack trace.
            Return New System.Exception("Could not navigate to Search for invoices")
        End Function

        Public Function ValueType___Expr14Get() As System.Exception
            Me.GetValueTypeValues()
            Return Me.__Expr14Get()
        End Function

        ''' <summary>
        ''' Makes the same check as writable level 3 but continues down the read-only chain. A
        ''' successful call therefore also rewrites the read-only level 2 and level 1 counts, to 3
        ''' and 2.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 4 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "WSSessionData" OrElse locationReferences(offset + 3).Type IsNot GetType(Object) Then
                Return False
            End If
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Level 4 extends level 2 and adds no variable, for a scope with the same three variables.
    ''' Reference id 19 uses it through cache slot 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext4
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext2

        Private locationsOffset As Integer = 0

        ''' <summary>
        ''' Separate from level 2's count, although both hold 3. The constructors of this class read
        ''' only this one.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Level 4 expects 3 locations, like level 2, so both compute the same offset for
                ' the same list.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The tree for id 19, the same static read as the trees for ids 2 and 17.
        ''' </summary>
        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                System.Environment.CurrentDirectory
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr19Get() As String
            Return System.Environment.CurrentDirectory
        End Function

        Public Function ValueType___Expr19Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr19Get()
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Sub __Expr19Set(ByVal value As String)
            ' This has the same process-wide effect and the same failures as the setter in level
            ' 2.
            System.Environment.CurrentDirectory = value
        End Sub

        ''' <summary>
        ''' The pair passed to GetLocation by id 19. It uses the GetValueTypeValues and
        ''' SetValueTypeValues that level 1 defines, reached through level 2.
        ''' </summary>
        Public Sub ValueType___Expr19Set(ByVal value As String)
            Me.GetValueTypeValues()
            Me.__Expr19Set(value)
            Me.SetValueTypeValues()
        End Sub

        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                ' As in level 2, fewer than 3 entries fails before any index is read.
                If locationReferences.Count < 3 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            ' Level 4 adds no variable of its own. It only fixes its count at 3 and repeats the
            ' level 2 checks, so it accepts exactly the lists that level 2 accepts.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level 4. Id 18 uses it through cache slot 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext4_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer = 0

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of Func(Of String)) = Function() _
                ____currentDirectory____
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()> _
        Public Function __Expr18Get() As String
            ' Reads the inherited read-only ____currentDirectory____ property at offset plus 2.
            ' With 3 references that is index 2.
            Return ____currentDirectory____
        End Function

        Public Function ValueType___Expr18Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr18Get()
        End Function

        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 3 Then
                    Return False
                End If
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            ' Written before the level 2 check, so this class's count is 3 even when the read-only
            ' level 2 check that follows returns False.
            expectedLocationsCount = 3
            ' This level adds no variable. It accepts whatever the read-only level 2 accepts, at
            ' the same offset.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

End Class
