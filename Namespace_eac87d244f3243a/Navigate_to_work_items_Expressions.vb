''' <summary>
''' Maps each Visual Basic expression text of the workflow to a compiled method and picks the typed
''' data context that exposes the variables in scope. Value expressions use the _ForReadOnly context
''' classes. Reference expressions, which the workflow assigns to, use the writable classes.
''' </summary>
Public Class Navigate_to_work_items_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' The activity whose expressions this instance serves. It is passed to every cache lookup and
    ''' GetLocation call, so it stays the same for the life of the instance.
    ''' </summary>
    Private rootActivity As Global.System.Activities.Activity
    
    ''' <summary>
    ''' Filled on the first InvokeExpression call and reused for every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' The constructor sets this to True and nothing changes it afterwards. It is passed unchanged
    ''' to every data context lookup.
    ''' </summary>
    Private forImplementation As Boolean
    
    ''' <summary>
    ''' Keeps only the root activity as input. Everything else the instance needs, the data-context
    ''' activities and the per-context caches, is derived from that root on the first
    ''' InvokeExpression call.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Global.System.Activities.Activity)
        MyBase.New
        ' This is set before the argument check. Because the constructor throws on a missing root,
        ' no caller ever holds an instance that has the flag set but no root.
        Me.forImplementation = true
        ' A missing root is rejected here, with the parameter name, before any expression is
        ' evaluated.
        If (rootActivity Is Nothing) Then
            Throw New Global.System.ArgumentNullException("rootActivity")
        End If
        ' Nothing in this class reassigns rootActivity after this point. The dataContextActivities
        ' value computed from it on the first evaluation therefore stays matched to the activity
        ' it was derived from.
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Tells the runtime the matched texts are Visual Basic. That is why texts such as "new
    ''' System.Exception(...)" are accepted regardless of the case of the keyword.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Runtime entry point for an id handed out by CanExecuteExpression. Data contexts are cached
    ''' per activity context in a five-slot array, and each slot only ever receives one class: 0 is
    ''' TypedDataContext2_ForReadOnly, 1 is TypedDataContext2, 2 is TypedDataContext3_ForReadOnly, 3
    ''' is TypedDataContext4_ForReadOnly and 4 is TypedDataContext4. If a branch stores a different
    ''' class in a slot, the CType in every other branch using that slot throws InvalidCastException
    ''' on the next call that reuses the cache.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Resolved once per instance; every branch below passes this same value to the cache
        ' lookup.
        If (Me.dataContextActivities Is Nothing) Then
            ' Any level's helper would do here, because they all forward to the same
            ' CompiledDataContext method.
            Me.dataContextActivities = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Each id branch follows the same three steps: fetch the cache array for this activity
        ' context, create the data context in its slot if the slot is empty, then cast it and
        ' evaluate. The branches are separate If blocks rather than ElseIf, but each one returns,
        ' so at most one runs per call.
        If (expressionId = 0) Then
            ' The last argument, 5, is the length of the cache array. It must stay above the
            ' highest slot index used in this method, which is 4. Adding a sixth context class
            ' means raising it in every branch, because all branches share one array.
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' The first evaluation in an activity context builds the data context and later ones
            ' reuse it. The offset computed in its constructor is therefore fixed from then on for
            ' that context.
            If (helper(0) Is Nothing) Then
                ' The last argument, True, makes the constructor compute the offset as
                ' locations.Count minus the class's Shared count. For example, five references and
                ' a count of 3 give offset 2. TimeoutDesired is then read from location 2, Browser
                ' from 3 and ____currentDirectory____ from 4.
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 0 only ever receives this class, which is what keeps this cast from failing.
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            ' The ValueType___ wrapper reloads TimeoutDesired before evaluating, so it sees a
            ' value set by an earlier activity.
            Return context.ValueType___Expr0Get()
        End If
        ' Takes the same path as id 0 and reuses the same slot 0 object. Only the compiled body
        ' the wrapper calls differs: here it is the assembly-directory lookup.
        If (expressionId = 1) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' The empty-slot check is repeated in every branch because any id may be the first one
            ' evaluated in an activity context. Whichever branch runs first creates the slot 0
            ' object, and the others then reuse it.
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr1Get()
        End If
        ' Reference ids need a writable class (slot 1 or 4), because the _ForReadOnly classes have
        ' no setters to hand to GetLocation.
        If (expressionId = 2) Then
            ' The writable class's helper is named here. It forwards to the same
            ' CompiledDataContext cache method, so it returns the same array that ids 0 and 1 see,
            ' indexed at a different slot.
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(1) Is Nothing) Then
                ' The writable context in slot 1 is a separate object from the one in slot 0. Each
                ' holds its own TimeoutDesired copy and its own offset fields, and both index the
                ' same location list.
                helper(1) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2 = CType(helper(1),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2)
            ' Returns a Location instead of a value, so the activity can both read and write
            ' through the getter and setter delegates. Writing through this one sets
            ' System.Environment.CurrentDirectory.
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr2Get, AddressOf context.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' The value is a quoted literal. The context is still fetched and GetValueTypeValues still
        ' runs before the constant is returned, because this branch follows the same path as the
        ' branches that read variables.
        If (expressionId = 3) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr3Get()
        End If
        ' Reads the Integer variable through the copied field. The wrapper reloads that field
        ' first, so the result is the value held in the workflow location at the moment of this
        ' call.
        If (expressionId = 4) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr4Get()
        End If
        ' Browser as a reference. The setter delegate goes through the Browser property and
        ' SetVariableValue, so a value written through the returned Location lands directly in the
        ' variable's slot.
        If (expressionId = 5) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(1) Is Nothing) Then
                helper(1) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2 = CType(helper(1),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2)
            ' Writes go through the Browser property into the variable's own location, so an
            ' element stored by the activity is visible to later activities.
            Return context.GetLocation(Of UiPath.Core.UiElement)(AddressOf context.ValueType___Expr5Get, AddressOf context.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Browser as a value. This class holds no field copy of Browser; the getter reads its
        ' location directly at 1 plus the offset.
        If (expressionId = 6) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr6Get()
        End If
        ' Has the same getter and setter shape as id 5 and uses the same slot 1 object. Only the
        ' id passed to GetLocation differs.
        If (expressionId = 7) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(1) Is Nothing) Then
                helper(1) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2 = CType(helper(1),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2)
            Return context.GetLocation(Of UiPath.Core.UiElement)(AddressOf context.ValueType___Expr7Get, AddressOf context.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Returns the timeout as a Double. The wrapper reloads the Integer copy first, and
        ' __Expr8Get then performs the conversion.
        If (expressionId = 8) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            ' Ids 9 to 13 use slot 2, the only context whose Validate requires four variables,
            ' with WSSessionData as the last one.
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 2 is created on first use, like the other slots. Its constructor computes the
            ' offset as Count minus 4 once Validate has stored 4. For example, six references give
            ' offset 2, which puts WSSessionData at location 5.
            If (helper(2) Is Nothing) Then
                helper(2) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly = CType(helper(2),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly)
            ' Ids 9 and 10 compute the same Double as id 8, but from the four-variable context.
            ' The TimeoutDesired they read is the field declared at level 1, reloaded by that
            ' level's GetValueTypeValues through virtual dispatch.
            Return context.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(2) Is Nothing) Then
                helper(2) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly = CType(helper(2),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly)
            ' The result matches id 9. It uses the same slot 2 object, so both ids read the same
            ' reloaded copy of TimeoutDesired.
            Return context.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(2) Is Nothing) Then
                helper(2) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly = CType(helper(2),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly)
            ' Returns the success message as Object. The value is a fixed string and reads no
            ' variable.
            Return context.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(2) Is Nothing) Then
                helper(2) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly = CType(helper(2),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly)
            ' Returns the failure message as Object, with the same fixed-string behaviour as id
            ' 11.
            Return context.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(2) Is Nothing) Then
                helper(2) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly = CType(helper(2),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly)
            ' Returns a new Exception instance as a value. Nothing here throws it; what happens to
            ' it is up to the consuming activity.
            Return context.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            ' Returns the closing message. This id is served from slot 0, not slot 2, because it
            ' was matched with the three-variable shape.
            Return context.ValueType___Expr14Get()
        End If
        ' Reads the workflow variable ____currentDirectory____ through the read-only getter at
        ' location 2 plus the offset.
        If (expressionId = 15) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(0) Is Nothing) Then
                helper(0) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly = CType(helper(0),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)
            Return context.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            ' A reference to System.Environment.CurrentDirectory on the same slot 1 object that
            ' serves id 2.
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (helper(1) Is Nothing) Then
                helper(1) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2 = CType(helper(1),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2)
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr16Get, AddressOf context.ValueType___Expr16Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 17) Then
            ' Ids 17 and 18 use slots 3 and 4. They see the same three variables as slots 0 and 1
            ' but are kept as separate cache entries.
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 3 holds a TypedDataContext4_ForReadOnly. Its constructor reads that class's own
            ' Shared count, and only TypedDataContext4_ForReadOnly.Validate writes that count.
            If (helper(3) Is Nothing) Then
                helper(3) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly = CType(helper(3),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly)
            Return context.ValueType___Expr17Get()
        End If
        If (expressionId = 18) Then
            Dim helper As Global.System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 4 holds the writable TypedDataContext4. Its constructor likewise reads its own
            ' Shared count, which that class's Validate sets to 3.
            If (helper(4) Is Nothing) Then
                helper(4) = New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim context As Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4 = CType(helper(4),Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4)
            ' Writes through this Location change System.Environment.CurrentDirectory. That is the
            ' same process-wide setting that ids 2 and 16 write.
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr18Get, AddressOf context.ValueType___Expr18Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Ids outside 0 to 18 return Nothing rather than throwing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload for callers that already hold the Location objects. It builds a new data context on
    ''' every call and caches nothing. The offset still depends on the Shared count that Validate
    ''' sets.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Uses the same id-to-class mapping as the cached overload, so the two overloads must be
        ' edited together. Here the context wraps Location objects directly, and no activity
        ' context or cache is involved.
        If (expressionId = 0) Then
            ' True makes the constructor compute the offset from locations.Count, so the passed
            ' list must end with the variables this class expects, in order.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr0Get()
        End If
        If (expressionId = 1) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr1Get()
        End If
        If (expressionId = 2) Then
            ' Each call builds a fresh object. A Location returned here and a value read in a
            ' separate call therefore never share a TimeoutDesired copy.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, true)
            ' Without an activity context, GetLocation needs only the getter and setter.
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr2Get, AddressOf context.ValueType___Expr2Set)
        End If
        If (expressionId = 3) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr3Get()
        End If
        If (expressionId = 4) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr4Get()
        End If
        If (expressionId = 5) Then
            ' Browser as a reference without caching. The setter still writes into the passed
            ' Location list, because Browser writes through SetVariableValue.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, true)
            Return context.GetLocation(Of UiPath.Core.UiElement)(AddressOf context.ValueType___Expr5Get, AddressOf context.ValueType___Expr5Set)
        End If
        If (expressionId = 6) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr6Get()
        End If
        If (expressionId = 7) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, true)
            Return context.GetLocation(Of UiPath.Core.UiElement)(AddressOf context.ValueType___Expr7Get, AddressOf context.ValueType___Expr7Set)
        End If
        If (expressionId = 8) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr8Get()
        End If
        If (expressionId = 9) Then
            ' Ids 9 to 13 need a list whose last four entries end with WSSessionData, because the
            ' offset is Count minus the four-variable count.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return context.ValueType___Expr9Get()
        End If
        If (expressionId = 10) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return context.ValueType___Expr10Get()
        End If
        If (expressionId = 11) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return context.ValueType___Expr11Get()
        End If
        If (expressionId = 12) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return context.ValueType___Expr12Get()
        End If
        If (expressionId = 13) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return context.ValueType___Expr13Get()
        End If
        If (expressionId = 14) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr14Get()
        End If
        If (expressionId = 15) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return context.ValueType___Expr15Get()
        End If
        If (expressionId = 16) Then
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locations, true)
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr16Get, AddressOf context.ValueType___Expr16Set)
        End If
        If (expressionId = 17) Then
            ' The same three-variable shape as id 15, but built as the
            ' TypedDataContext4_ForReadOnly class, which computes its offset from its own Shared
            ' count.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return context.ValueType___Expr17Get()
        End If
        If (expressionId = 18) Then
            ' Writable context for the reference to the working directory. The setter delegate
            ' assigns System.Environment.CurrentDirectory.
            Dim context As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4(locations, true)
            Return context.GetLocation(Of String)(AddressOf context.ValueType___Expr18Get, AddressOf context.ValueType___Expr18Set)
        End If
        ' Unknown ids give Nothing, as in the cached overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches on three things: the exact expression text, whether a reference (a writable
    ''' location) is wanted, and the shape of the variables in scope. Entries are tried top to
    ''' bottom and the first accepted one wins. Any change to an expression's text in the workflow,
    ''' even in spacing, stops the match, and the method then returns False with id -1. The same id
    ''' must map to the same expression in both InvokeExpression overloads, in GetRequiredLocations
    ''' and in GetExpressionTreeForExpression.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' In Visual Basic, String = follows Option Compare. Under the default Binary setting the
        ' comparison is exact and case-sensitive.
        If (((isReference = false)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' Because AndAlso short-circuits, Validate runs, and writes its class's Shared count,
            ' only after the flag and the text already match. A class whose Validate is never
            ' reached keeps a count of 0.
            expressionId = 0
            Return true
        End If
        ' The expected text is split over several literals joined with &, and the match is against
        ' the joined text. Doubled quotes inside stand for single quote marks in the expression.
        If (((isReference = false)  _
                    AndAlso (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Navigation.Na"& _ 
                "vigate_to_work_items, UiPath.VelriRen"").Assembly.Location).Directo"& _ 
                "ry.FullName"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' The value form of the assembly-directory expression. The incoming text must equal
            ' the joined literals character for character, including dots and the doubled quotes.
            expressionId = 1
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then
            ' Accepts the same text as id 0, but only when a writable location is wanted. The
            ' writable validator checks the same three names and types as the read-only one.
            expressionId = 2
            Return true
        End If
        ' The outer doubled quotes make the expected text a quoted string literal, so the
        ' expression is the literal itself, quotes included.
        If (((isReference = false)  _
                    AndAlso (expressionText = """Start navigating to work items"""))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' A literal is still matched only when the three-variable shape is in scope. The same
            ' text with a list shorter than three, or one whose last entry is not
            ' ____currentDirectory____, returns False.
            expressionId = 3
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = "TimeoutDesired"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' A plain variable read. Besides checking the shape, this Validate call stores the
            ' count of 3 that the slot 0 constructor later uses to compute its offset.
            expressionId = 4
            Return true
        End If
        ' Browser is matched both as a reference and as a value; the isReference flag decides
        ' which id is returned.
        If (((isReference = true)  _
                    AndAlso (expressionText = "Browser"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then
            ' The first Browser entry that accepts a reference. Its validator is the writable
            ' TypedDataContext2 one, whose count the slot 1 constructor reads.
            expressionId = 5
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = "Browser"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' The value form of Browser, served by the read-only class in slot 0.
            expressionId = 6
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso (expressionText = "Browser"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then
            expressionId = 7
            Return true
        End If
        ' Ids 8, 9 and 10 share this text, so the location list decides between them. Id 8 needs
        ' TimeoutDesired, Browser and ____currentDirectory____ as the last three entries. If
        ' WSSessionData is last, the check for 8 fails on the final name and matching moves on to
        ' the four-variable validator.
        If (((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 8
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 9 requires four variables. The validator rejects a list shorter than four before
            ' reading any entry, so a three-entry list falls through here.
            expressionId = 9
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 10
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = """Navigated successfully to work items"""))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            ' These messages are accepted only with the four-variable shape. For example, the same
            ' text with three entries ending in ____currentDirectory____ matches no entry and
            ' returns False with id -1.
            expressionId = 11
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = """Could not navigate to work items"""))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            ' The failure message is subject to the same four-variable rule as the success message
            ' above it.
            expressionId = 12
            Return true
        End If
        ' The exception message is part of the matched text. Changing the message in the workflow
        ' also requires changing it here, in __Expr13Get and in __Expr13GetTree.
        If (((isReference = false)  _
                    AndAlso (expressionText = "new System.Exception(""Could not navigate to work items"")"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 13
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = """End navigating to work items"""))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' The end message is matched with the three-variable shape instead. A list whose last
            ' entry is WSSessionData fails here, because entry Count-1 must be
            ' ____currentDirectory____.
            expressionId = 14
            Return true
        End If
        ' ____currentDirectory____ is a workflow variable, separate from
        ' System.Environment.CurrentDirectory. Ids 15 and 17 both read it with the same three
        ' variables and differ only in the cache slot that serves them.
        If (((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' The workflow variable read as a value. Its validator is the same read-only
            ' three-variable one used for id 4.
            expressionId = 15
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locations, true, 0)) Then
            expressionId = 16
            Return true
        End If
        If (((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 17
            Return true
        End If
        If (((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory"))  _
                    AndAlso Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 18
            Return true
        End If
        ' No entry matched, so the caller gets False and -1 and this class does not evaluate the
        ' expression.
        expressionId = -1
        Return false
    End Function

    ''' <summary>
    ''' Lists the workflow variables an id reads. Literals and System.Environment.CurrentDirectory
    ''' need none, so those ids and unknown ids get an empty list. A new List is built on every
    ''' call.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Only the names that the expression body reads are listed. For example, id 8 returns the
        ' single entry TimeoutDesired, even though its context validates three variables.
        Dim requiredLocations As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
        If (expressionId = 4) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 5) Then
            ' Ids 5, 6 and 7 each list Browser, whether the expression is used as a reference or
            ' as a value.
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 6) Then
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 7) Then
            requiredLocations.Add("Browser")
        End If
        If (expressionId = 8) Then
            ' Ids 8, 9 and 10 each list TimeoutDesired, whichever context shape they were matched
            ' with.
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 9) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 10) Then
            requiredLocations.Add("TimeoutDesired")
        End If
        If (expressionId = 15) Then
            ' This is the workflow variable named ____currentDirectory____.
            ' System.Environment.CurrentDirectory needs no location and is never listed.
            requiredLocations.Add("____currentDirectory____")
        End If
        If (expressionId = 17) Then
            requiredLocations.Add("____currentDirectory____")
        End If
        Return requiredLocations
    End Function

    ''' <summary>
    ''' Returns the LINQ expression tree for an id. The context is built from references only, so no
    ''' offset is computed here. Unknown ids return Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' The class picked for each id matches the one InvokeExpression uses. The lambda in each
        ' tree therefore sees the same properties, for example Browser with or without a setter.
        If (expressionId = 0) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            ' Reference ids build the writable class, whose properties have setters. The tree
            ' itself only describes the read.
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locationReferences)
            Return c.__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locationReferences)
            Return c.__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locationReferences)
            Return c.__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            ' Four-variable ids build TypedDataContext3_ForReadOnly, the same class that cache
            ' slot 2 holds.
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return c.__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return c.__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return c.__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return c.__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
            Return c.__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return c.__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2(locationReferences)
            Return c.__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
            Return c.__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Dim c As New Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext4(locationReferences)
            Return c.__Expr18GetTree()
        End If
        ' Any id outside 0 to 18 gets Nothing, matching both InvokeExpression overloads.
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the writable context chain; it holds no workflow variables itself. Each derived
    ''' level stores its variables after those of its base, and every level indexes the same
    ''' location list from one shared offset.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Start index of this chain's variables within the location list. Every level keeps its
        ''' own copy, and SetLocationsOffset keeps the copies equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This field is Shared per class, not per instance. Validate writes it and the
        ''' constructors read it, so an offset is only right after this class's Validate has run at
        ''' least once in the process. Before that the count is 0 and the offset would equal
        ''' locations.Count, pointing past the end of the list.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The three constructors match the three ways variables arrive: references with an
        ''' activity context for cached evaluation, ready Location objects for the second overload,
        ''' and references alone for expression trees.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            ' Derived levels pass False, so this branch runs only when TypedDataContext0 itself is
            ' constructed with True.
            If computelocationsOffset Then
                ' The offset is locations.Count minus the number of variables this class knows,
                ' because its variables are the last entries of the list. For this root the count
                ' is 0.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This variant serves the Location-list overload of InvokeExpression. The offset rule is
        ''' the same.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is set here. The root's locationsOffset keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Thin wrapper over the CompiledDataContext static; it returns the same object whichever
        ''' class is used to call it.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            ' InvokeExpression calls the read-only counterpart of this helper, which makes the
            ' same CompiledDataContext call with the same arguments.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Each level repeats this wrapper, and levels 2 and up mark it Shadows. All of them
        ''' forward to the same CompiledDataContext method, so they share one cache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' compiledDataContextCount sizes the cache array, and every caller in this class
            ' passes 5.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each derived level declares its own SetLocationsOffset with Overloads instead of
        ''' Overrides. A call made inside a level therefore binds to that level's version, and the
        ''' value reaches the base levels only through the explicit MyBase calls.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' A plain store. The root has no base level to pass the value on to, so the chain of
            ' calls from the derived levels ends here.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' No entry is read at this level, so even an empty list passes as long as the count
            ' check does.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Records that the root level owns no variables and accepts any list.
            Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of the root. The _ForReadOnly chain serves only value expressions and
    ''' never stores values back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' A separate field in a separate class from the writable root's offset. The two chains
        ''' never share offset values.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Separate from the writable root's count. Each class's Validate writes only its own
        ''' Shared field.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Only runs when this root is constructed with True, because derived levels pass
                ' False. After Validate the count is 0, so the offset would equal locations.Count.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                ' The Location-list form follows the same rule as the reference constructor above
                ' it.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' InvokeExpression calls this helper once per instance. The object it returns is passed to
        ''' every later cache lookup.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' This is the last stop of the read-only chain's SetLocationsOffset calls. Every level
            ' above it has already stored the same value.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Records that the read-only root owns no variables. Validation at this level always
            ' ends in True once the count check has passed.
            Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Adds TimeoutDesired as slot 0 and Browser as slot 1, counted from the offset.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext1
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' The root's locationsOffset is Private, so this level needs its own field to index
        ''' TimeoutDesired and Browser.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Written by this class's Validate, which stores 2 before it checks any names.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This is an Integer field, so it holds a copy rather than a view of the variable.
        ''' GetValueTypeValues must reload it before each read. In the writable chain,
        ''' SetValueTypeValues must store it back afterwards, or the field and the workflow variable
        ''' drift apart.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base is told not to compute an offset. This constructor sets the offset once,
            ' and SetLocationsOffset passes it on to every base level.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Derived levels pass False, so this branch runs only for a direct
                ' TypedDataContext1 instance. For example, three references and a count of 2 would
                ' give offset 1 here.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                ' The Location-list variant. It likewise computes the offset once and passes False
                ' to the base.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property Browser() As UiPath.Core.UiElement
            Get
                ' Read straight from its location on each access, unlike TimeoutDesired, so it is
                ' never stale. For example, with offset 2 this reads location 3.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
            Set
                ' Writes go straight to the location with no field copy, so SetValueTypeValues has
                ' nothing to store for Browser.
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passing the value down keeps every level's private locationsOffset equal. Without
            ' this call the base-level properties, such as TimeoutDesired and Browser, would keep
            ' the default offset 0 and read the wrong locations.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' When the location holds Nothing, the Visual Basic conversion to Integer yields 0 rather
        ''' than throwing.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' The value at slot 0 is cast to Integer. Validate requires the declared type to be
            ' exactly Integer, which keeps this cast consistent with the variable.
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            ' Chains to the base implementation after this level's copy is refreshed.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Only TimeoutDesired is stored, because it is the only variable of this chain held in a
        ''' field. Browser and ____currentDirectory____ write directly through their properties.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            ' Stores the copy back. The ValueType___ setters call this after the assignment, so
            ' any change reaches the workflow variable.
            Me.SetVariableValue((0 + Me.locationsOffset), Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the last two entries by name and declared type. A derived Validate calls this
        ''' with validateLocationCount False, and then the caller's offset is used as given.
        ''' Otherwise the offset is Count - 2: for example, five references give offset 3, so entry
        ''' 3 must be TimeoutDesired and entry 4 must be Browser.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' This check runs only when this level is called directly. For example, a single
            ' reference returns False here before entry 0 is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 2)
            End If
            ' This is written before the name checks, so it changes even when validation then
            ' fails.
            Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount = 2
            ' Browser is checked before TimeoutDesired. Both checks must pass, so the order only
            ' decides which mismatch stops the check first.
            If ((locationReferences((offset  _
                            + 1)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset  _
                            + 0)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Finishes with the base level at the same offset; the base does not recompute it.
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1. It uses the same slots, but Browser has no
    ''' setter and there is no SetValueTypeValues, so nothing is written back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' The read-only chain's own offset field for TimeoutDesired and Browser, kept equal to the
        ''' other levels by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Written only by this class's Validate, which stores 2.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The read-only chain's copy of the timeout. It is reloaded before each expression and
        ''' never written back.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Derived read-only levels pass False, so this branch runs only for a direct
                ' TypedDataContext1_ForReadOnly instance.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' No setter, so Browser cannot be assigned through any class of the read-only chain.
        ''' </summary>
        Protected ReadOnly Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Hides the root's version by signature. The value reaches the root only through the
        ''' MyBase call below.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The same reload as the writable level. This chain has no matching store-back.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                ' When called directly the offset is Count minus 2. For example, four references
                ' give offset 2, so entries 2 and 3 are checked.
                offset = (locationReferences.Count - 2)
            End If
            Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 2
            If ((locationReferences((offset  _
                            + 1)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset  _
                            + 0)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ____currentDirectory____ as slot 2, for three variables in all. It is the writable
    ''' context for ids 2, 5, 7 and 16.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext2
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Holds the same value as the fields of levels 1 and 0 once the constructor has run
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by this class's Validate. It is the count that the slot 1 constructor
        ''' subtracts.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With three references, once Validate has stored 3, the offset is 0. The
                ' SetLocationsOffset chain then gives this level, level 1 and the root the same
                ' value of 0.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                ' The Location-list form uses the same count, so the same list shape is required.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 2 from the offset. With five locations the offset is 2, so this is location 4, the
        ''' last entry.
        ''' </summary>
        Protected Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
            Set
                ' Writes straight into the variable's location. No field holds a copy that would
                ' need storing back.
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows hides the inherited helper by name. The body is identical, so the result does
        ''' not depend on which class is named at the call site.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' This tree must stay in step with __Expr2Get, because each path evaluates its own copy of
        ''' the expression.
        ''' </summary>
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            ' RewriteExpressionTree receives this lambda as a LINQ tree, not as compiled code. The
            ' tree describes a static property read and uses no data-context member.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into these bodies. The ValueType___
        ''' wrappers around them stay visible.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr2Get() As String
            ' Reloads TimeoutDesired even though this expression does not read it. Every wrapper
            ' does the same, so no expression ever sees a stale copy.
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As String)
            ' Setting System.Environment.CurrentDirectory changes the working directory for the
            ' whole process, not only for this workflow. It throws if the directory does not exist
            ' or if the value is empty or Nothing.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As String)
            ' The order is fixed: reload the copies, assign, then store back. Storing back before
            ' the assignment would write the old TimeoutDesired over any change.
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree refers to Me.Browser, so it is built against this data-context object and
            ' its property.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)
            ' Assigns through the Browser property, which calls SetVariableValue at 1 plus the
            ' offset.
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            ' Stores back TimeoutDesired even though only Browser changed. The copy was reloaded
            ' two lines earlier, so the value written is the one just read.
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr7Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.UiElement)
            ' Same assignment path as __Expr5Set.
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            ' The same static read as the tree for id 2, built for id 16.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr16Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr16Set(ByVal value As String)
            ' Assigns the process-wide working directory, as __Expr2Set does.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr16Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr16Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Adds one check, for slot 2, on top of TypedDataContext1. For example, a count of 3 gives
        ''' offset 0, so entries 0, 1 and 2 must be TimeoutDesired, Browser and
        ''' ____currentDirectory____. A list with fewer than three entries is rejected before any
        ''' index is read.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects lists shorter than three. For example, two references return False here
            ' without reaching TypedDataContext1's name checks.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' Written before the name check, so the constructors see 3 even if this validation
            ' then fails.
            Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount = 3
            ' Only the last of the three entries is checked here. Entries 0 and 1 are left to
            ' TypedDataContext1 at the same offset.
            If ((locationReferences((offset  _
                            + 2)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                Return false
            End If
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Value-only context behind ids 0, 1, 3, 4, 6, 8, 14 and 15, all served from cache slot 0.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' For the slot 0 class this count is 3 once Validate has run, so five references
                ' give offset 2.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                ' Each call of the second InvokeExpression overload goes through here with a fresh
                ' Location list, so the offset is recomputed every time.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' No setter, so expressions served by this class cannot assign ____currentDirectory____.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                ' Reads location 2 plus the offset and casts the result to String.
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same shared cache array as the writable helper for the same arguments.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            ' A static read with no data-context member, so the rewrite has no variable to map.
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As String
            ' Reads the working directory at the time of the call. Nothing caches the value
            ' between evaluations.
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_work_items, UiPath.ACM"& _ 
                    "E_ObjectRepository").Assembly.Location).Directory.FullName
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            ' Directory of the assembly file that defines the type named in the string.
            ' Type.GetType returns Nothing when that type cannot be found, and the .Assembly
            ' access then throws NullReferenceException. The type and assembly names here must
            ' match what is actually loaded.
            Return New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.Navigation.Navigate_to_work_items, UiPath.VelriRen").Assembly.Location).Directory.FullName
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree is typed Func(Of Object), matching the Object return type of __Expr3Get
            ' rather than String.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Start navigating to work items"
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As Object
            ' Returns the same string on every call. The wrapper still runs GetValueTypeValues
            ' first.
            Return "Start navigating to work items"
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree reads Me.TimeoutDesired, the copied field, not the location itself.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Function() Me.TimeoutDesired
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As Integer
            ' Correct only after GetValueTypeValues has run. On a newly built object the field
            ' holds 0 until the first reload.
            Return Me.TimeoutDesired
        End Function
        
        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of UiPath.Core.UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As UiPath.Core.UiElement
            ' Reads the location directly. The reload in the wrapper does not affect this value.
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr6Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            ' Uses the same conversion as __Expr8Get, expressed as a tree.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As Double
            ' The Integer is widened to Double. Every Int32 value is exactly representable as a
            ' Double, so there is no rounding and no exception; for example, 30000 becomes
            ' 30000.0.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr8Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree for the closing message, also typed as Func(Of Object).
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "End navigating to work items"
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As Object
            Return "End navigating to work items"
        End Function
        
        Public Function ValueType___Expr14Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree refers to the read-only ____currentDirectory____ property of this object.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Me.____currentDirectory____
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As String
            ' The property reads location 2 plus the offset directly, so the reload in the wrapper
            ' is not what keeps this value current.
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr15Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Applies the same three-entry rule as the writable TypedDataContext2.Validate, but
            ' writes this class's own Shared count, the one the slot 0 constructor reads.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' The constructors of this class subtract 3 from locations.Count once this line has
            ' run.
            Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3
            If ((locationReferences((offset  _
                            + 2)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(String))) Then
                Return false
            End If
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds WSSessionData as slot 3, on top of the three variables of TypedDataContext2, for four
    ''' in all.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext3
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Kept equal to the lower levels' fields through the SetLocationsOffset chain.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The offset is Count minus 4. For example, four references give offset 0, and
                ' every lower level receives the same 0.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Declared as Object. Validate requires the variable's type to be exactly Object, and a
        ''' variable of any other type fails the IsNot check.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                ' Returns the stored object as it is, with no cast, because the property's type is
                ' Object.
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
            Set
                ' Writes straight into the variable's location at 3 plus the offset.
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' For example, a count of 6 gives offset 2. Entry 5 must be WSSessionData, and
        ''' TypedDataContext2 then checks entries 2 to 4 at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects lists shorter than four before any entry is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            Navigate_to_work_items_Expressions_TypedDataContext3.expectedLocationsCount = 4
            ' WSSessionData must be the last of the four entries. The three entries before it are
            ' left to TypedDataContext2.
            If ((locationReferences((offset  _
                            + 3)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' The base checks run at the same offset, so their three entries sit immediately
            ' before WSSessionData.
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Value-only context behind ids 9 to 13, served from cache slot 2.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' The read-only four-variable level's own offset field, kept equal to the lower levels'
        ''' fields.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate. The slot 2 constructor reads it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' For example, six references give offset 2. TimeoutDesired is then location 2,
                ' and WSSessionData is location 5.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                ' The Location-list form of the same four-variable rule.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property WSSessionData() As Object
            Get
                ' Read-only access at 3 plus the offset, with no cast.
                Return Me.GetVariableValue((3 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Passes the value down so that level 2's ____currentDirectory____ and level 1's
            ' TimeoutDesired use the same offset.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            ' The same tree shape as the one for id 8, built on the four-variable class.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As Double
            ' Reads the field declared at level 1, which that level's GetValueTypeValues refreshed
            ' just before.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr9Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As Double
            ' Same conversion as id 9. Only the id that reaches it differs.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr10Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            ' A fixed-string tree typed as Func(Of Object).
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Navigated successfully to work items"
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As Object
            Return "Navigated successfully to work items"
        End Function
        
        Public Function ValueType___Expr11Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Could not navigate to work items"
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As Object
            ' Returns the same fixed text on every call.
            Return "Could not navigate to work items"
        End Function
        
        Public Function ValueType___Expr12Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree describes constructing a new Exception each time it is evaluated.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Exception)) = Function() New Global.System.Exception("Could not navigate to work items")
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As Global.System.Exception
            ' Every evaluation builds a new Exception object, so no instance is shared between
            ' runs.
            Return New Global.System.Exception("Could not navigate to work items")
        End Function
        
        Public Function ValueType___Expr13Get() As Global.System.Exception
            ' The reload runs even though the body reads no variable.
            Me.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            ' Written before the WSSessionData check, so a failed validation still leaves 4 in
            ' place.
            Navigate_to_work_items_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences((offset  _
                            + 3)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' The three-variable read-only checks run at the same offset, so their entries sit
            ' immediately before WSSessionData.
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Inherits TypedDataContext2, not TypedDataContext3, so WSSessionData is not visible here. It
    ''' adds no variables and exists as the class for cache slot 4, used by id 18.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext4
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Kept equal to the lower levels' fields through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by this class's Validate. The slot 4 constructor reads it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With a count of 3 the offset matches TypedDataContext2's. For example, five
                ' references give offset 2.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            ' Forwards to the same shared cache method as every other level.
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            ' The same static read as the trees for ids 2 and 16.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr18Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr18Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr18Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr18Set(ByVal value As String)
            ' The same process-wide setting as __Expr2Set, with the same exceptions described
            ' there.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr18Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr18Set(value)
            ' Stores back the reloaded TimeoutDesired unchanged, as the other writable setters do.
            Me.SetValueTypeValues
        End Sub
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects lists shorter than three before the base checks run.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' The count stays 3 because this level adds nothing; all the name and type checks
            ' happen in TypedDataContext2.
            Navigate_to_work_items_Expressions_TypedDataContext4.expectedLocationsCount = 3
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Value-only context behind id 17, served from cache slot 3. It sees the same three variables
    ''' as TypedDataContext2_ForReadOnly.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.EditorBrowsable(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly
        Inherits Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Kept equal to the lower read-only levels' fields through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by this class's Validate. The slot 3 constructor reads it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' For example, three references give offset 0, so ____currentDirectory____ is read
                ' from location 2.
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Passes the offset down so that the inherited ____currentDirectory____ getter reads
            ' the right location.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree refers to the inherited read-only ____currentDirectory____ property.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Me.____currentDirectory____
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr17Get() As String
            ' Reads location 2 plus the offset through the inherited getter.
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr17Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr17Get
        End Function
        
        Public Shared Overloads Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects lists shorter than three before any entry is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            ' This level adds no variables, so it records the same count as its base. The name and
            ' type checks happen in TypedDataContext2_ForReadOnly.
            Navigate_to_work_items_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 3
            Return Navigate_to_work_items_Expressions.Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
End Class
