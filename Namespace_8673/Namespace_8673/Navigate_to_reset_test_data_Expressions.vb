' Answers a workflow runtime's questions about thirteen expressions of one navigation step,
' numbered 0 to 12. CanExecuteExpression matches each expression to an id using its text, the
' requested type, whether a reference is wanted and the layout of the variables in scope. Both
' InvokeExpression overloads and GetExpressionTreeForExpression then dispatch on that id to a
' nested data-context class. Each class's Validate checks the tail of the location list by name
' and type and stores an expected count on its class. The constructors later subtract that count
' to find where their slots begin, so Validate must run before a context is built with offset
' computation. Writable classes back the reference ids with getter and setter pairs, and their
' ForReadOnly twins only read; Integer variables are copied into fields before each evaluation.
Option Strict Off
Option Explicit On
Option Infer Off

Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports System.Reflection


Namespace Namespace_8673
''' <summary>
''' Maps each expression in the step to a numeric id and evaluates it against typed views of the
''' variables in scope. Those variables are TimeoutDesired (Integer), Browser (UiElement) and, in
''' the inner scope, WSSessionData (Object). Ids 0 to 12 must mean the same thing in
''' CanExecuteExpression, in both InvokeExpression overloads, and in GetExpressionTreeForExpression.
''' </summary>
Public Class Navigate_to_reset_test_data_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set only in the constructor and never replaced. It is passed to every cache lookup, to the
    ''' data-context-activities lookup and, for reference ids, to GetLocation.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Declared as Object and stays Nothing until the first cached InvokeExpression call fills it.
    ''' After that the same value is passed unchanged into every cache lookup.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Handed unchanged to GetDataContextActivitiesHelper and to every
    ''' GetCompiledDataContextCacheHelper call, so both lookups are made with the same setting.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Only checks and stores the root. No lookups happen here, so the data-context activities are
    ''' fetched on the first evaluation rather than at construction.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' Every cache lookup keys on the root activity, so a missing root fails here instead of at
        ' the first evaluation.
        If (rootActivity Is Nothing) Then
            ' The parameter name is passed so that the exception names the argument that was
            ' missing.
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The Browsable and EditorBrowsable attributes hide these interface members from property
    ''' grids and from code completion; they do not change behaviour at run time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an id found by CanExecuteExpression, using contexts cached per activity context.
    ''' Value ids return the computed value, and reference ids 2 and 4 return a Location. Each id
    ''' must use the same context class that its Validate used in CanExecuteExpression, because the
    ''' constructor reads the expected count that Validate left on that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        'Due to the initialization units, DataContextActivities are not always available at this point.
        If (Me.dataContextActivities Is Nothing) Then
            ' Fetched once and kept for the life of this object. forImplementation is always true
            ' in this class.
            Me.dataContextActivities = Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Id 0 is the start message. It reads no variable but still uses the two-variable
        ' read-only context, because that is the layout its text was validated against.
        If (expressionId = 0) Then
            ' The cache array has three slots, one for each kind of context. Slot 0 holds the
            ' read-only two-variable context, slot 1 the writable two-variable context, and slot 2
            ' the read-only three-variable context. The count passed here must stay at least one
            ' more than the highest slot used.
            Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            ' The first lookup for a given activity context returns the array with empty slots.
            ' This check is what fills slot 0 and stores the new context back into the array.
            If (compiledDataContext(0) Is Nothing) Then
                ' The context is built once for the cached array and reused by every later id that
                ' uses slot 0. The offset worked out at this first creation therefore holds for
                ' all of them.
                compiledDataContext(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast succeeds because this method stores only TypedDataContext1_ForReadOnly
            ' instances in slot 0. Storing another type there would make it throw
            ' InvalidCastException.
            Return CType(compiledDataContext(0),Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get
        Else
            ' Id 1 returns TimeoutDesired as an Integer. The getter refreshes the field from its
            ' location first, so a value changed since the last call is picked up even though the
            ' context is cached.
            If (expressionId = 1) Then
                ' This is the same cache array as id 0, so ids 0, 1, 3, 5 and 12 share one slot-0
                ' context for each activity context.
                Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContext(0) Is Nothing) Then
                    compiledDataContext(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContext(0),Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get
            Else
                ' Id 2 is the writable form of Browser. It uses slot 1, and this method fills slot
                ' 1 only with TypedDataContext1 instances, so the cast that follows holds.
                If (expressionId = 2) Then
                    Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                    If (compiledDataContext(1) Is Nothing) Then
                        ' Passing true makes the constructor compute the offset from the count
                        ' left by the TypedDataContext1.Validate call made during matching. For a
                        ' list of two locations the offset is 0.
                        compiledDataContext(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locations, activityContext, true)
                    End If
                    Dim dataContext1 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = CType(compiledDataContext(1),Navigate_to_reset_test_data_Expressions_TypedDataContext1)
                    ' Returns a Location that wraps the getter and the setter, not a value, so
                    ' writes from the step go to the Browser variable.
                    Return dataContext1.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext1.ValueType___Expr2Get, AddressOf dataContext1.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
                Else
                    ' Id 3 is the read-only form of Browser. It returns the element itself rather
                    ' than a Location, so the caller cannot assign through it.
                    If (expressionId = 3) Then
                        Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                        If (compiledDataContext(0) Is Nothing) Then
                            compiledDataContext(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                        End If
                        Return CType(compiledDataContext(0),Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get
                    Else
                        ' Id 4 takes the same path as id 2, with its own Expr4 getter and setter
                        ' pair and the same slot-1 context.
                        If (expressionId = 4) Then
                            Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                            If (compiledDataContext(1) Is Nothing) Then
                                compiledDataContext(1) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locations, activityContext, true)
                            End If
                            Dim dataContext1 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = CType(compiledDataContext(1),Navigate_to_reset_test_data_Expressions_TypedDataContext1)
                            Return dataContext1.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext1.ValueType___Expr4Get, AddressOf dataContext1.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
                        Else
                            ' Id 5 converts TimeoutDesired to Double in the two-variable scope.
                            ' For example, a stored 30 comes back as 30.0.
                            If (expressionId = 5) Then
                                Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                If (compiledDataContext(0) Is Nothing) Then
                                    compiledDataContext(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                End If
                                Return CType(compiledDataContext(0),Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr5Get
                            Else
                                ' Ids 6 to 11 run in the scope that also holds WSSessionData. They
                                ' all share slot 2, which this method fills only with
                                ' TypedDataContext2_ForReadOnly.
                                If (expressionId = 6) Then
                                    Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                    If (compiledDataContext(2) Is Nothing) Then
                                        ' The offset here is the location count minus 3. With
                                        ' exactly three locations, TimeoutDesired, Browser and
                                        ' WSSessionData are read from indexes 0, 1 and 2, and with
                                        ' four locations from indexes 1, 2 and 3.
                                        compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                        If (compiledDataContext(2) Is Nothing) Then
                                            compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                        End If
                                        Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get
                                    Else
                                        ' Id 8 evaluates the Double conversion of TimeoutDesired
                                        ' through its own Expr8 getter on the slot-2 context.
                                        If (expressionId = 8) Then
                                            Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                            If (compiledDataContext(2) Is Nothing) Then
                                                compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get
                                        Else
                                            ' Id 9 is the success message. Like the other constant
                                            ' ids, its getter still refreshes TimeoutDesired
                                            ' before it returns.
                                            If (expressionId = 9) Then
                                                Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                If (compiledDataContext(2) Is Nothing) Then
                                                    compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                End If
                                                Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get
                                            Else
                                                ' Id 10 is the failure message string, returned as
                                                ' Object.
                                                If (expressionId = 10) Then
                                                    Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                    If (compiledDataContext(2) Is Nothing) Then
                                                        compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                    End If
                                                    Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get
                                                Else
                                                    ' Id 11 returns a new Exception carrying the failure
                                                    ' message. This method hands the object back and
                                                    ' does not throw it.
                                                    If (expressionId = 11) Then
                                                        Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                        If (compiledDataContext(2) Is Nothing) Then
                                                            compiledDataContext(2) = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                        End If
                                                        Return CType(compiledDataContext(2),Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr11Get
                                                    Else
                                                        ' Id 12 is the end message and goes back to slot 0,
                                                        ' the two-variable read-only context, in the same
                                                        ' way as id 0.
                                                        If (expressionId = 12) Then
                                                            Dim compiledDataContext As CompiledDataContext() = Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                            If (compiledDataContext(0) Is Nothing) Then
                                                                compiledDataContext(0) = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                                            End If
                                                            Return CType(compiledDataContext(0),Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr12Get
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
        ' An unknown id returns Nothing instead of throwing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Picks the same context class for each id as the cached overload, so the slot layout and the
    ''' offset rule match. A constructor given true still reads the count stored by the most recent
    ''' Validate on that class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload has no activity context, so nothing is cached. Each call builds a fresh
        ' context from the given locations and works out the offset again.
        If (expressionId = 0) Then
            ' The Location-list constructor takes no activity context, but it works out the offset
            ' from locations.Count in the same way. A list of two gives offset 0, with
            ' TimeoutDesired at index 0.
            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return dataContext0.ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                Dim dataContext1 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return dataContext1.ValueType___Expr1Get
            Else
                ' Id 2 still answers with a Location that wraps the Expr2 getter and setter, not
                ' with the element itself.
                If (expressionId = 2) Then
                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locations, true)

                    ' Reference ids also get a Location here, but it is built without the id, root
                    ' and context that the cached overload passes.
                    Return dataContext0.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext0.ValueType___Expr2Get, AddressOf dataContext0.ValueType___Expr2Set)
                Else
                    ' Id 3 reads Browser through the read-only class and returns the element
                    ' value.
                    If (expressionId = 3) Then
                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                        Return dataContext0.ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locations, true)

                            Return dataContext0.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext0.ValueType___Expr4Get, AddressOf dataContext0.ValueType___Expr4Set)
                        Else
                            If (expressionId = 5) Then
                                Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                Return dataContext0.ValueType___Expr5Get
                            Else
                                ' Ids 6 to 11 build the three-variable read-only context, whose
                                ' offset is the list length minus 3.
                                If (expressionId = 6) Then
                                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    Return dataContext0.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                        Return dataContext0.ValueType___Expr7Get
                                    Else
                                        If (expressionId = 8) Then
                                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                            Return dataContext0.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                Return dataContext0.ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                    Return dataContext0.ValueType___Expr10Get
                                                Else
                                                    ' Id 11 creates a fresh Exception on each call,
                                                    ' because this overload builds a new context and
                                                    ' calls the getter every time.
                                                    If (expressionId = 11) Then
                                                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                        Return dataContext0.ValueType___Expr11Get
                                                    Else
                                                        ' Id 12 uses the two-variable read-only context,
                                                        ' which matches the layout its text was validated
                                                        ' against.
                                                        If (expressionId = 12) Then
                                                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                                            Return dataContext0.ValueType___Expr12Get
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
        ' Reached for any id outside 0 to 12, including the -1 that a failed match writes.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' On success this writes the id into the ByRef argument and returns true. On failure it writes
    ''' -1 and returns false. Each Validate called here stores an expected count on its class, and
    ''' that count is what the InvokeExpression constructors later subtract from the location count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Each block matches on four things: reference or value, the exact requested Type, the
        ' exact expression text, and the location layout. Is compares type identity, so a base or
        ' derived type does not match. The first match returns, so block order decides which id a
        ' given text resolves to. For string literals the text includes its own quotes.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Start navigating to reset test data""")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
            ' This id maps back to the start message in both InvokeExpression overloads and in
            ' GetExpressionTreeForExpression.
            expressionId = 0
            Return true
        End If
        ' TimeoutDesired matches only when requested as Integer. A request for the same text as
        ' Object or Long finds no block and ends with -1.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "TimeoutDesired")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 1
            Return true
        End If
        ' This is the reference form of Browser. The caller gets a Location it can assign through.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1.Validate(locations, true, 0)))) Then
            expressionId = 2
            Return true
        End If
        ' The same text with isReference false resolves to id 3, the read-only form, instead of id
        ' 2.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 3
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1.Validate(locations, true, 0)))) Then
            expressionId = 4
            Return true
        End If
        ' This matches only in the two-variable scope. The same text in the scope that also holds
        ' WSSessionData fails this Validate and falls through to id 6.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Double))  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
            ' For example, the scope [TimeoutDesired, Browser] gives offset 0 in Validate. Index 1
            ' matches Browser and index 0 matches TimeoutDesired, so the result is id 5.
            expressionId = 5
            Return true
        End If
        ' This has the same text and type as id 5. The two are told apart only by the
        ' three-variable layout checked here.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Double))  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            ' With [TimeoutDesired, Browser, WSSessionData], the check for id 5 computes offset 1,
            ' finds WSSessionData at index 2 where it expects Browser, and fails. That makes this
            ' block the first to match.
            expressionId = 6
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Double))  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 7
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Double))  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 8
            Return true
        End If
        ' Each message literal matches only in the scope its Validate expects. Ids 9 and 10 need
        ' WSSessionData as the last slot, while id 12 needs TimeoutDesired and Browser as the last
        ' two.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Navigating successfully to reset test data""")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 9
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Could not navigate to reset test data""")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 10
            Return true
        End If
        ' Strings are compared with =, which under the default binary compare is case-sensitive.
        ' The whole constructor call text, including the quoted message, must therefore match
        ' exactly.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Global.System.Exception))  _
                    AndAlso ((expressionText = "new System.Exception(""Could not navigate to reset test data"")")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 11
            Return true
        End If
        ' The end message is checked against the two-variable layout, the same one as the start
        ' message in id 0.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """End navigating to reset test data""")  _
                    AndAlso Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 12
            Return true
        End If
        'If none of the expressions matched then set expressionId to -1 and return
        expressionId = -1
        Return false
        
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' No id needs locations beyond the ones already passed, so the list is empty for every id,
        ' including unknown ones.
        Dim locations = New List(Of String)()
        ' A new list is created on each call, so a caller may change it without affecting later
        ' calls.
        Return locations
    End Function
    
    ''' <summary>
    ''' Returns a LINQ expression tree for an id, built on the same context class that the
    ''' evaluators use. Each tree holds a constant reference to the context it was built on and is
    ''' passed through the base class's RewriteExpressionTree before it is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Contexts here are built from references only and no offset is worked out. The trees
        ' describe each expression; they do not evaluate it.
        If (expressionId = 0) Then
            ' With the offset left at 0, any member that read a location would use indexes from 0.
            ' The tree builders only reflect over members and never read a location while
            ' building.
            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
            Return dataContext0.__Expr0GetTree()
        Else
            If (expressionId = 1) Then
                Dim dataContext1 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                Return dataContext1.__Expr1GetTree()
            Else
                If (expressionId = 2) Then
                    ' Ids 2 and 4 build their trees on the writable class, so reflection finds the
                    ' Browser property that also has a setter.
                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locationReferences)
                    Return dataContext0.__Expr2GetTree()
                Else
                    If (expressionId = 3) Then
                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                        Return dataContext0.__Expr3GetTree()
                    Else
                        If (expressionId = 4) Then
                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1 = New Navigate_to_reset_test_data_Expressions_TypedDataContext1(locationReferences)
                            Return dataContext0.__Expr4GetTree()
                        Else
                            If (expressionId = 5) Then
                                Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                                Return dataContext0.__Expr5GetTree()
                            Else
                                If (expressionId = 6) Then
                                    ' The trees for ids 6 to 11 are built on
                                    ' TypedDataContext2_ForReadOnly. Its Double trees reach the
                                    ' TimeoutDesired field declared on the parent.
                                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                    Return dataContext0.__Expr6GetTree()
                                Else
                                    If (expressionId = 7) Then
                                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                        Return dataContext0.__Expr7GetTree()
                                    Else
                                        If (expressionId = 8) Then
                                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                            Return dataContext0.__Expr8GetTree()
                                        Else
                                            If (expressionId = 9) Then
                                                Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                                Return dataContext0.__Expr9GetTree()
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                                    Return dataContext0.__Expr10GetTree()
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                                        Return dataContext0.__Expr11GetTree()
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim dataContext0 As Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
                                                            Return dataContext0.__Expr12GetTree()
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
        ' Unknown ids get Nothing here, as they do in both InvokeExpression overloads.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Base of the writable chain. It declares no variables; it holds the cache and activities
    ''' helpers and the offset field that the chain's SetLocationsOffset calls finally reach.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' There is one value per class, shared by all its instances and written by this class's
        ''' Validate. The constructors subtract it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Relies on Validate for this class having already stored expectedLocationsCount.
                ' Here that count is 0, so the offset equals the full count.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form used by the uncached InvokeExpression overload. The offset rule is
        ''' the same as for the reference form.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only form used for tree building. It leaves the offset unset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' Forwards to the library call. InvokeExpression stores the result and passes it back into
        ''' every cache lookup.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards the count of context kinds. The callers pass 3, so slots 0 to 2 exist in the
        ''' returned array.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the forwarding chain. Derived classes set their own copy of the offset and then
        ''' call this.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' With no slots of its own, this accepts every list and records an expected count of 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            Dim locationReferencesOffset As Integer = 0
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        ' Derived Validate calls reach this class with validateLocationCount
                        ' false, so this branch runs for them too and sets this class's count to
                        ' 0.
                        expectedLocationsCount = 0
                        Return true
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext0 at the base of the ForReadOnly chain. It also declares
    ''' no variables, and its activities helper is the one InvokeExpression calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Kept apart from TypedDataContext0's count, because a Shared field belongs only to the
        ''' class that declares it.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' TypedDataContext1_ForReadOnly calls this with false, so this offset step is skipped on
        ''' that path.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' InvokeExpression calls this to fill dataContextActivities. It needs only the root and
        ''' the flag, not an activity context.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Reached from TypedDataContext1_ForReadOnly.Validate with count checking off. It records
        ''' 0 and accepts the list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            Dim locationReferencesOffset As Integer = 0
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        expectedLocationsCount = 0
                        Return true
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Writable view of the two-variable scope. TimeoutDesired is copied into a field, while
    ''' Browser is read and written through its location. It backs reference ids 2 and 4, whose
    ''' setters write the element and then flush TimeoutDesired back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext1
        Inherits Navigate_to_reset_test_data_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' This class's own copy of the offset. Both Browser and the TimeoutDesired copy index from
        ''' it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 2 by this class's Validate, the number of trailing slots this class reads.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Integer copy refreshed by GetValueTypeValues. A read without that refresh gives the
        ''' value from the previous refresh, or 0 on a new context.
        ''' </summary>
        Protected [TimeoutDesired] As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passing false keeps the parent from working out an offset against its own expected
            ' count. The offset is set just below and pushed down through SetLocationsOffset, so
            ' every level of the chain indexes from the same base.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The offset is the number of locations that sit before this context's own two
                ' slots. For example, with four locations in scope and expectedLocationsCount at
                ' 2, the offset is 2, so TimeoutDesired is read from index 2 and Browser from
                ' index 3. Only Validate sets expectedLocationsCount, so construction must follow
                ' a successful Validate. Until then the count is 0 and the offset would equal the
                ' whole list length.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form with the same offset rule, so Validate for this class must have run
        ''' first.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Reached from GetExpressionTreeForExpression, either directly or through
        ''' TypedDataContext2, and sets no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' Reads and writes go straight through the location each time, so there is no copy to keep
        ''' in sync. The index of 1 past the offset is the layout that Validate checks.
        ''' </summary>
        Protected Property [Browser]() As UiPath.Core.UiElement
            Get
                ' For example, with offset 2 this reads index 3. An empty location gives Nothing.
                Return CType(GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
            Set
                SetVariableValue((1 + Me.locationsOffset), Value)
            End Set
        End Property
        
        ''' <summary>
        ''' The body is the same as the parent's, and the returned array depends only on the
        ''' arguments. Shadows lets each class be named at the call site.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' This is declared Overloads, not Overrides, so each level keeps its own private
        ''' locationsOffset. Forwarding to MyBase keeps all of those copies equal.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function [__Expr2GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of UiPath.Core.UiElement))
            ' This tree mirrors __Expr2Get. The getter is found by name through reflection with
            ' NonPublic and Instance. If Browser is renamed or its access changes, GetMethod finds
            ' nothing and building the tree fails at run time.
            outerExpr = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1).GetMethod(("get_Browser"), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        ''' <summary>
        ''' Bare getter with no refresh step. InvokeExpression goes through ValueType___Expr2Get
        ''' instead.
        ''' </summary>
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr2Get]() As UiPath.Core.UiElement
            Return Me.[Browser]
        End Function
        ''' <summary>
        ''' Refreshes TimeoutDesired before reading Browser even though Browser needs no copy, so
        ''' the field is current whichever getter is used.
        ''' </summary>
        Public Function ValueType___Expr2Get() As UiPath.Core.UiElement
            GetValueTypeValues()
            Return [__Expr2Get]()
        End Function

        ''' <summary>
        ''' Bare setter. ValueType___Expr2Set wraps it with the refresh and write-back steps.
        ''' </summary>
        <DebuggerHiddenAttribute()>  _
        Public Sub [__Expr2Set](ByVal value As UiPath.Core.UiElement)
            Me.[Browser] = value
        End Sub
        ''' <summary>
        ''' The order is fixed: refresh the value-type copy, assign, then write the copies back.
        ''' This keeps the TimeoutDesired field in step with its location across the set.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As UiPath.Core.UiElement)
            GetValueTypeValues()
            [__Expr2Set](value)
            SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Builds the same tree as id 2, for id 4. Both look up get_Browser on this class.
        ''' </summary>
        Friend Function [__Expr4GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of UiPath.Core.UiElement))
            outerExpr = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1).GetMethod(("get_Browser"), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr4Get]() As UiPath.Core.UiElement
            Return Me.[Browser]
        End Function
        Public Function ValueType___Expr4Get() As UiPath.Core.UiElement
            GetValueTypeValues()
            Return [__Expr4Get]()
        End Function

        <DebuggerHiddenAttribute()>  _
        Public Sub [__Expr4Set](ByVal value As UiPath.Core.UiElement)
            Me.[Browser] = value
        End Sub
        ''' <summary>
        ''' Uses the same refresh, set and write-back order as ValueType___Expr2Set.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As UiPath.Core.UiElement)
            GetValueTypeValues()
            [__Expr4Set](value)
            SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' TimeoutDesired is an Integer, so it is copied into a field before each evaluation. Under
        ''' VB CType rules an empty location converts to 0. This must run before any getter that
        ''' reads the field.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' With offset 0 this reads index 0. With three locations and an expected count of 2 it
            ' reads index 1, and under TypedDataContext2 with three locations it reads index 0
            ' again.
            Me.[TimeoutDesired] = (CType(GetVariableValue((0 + Me.locationsOffset)),Integer))
            ' Calls the base after filling this class's field, so the base step runs last.
            MyBase.GetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Runs after every set and writes the copied Integer field back to its location. The only
        ''' setters here change Browser, so this writes back the value that was just read.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            SetVariableValue((0 + Me.locationsOffset), Me.[TimeoutDesired])
            MyBase.SetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' Checks that the last two locations in scope are TimeoutDesired (Integer) and then
        ''' Browser (UiElement), matching exact name and exact type. For example, with the list [X,
        ''' TimeoutDesired, Browser] the count of 3 gives an offset of 1, so indexes 1 and 2 are
        ''' checked. A list with fewer than two locations returns false before any indexing.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' 2 is both the minimum list length and the number of trailing slots this class
            ' checks.
            Dim locationReferencesOffset As Integer = 2
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        If (validateLocationCount) Then
                            ' The incoming offset is replaced only when count checking is on.
                            ' Nested calls pass false and keep the caller's offset.
                            offset = (locationReferences.Count - locationReferencesOffset)
                        End If
                        ' This is set on every call that passes the count check, even when the
                        ' names then fail to match. Constructors read it afterwards.
                        expectedLocationsCount = 2
                        ' Browser, the last slot, is tested before TimeoutDesired. A correct name
                        ' with the wrong type, such as a Browser variable typed Object, fails
                        ' here.
                        If ((locationReferences(1 + offset).Name = "Browser")  _
                                    AndAlso (locationReferences(1 + offset).Type Is GetType(UiPath.Core.UiElement))) Then
                                    If ((locationReferences(0 + offset).Name = "TimeoutDesired")  _
                                                AndAlso (locationReferences(0 + offset).Type Is GetType(Integer))) Then
                                                ' Hands the same offset to the parent with count
                                                ' checking off. The parent then checks its slots
                                                ' relative to this layout instead of working out a
                                                ' new offset.
                                                Return Navigate_to_reset_test_data_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
                                    Else
                                                ' A mismatch returns false without calling the base,
                                                ' so the base class's count is left as it was.
                                                Return false
                                    End If
                        Else
                                    Return false
                        End If
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only view of the two-variable scope, used for value ids 0, 1, 3, 5 and 12. It has no
    ''' setters and no SetValueTypeValues override, so evaluating through it never writes to a
    ''' location.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Integer copy filled by GetValueTypeValues. The trees for ids 1, 5 and 6 to 8 look this
        ''' field up by name.
        ''' </summary>
        Protected [TimeoutDesired] As Integer
        
        ''' <summary>
        ''' InvokeExpression passes true. TypedDataContext2_ForReadOnly passes false and sets the
        ''' offset itself.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form for the uncached overload, using the same offset rule as the
        ''' reference form.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' Read-only counterpart of the writable Browser property, at the same index past the
        ''' offset.
        ''' </summary>
        Protected ReadOnly Property [Browser]() As UiPath.Core.UiElement
            Get
                Return CType(GetVariableValue((1 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function [__Expr0GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Object))
            ' Keep this constant, __Expr0Get, and the text checked for id 0 in
            ' CanExecuteExpression in step. That check compares the literal including its quotes.
            outerExpr = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Start navigating to reset test data", GetType(String)), GetType(Object)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr0Get]() As Object
            Return "Start navigating to reset test data"
        End Function
        ''' <summary>
        ''' Calls GetValueTypeValues even though the result is a constant, so every getter goes
        ''' through the same entry steps.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            GetValueTypeValues()
            Return [__Expr0Get]()
        End Function
        
        Friend Function [__Expr1GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Integer))
            ' The field is found by name with NonPublic and Instance, so TimeoutDesired must stay
            ' a non-public instance field with exactly this name.
            outerExpr = Expression.Lambda(Of System.Func(Of Integer))(Expression.Field(Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField(("TimeoutDesired"), BindingFlags.NonPublic Or BindingFlags.Instance)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr1Get]() As Integer
            Return Me.[TimeoutDesired]
        End Function
        ''' <summary>
        ''' Returns the refreshed field, so a location holding 45 gives 45.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Integer
            GetValueTypeValues()
            Return [__Expr1Get]()
        End Function
        
        ''' <summary>
        ''' The tree for id 3 finds get_Browser on the read-only class. The writable class's
        ''' property belongs to a separate hierarchy and is not reached by this lookup.
        ''' </summary>
        Friend Function [__Expr3GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of UiPath.Core.UiElement))
            outerExpr = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetMethod(("get_Browser"), BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr3Get]() As UiPath.Core.UiElement
            Return Me.[Browser]
        End Function
        Public Function ValueType___Expr3Get() As UiPath.Core.UiElement
            GetValueTypeValues()
            Return [__Expr3Get]()
        End Function
        
        Friend Function [__Expr5GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Double))
            outerExpr = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod(("ToDouble"), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New System.Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Field(Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField(("TimeoutDesired"), BindingFlags.NonPublic Or BindingFlags.Instance))}))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr5Get]() As Double
            ' Widening an Integer to Double is exact, so 30 becomes 30.0 and negative values keep
            ' their sign.
            Return System.Convert.ToDouble([TimeoutDesired])
        End Function
        Public Function ValueType___Expr5Get() As Double
            GetValueTypeValues()
            Return [__Expr5Get]()
        End Function
        
        ''' <summary>
        ''' Like id 0, this converts a String constant to Object so that the lambda's type matches
        ''' Func(Of Object).
        ''' </summary>
        Friend Function [__Expr12GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Object))
            outerExpr = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("End navigating to reset test data", GetType(String)), GetType(Object)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr12Get]() As Object
            Return "End navigating to reset test data"
        End Function
        Public Function ValueType___Expr12Get() As Object
            GetValueTypeValues()
            Return [__Expr12Get]()
        End Function
        
        ''' <summary>
        ''' Read-only refresh: fills the field from index 0 past the offset. This class has no
        ''' write-back step to pair with it.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.[TimeoutDesired] = (CType(GetVariableValue((0 + Me.locationsOffset)),Integer))
            MyBase.GetValueTypeValues()
        End Sub
        
        ''' <summary>
        ''' This is the same layout check as in the writable class. Keep the two in step so a scope
        ''' validates the same way for value ids and reference ids.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            Dim locationReferencesOffset As Integer = 2
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        If (validateLocationCount) Then
                            ' The offset is recomputed only for a top-level call. When called from
                            ' TypedDataContext2_ForReadOnly it keeps the offset of count minus 3.
                            offset = (locationReferences.Count - locationReferencesOffset)
                        End If
                        expectedLocationsCount = 2
                        If ((locationReferences(1 + offset).Name = "Browser")  _
                                    AndAlso (locationReferences(1 + offset).Type Is GetType(UiPath.Core.UiElement))) Then
                                    If ((locationReferences(0 + offset).Name = "TimeoutDesired")  _
                                                AndAlso (locationReferences(0 + offset).Type Is GetType(Integer))) Then
                                                ' Passes the same offset down with count checking
                                                ' off, so the base records its count of 0 and
                                                ' accepts.
                                                Return Navigate_to_reset_test_data_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
                                    Else
                                                Return false
                                    End If
                        Else
                                    Return false
                        End If
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Writable view of the three-variable scope, adding WSSessionData after TimeoutDesired and
    ''' Browser. It inherits the Browser accessors and the value-type handling from
    ''' TypedDataContext1 and declares no expressions of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext2
        Inherits Navigate_to_reset_test_data_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 3 by this class's Validate. The constructors subtract it from the location count,
        ''' so five locations give offset 2.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes false to the parent so that only this level computes the offset.
        ''' SetLocationsOffset then carries the offset down through TypedDataContext1 and
        ''' TypedDataContext0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form. The offset is the list length minus this class's count of 3.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only form for trees, with no offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' This is Object-typed, so no value-type copy is needed. It is read through the location
        ''' each time, at index 2 past the offset.
        ''' </summary>
        Protected Property [WSSessionData]() As Object
            Get
                Return CType(GetVariableValue((2 + Me.locationsOffset)),Object)
            End Get
            Set
                SetVariableValue((2 + Me.locationsOffset), Value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this level's offset, then TypedDataContext1's and TypedDataContext0's through the
        ''' MyBase chain.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Adds WSSessionData (Object) as the third and last slot. For example, three locations
        ''' give an offset of 0, so index 2 is checked here and indexes 1 and 0 are checked through
        ''' the parent. A scope holding only TimeoutDesired and Browser fails this check.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' 3 counts WSSessionData plus the two slots that the parent checks.
            Dim locationReferencesOffset As Integer = 3
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        If (validateLocationCount) Then
                            offset = (locationReferences.Count - locationReferencesOffset)
                        End If
                        expectedLocationsCount = 3
                        ' Only the exact type Object matches. A WSSessionData variable declared
                        ' with any other type rejects the whole layout.
                        If ((locationReferences(2 + offset).Name = "WSSessionData")  _
                                    AndAlso (locationReferences(2 + offset).Type Is GetType(Object))) Then
                                    ' The parent receives this offset with checking off, so it
                                    ' tests indexes offset+1 and offset+0. With three locations
                                    ' that is 1 and 0, where recomputing would have given 2 and 1.
                                    Return Navigate_to_reset_test_data_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
                        Else
                                    Return false
                        End If
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only view of the three-variable scope. It holds every expression for ids 6 to 11 and
    ''' reads TimeoutDesired through the field it inherits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute((System.ComponentModel.EditorBrowsableState.Never))>  _
    Private Class Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly
        Inherits Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' InvokeExpression constructs this for slot 2 with true, after CanExecuteExpression's
        ''' Validate has set the count to 3.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Location-list form for the uncached overload, with the offset again equal to the list
        ''' length minus 3.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)

        End Sub
        
        ''' <summary>
        ''' Reads index 2 past the offset, the last slot of the three-variable layout.
        ''' </summary>
        Protected ReadOnly Property [WSSessionData]() As Object
            Get
                Return CType(GetVariableValue((2 + Me.locationsOffset)),Object)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function [__Expr6GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Double))
            ' TimeoutDesired is declared on TypedDataContext1_ForReadOnly, so the field is looked
            ' up there. The constant typed as this class is still accepted because this class
            ' derives from that one.
            outerExpr = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod(("ToDouble"), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New System.Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Field(Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField(("TimeoutDesired"), BindingFlags.NonPublic Or BindingFlags.Instance))}))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr6Get]() As Double
            Return System.Convert.ToDouble([TimeoutDesired])
        End Function
        Public Function ValueType___Expr6Get() As Double
            ' This class has no GetValueTypeValues of its own, so MyBase runs the parent version
            ' that fills TimeoutDesired.
            MyBase.GetValueTypeValues()
            Return [__Expr6Get]()
        End Function
        
        ''' <summary>
        ''' Builds the same Double conversion tree as id 6, for id 7.
        ''' </summary>
        Friend Function [__Expr7GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Double))
            outerExpr = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod(("ToDouble"), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New System.Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Field(Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField(("TimeoutDesired"), BindingFlags.NonPublic Or BindingFlags.Instance))}))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr7Get]() As Double
            Return System.Convert.ToDouble([TimeoutDesired])
        End Function
        Public Function ValueType___Expr7Get() As Double
            MyBase.GetValueTypeValues()
            Return [__Expr7Get]()
        End Function
        
        ''' <summary>
        ''' Builds the same Double conversion tree as id 6, for id 8.
        ''' </summary>
        Friend Function [__Expr8GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Double))
            outerExpr = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod(("ToDouble"), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Static, Nothing, New System.Type() {GetType(Integer)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Field(Expression.Constant(Me, GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext2_ForReadOnly)), GetType(Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField(("TimeoutDesired"), BindingFlags.NonPublic Or BindingFlags.Instance))}))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr8Get]() As Double
            Return System.Convert.ToDouble([TimeoutDesired])
        End Function
        Public Function ValueType___Expr8Get() As Double
            MyBase.GetValueTypeValues()
            Return [__Expr8Get]()
        End Function
        
        ''' <summary>
        ''' String constant converted to Object, matching Func(Of Object) and the literal checked
        ''' for id 9.
        ''' </summary>
        Friend Function [__Expr9GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Object))
            outerExpr = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Navigating successfully to reset test data", GetType(String)), GetType(Object)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr9Get]() As Object
            Return "Navigating successfully to reset test data"
        End Function
        ''' <summary>
        ''' The refresh reads TimeoutDesired's location before the constant is returned, so that
        ''' location must hold a value that converts to Integer.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Object
            MyBase.GetValueTypeValues()
            Return [__Expr9Get]()
        End Function
        
        ''' <summary>
        ''' String constant converted to Object for the failure message of id 10.
        ''' </summary>
        Friend Function [__Expr10GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of Object))
            outerExpr = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Could not navigate to reset test data", GetType(String)), GetType(Object)))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr10Get]() As Object
            Return "Could not navigate to reset test data"
        End Function
        Public Function ValueType___Expr10Get() As Object
            MyBase.GetValueTypeValues()
            Return [__Expr10Get]()
        End Function
        
        ''' <summary>
        ''' Builds a New node for the Exception constructor that takes a single String, with the
        ''' failure message as its argument.
        ''' </summary>
        Friend Function [__Expr11GetTree]() As Expression
            Dim outerExpr As Expression(Of System.Func(Of System.Exception))
            outerExpr = Expression.Lambda(Of System.Func(Of System.Exception))(Expression.[New](GetType(System.Exception).GetConstructor((BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance), Nothing, New System.Type() {GetType(String)}, Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("Could not navigate to reset test data", GetType(String))}))
            Return MyBase.RewriteExpressionTree(outerExpr)
        End Function
        
        <DebuggerHiddenAttribute()>  _
        Public Function [__Expr11Get]() As System.Exception
            ' This only builds the exception. Throwing it is left to the step that evaluates this
            ' id, and each evaluation produces a new instance.
            Return New System.Exception("Could not navigate to reset test data")
        End Function
        ''' <summary>
        ''' The base refresh runs first here as well, before the exception object is created.
        ''' </summary>
        Public Function ValueType___Expr11Get() As System.Exception
            MyBase.GetValueTypeValues()
            Return [__Expr11Get]()
        End Function
        
        ''' <summary>
        ''' Performs the same check as the writable TypedDataContext2.Validate but hands on to the
        ''' read-only parent.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            Dim locationReferencesOffset As Integer = 3
            If (validateLocationCount AndAlso (locationReferences.Count < locationReferencesOffset)) Then
                        Return false
            Else
                        If (validateLocationCount) Then
                            offset = (locationReferences.Count - locationReferencesOffset)
                        End If
                        expectedLocationsCount = 3
                        If ((locationReferences(2 + offset).Name = "WSSessionData")  _
                                    AndAlso (locationReferences(2 + offset).Type Is GetType(Object))) Then
                                    ' With three locations the offset is 0, so the parent checks
                                    ' Browser at index 1 and TimeoutDesired at index 0.
                                    Return Navigate_to_reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
                        Else
                                    Return false
                        End If
            End If
            Return true
        End Function
    End Class
End Class
End Namespace
