Imports System.Activities.Expressions
Imports System.Activities
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.CodeDom.Compiler
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Linq.Expressions
Imports System.Reflection
Imports System.Runtime
Imports System.Runtime.CompilerServices
Imports System.Xaml
Imports UiPath.Core
Imports UiPath.Core.Activities
Namespace Namespace_bd5b
    ''' <summary>
    ''' Holds only the root activity and a lazily filled lookup object, and dispatches every request
    ''' by the integer expression id. Any expression added to the workflow needs matching branches
    ''' in CanExecuteExpression, both InvokeExpression overloads and GetExpressionTreeForExpression,
    ''' all using the same id.
    ''' </summary>
    Public Class Download_all_invoices_Expressions
        Implements ICompiledExpressionRoot

        ''' <summary>
        ''' Passed to every cache lookup and every context-aware GetLocation call, so all cached
        ''' data contexts are tied to this one root.
        ''' </summary>
        Private rootActivity As Activity
        ''' <summary>
        ''' Stays Nothing until the first context-aware InvokeExpression call, then is reused for
        ''' every later call. It is typed Object because this class only hands it back to the cache
        ''' helper and never inspects it.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' Nothing assigns it after initialization, so every activity lookup and cache lookup below
        ''' is made with True.
        ''' </summary>
        Private forImplementation As Boolean = True

        Public Sub New(ByVal rootActivity As Activity)
            ' Rejects a null root up front, because every later lookup passes rootActivity along
            ' and could not work without it.
            If rootActivity Is Nothing Then
                Throw New ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
            ' Tells the workflow runtime that the expression texts matched in CanExecuteExpression
            ' are VB syntax.
            Return "VB"
        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
            ' The lookup is computed once per root instance and then reused for all ids and all
            ' activity contexts.
            If (Me.dataContextActivities Is Nothing) Then
                Me.dataContextActivities = Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If
            ' Value ids (0, 1, 3, 5, 6, 8) return the evaluated result. Reference ids (2, 4, 7)
            ' return a Location that the activity can read and write.
            If (expressionId = 0) Then
                ' The final 4 is the number of cache slots. Slot 0 holds the
                ' TypedDataContext1_ForReadOnly, slot 1 the TypedDataContext1, slot 2 the
                ' TypedDataContext2_ForReadOnly and slot 3 the TypedDataContext2, so each kind is
                ' built once per cache and shared by every id that uses it.
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(0) Is Nothing Then
                    ' Created with offset computation on. This works only because
                    ' CanExecuteExpression already ran Validate, which stored the expected count
                    ' of 3 that the constructor subtracts.
                    dataContextCache(0) = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = CType(dataContextCache(0), Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)
                ' The body is a string constant returned as Object, yet GetValueTypeValues still
                ' runs first and reads TimeoutDesired from its location.
                Return dataContext.ValueType___Expr0Get
            ElseIf (expressionId = 1) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(0) Is Nothing Then
                    dataContextCache(0) = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = CType(dataContextCache(0), Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)
                ' Returns the Integer copy of TimeoutDesired boxed as Object, after
                ' GetValueTypeValues has refreshed it from the location.
                Return dataContext.ValueType___Expr1Get
            ElseIf (expressionId = 2) Then
                ' The writable TypedDataContext1 lives in slot 1, separate from the read-only
                ' instance in slot 0, even though both see the same three variables.
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(1) Is Nothing Then
                    dataContextCache(1) = New Download_all_invoices_Expressions_TypedDataContext1(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1 = CType(dataContextCache(1), Download_all_invoices_Expressions_TypedDataContext1)
                ' The getter and setter delegates are bound to this cached instance. Every later
                ' read or write through the returned Location therefore uses the offset computed
                ' when the instance was built.
                Return dataContext.GetLocation(Of UiElement)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            ElseIf (expressionId = 3) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(0) Is Nothing Then
                    dataContextCache(0) = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = CType(dataContextCache(0), Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)
                Return dataContext.ValueType___Expr3Get
            ElseIf (expressionId = 4) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(1) Is Nothing Then
                    dataContextCache(1) = New Download_all_invoices_Expressions_TypedDataContext1(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1 = CType(dataContextCache(1), Download_all_invoices_Expressions_TypedDataContext1)
                ' Same lookup and Location shape as id 2. It only differs in which getter and
                ' setter pair is bound.
                Return dataContext.GetLocation(Of UiElement)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
            ElseIf (expressionId = 5) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(0) Is Nothing Then
                    dataContextCache(0) = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = CType(dataContextCache(0), Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)
                Return dataContext.ValueType___Expr5Get
            ElseIf (expressionId = 6) Then
                ' Id 6 has the same text as id 5, but it is matched only in the four-variable
                ' scope that includes WSSessionData. It therefore uses the
                ' TypedDataContext2_ForReadOnly in slot 2, whose offset is computed against 4
                ' rather than 3.
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(2) Is Nothing Then
                    dataContextCache(2) = New Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly = CType(dataContextCache(2), Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly)
                Return dataContext.ValueType___Expr6Get
            ElseIf (expressionId = 7) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(3) Is Nothing Then
                    ' Slot 3 holds the only writable context that knows about WSSessionData. Only
                    ' id 7 uses it, to assign ExtractedInvoices.
                    dataContextCache(3) = New Download_all_invoices_Expressions_TypedDataContext2(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext2 = CType(dataContextCache(3), Download_all_invoices_Expressions_TypedDataContext2)
                ' Returns a Location(Of DataTable). Writes go through ValueType___Expr7Set, which
                ' also writes TimeoutDesired back after assigning ExtractedInvoices.
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            ElseIf (expressionId = 8) Then
                Dim dataContextCache As CompiledDataContext() = Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)
                If dataContextCache(0) Is Nothing Then
                    dataContextCache(0) = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = CType(dataContextCache(0), Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)
                Return dataContext.ValueType___Expr8Get
            Else
                ' An id outside 0 to 8 yields Nothing instead of an exception, so a stale id
                ' produces a null result, not a failure here.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Overload for already-resolved Location objects. It skips the activity cache and builds a
        ''' fresh context on every call, so nothing is shared between calls. The offset still comes
        ''' from the list length minus the count Validate stored.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
            If (expressionId = 0) Then
                ' A new instance per call means GetValueTypeValues always reads the current
                ' location values and never reuses an earlier copy of TimeoutDesired.
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr0Get
            ElseIf (expressionId = 1) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr1Get
            ElseIf (expressionId = 2) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1 = New Download_all_invoices_Expressions_TypedDataContext1(locations, True)
                ' This GetLocation overload takes only the two delegates, with no expression id or
                ' root activity, because there is no cache entry to tie the Location to.
                Return dataContext.GetLocation(Of UiElement)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
            ElseIf (expressionId = 3) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr3Get
            ElseIf (expressionId = 4) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1 = New Download_all_invoices_Expressions_TypedDataContext1(locations, True)
                Return dataContext.GetLocation(Of UiElement)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set)
            ElseIf (expressionId = 5) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr5Get
            ElseIf (expressionId = 6) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr6Get
            ElseIf (expressionId = 7) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext2 = New Download_all_invoices_Expressions_TypedDataContext2(locations, True)
                ' Builds a writable Location over ExtractedInvoices from a fresh four-variable
                ' context.
                Return dataContext.GetLocation(Of DataTable)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set)
            ElseIf (expressionId = 8) Then
                Dim dataContext As Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly = New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr8Get
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' A branch matches only when all four checks pass: the reference flag, exact type identity
        ''' via Is, the exact expression text, and the layout of the location list. The first
        ''' matching branch sets expressionId and wins, so the order of the branches decides between
        ''' entries that share a text. No match gives -1 and False.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
            ' The text comparison is literal, so a string literal has to arrive with its own
            ' double quotes, written here doubled inside the VB string. Extra spaces or different
            ' casing in the text make the match fail.
            If ((isReference = False) _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """Start downloading all invoices""") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
                ' The id chosen here is the one InvokeExpression and
                ' GetExpressionTreeForExpression dispatch on later, so the numbering must stay
                ' consistent across all of them.
                expressionId = 0
                Return True
            ElseIf ((isReference = False) _
                        AndAlso ((type Is GetType(Integer)) _
                        AndAlso ((expressionText = "TimeoutDesired") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
                ' Reading TimeoutDesired as a value needs an Integer target type. A request for
                ' Long or Object fails the Is check and falls through to -1.
                expressionId = 1
                Return True
            ElseIf ((isReference = True) _
                        AndAlso ((type Is GetType(UiElement)) _
                        AndAlso ((expressionText = "Browser") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1.Validate(locations, True, 0)))) Then
                ' A reference request for Browser is checked against the writable
                ' TypedDataContext1 layout. The next branch answers the same text when a plain
                ' value is requested.
                expressionId = 2
                Return True
            ElseIf ((isReference = False) _
                        AndAlso ((type Is GetType(UiElement)) _
                        AndAlso ((expressionText = "Browser") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
                ' A value request for Browser uses the read-only layout, which has the same three
                ' names and types in the same positions.
                expressionId = 3
                Return True
            ElseIf ((isReference = True) _
                        AndAlso ((type Is GetType(UiElement)) _
                        AndAlso ((expressionText = "Browser") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1.Validate(locations, True, 0)))) Then
                ' Its conditions are identical to the id 2 branch, so whenever both hold, the
                ' earlier branch has already returned.
                expressionId = 4
                Return True
            ElseIf ((isReference = False) _
                        AndAlso ((type Is GetType(Double)) _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
                ' Matches only when the three variables sit at the very end of the list. Any extra
                ' variables must come before them.
                expressionId = 5
                Return True
            ElseIf ((isReference = False) _
                        AndAlso ((type Is GetType(Double)) _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)))) Then
                ' Worked example: for [TimeoutDesired, ExtractedInvoices, Browser, WSSessionData],
                ' the id 5 check uses offset 1 and finds Browser at index 2 where
                ' ExtractedInvoices is expected, so it fails. This check uses offset 0, sees
                ' WSSessionData at index 3 and the other three at 0 to 2, and returns id 6.
                expressionId = 6
                Return True
            ElseIf ((isReference = True) _
                        AndAlso ((type Is GetType(DataTable)) _
                        AndAlso ((expressionText = "ExtractedInvoices") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext2.Validate(locations, True, 0)))) Then
                ' A writable ExtractedInvoices is offered only in the four-variable scope. With
                ' just three variables this branch fails and the request falls through to -1.
                expressionId = 7
                Return True
            ElseIf ((isReference = False) _
                        AndAlso ((type Is GetType(Object)) _
                        AndAlso ((expressionText = """End downloading all invoices""") _
                        AndAlso Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)))) Then
                expressionId = 8
                Return True
            Else
                ' The ByRef id is reset so that a caller reading it after a False result sees -1,
                ' not a leftover value.
                expressionId = -1
                Return False
            End If
        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
            ' Returns a new empty list for every id, including unknown ones, so no named locations
            ' are required beyond those passed to the other methods.
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' Builds a LINQ expression tree for an id by creating a context with the references-only
        ''' constructor, which sets no offset. The tree is then passed through the base
        ''' RewriteExpressionTree.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
            If (expressionId = 0) Then
                ' The tree embeds this new context as a constant and reads its members by
                ' reflection, so the member names used in each __ExprNGetTree must keep matching
                ' the declared fields and properties.
                Return (New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree
            ElseIf (expressionId = 1) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree
            ElseIf (expressionId = 2) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1(locationReferences)).__Expr2GetTree
            ElseIf (expressionId = 3) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr3GetTree
            ElseIf (expressionId = 4) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1(locationReferences)).__Expr4GetTree
            ElseIf (expressionId = 5) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr5GetTree
            ElseIf (expressionId = 6) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
            ElseIf (expressionId = 7) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext2(locationReferences)).__Expr7GetTree
            ElseIf (expressionId = 8) Then
                Return (New Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr8GetTree
            Else
                ' Unknown ids get Nothing, in the same way as the two InvokeExpression overloads.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Bottom of the read-only chain. It declares no variables and only stores an offset and
        ''' exposes the static base helpers. Each derived level ends its Validate and its
        ''' SetLocationsOffset chain here.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext

            ''' <summary>
            ''' Each class in the chain has its own private copy of the offset. SetLocationsOffset
            ''' forwards the value down through MyBase so that every copy ends up equal.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Shared, so there is one value per class across all instances and threads. Validate
            ''' writes it, and the constructors read it when computing offsets.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' The offset is the list length minus the variables this level expects. At
                    ' this level the count is 0, so the offset equals the full length.
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Wraps the shared GetDataContextActivities of the base class so that the outer root
            ''' class can reach it through this nested type.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Same wrapper pattern for the per-context cache array. Derived classes shadow it with
            ''' identical bodies, so the outer class can call it on whichever type it is about to
            ''' cast to.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' A list count is never negative, so this always records 0 and returns True. Derived
            ''' Validate methods call it last, with validateLocationCount False, after checking
            ''' their own positions.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 0)) Then
                    Return False
                Else
                    Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
                    Return True
                End If
            End Function
        End Class

        ''' <summary>
        ''' Bottom of the writable chain. It mirrors the read-only base member for member, so that
        ''' the writable classes keep offsets and counts separate from the read-only ones.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext0
            Inherits CompiledDataContext

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' Computes the offset at this level, with 0 expected variables, when this
                    ' class is constructed directly with computelocationsOffset True.
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext0.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext0.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 0)) Then
                    Return False
                Else
                    ' Like the read-only base, this only records a count of 0 and accepts any
                    ' list.
                    Download_all_invoices_Expressions_TypedDataContext0.expectedLocationsCount = 0
                    Return True
                End If
            End Function
        End Class

        ''' <summary>
        ''' Read-only view of TimeoutDesired at offset+0, ExtractedInvoices at offset+1 and Browser
        ''' at offset+2. It serves ids 0, 1, 3, 5 and 8.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly
            Inherits Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Holds a copy of the Integer variable, refreshed by GetValueTypeValues before each
            ''' body runs. The expression trees look it up by the name "TimeoutDesired" through
            ''' GetField, so renaming it would break them.
            ''' </summary>
            Protected TimeoutDesired As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                ' The base is told not to compute an offset, because this level computes one and
                ' pushes it down through SetLocationsOffset.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' Example: with 5 locations and an expected count of 3, the offset is 2.
                    ' TimeoutDesired is then read from index 2, ExtractedInvoices from 3 and
                    ' Browser from 4.
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected ReadOnly Property [ExtractedInvoices] As DataTable
                Get
                    ' ExtractedInvoices is a reference type, so it is read live from its location
                    ' on every access instead of being copied into a field.
                    Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), DataTable)
                End Get
            End Property

            Protected ReadOnly Property [Browser] As UiElement
                Get
                    ' Browser is read through this property at position 2 past the offset. Its
                    ' getter name "get_Browser" is looked up by string in __Expr3GetTree.
                    Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), UiElement)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Stores the value at this level, then passes it down so the base class's own private
            ''' copy matches.
            ''' </summary>
            Public Overridable Overloads Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.[SetLocationsOffset](Me.locationsOffset)
            End Sub

            Friend Function __Expr0GetTree() As Expression
                ' A parameterless lambda: New ParameterExpression(-1) {} is a zero-length array.
                ' The string is boxed to Object to match the Func(Of Object) type.
                Dim TreeBuilderVar As Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Constant("Start downloading all invoices", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr0Get() As Object
                Return "Start downloading all invoices"
            End Function

            ''' <summary>
            ''' Refreshes the value-type copies first so that every ValueType entry point evaluates
            ''' against current variable values.
            ''' </summary>
            Public Function ValueType___Expr0Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr0Get
            End Function

            Friend Function __Expr1GetTree() As Expression
                ' Builds a field read on this instance. GetField needs NonPublic because the field
                ' is Protected.
                Dim TreeBuilderVar As Expression(Of Func(Of Integer)) = Expression.Lambda(Of Func(Of Integer))(Expression.Field(Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)), GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic _
                            Or BindingFlags.Instance))), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr1Get() As Integer
                Return Me.TimeoutDesired
            End Function

            Public Function ValueType___Expr1Get() As Integer
                Me.GetValueTypeValues
                Return Me.__Expr1Get
            End Function

            Friend Function __Expr3GetTree() As Expression
                ' Reads Browser through its getter method found by reflection, so the tree follows
                ' the same offset logic as the property.
                Dim TreeBuilderVar As Expression(Of Func(Of UiElement)) = Expression.Lambda(Of Func(Of UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)), GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser", (BindingFlags.NonPublic _
                            Or BindingFlags.Instance), Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr3Get() As UiElement
                Return Me.Browser
            End Function

            Public Function ValueType___Expr3Get() As UiElement
                Me.GetValueTypeValues
                Return Me.__Expr3Get
            End Function

            Friend Function __Expr5GetTree() As Expression
                Dim TreeBuilderVar As Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Call(Nothing, GetType(Convert).GetMethod("ToDouble", (BindingFlags.Public _
                                Or (BindingFlags.NonPublic _
                                Or BindingFlags.[Static])), Nothing, New Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly)), GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic _
                                        Or BindingFlags.Instance)))}), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr5Get() As Double
                ' Example: a TimeoutDesired of 30000 becomes 30000.0. Every Integer fits in a
                ' Double without loss.
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function

            Public Function ValueType___Expr5Get() As Double
                Me.GetValueTypeValues
                Return Me.__Expr5Get
            End Function

            Friend Function __Expr8GetTree() As Expression
                ' Same shape as __Expr0GetTree, with the closing message constant.
                Dim TreeBuilderVar As Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Constant("End downloading all invoices", GetType(String)), GetType(Object)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr8Get() As Object
                Return "End downloading all invoices"
            End Function

            Public Function ValueType___Expr8Get() As Object
                Me.GetValueTypeValues
                Return Me.__Expr8Get
            End Function

            Protected Overrides Sub GetValueTypeValues()
                ' Converts the object in location offset+0 to Integer with CInt. A value that CInt
                ' cannot convert fails here, before the expression body runs.
                Me.TimeoutDesired = CInt(Me.GetVariableValue((0 + Me.locationsOffset)))
                MyBase.GetValueTypeValues
            End Sub

            ''' <summary>
            ''' Checks that the last three references are TimeoutDesired (Integer),
            ''' ExtractedInvoices (DataTable) and Browser (UiElement), in that order. Types are
            ''' compared by identity, so a subclass or a different numeric type is rejected.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 3)) Then
                    Return False
                Else
                    If validateLocationCount Then
                        ' When called from a derived Validate with validateLocationCount False,
                        ' the caller's offset is used as given instead of being recomputed from
                        ' the count.
                        offset = (locationReferences.Count - 3)
                    End If
                    ' Writes the shared count that the constructors of this class subtract later.
                    ' It is written even when a check below fails.
                    Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3
                    If ((locationReferences((offset + 1)).Name <> "ExtractedInvoices") _
                                OrElse (locationReferences((offset + 1)).Type IsNot GetType(DataTable))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 2)).Name <> "Browser") _
                                OrElse (locationReferences((offset + 2)).Type IsNot GetType(UiElement))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 0)).Name <> "TimeoutDesired") _
                                OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                        Return False
                    Else
                        ' Lets the base level finish the chain. At the base level, this always
                        ' succeeds.
                        Return Download_all_invoices_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
                    End If
                End If
            End Function
        End Class

        ''' <summary>
        ''' Writable counterpart over the same three positions. Properties have setters, and
        ''' value-type copies are written back after each assignment. It serves ids 2 and 4.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext1
            Inherits Download_all_invoices_Expressions_TypedDataContext0

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' A separate copy from the read-only class's field. GetValueTypeValues and
            ''' SetValueTypeValues in this class move it between its location and this field.
            ''' </summary>
            Protected TimeoutDesired As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext1.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext1.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected Property [ExtractedInvoices] As DataTable
                Get
                    Return CType(Me.GetVariableValue((1 + Me.locationsOffset)), DataTable)
                End Get
                Set(ByVal value As DataTable)
                    ' Writes straight to the location at offset+1, so the workflow variable sees
                    ' the new table at once.
                    Me.SetVariableValue((1 + Me.locationsOffset), CObj(value))
                End Set
            End Property

            Protected Property [Browser] As UiElement
                Get
                    Return CType(Me.GetVariableValue((2 + Me.locationsOffset)), UiElement)
                End Get
                Set(ByVal value As UiElement)
                    ' Assigning Browser writes the location at offset+2 immediately. The
                    ' value-type write-back that follows only concerns TimeoutDesired.
                    Me.SetVariableValue((2 + Me.locationsOffset), CObj(value))
                End Set
            End Property

            Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.[SetLocationsOffset](Me.locationsOffset)
            End Sub

            Friend Function __Expr2GetTree() As Expression
                ' The tree reads Browser with no setter. The write side for id 2 is provided only
                ' by the delegates given to GetLocation.
                Dim TreeBuilderVar As Expression(Of Func(Of UiElement)) = Expression.Lambda(Of Func(Of UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext1)), GetType(Download_all_invoices_Expressions_TypedDataContext1).GetMethod("get_Browser", (BindingFlags.NonPublic _
                            Or BindingFlags.Instance), Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr2Get() As UiElement
                Return Me.Browser
            End Function

            Public Function ValueType___Expr2Get() As UiElement
                Me.GetValueTypeValues
                Return Me.__Expr2Get
            End Function

            <DebuggerHiddenAttribute()>
            Public Sub __Expr2Set(ByVal value As UiElement)
                Me.Browser = value
            End Sub

            ''' <summary>
            ''' The order matters. Refreshing TimeoutDesired before the assignment makes the
            ''' following write-back store the current value instead of a stale copy.
            ''' </summary>
            Public Sub ValueType___Expr2Set(ByVal value As UiElement)
                Me.GetValueTypeValues
                Me.__Expr2Set(value)
                ' Writes TimeoutDesired back to its location, even though only Browser was
                ' assigned.
                Me.SetValueTypeValues
            End Sub

            Friend Function __Expr4GetTree() As Expression
                ' Identical to __Expr2GetTree apart from the instance it is built on. Both trees
                ' read Browser through get_Browser.
                Dim TreeBuilderVar As Expression(Of Func(Of UiElement)) = Expression.Lambda(Of Func(Of UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext1)), GetType(Download_all_invoices_Expressions_TypedDataContext1).GetMethod("get_Browser", (BindingFlags.NonPublic _
                            Or BindingFlags.Instance), Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr4Get() As UiElement
                Return Me.Browser
            End Function

            Public Function ValueType___Expr4Get() As UiElement
                Me.GetValueTypeValues
                Return Me.__Expr4Get
            End Function

            <DebuggerHiddenAttribute()>
            Public Sub __Expr4Set(ByVal value As UiElement)
                Me.Browser = value
            End Sub

            Public Sub ValueType___Expr4Set(ByVal value As UiElement)
                ' Same refresh, assign and write-back order as ValueType___Expr2Set.
                Me.GetValueTypeValues
                Me.__Expr4Set(value)
                Me.SetValueTypeValues
            End Sub

            Protected Overrides Sub GetValueTypeValues()
                ' Pulls the Integer at offset+0 into the field, with the same CInt conversion as
                ' the read-only class.
                Me.TimeoutDesired = CInt(Me.GetVariableValue((0 + Me.locationsOffset)))
                MyBase.GetValueTypeValues
            End Sub

            Protected Overrides Sub SetValueTypeValues()
                ' Boxes the field and writes it to offset+0, then lets the base write back
                ' anything it holds.
                Me.SetVariableValue((0 + Me.locationsOffset), CObj(Me.TimeoutDesired))
                MyBase.SetValueTypeValues
            End Sub

            ''' <summary>
            ''' Same position and type checks as the read-only Validate, but it records the count in
            ''' this class's own shared field.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 3)) Then
                    Return False
                Else
                    If validateLocationCount Then
                        offset = (locationReferences.Count - 3)
                    End If
                    Download_all_invoices_Expressions_TypedDataContext1.expectedLocationsCount = 3
                    If ((locationReferences((offset + 1)).Name <> "ExtractedInvoices") _
                                OrElse (locationReferences((offset + 1)).Type IsNot GetType(DataTable))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 2)).Name <> "Browser") _
                                OrElse (locationReferences((offset + 2)).Type IsNot GetType(UiElement))) Then
                        Return False
                    ElseIf ((locationReferences((offset + 0)).Name <> "TimeoutDesired") _
                                OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                        Return False
                    Else
                        Return Download_all_invoices_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
                    End If
                End If
            End Function
        End Class

        ''' <summary>
        ''' Adds WSSessionData (Object) at offset+3 on top of the three-variable read-only view. It
        ''' serves only id 6.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly
            Inherits Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' Example: with 4 locations and an expected count of 4, the offset is 0. That
                    ' 0 is then pushed down to the parent level, so TimeoutDesired is read from
                    ' index 0, not from count minus 3.
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected ReadOnly Property [WSSessionData] As Object
                Get
                    ' Returned without a cast, because the variable's declared type is Object.
                    Return Me.GetVariableValue((3 + Me.locationsOffset))
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.[SetLocationsOffset](Me.locationsOffset)
            End Sub

            Friend Function __Expr6GetTree() As Expression
                ' The field is looked up on TypedDataContext1_ForReadOnly because that is where
                ' TimeoutDesired is declared, while the constant is typed as this subclass.
                Dim TreeBuilderVar As Expression(Of Func(Of Double)) = Expression.Lambda(Of Func(Of Double))(Expression.Call(Nothing, GetType(Convert).GetMethod("ToDouble", (BindingFlags.NonPublic _
                                Or (BindingFlags.Public _
                                Or BindingFlags.[Static])), Nothing, New Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly)), GetType(Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", (BindingFlags.NonPublic _
                                        Or BindingFlags.Instance)))}), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr6Get() As Double
                ' Same conversion as id 5, but TimeoutDesired comes from the location at this
                ' instance's four-variable offset.
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function

            Public Function ValueType___Expr6Get() As Double
                ' This class does not override GetValueTypeValues, so MyBase runs the parent
                ' version that fills TimeoutDesired.
                MyBase.GetValueTypeValues
                Return Me.__Expr6Get
            End Function

            ''' <summary>
            ''' Requires at least 4 references and checks WSSessionData at offset+3. It then hands
            ''' the same offset to the parent Validate, which checks positions 0 to 2 without
            ''' recomputing the offset.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 4)) Then
                    Return False
                Else
                    If validateLocationCount Then
                        ' Example: with 6 references the offset is 2, so WSSessionData must sit at
                        ' index 5 and TimeoutDesired at index 2.
                        offset = (locationReferences.Count - 4)
                    End If
                    Download_all_invoices_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 4
                    If ((locationReferences((offset + 3)).Name <> "WSSessionData") _
                                OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object))) Then
                        Return False
                    Else
                        Return Download_all_invoices_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
                    End If
                End If
            End Function
        End Class

        ''' <summary>
        ''' Writable four-variable context. It serves only id 7, which assigns ExtractedInvoices
        ''' through the property inherited from TypedDataContext1.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False)>
        <EditorBrowsable(EditorBrowsableState.Never)>
        Private Class Download_all_invoices_Expressions_TypedDataContext2
            Inherits Download_all_invoices_Expressions_TypedDataContext1

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' The offset is computed against 4 and pushed down, so the inherited
                    ' ExtractedInvoices setter writes to offset+1 of the four-variable layout.
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext2.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset((locations.Count - Download_all_invoices_Expressions_TypedDataContext2.expectedLocationsCount))
                End If
            End Sub

            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Protected Property [WSSessionData] As Object
                Get
                    Return Me.GetVariableValue((3 + Me.locationsOffset))
                End Get
                Set(ByVal value As Object)
                    ' Writes the location at offset+3 directly. No id in this class uses this
                    ' setter.
                    Me.SetVariableValue((3 + Me.locationsOffset), value)
                End Set
            End Property

            Friend Shadows Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub [SetLocationsOffset](ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.[SetLocationsOffset](Me.locationsOffset)
            End Sub

            Friend Function __Expr7GetTree() As Expression
                ' get_ExtractedInvoices is looked up on TypedDataContext1, where the property is
                ' declared, even though the constant is this subclass.
                Dim TreeBuilderVar As Expression(Of Func(Of DataTable)) = Expression.Lambda(Of Func(Of DataTable))(Expression.[Property](Expression.Constant(Me, GetType(Download_all_invoices_Expressions_TypedDataContext2)), GetType(Download_all_invoices_Expressions_TypedDataContext1).GetMethod("get_ExtractedInvoices", (BindingFlags.NonPublic _
                                Or BindingFlags.Instance), Nothing, New Type() {}, Nothing)), New ParameterExpression(-1) {})
                Return MyBase.RewriteExpressionTree(TreeBuilderVar)
            End Function

            <DebuggerHiddenAttribute()>
            Public Function __Expr7Get() As DataTable
                Return Me.ExtractedInvoices
            End Function

            Public Function ValueType___Expr7Get() As DataTable
                MyBase.GetValueTypeValues
                Return Me.__Expr7Get
            End Function

            <DebuggerHiddenAttribute()>
            Public Sub __Expr7Set(ByVal value As DataTable)
                Me.ExtractedInvoices = value
            End Sub

            ''' <summary>
            ''' Refreshes TimeoutDesired, assigns the table, then writes TimeoutDesired back through
            ''' the parent's SetValueTypeValues, in the same order as the Browser setters.
            ''' </summary>
            Public Sub ValueType___Expr7Set(ByVal value As DataTable)
                MyBase.GetValueTypeValues
                Me.__Expr7Set(value)
                MyBase.SetValueTypeValues
            End Sub

            ''' <summary>
            ''' Same layout check as the read-only four-variable Validate, but it records the count
            ''' in this class's shared field and delegates to the writable
            ''' TypedDataContext1.Validate.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount _
                            AndAlso (locationReferences.Count < 4)) Then
                    Return False
                Else
                    If validateLocationCount Then
                        offset = (locationReferences.Count - 4)
                    End If
                    Download_all_invoices_Expressions_TypedDataContext2.expectedLocationsCount = 4
                    If ((locationReferences((offset + 3)).Name <> "WSSessionData") _
                                OrElse (locationReferences((offset + 3)).Type IsNot GetType(Object))) Then
                        Return False
                    Else
                        Return Download_all_invoices_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
                    End If
                End If
            End Function
        End Class
    End Class
End Namespace
