' Evaluates the fixed set of VB expressions used by one navigation step, so the caller of
' ICompiledExpressionRoot never has to interpret their text. CanExecuteExpression turns an
' expression's text, result type, reference flag and visible variables into an id. The two
' InvokeExpression overloads evaluate that id, and GetExpressionTreeForExpression returns it as a
' LINQ tree. Each id is served by one nested data context class, which reads the variables
' TimeoutDesired, Browser and, in the inner scope, WSSessionData by position from an offset
' derived from the count of visible locations. A class's Validate has to run before its
' constructors compute offsets, because Validate stores the expected count that those constructors
' subtract.
Option Strict Off
Option Explicit On
Option Infer Off

Imports System.Activities

Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Runtime.CompilerServices
Imports System.Text

Namespace Namespace_bc0a
''' <summary>
''' Supplies compiled forms of the thirteen expressions of the navigation step. Ids 0 and 12 are the
''' start and end log messages. Ids 1 and 5 to 8 are the wait time. Ids 2 to 4 are the browser
''' handle. Ids 9 and 10 are the success and failure messages, and id 11 is the exception raised on
''' failure.
''' </summary>
Public Class Navigate_to_search_for_invoice_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' The activity tree root these compiled expressions belong to. It is handed to every
    ''' data-context lookup and to GetLocation, and nothing reassigns it after the constructor.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Kept as Object and only handed back to GetCompiledDataContextCache, so its contents never
    ''' matter here. It stays Nothing until the first context-aware InvokeExpression call fills it.
    ''' The location-list overload and GetExpressionTreeForExpression never read it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' This is never changed after construction, so every lookup and cache call uses the same
    ''' setting.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Stores only the root. The data context activities are fetched later, on the first evaluation
    ''' that has an activity context, so building this object does no lookup work.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' A null root is rejected here because every later lookup passes it on.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' The Browsable and EditorBrowsable attributes on this and every other interface member hide
    ''' the member from property grids and editor completion lists; they have no effect on how it
    ''' runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Expression texts are matched as VB source.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an id inside a running activity. Each branch fetches the slot array for this
    ''' activity context, builds the needed context only if its slot is empty, and then calls a
    ''' ValueType_ wrapper so value-type variables are reloaded before the expression reads them. A
    ''' context stays in its slot once built, so later calls in the same activity context reuse it,
    ''' and its offset, instead of building one from their own locations argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' The data context activity list is looked up on the first call and then kept for the
        ' lifetime of this object.
        If (Me.dataContextActivities Is Nothing) Then
            ' The helper is reached through TypedDataContext0_ForReadOnly, but it only forwards to
            ' CompiledDataContext.GetDataContextActivities, so the class chosen has no effect on
            ' the result.
            Me.dataContextActivities = Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' Three data context slots are kept per activity context. Slot 0 holds
            ' TypedDataContext1_ForReadOnly, slot 1 holds TypedDataContext1 and slot 2 holds
            ' TypedDataContext2_ForReadOnly. The CType after each lookup depends on every branch
            ' using the same slot for the same type; a different type placed in a slot would raise
            ' InvalidCastException there. The count 3 must stay equal to the number of slots in
            ' use.
            Dim expressionCompiledDataContext As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            If (expressionCompiledDataContext(0) Is Nothing) Then
                ' The context is built with offset computation on, so it uses the expected count
                ' that Validate last stored for this type.
                expressionCompiledDataContext(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            ' The wrapper reloads TimeoutDesired before it returns the start message, even though
            ' the message itself reads no variable.
            Return (CType(expressionCompiledDataContext(0),Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                ' Slot 0 is shared by every read-only outer-scope id here (0, 1, 3, 5 and 12).
                ' Whichever of them runs first in an activity context builds the object that the
                ' others then reuse.
                Dim expressionCompiledDataContext1 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (expressionCompiledDataContext1(0) Is Nothing) Then
                    expressionCompiledDataContext1(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                ' Because the wrapper reloads the field from location offset + 0 first, a change
                ' made to the variable since the context was built is seen. Example: the field
                ' still holds 30 from an earlier call and the variable now holds 45; this returns
                ' 45, boxed as Int32.
                Return (CType(expressionCompiledDataContext1(0),Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    ' Read-write contexts go to slot 1 so that the reference expressions can
                    ' assign Browser and then write TimeoutDesired back.
                    Dim expressionCompiledDataContext2 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                    If (expressionCompiledDataContext2(1) Is Nothing) Then
                        ' The read-write context uses the same offset rule as the read-only one,
                        ' so both agree on where TimeoutDesired and Browser sit in the location
                        ' list.
                        expressionCompiledDataContext2(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locations, activityContext, true)
                    End If
                    Dim expressionContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext1 = CType(expressionCompiledDataContext2(1),Navigate_to_search_for_invoice_Expressions_TypedDataContext1)
                    ' Ids 2 and 4 are reference expressions. They return a location that wraps the
                    ' Browser getter and setter, not a value, so an activity can assign the
                    ' browser handle back into the variable.
                    Return expressionContext.GetLocation(Of UiElement)(AddressOf expressionContext.ValueType___Expr2Get, AddressOf expressionContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
                Else
                    ' Id 3 reads Browser by value through the read-only object in slot 0, so it
                    ' can hand out the current handle but cannot replace it.
                    If (expressionId = 3) Then
                        Dim expressionCompiledDataContext3 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                        If (expressionCompiledDataContext3(0) Is Nothing) Then
                            expressionCompiledDataContext3(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                        End If
                        Return (CType(expressionCompiledDataContext3(0),Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            ' Id 4 follows the id 2 path exactly: the same class, the same slot 1
                            ' object and a location over the Expr4 getter and setter, which read
                            ' and write the same Browser variable.
                            Dim expressionCompiledDataContext4 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                            If (expressionCompiledDataContext4(1) Is Nothing) Then
                                expressionCompiledDataContext4(1) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locations, activityContext, true)
                            End If
                            Dim expressionContext1 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1 = CType(expressionCompiledDataContext4(1),Navigate_to_search_for_invoice_Expressions_TypedDataContext1)
                            Return expressionContext1.GetLocation(Of UiElement)(AddressOf expressionContext1.ValueType___Expr4Get, AddressOf expressionContext1.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
                        Else
                            If (expressionId = 5) Then
                                ' Id 5 converts the wait time in the outer two-variable scope and
                                ' reads through the same slot 0 object as id 1.
                                Dim expressionCompiledDataContext5 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                If (expressionCompiledDataContext5(0) Is Nothing) Then
                                    expressionCompiledDataContext5(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                End If
                                ' The result is a boxed Double, where id 1 gives a boxed Int32 for
                                ' the same variable.
                                Return (CType(expressionCompiledDataContext5(0),Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    ' Inner-scope expressions use slot 2, whose context also
                                    ' expects WSSessionData at offset 2.
                                    Dim expressionCompiledDataContext6 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                    ' Slot 2 holds only TypedDataContext2_ForReadOnly. Its offset
                                    ' subtracts three expected locations, so for [TimeoutDesired,
                                    ' Browser, WSSessionData] it is 3 - 3 = 0, and that 0 is
                                    ' passed down to the two-variable level as well.
                                    If (expressionCompiledDataContext6(2) Is Nothing) Then
                                        expressionCompiledDataContext6(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    ' The wrapper reloads TimeoutDesired through the inherited
                                    ' method before converting, so the inner scope sees the
                                    ' variable's current value, for example 60 becomes 60.0.
                                    Return (CType(expressionCompiledDataContext6(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        ' Ids 7 and 8 repeat the id 6 path and expression; only
                                        ' the id and the Expr method names differ.
                                        Dim expressionCompiledDataContext7 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                        If (expressionCompiledDataContext7(2) Is Nothing) Then
                                            expressionCompiledDataContext7(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                        End If
                                        Return (CType(expressionCompiledDataContext7(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr7Get
                                    Else
                                        If (expressionId = 8) Then
                                            Dim expressionCompiledDataContext8 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                            If (expressionCompiledDataContext8(2) Is Nothing) Then
                                                expressionCompiledDataContext8(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Return (CType(expressionCompiledDataContext8(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                ' Ids 9 to 11 produce constants, but they still go
                                                ' through the slot 2 context, and their wrappers
                                                ' still reload TimeoutDesired before returning.
                                                Dim expressionCompiledDataContext9 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                If (expressionCompiledDataContext9(2) Is Nothing) Then
                                                    expressionCompiledDataContext9(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                End If
                                                Return (CType(expressionCompiledDataContext9(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim expressionCompiledDataContext10 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                    If (expressionCompiledDataContext10(2) Is Nothing) Then
                                                        expressionCompiledDataContext10(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                    End If
                                                    Return (CType(expressionCompiledDataContext10(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr10Get
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim expressionCompiledDataContext11 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                        If (expressionCompiledDataContext11(2) Is Nothing) Then
                                                            expressionCompiledDataContext11(2) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                        End If
                                                        Return (CType(expressionCompiledDataContext11(2),Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly)).ValueType___Expr11Get
                                                    Else
                                                        If (expressionId = 12) Then
                                                            ' Id 12 goes back to slot 0 and the outer-scope
                                                            ' class, in the same way as the start message of id
                                                            ' 0.
                                                            Dim expressionCompiledDataContext12 As CompiledDataContext() = Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                            If (expressionCompiledDataContext12(0) Is Nothing) Then
                                                                expressionCompiledDataContext12(0) = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                                                            End If
                                                            Return (CType(expressionCompiledDataContext12(0),Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly)).ValueType___Expr12Get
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
        ' Any id outside 0 to 12 falls through to Nothing instead of throwing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Evaluates an id from concrete Location objects instead of references and an activity
    ''' context. The class chosen for each id matches the first overload, so moving an id to another
    ''' context class means changing both overloads and GetExpressionTreeForExpression together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' This overload builds a fresh context on every call, without the per-context cache, and
        ' computes the offset from the locations passed in.
        If (expressionId = 0) Then
            ' The offset is locations.Count minus the count that Validate last stored for
            ' TypedDataContext1_ForReadOnly. Example: five locations and a stored 2 give an offset
            ' of 3, so TimeoutDesired is read at index 3.
            Dim expressionContext As Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return expressionContext.ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                Dim expressionContext1 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return expressionContext1.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    ' The read-write class is needed because the returned location has to call
                    ' Browser's setter.
                    Dim expressionContext2 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locations, true)
                    ' With no activity context, the returned location wraps only the getter and
                    ' the setter.
                    Return expressionContext2.GetLocation(Of UiElement)(AddressOf expressionContext2.ValueType___Expr2Get, AddressOf expressionContext2.ValueType___Expr2Set)
                Else
                    If (expressionId = 3) Then
                        Dim expressionContext3 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                        Return expressionContext3.ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            Dim expressionContext4 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1 = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locations, true)
                            Return expressionContext4.GetLocation(Of UiElement)(AddressOf expressionContext4.ValueType___Expr4Get, AddressOf expressionContext4.ValueType___Expr4Set)
                        Else
                            If (expressionId = 5) Then
                                Dim expressionContext5 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                Return expressionContext5.ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    ' For the inner scope the offset subtracts 3: three locations
                                    ' give 0, four give 1, and with four WSSessionData is read at
                                    ' index 3.
                                    Dim expressionContext6 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    Return expressionContext6.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim expressionContext7 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                        Return expressionContext7.ValueType___Expr7Get
                                    Else
                                        If (expressionId = 8) Then
                                            Dim expressionContext8 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                            Return expressionContext8.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim expressionContext9 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                Return expressionContext9.ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim expressionContext10 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                    Return expressionContext10.ValueType___Expr10Get
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim expressionContext11 As Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                        Return expressionContext11.ValueType___Expr11Get
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim expressionContext12 As Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly = New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                                                            Return expressionContext12.ValueType___Expr12Get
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
        ' Ids outside 0 to 12 return Nothing here as well, as in the context-aware overload.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' A True result and the id written to expressionId are what the caller later passes to the
    ''' InvokeExpression overloads and GetExpressionTreeForExpression. Each Validate call in the
    ''' conditions also stores its class's expected count as a side effect, and the constructors
    ''' rely on that stored count. Because of AndAlso, Validate runs only once the reference flag,
    ''' type and text have already matched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Matching depends on four things: the exact expression text, the exact result type, the
        ' reference flag and the variables of the scope. The first branch that matches wins. The
        ' id it returns must lead to the same expression in both InvokeExpression overloads and in
        ' GetExpressionTreeForExpression. A change of even one space or one letter's case in an
        ' expression means no branch matches.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object)  _
                    AndAlso (expressionText = """Start navigating to search for invoice"""))  _
                    AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))) Then
            ' Type is compared with Is, so only the exact Object type matches; a request for
            ' String with the same text fails this branch and the ones after it.
            expressionId = 0
            Return true
        Else
            If ((isReference = false)  _
                        AndAlso ((type Is GetType(Int32)  _
                        AndAlso (expressionText = "TimeoutDesired"))  _
                        AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))) Then
                expressionId = 1
                Return true
            Else
                ' isReference separates id 2 from id 3. The same text "Browser" yields a location
                ' when it is assigned to and a value when it is read.
                If (isReference  _
                            AndAlso ((type Is GetType(UiElement)  _
                            AndAlso (expressionText = "Browser"))  _
                            AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1.Validate(locations, true, 0))) Then
                    ' The reference branch validates against the read-write class, the same class
                    ' InvokeExpression builds for id 2, so the scope check and the evaluation
                    ' agree on the layout.
                    expressionId = 2
                    Return true
                Else
                    If ((isReference = false)  _
                                AndAlso ((type Is GetType(UiElement)  _
                                AndAlso (expressionText = "Browser"))  _
                                AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))) Then
                        ' The value branch validates the read-only class. Both classes check the
                        ' same two names and types, so a scope that passes one passes the other.
                        expressionId = 3
                        Return true
                    Else
                        If (isReference  _
                                    AndAlso ((type Is GetType(UiElement)  _
                                    AndAlso (expressionText = "Browser"))  _
                                    AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1.Validate(locations, true, 0))) Then
                            expressionId = 4
                            Return true
                        Else
                            ' Ids 5 to 8 share one text and differ only in the scope they validate
                            ' against. Id 5 uses the two-variable scope. Ids 6 to 8 use the scope
                            ' that also holds WSSessionData. In that inner scope, [TimeoutDesired,
                            ' Browser, WSSessionData], the two-variable check takes offset 3 - 2 =
                            ' 1 and finds WSSessionData where Browser should be. That check fails,
                            ' and matching moves on to id 6.
                            If ((isReference = false)  _
                                        AndAlso ((type Is GetType(Double)  _
                                        AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                                        AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))) Then
                                ' With exactly [TimeoutDesired, Browser] the two-variable check
                                ' takes offset 2 - 2 = 0, passes, and this branch returns 5.
                                expressionId = 5
                                Return true
                            Else
                                If ((isReference = false)  _
                                            AndAlso ((type Is GetType(Double)  _
                                            AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                                            AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                    ' For [TimeoutDesired, Browser, WSSessionData] the
                                    ' three-variable check takes offset 0 and finds WSSessionData
                                    ' at index 2. It then checks the other two variables at
                                    ' indices 0 and 1 through the two-variable read-only class
                                    ' with counting off.
                                    expressionId = 6
                                    Return true
                                Else
                                    If ((isReference = false)  _
                                                AndAlso ((type Is GetType(Double)  _
                                                AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                                                AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((isReference = false)  _
                                                    AndAlso ((type Is GetType(Double)  _
                                                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                                                    AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                            expressionId = 8
                                            Return true
                                        Else
                                            ' The log texts are matched with their VB quotes
                                            ' included. The expression text is the quoted literal,
                                            ' and each doubled quote in this source stands for one
                                            ' quote character.
                                            If ((isReference = false)  _
                                                        AndAlso ((type Is GetType(Object)  _
                                                        AndAlso (expressionText = """Navigated successfully to search for invoices"""))  _
                                                        AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                expressionId = 9
                                                Return true
                                            Else
                                                ' Ids 9 and 10 differ only in the literal. Both
                                                ' validate against the inner scope, so the same text
                                                ' used in the plain [TimeoutDesired, Browser] scope
                                                ' fails the three-location check, and the whole
                                                ' method returns False.
                                                If ((isReference = false)  _
                                                            AndAlso ((type Is GetType(Object)  _
                                                            AndAlso (expressionText = """Could not navigate to search for invoices"""))  _
                                                            AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                    expressionId = 10
                                                    Return true
                                                Else
                                                    ' Id 11 asks for System.Exception as the result
                                                    ' type, so this text matches only an exception-typed
                                                    ' request, not an Object request like the log
                                                    ' messages.
                                                    If ((isReference = false)  _
                                                                AndAlso ((type Is GetType(System.Exception)  _
                                                                AndAlso (expressionText = "new System.Exception(""Could not navigate to Search for invoices"")"))  _
                                                                AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                                        expressionId = 11
                                                        Return true
                                                    Else
                                                        ' The end message validates against the outer
                                                        ' two-variable class, like the start message of id
                                                        ' 0.
                                                        If ((isReference = false)  _
                                                                    AndAlso ((type Is GetType(Object)  _
                                                                    AndAlso (expressionText = """End navigating to search for invoice"""))  _
                                                                    AndAlso Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))) Then
                                                            expressionId = 12
                                                            Return true
                                                        Else
                                                            ' -1 together with False tells the caller that no
                                                            ' compiled form exists for this text, type and
                                                            ' scope.
                                                            expressionId = -1
                                                            return false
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
    ''' No id lists required locations by name. Variables are found by position instead, through the
    ''' Validate checks and the offsets the constructors compute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Every id, valid or not, gets a new empty list.
        Return New List(Of String)()
    End Function
    
    ''' <summary>
    ''' Returns the LINQ tree for an id, built from a context made from references only. The class
    ''' per id matches both InvokeExpression overloads, and each tree is passed through
    ''' RewriteExpressionTree before it is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            ' Contexts built here from references only skip the offset computation; this method
            ' only asks them for the expression tree.
            Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    ' The tree for ids 2 and 4 only reads Browser; the setter side of the
                    ' reference is not part of the tree.
                    Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locationReferences)).__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1(locationReferences)).__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
                                        Else
                                            If (expressionId = 9) Then
                                                Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
                                            Else
                                                If (expressionId = 10) Then
                                                    Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
                                                Else
                                                    If (expressionId = 11) Then
                                                        Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr11GetTree
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Return (New Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr12GetTree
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
        ' An unknown id gives Nothing instead of an exception, consistent with both
        ' InvokeExpression overloads.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Base of the read-write chain, for a scope level that adds no variables. It keeps an offset,
    ''' exposes the shared cache helpers, and ends the chain of SetLocationsOffset and Validate
    ''' calls that the subclasses pass down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext0
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Each class declares its own Shared copy of this count, so setting it in one class does
        ''' not change it in another.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' When computelocationsOffset is True, the offset is the location count minus this class's
        ''' expected count, which is always 0 here, so it equals the count. TypedDataContext1 always
        ''' passes False, so this branch does not run for its objects or for TypedDataContext2's.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' SetLocationsOffset is Overridable, so even when it is called from this base
                ' constructor it goes to the most derived override, before the subclass
                ' constructor body has run. The False passed by subclasses keeps that early call
                ' from happening.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used only to build expression trees. It computes no offset, so locationsOffset stays 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards unchanged to CompiledDataContext.GetDataContextActivities; the outer class
        ''' reaches that call through this nested class.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Every caller in the outer class passes the same count, 3, so each lookup for an activity
        ''' context asks for the same number of slots.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores this level's offset. Each subclass override stores its own copy and then calls
        ''' down to this method, so after construction every level holds the same value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' This level adds no variables, so it expects zero locations and its only effect is to
        ''' record that count.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Base of the read-only chain. It parallels TypedDataContext0 but is a separate class, with
    ''' its own Shared expected count and its own offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext
        
        ''' <summary>
        ''' Always 0: that is both its default and the only value this class's Validate writes.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' With an expected count of 0, the offset here equals locations.Count.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This is the helper the outer class calls, once per object, to fetch the data context
        ''' activities.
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
        ''' Accepts any reference list, because this level checks no names. The only call to it
        ''' comes from TypedDataContext1_ForReadOnly.Validate, with counting off.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write context for the two-variable scope, serving the Browser reference expressions. It
    ''' reads TimeoutDesired at offset + 0 and Browser at offset + 1, and after a set it writes
    ''' TimeoutDesired back as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext1
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Separate from the same-named Shared fields of the base and derived classes. Each
        ''' constructor reads the one declared in its own class, so TypedDataContext2's constructor
        ''' subtracts 3, not 2.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Private to this level, so Browser and GetValueTypeValues here read this copy, not the
        ''' one in TypedDataContext0 or TypedDataContext2.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This cached copy is valid only right after GetValueTypeValues has run.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False is passed so that base constructors do not compute an offset from their own
            ' smaller expected count. Only the most derived level computes it, and
            ' SetLocationsOffset then carries it down the chain.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Example: [TimeoutDesired, Browser] with a stored count of 2 gives offset 0, so
                ' Browser is read at index 1 and TimeoutDesired at index 0.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Browser is read and written by position, not by name, so the name check in Validate is
        ''' the only thing that ties index offset + 1 to the Browser variable.
        ''' </summary>
        Protected Property Browser() As UiElement
            Get
                ' CType raises InvalidCastException if the stored value is not a UiElement;
                ' Nothing passes through as Nothing.
                Return CType(Me.GetVariableValue((1+ Me.locationsOffset)),UiElement)
            End Get
            Set
                ' The setter writes straight to the location and leaves TimeoutDesired alone;
                ' ValueType___Expr2Set reloads and writes that variable around it.
                Me.SetVariableValue((1+ Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Same forwarding helper as the base; InvokeExpression calls it on this class for ids 2
        ''' and 4.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each level keeps its own private locationsOffset that the other levels cannot see. The
        ''' override therefore stores its copy and then passes the value down. Without the MyBase
        ''' call, the base-level properties Browser and TimeoutDesired would read from offset 0
        ''' while WSSessionData used the real offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Id 2's tree is a read of Browser, the same lambda shape as ids 3 and 4.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As UiElement
            Return Me.Browser
        End Function
        
        ''' <summary>
        ''' Reloads value types first, so a read through the reference sees the current
        ''' TimeoutDesired, while Browser itself is read live from its location.
        ''' </summary>
        Public Function ValueType___Expr2Get() As UiElement
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As UiElement)
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As UiElement)
            ' TimeoutDesired is reloaded before Browser is set so that SetValueTypeValues does not
            ' write an old copy back. Example: the variable holds 30 and the field was last loaded
            ' as 20. Without this line, assigning only Browser would also reset the variable to
            ' 20.
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            ' Writes TimeoutDesired back at offset + 0 and then continues to the base level, after
            ' Browser has already been stored.
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr4GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr4Get() As UiElement
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As UiElement)
            Me.Browser = value
        End Sub
        
        ''' <summary>
        ''' Same reload, set and write-back order as ValueType___Expr2Set, for the same reason.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As UiElement)
            Me.GetValueTypeValues
            Me.__Expr4Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' TimeoutDesired is an Int32, so this field is a copy of the variable, not a link to
            ' it. It is reloaded from location 0 plus offset before each evaluation; without the
            ' reload it would keep the value from an earlier call. CType of a Nothing value gives
            ' 0.
            Me.TimeoutDesired = CType(Me.GetVariableValue((0+ Me.locationsOffset)),Int32)
            ' The base call continues the reload chain past this level.
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' This writes the cached TimeoutDesired back, so GetValueTypeValues must run first in
            ' the same call. Otherwise a stale field would overwrite the variable; on a fresh
            ' context that field is 0.
            Me.SetVariableValue((0+ Me.locationsOffset), Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Shared Validate with the same signature, so callers choose the
        ''' level by naming the class.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With counting on, fewer than two visible locations cannot hold both variables, so
            ' the scope is rejected before any index is read. With counting off there is no length
            ' check, so the caller's offset must already leave room for indices offset and offset
            ' + 1.
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With counting on, the offset places this level's variables at the end of the
                ' list, so outer locations may come before them. Example: five visible locations
                ' give offset 5 - 2 = 3, putting TimeoutDesired at index 3 and Browser at index 4.
                offset = (locationReferences.Count - 2)
            End If
            ' expectedLocationsCount is Shared and is written before the name checks, so it holds
            ' the value from the most recent Validate call on this class, whether that call passed
            ' or failed. Constructors that compute an offset read it. If no Validate has run yet,
            ' it is still 0, the offset equals the full count, and every property read lands past
            ' the variables.
            expectedLocationsCount = 2
            ' Positions are relative to the offset. Browser must sit one place after
            ' TimeoutDesired. With [TimeoutDesired, Browser] the offset is 2 - 2 = 0, so index 0
            ' must be named TimeoutDesired with type Int32 and index 1 must be Browser with type
            ' UiElement. A mismatch in either name or type rejects the scope.
            If ((locationReferences(offset+1).Name <> "Browser")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(UiElement))) Then
                ' Browser is checked first; a mismatch returns False without TimeoutDesired being
                ' looked at.
                Return false
            End If
            If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Int32))) Then
                Return false
            End If
            ' The base is called with counting off and with the offset already found, so every
            ' level checks against one shared base index instead of recomputing from its own
            ' expected count.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart used for every value read in the outer scope: the two log messages,
    ''' the Int32 and Double wait time, and Browser by value. It reloads TimeoutDesired before each
    ''' read but declares no SetValueTypeValues, so nothing it evaluates is written back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' A separate field from the read-write class's TimeoutDesired; only GetValueTypeValues in
        ''' this class fills it.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        ''' <summary>
        ''' Same offset rule as the read-write class, subtracting this class's own stored count of
        ''' 2.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' ReadOnly, so no expression built on this class can assign the browser handle; the
        ''' reference ids use TypedDataContext1 for that.
        ''' </summary>
        Protected ReadOnly Property Browser() As UiElement
            Get
                Return CType(Me.GetVariableValue((1+ Me.locationsOffset)),UiElement)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps the offset that TimeoutDesired and Browser use here and passes the same value to
        ''' the base.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Id 0's tree is a constant and reads no variable.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Object)) = Function() "Start navigating to search for invoice"
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Object
            Return "Start navigating to search for invoice"
        End Function
        
        ''' <summary>
        ''' Even for this constant, the wrapper first reads location offset + 0 and converts it to
        ''' Int32.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As Expression
            ' Id 1 returns the raw Int32 for the activity that takes the wait time as a whole
            ' number.
            Dim expressionTreeExpression As Expression(Of Func(Of Int32)) = Function() Me.TimeoutDesired
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Int32
            Return Me.TimeoutDesired
        End Function
        
        ''' <summary>
        ''' Reloads and then returns, so the result is the variable's value at call time: if the
        ''' workflow set TimeoutDesired to 30 just before, this returns 30.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Int32
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of UiElement)) = Function() Me.Browser
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As UiElement
            Return Me.Browser
        End Function
        
        ''' <summary>
        ''' Browser is read live from its location; the reload only refreshes TimeoutDesired.
        ''' </summary>
        Public Function ValueType___Expr3Get() As UiElement
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr5GetTree() As Expression
            ' Converts the whole-number wait time to the Double that the step passes as seconds;
            ' for example, 30 becomes 30.0. Every Int32 value fits exactly in a Double, so this
            ' cannot overflow or lose digits.
            Dim expressionTreeExpression As Expression(Of Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        ''' <summary>
        ''' Reloads first, so if the variable changes from 30 to 60 between calls, the second call
        ''' gives 60.0, not 30.0.
        ''' </summary>
        Public Function ValueType___Expr5Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        ''' <summary>
        ''' The end message mirrors id 0 and uses the same outer-scope class.
        ''' </summary>
        Friend Function __Expr12GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Object)) = Function() "End navigating to search for invoice"
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As Object
            Return "End navigating to search for invoice"
        End Function
        
        Public Function ValueType___Expr12Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        ''' <summary>
        ''' Same reload as in TypedDataContext1, but into this class's own field at offset + 0; the
        ''' base call continues down the read-only chain.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue((0+ Me.locationsOffset)),Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks the same names, types and count as TypedDataContext1.Validate. The two have to
        ''' stay identical for ids 2 and 3 to accept the same scopes.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 2)) Then
                Return false
            End If
            If validateLocationCount Then
                ' Example: [A, TimeoutDesired, Browser], with A an outer variable, gives 3 - 2 =
                ' 1. Index 2 is then checked for Browser and index 1 for TimeoutDesired, and the
                ' scope passes.
                offset = (locationReferences.Count - 2)
            End If
            expectedLocationsCount = 2
            If ((locationReferences(offset+1).Name <> "Browser")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(UiElement))) Then
                Return false
            End If
            If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Int32))) Then
                Return false
            End If
            ' The base adds no name checks, so the result here is decided by the two checks above.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write context for the inner scope. It adds WSSessionData at offset + 2 on top of the
    ''' two outer variables it inherits.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext2
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext1
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With [TimeoutDesired, Browser, WSSessionData] and a stored count of 3, the
                ' offset is 0.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Sits two places after TimeoutDesired, the same index that Validate checks.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                ' WSSessionData is held as Object and returned without a cast.
                Return Me.GetVariableValue((2+ Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((2+ Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the inner offset and passes the same value down, so TimeoutDesired and Browser at
        ''' the lower level line up with WSSessionData here.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Checks WSSessionData at offset + 2, then hands the same offset, with counting off, to
        ''' the two-variable check for indices offset and offset + 1.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            ' WSSessionData must be declared exactly as Object; a variable with this name but any
            ' other type fails the check.
            If ((locationReferences(offset+2).Name <> "WSSessionData")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(Object))) Then
                Return false
            End If
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only inner-scope context that serves ids 6 to 11. It inherits TimeoutDesired, Browser
    ''' and the reload from TypedDataContext1_ForReadOnly and adds a read-only WSSessionData.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Navigate_to_search_for_invoice_Expressions_TypedDataContext2_ForReadOnly
        Inherits Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' The subtracted count is this class's own, 3, so four locations give offset 1
                ' here and at every lower level.
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' There is no setter, so expressions on this class can read WSSessionData but not change
        ''' it.
        ''' </summary>
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((2+ Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Needed so that the inherited TimeoutDesired reload and Browser read use the inner-scope
        ''' offset, not 0.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Ids 6 to 8 share this same conversion, but each has its own tree method, so each id
        ''' returns a tree of its own.
        ''' </summary>
        Friend Function __Expr6GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr6Get() As Double
            ' This class does not override GetValueTypeValues, so calling the base directly
            ' performs the same TimeoutDesired reload that calling it on Me would.
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr7GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr7Get() As Double
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        Friend Function __Expr8GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Double)) = Function() System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As Double
            Return System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr8Get() As Double
            MyBase.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr9GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Object)) = Function() "Navigated successfully to search for invoices"
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As Object
            Return "Navigated successfully to search for invoices"
        End Function
        
        ''' <summary>
        ''' A constant message, but the TimeoutDesired reload still runs before it.
        ''' </summary>
        Public Function ValueType___Expr9Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of Object)) = Function() "Could not navigate to search for invoices"
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As Object
            Return "Could not navigate to search for invoices"
        End Function
        
        Public Function ValueType___Expr10Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr11GetTree() As Expression
            Dim expressionTreeExpression As Expression(Of Func(Of System.Exception)) = Function() New System.Exception("Could not navigate to Search for invoices")
            Return Me.RewriteExpressionTree(expressionTreeExpression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As System.Exception
            ' A new exception is created on every evaluation. Its message is a separate literal
            ' from the log text of id 10, so editing one leaves the other unchanged.
            Return New System.Exception("Could not navigate to Search for invoices")
        End Function
        
        Public Function ValueType___Expr11Get() As System.Exception
            MyBase.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        ''' <summary>
        ''' With counting on, at least three locations are required. With exactly [TimeoutDesired,
        ''' Browser] it returns False before any index is read, which keeps ids 6 to 11 out of the
        ''' two-variable scope.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount  _
                        AndAlso (locationReferences.Count < 3)) Then
                Return false
            End If
            If validateLocationCount Then
                ' Example: four locations give 4 - 3 = 1, so WSSessionData is checked at index 3,
                ' Browser at 2 and TimeoutDesired at 1.
                offset = (locationReferences.Count - 3)
            End If
            expectedLocationsCount = 3
            If ((locationReferences(offset+2).Name <> "WSSessionData")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' Delegates to the read-only two-variable check, so the read-only chain never consults
            ' the read-write classes.
            Return Navigate_to_search_for_invoice_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
