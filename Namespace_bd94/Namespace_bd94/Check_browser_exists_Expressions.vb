' Evaluates the VB expressions of a workflow that checks whether a browser already exists, running
' each one as a direct method call. The workflow runtime first calls CanExecuteExpression, which
' maps an expression's text, result type and reference kind to an id from 0 to 7. It does so only
' after checking that the visible variables follow the layout URL, ShouldMaximize, Browser, plus
' WSSessionData for two ids. InvokeExpression then sends that id to a nested data-context class
' whose members read or write those variables through the location list, counting positions from
' the list's end. GetExpressionTreeForExpression returns the same expressions as LINQ trees.
Option Strict On
Option Explicit On
Option Infer Off
Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Diagnostics
Imports System.Linq
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Windows.Markup
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports UiPath.UiAutomation.Activities
Imports UiPath.UiAutomation.Activities.ActivitiesExpressionHelper

Namespace Namespace_bd94
    ''' <summary>
    ''' Root object the workflow runtime asks for expression ids, values, locations and trees. It
    ''' holds the root activity and a data-context activity set that is fetched on first use. It
    ''' creates nested data-context objects only when an expression needs one.
    ''' </summary>
    Public Class Check_browser_exists_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
        
        ''' <summary>
        ''' Activity whose expressions this object serves. It is set once in the constructor, which
        ''' rejects Nothing, and is passed to every cache lookup and location request.
        ''' </summary>
        Private rootActivity As Activity
        
        ''' <summary>
        ''' Filled on the first InvokeExpression call with activities taken from the root, then
        ''' reused by every later call on this instance. It stays Nothing until that first call.
        ''' </summary>
        Private dataContextActivities As Object
        
        ''' <summary>
        ''' Always True in this class. It is passed unchanged to the data-context activity lookup
        ''' and to every cache lookup, and nothing here changes it.
        ''' </summary>
        Private forImplementation As Boolean = true
        
        ''' <summary>
        ''' Stores the root activity. Throwing here on Nothing means every later method can use
        ''' rootActivity without its own null check.
        ''' </summary>
        Public Sub New(ByVal rootActivity As Activity)
            If (rootActivity Is Nothing) Then
                Throw (New ArgumentNullException("rootActivity"))
            End If
            Me.rootActivity = rootActivity
        End Sub
        
        ''' <summary>
        ''' Tells the runtime the expression text matched in CanExecuteExpression is VB. The text
        ''' comparisons there are against VB source, so a string literal is compared with its quote
        ''' marks included.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            Return "VB"
        End Function
        
        ''' <summary>
        ''' Evaluates an id from CanExecuteExpression against a running activity context. Each
        ''' branch fetches a three-slot cache of data contexts, fills its own slot on first use and
        ''' calls one getter. Slot 0 holds the read-only three-variable context for ids 0, 1, 2, 6
        ''' and 7; slot 1 holds the writable context for id 3; slot 2 holds the read-only
        ''' four-variable context for ids 4 and 5.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' The data-context activities depend only on the root and forImplementation. They are
            ' looked up once here and kept in the field for all ids.
            If (dataContextActivities Is Nothing) Then
                dataContextActivities = Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If
            If (expressionId = 0) Then
                ' The count 3 matches the three slot indexes used in this method (0, 1 and 2).
                ' Every branch passes the same count, so all ids index the same kind of array.
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                ' A new context is built only when the slot is empty. Passing True makes it
                ' compute its location offset from locations.Count, so a list of 5 references
                ' gives offset 5 - 3 = 2 and URL is read at index 2.
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                ' ValueType___ getters first reload ShouldMaximize from its location, then return
                ' their value. For id 0 that value is just a fixed string.
                Return CType(compiledDataContexts(0),Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get
            End If
            ' Id 1 yields True when the Browser variable holds Nothing, using the same cached slot
            ' 0 context as id 0.
            If (expressionId = 1) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(0),Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get
            End If
            If (expressionId = 2) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(0),Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr2Get
            End If
            ' Id 3 is the only reference expression. It returns a location wrapping Browser's
            ' getter and setter, so an activity can assign a new UiElement into the variable.
            If (expressionId = 3) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                ' Uses slot 1 because id 3 needs the writable class; the read-only class in slot 0
                ' has no setter for Browser.
                If (compiledDataContexts(1) Is Nothing) Then
                    compiledDataContexts(1) = New Check_browser_exists_Expressions_TypedDataContext1(locations, activityContext, true)
                End If
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1 = CType(compiledDataContexts(1),Check_browser_exists_Expressions_TypedDataContext1)
                ' The setter delegate is ValueType___Expr3Set, which also writes ShouldMaximize
                ' back after assigning Browser. The expression id, root activity and context go to
                ' the base GetLocation together with both delegates.
                Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr3Get, AddressOf compiledDataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
            End If
            If (expressionId = 4) Then
                ' Ids 4 and 5 need the four-variable layout with WSSessionData last. They use slot
                ' 2, whose context computes its offset as locations.Count - 4.
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(2) Is Nothing) Then
                    compiledDataContexts(2) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(2),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get
            End If
            If (expressionId = 5) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(2) Is Nothing) Then
                    compiledDataContexts(2) = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(2),Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr5Get
            End If
            ' Ids 6 and 7 share slot 0 with ids 0 to 2, so a context built for any of those ids is
            ' reused here.
            If (expressionId = 6) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(0),Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr6Get
            End If
            If (expressionId = 7) Then
                Dim compiledDataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContexts(0),Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr7Get
            End If
            ' Ids outside 0 to 7 fall through to Nothing rather than throwing, so callers must use
            ' ids that came from CanExecuteExpression.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Overload for locations that are already resolved and no activity context. It builds a
        ''' fresh data context on every call with no cache, computing the offset from this list's
        ''' count. The mapping from id to context class is the same as in the other overload.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            If (expressionId = 0) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr0Get
            End If
            If (expressionId = 1) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr1Get
            End If
            If (expressionId = 2) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr2Get
            End If
            ' For id 3 the result is a location built only from Browser's getter and setter. No
            ' expression id or activity context is passed.
            If (expressionId = 3) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1 = New Check_browser_exists_Expressions_TypedDataContext1(locations, true)
                Return compiledDataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf compiledDataContext.ValueType___Expr3Get, AddressOf compiledDataContext.ValueType___Expr3Set)
            End If
            If (expressionId = 4) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr4Get
            End If
            If (expressionId = 5) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr5Get
            End If
            If (expressionId = 6) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr6Get
            End If
            If (expressionId = 7) Then
                Dim compiledDataContext As Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly = New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locations, true)
                Return compiledDataContext.ValueType___Expr7Get
            End If
            ' Ids outside 0 to 7 give Nothing here too.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Maps an expression request to an id. A branch matches only when the reference flag, the
        ''' exact result Type, the exact source text and the layout check on the visible locations
        ''' all agree. The first match sets expressionId and returns True. For example, Browser
        ''' requested as a reference of type UiElement gives id 3, while Browser is Nothing
        ''' requested as a Boolean value gives id 1.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' String literals are matched with their surrounding quotes because expressionText is
            ' VB source. Their result type must be Object, since the check uses Is on Type, so a
            ' request for String would not match.
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """Start check if the browser already exists""")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 0
                Return true
            End If
            ' Validate requires the last three location references to be URL (String),
            ' ShouldMaximize (Boolean) and Browser (UiElement), in that order. Otherwise this
            ' branch is skipped even when the text matches.
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Boolean)) _
                        AndAlso ((expressionText = "Browser is Nothing")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 1
                Return true
            End If
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """Create browser""")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 2
                Return true
            End If
            ' The only branch that requires isReference True. A value request for the text Browser
            ' matches no branch and fails.
            If ((isReference  _
                        AndAlso ((type Is GetType(UiPath.Core.UiElement)) _
                        AndAlso ((expressionText = "Browser")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1.Validate(locations, true, 0))))) Then
                expressionId = 3
                Return true
            End If
            ' Ids 4 and 5 validate against the four-variable layout. WSSessionData must be the
            ' last visible reference, and the three before it must be URL, ShouldMaximize and
            ' Browser.
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Boolean)) _
                        AndAlso ((expressionText = "ShouldMaximize")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 4
                Return true
            End If
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """Do not maximize browser""")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 5
                Return true
            End If
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """Browser already exists""")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 6
                Return true
            End If
            If ((isReference  _
                        = false)  _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """End check if the browser already exists""")  _
                        AndAlso Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 7
                Return true
            End If
            ' With no match, expressionId is set to -1 and False tells the runtime that this text
            ' is not handled here.
            expressionId = -1
            Return false
        End Function
        
        ''' <summary>
        ''' Returns a new empty list for every id, including ids outside 0 to 7.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of System.String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            Return New List(Of String)()
        End Function
        
        ''' <summary>
        ''' Builds a LINQ expression tree for an id, using contexts made from location references
        ''' alone. That constructor sets no offset, so it stays 0 and the trees point at members of
        ''' that instance. Ids outside 0 to 7 give Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            If (expressionId = 0) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr0GetTree
            End If
            If (expressionId = 1) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree
            End If
            If (expressionId = 2) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr2GetTree
            End If
            ' Id 3's tree reads Browser on the writable context, the same class used when id 3 is
            ' invoked.
            If (expressionId = 3) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1(locationReferences).__Expr3GetTree
            End If
            If (expressionId = 4) Then
                Return New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree
            End If
            If (expressionId = 5) Then
                Return New Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree
            End If
            If (expressionId = 6) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr6GetTree
            End If
            If (expressionId = 7) Then
                Return New Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr7GetTree
            End If
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Base context with no variables of its own. It stores the offset shared down the class
        ''' chain and a per-class expected location count, and it forwards the two lookups used by
        ''' InvokeExpression to CompiledDataContext.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext0
            Inherits CompiledDataContext
            
            ''' <summary>
            ''' Offset from the start of the location list to the first variable; it is changed only
            ''' through SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            
            ''' <summary>
            ''' Shared by all instances of this class and written only by Validate, which sets it to
            ''' 0. Constructors that compute an offset read it, so it holds that value only after
            ''' Validate has run.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            
            ''' <summary>
            ''' With computelocationsOffset True, the offset becomes locations.Count minus the
            ''' expected count. Derived classes pass False so that only the most derived class
            ''' computes it.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            ''' <summary>
            ''' Constructor used for building trees: no offset is set, so locationsOffset keeps its
            ''' default of 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Shared wrapper over CompiledDataContext.GetDataContextActivities. InvokeExpression
            ''' stores its result once and passes it to every cache lookup.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function
            
            ''' <summary>
            ''' Forwards all arguments unchanged. InvokeExpression passes 3 as
            ''' compiledDataContextCount and indexes slots 0 to 2 of the returned array.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            ''' <summary>
            ''' Overridable so derived classes can record the same offset at their own level; this
            ''' level only stores the value.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub
            
            ''' <summary>
            ''' Accepts any list, because a Count is never below 0, and records an expected count of
            ''' 0. The offset argument is not read.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return false
                End If
                Check_browser_exists_Expressions_TypedDataContext0.expectedLocationsCount = 0
                Return true
            End Function
        End Class
        
        ''' <summary>
        ''' Read-only twin of the base context above, with the same members and rules; the read-only
        ''' class chain derives from it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext
            
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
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
            ''' Same as the other base Validate: any list passes and the expected count becomes 0.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return false
                End If
                Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
                Return true
            End Function
        End Class
        
        ''' <summary>
        ''' Writable context for URL, ShouldMaximize and Browser at positions 0, 1 and 2 after
        ''' locationsOffset. URL and Browser are read and written through properties on each access.
        ''' The Boolean ShouldMaximize is copied into a field by GetValueTypeValues and copied back
        ''' by SetValueTypeValues.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext1
            Inherits Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext0
            
            ''' <summary>
            ''' Private to this level, so each class in the chain holds its own copy;
            ''' SetLocationsOffset keeps all the copies equal.
            ''' </summary>
            Private locationsOffset As Integer
            
            ''' <summary>
            ''' Set to 3 by Validate. The constructors compute the offset as locations.Count minus
            ''' this value, so Validate for this class must have run before the offset comes out
            ''' right.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            
            ''' <summary>
            ''' Copy of the ShouldMaximize variable at location 1 + offset. It is current only after
            ''' GetValueTypeValues and is written back only by SetValueTypeValues.
            ''' </summary>
            Protected ShouldMaximize As Boolean
            
            ''' <summary>
            ''' The base gets False so only this class computes the offset, using its count of 3,
            ''' and pushes it down through SetLocationsOffset. For example, 4 locations give offset
            ''' 1.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Positions are relative to the offset: with offset 2, URL is location 2,
            ''' ShouldMaximize is 3 and Browser is 4. CStr converts the stored value to a String.
            ''' </summary>
            Protected Property URL() As String
                Get
                    Return CStr(Me.GetVariableValue((0 + Me.locationsOffset)))
                End Get
                Set
                    Me.SetVariableValue((0 + Me.locationsOffset), value)
                End Set
            End Property
            
            ''' <summary>
            ''' Read and written directly through the location at 2 + offset on every access, so no
            ''' local copy can fall out of date.
            ''' </summary>
            Protected Property Browser() As UiPath.Core.UiElement
                Get
                    Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),UiPath.Core.UiElement)
                End Get
                Set
                    Me.SetVariableValue((2 + Me.locationsOffset), value)
                End Set
            End Property
            
            ''' <summary>
            ''' Shadows the base helper with the same body, so calling it through this class or
            ''' through the base gives the same lookup.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            ''' <summary>
            ''' Records the offset at this level, then forwards it so the base level indexes with
            ''' the same value. A class that skipped the forward would read its base variables at
            ''' offset 0.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub
            
            ''' <summary>
            ''' Builds a lambda with no parameters that reads the non-public Browser property of
            ''' this instance. The property is found by reflection through its getter name
            ''' get_Browser with no arguments, and the lambda is handed to the base class's
            ''' RewriteExpressionTree.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of UiPath.Core.UiElement)) = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Check_browser_exists_Expressions_TypedDataContext1)), GetType(Check_browser_exists_Expressions_TypedDataContext1).GetMethod("get_Browser", (BindingFlags.NonPublic _
                                Or (BindingFlags.Instance Or BindingFlags.InvokeMethod)), Nothing, New Type(-1) {}, Nothing)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr3Get() As UiPath.Core.UiElement
                Return Me.Browser
            End Function
            
            ''' <summary>
            ''' Loads the value-type copies before reading, so this entry point behaves like every
            ''' other ValueType getter.
            ''' </summary>
            Public Function ValueType___Expr3Get() As UiPath.Core.UiElement
                Me.GetValueTypeValues
                Return Me.__Expr3Get
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Sub __Expr3Set(ByVal value As UiPath.Core.UiElement)
                Me.Browser = value
            End Sub
            
            ''' <summary>
            ''' The order matters: loading ShouldMaximize first and saving it after the assignment
            ''' writes back the value just read, so the Boolean location is left as it was. Without
            ''' the load, the save would write whatever the field last held, or False.
            ''' </summary>
            Public Sub ValueType___Expr3Set(ByVal value As UiPath.Core.UiElement)
                Me.GetValueTypeValues
                Me.__Expr3Set(value)
                Me.SetValueTypeValues
            End Sub
            
            ''' <summary>
            ''' Copies the Boolean at location 1 + offset into the field, then lets the base class
            ''' load its own values. CBool converts the stored object.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                Me.ShouldMaximize = CBool(Me.GetVariableValue((1 + Me.locationsOffset)))
                MyBase.GetValueTypeValues
            End Sub
            
            ''' <summary>
            ''' Writes the field back to location 1 + offset, then lets the base class save its own
            ''' values.
            ''' </summary>
            Protected Overrides Sub SetValueTypeValues()
                Me.SetVariableValue((1 + Me.locationsOffset), Me.ShouldMaximize)
                MyBase.SetValueTypeValues
            End Sub
            
            ''' <summary>
            ''' Checks the three-variable layout. With validateLocationCount True it needs at least
            ''' 3 references and uses the last three: for 5 references the offset is 2, so index 2
            ''' must be URL (String), index 3 ShouldMaximize (Boolean) and index 4 Browser
            ''' (UiElement). Types must match exactly. It also records 3 as the expected count for
            ''' the constructors.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                    Return false
                End If
                ' When a derived class calls with validateLocationCount False, the caller's offset
                ' is used as given, so the derived layout decides where these three variables sit.
                If validateLocationCount Then
                    offset = (locationReferences.Count - 3)
                End If
                Check_browser_exists_Expressions_TypedDataContext1.expectedLocationsCount = 3
                If ((locationReferences(offset + 0).Name <> "URL")  _
                            OrElse (locationReferences(offset + 0).Type IsNot GetType(String))) Then
                    Return false
                End If
                If ((locationReferences(offset + 2).Name <> "Browser")  _
                            OrElse (locationReferences(offset + 2).Type IsNot GetType(UiPath.Core.UiElement))) Then
                    Return false
                End If
                If ((locationReferences(offset + 1).Name <> "ShouldMaximize")  _
                            OrElse (locationReferences(offset + 1).Type IsNot GetType(Boolean))) Then
                    Return false
                End If
                ' Passes False so the base uses this offset rather than working one out from the
                ' count.
                Return Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
            End Function
        End Class
        
        ''' <summary>
        ''' Read-only counterpart used for every value expression except ids 4 and 5. It follows the
        ''' same layout and offset rules, but URL and Browser have no setters and nothing is ever
        ''' written back.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly
            Inherits Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly
            
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            ''' <summary>
            ''' Loaded by GetValueTypeValues before each ValueType getter runs. The id 4 tree and
            ''' getter in the derived class read it.
            ''' </summary>
            Protected ShouldMaximize As Boolean
            
            ''' <summary>
            ''' As in the writable class, the base gets False and only the most derived constructor
            ''' computes the offset.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Location 0 + offset; the matching Validate requires this reference to be named URL
            ''' and typed String.
            ''' </summary>
            Protected ReadOnly Property URL() As String
                Get
                    Return CStr(Me.GetVariableValue((0 + Me.locationsOffset)))
                End Get
            End Property
            
            Protected ReadOnly Property Browser() As UiPath.Core.UiElement
                Get
                    Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),UiPath.Core.UiElement)
                End Get
            End Property
            
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            ''' <summary>
            ''' Keeps this level's offset equal to the one the derived class computed.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub
            
            ''' <summary>
            ''' Tree for id 0: a constant string converted to Object, matching the Object result
            ''' type that CanExecuteExpression requires.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Start check if the browser already exists", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr0Get() As Object
                Return "Start check if the browser already exists"
            End Function
            
            Public Function ValueType___Expr0Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr0Get
            End Function
            
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                ' Compares Browser, boxed to Object, with a null constant using reference equality
                ' and no custom operator. This is the tree form of Browser Is Nothing.
                Dim lambdaExpression As Expression(Of System.Func(Of Boolean)) = Expression.Lambda(Of System.Func(Of Boolean))(Expression.Equal(Expression.Convert(Expression.[Property](Expression.Constant(Me, GetType(Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly)), GetType(Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser", (BindingFlags.NonPublic _
                                Or (BindingFlags.Instance Or BindingFlags.InvokeMethod)), Nothing, New Type(-1) {}, Nothing)), GetType(Object)), Expression.Constant(Nothing, GetType(Object)), false, CType(Nothing,System.Reflection.MethodInfo)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            ''' <summary>
            ''' True when the location at 2 + offset holds Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr1Get() As Boolean
                Return (Me.Browser Is Nothing)
            End Function
            
            ''' <summary>
            ''' This getter only needs Browser, yet it reloads ShouldMaximize first. The location at
            ''' 1 + offset must therefore be readable for any id served by this class.
            ''' </summary>
            Public Function ValueType___Expr1Get() As Boolean
                Me.GetValueTypeValues
                Return Me.__Expr1Get
            End Function
            
            ''' <summary>
            ''' Tree for id 2, again a constant string converted to Object.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Create browser", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr2Get() As Object
                Return "Create browser"
            End Function
            
            Public Function ValueType___Expr2Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr2Get
            End Function
            
            ''' <summary>
            ''' Ids 6 and 7 follow the same constant-string pattern as ids 0 and 2, in both their
            ''' trees and their getters.
            ''' </summary>
            Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Browser already exists", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr6Get() As Object
                Return "Browser already exists"
            End Function
            
            Public Function ValueType___Expr6Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr6Get
            End Function
            
            Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("End check if the browser already exists", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr7Get() As Object
                Return "End check if the browser already exists"
            End Function
            
            Public Function ValueType___Expr7Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr7Get
            End Function
            
            ''' <summary>
            ''' Only loads the value: this read-only chain never writes value types back.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                Me.ShouldMaximize = CBool(Me.GetVariableValue((1 + Me.locationsOffset)))
                MyBase.GetValueTypeValues
            End Sub
            
            ''' <summary>
            ''' Same three-variable check as the writable class; it records 3 in this class's own
            ''' shared count.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset = (locationReferences.Count - 3)
                End If
                Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3
                If ((locationReferences(offset + 0).Name <> "URL")  _
                            OrElse (locationReferences(offset + 0).Type IsNot GetType(String))) Then
                    Return false
                End If
                If ((locationReferences(offset + 2).Name <> "Browser")  _
                            OrElse (locationReferences(offset + 2).Type IsNot GetType(UiPath.Core.UiElement))) Then
                    Return false
                End If
                If ((locationReferences(offset + 1).Name <> "ShouldMaximize")  _
                            OrElse (locationReferences(offset + 1).Type IsNot GetType(Boolean))) Then
                    Return false
                End If
                ' Ends in the base check, which accepts any list.
                Return Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
            End Function
        End Class
        
        ''' <summary>
        ''' Writable four-variable context that adds WSSessionData at location 3 + offset to the
        ''' three variables of its base.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext2
            Inherits Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext1
            
            ''' <summary>
            ''' This level's copy of the offset, kept equal to the base levels' copies by
            ''' SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            ''' <summary>
            ''' Computes the offset as locations.Count minus 4 and pushes it down, so all four
            ''' variables come from the last four locations.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Read and written directly through the location; it is typed Object, so no conversion
            ''' is applied.
            ''' </summary>
            Protected Property WSSessionData() As Object
                Get
                    Return Me.GetVariableValue((3 + Me.locationsOffset))
                End Get
                Set
                    Me.SetVariableValue((3 + Me.locationsOffset), value)
                End Set
            End Property
            
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            ''' <summary>
            ''' Forwards the offset so URL, ShouldMaximize and Browser index from the same starting
            ''' point as WSSessionData.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub
            
            ''' <summary>
            ''' Needs at least 4 references, with WSSessionData (exactly Object) last, then checks
            ''' the three before it through the base Validate using the same offset. For 4
            ''' references the offset is 0, so indexes 0, 1, 2 and 3 must be URL, ShouldMaximize,
            ''' Browser and WSSessionData.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                Check_browser_exists_Expressions_TypedDataContext2.expectedLocationsCount = 4
                If ((locationReferences(offset + 3).Name <> "WSSessionData")  _
                            OrElse (locationReferences(offset + 3).Type IsNot GetType(Object))) Then
                    Return false
                End If
                ' With False, the base Validate keeps this offset instead of computing Count - 3,
                ' which would shift its checks one place to the right.
                Return Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
            End Function
        End Class
        
        ''' <summary>
        ''' Read-only four-variable context that InvokeExpression uses only for ids 4 and 5.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Class Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly
            Inherits Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly
            
            Private locationsOffset As Integer
            
            Private Shared expectedLocationsCount As Integer
            
            Public Sub New(ByVal locations As IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locations As IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computeLocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
                End If
            End Sub
            
            Public Sub New(ByVal locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub
            
            ''' <summary>
            ''' Location 3 + offset, returned as stored.
            ''' </summary>
            Protected ReadOnly Property WSSessionData() As Object
                Get
                    Return Me.GetVariableValue((3 + Me.locationsOffset))
                End Get
            End Property
            
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub
            
            ''' <summary>
            ''' Tree for id 4 reads the ShouldMaximize field directly. The field is looked up on the
            ''' class that declares it, the three-variable read-only base.
            ''' </summary>
            Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Boolean)) = Expression.Lambda(Of System.Func(Of Boolean))(Expression.Field(Expression.Constant(Me, GetType(Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly)), GetType(Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly).GetField("ShouldMaximize", (BindingFlags.NonPublic Or BindingFlags.Instance))), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr4Get() As Boolean
                Return Me.ShouldMaximize
            End Function
            
            ''' <summary>
            ''' Calls the inherited loader so the field holds the current variable before it is
            ''' returned. This class has no loader of its own, so MyBase reaches the same code that
            ''' Me would.
            ''' </summary>
            Public Function ValueType___Expr4Get() As Boolean
                MyBase.GetValueTypeValues
                Return Me.__Expr4Get
            End Function
            
            ''' <summary>
            ''' Tree for id 5: a constant string converted to Object.
            ''' </summary>
            Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
                Dim lambdaExpression As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Do not maximize browser", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(lambdaExpression)
            End Function
            
            <System.Diagnostics.DebuggerHiddenAttribute()>  _
            Public Function __Expr5Get() As Object
                Return "Do not maximize browser"
            End Function
            
            ''' <summary>
            ''' Id 5 returns a fixed string but still loads ShouldMaximize first, like every
            ''' ValueType getter.
            ''' </summary>
            Public Function ValueType___Expr5Get() As Object
                MyBase.GetValueTypeValues
                Return Me.__Expr5Get
            End Function
            
            ''' <summary>
            ''' Same four-variable check as the writable class. It records 4 in this class's shared
            ''' count, so its constructors compute Count - 4.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                Check_browser_exists_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4
                If ((locationReferences(offset + 3).Name <> "WSSessionData")  _
                            OrElse (locationReferences(offset + 3).Type IsNot GetType(Object))) Then
                    Return false
                End If
                ' Hands the same offset to the three-variable read-only check.
                Return Namespace_bd94.Check_browser_exists_Expressions.Check_browser_exists_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
            End Function
        End Class
        
    End Class
    
End Namespace
