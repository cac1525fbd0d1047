' Evaluates the workflow's compiled VB expressions by mapping each expression text to an integer
' id from 0 to 22 and sending that id to one typed data context class. CanExecuteExpression
' matches the text and the isReference flag, checks the names and exact types of the locations in
' scope through a Validate chain, and returns the id. InvokeExpression, GetRequiredLocations and
' GetExpressionTreeForExpression all switch on that same id. The data context classes form two
' parallel inheritance chains, one writable and one ForReadOnly, and each level adds workflow
' variables at fixed indices shifted by a shared location offset. Each class's Validate records a
' shared expected location count that its constructors later subtract from the location count, so
' Validate for a class must run before that class is built. The context-aware InvokeExpression
' keeps built data contexts in a six-slot array obtained for the activity context, while the other
' entry points build a new instance on every call.
Imports System.Collections.Generic
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements



''' <summary>
''' Expression root for the invoice download workflow. It matches each expression text to a
''' fixed id from 0 to 22. Each id is served by one typed data context class, and that class
''' decides which workflow variables the expression can see.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
<System.ComponentModel.BrowsableAttribute(false)> _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
Public Class Download_invoices_by_vendor_tax_ID_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Kept for the whole lifetime of this root. It is passed to every cache lookup and to
    ''' every GetLocation call, so all ids resolve against the same workflow tree.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Filled lazily on the first InvokeExpression call and then reused. Until then it stays
    ''' Nothing, so that first call pays for the lookup.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Always True here. It is passed unchanged to every data context and cache helper so that
    ''' they all make the same choice.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' A root is required. Without one, the data context lookup in InvokeExpression has nothing
    ''' to resolve against.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        MyBase.New
        ' Rejecting Nothing here makes the failure surface at construction rather than later,
        ' in the middle of a workflow run.
        If (rootActivity Is Nothing) Then
            ' The string passed here is what the exception reports as the parameter name, so it
            ' has to match the constructor's parameter if that parameter is ever renamed.
            Throw New ArgumentNullException("rootActivity")
        End If
        ' Assigned only after the Nothing check, so a root that finished construction never holds
        ' Nothing in this field, and InvokeExpression can use it without its own check.
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Reports the fixed string VB as the language of every expression this root serves, whatever
    ''' the id; no other value is ever returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Context-aware evaluation. Every branch gets the six-slot CompiledDataContext array for
    ''' activityContext and builds the class that owns the id in its fixed slot only when that slot
    ''' is empty. It then returns a plain value from a ValueType___ExprNGet method or, for reference
    ''' ids, a Location that GetLocation builds from a getter and setter pair. The slot for an id
    ''' never changes, so repeated calls for one id in one context land on the same instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Computed once per root instance. Every id below depends on it being set before the
        ' cache lookup.
        If (Me.dataContextActivities Is Nothing) Then
            ' GetDataContextActivitiesHelper exists on two classes with identical bodies, and the
            ' TypedDataContext0_ForReadOnly copy is the one called. The Object it returns is never
            ' inspected here. It is only passed back unchanged as the first argument of every
            ' cache call below.
            Me.dataContextActivities = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' The ids are tested in one nested chain of Ifs. Every matching branch repeats the same
        ' four steps: fetch the array, fill the owning slot if it is empty, cast that slot to the
        ' owning class, then evaluate or build a Location.
        If (expressionId = 0) Then
            ' The cache array holds six slots, one per data context class, and the 6 passed
            ' here must equal that count. Slot 0 is TypedDataContext2_ForReadOnly, 1 is
            ' TypedDataContext2, 2 is TypedDataContext3_ForReadOnly, 3 is TypedDataContext3, 4
            ' is TypedDataContext4_ForReadOnly and 5 is TypedDataContext4.
            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
            ' A slot is filled only on first use within a context. Later ids that share the
            ' slot reuse the same instance instead of recomputing its location offset.
            If (expressionCache(0) Is Nothing) Then
                ' The constructor receives True for computelocationsOffset, so it takes
                ' locations.Count minus the count that TypedDataContext2_ForReadOnly.Validate last
                ' stored. With five references in scope and a stored count of 5, the offset is 0,
                ' and TimeoutDesired is read from location 0.
                expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast relies on the slot table above. Storing a different class in slot 0
            ' would make this CType throw InvalidCastException.
            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
            ' Read-only value expression. It reads CurrentDirectory and needs no workflow
            ' variable.
            Return dc.ValueType___Expr0Get
        Else
            ' Id 1 uses the same class and slot as id 0, but its value depends on no workflow
            ' variable. It comes only from the assembly lookup inside __Expr1Get, which runs again
            ' on every evaluation.
            If (expressionId = 1) Then
                ' Every branch repeats this cache call with the same arguments. Which slot is read
                ' afterwards, not which class's helper is named on the call, decides which data
                ' context serves the id.
                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If (expressionCache(0) Is Nothing) Then
                    expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                ' Returns the folder that holds the object repository assembly. See __Expr1Get
                ' for what happens when that type cannot be loaded.
                Return dc.ValueType___Expr1Get
            Else
                ' Id 2 is the reference form of the id 0 text. Both read
                ' Environment.CurrentDirectory, but this branch also gives the caller a way to
                ' assign it.
                If (expressionId = 2) Then
                    ' Reference expressions use the writable class in slot 1, never the
                    ' read-only class in slot 0, because they need a setter.
                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                    If (expressionCache(1) Is Nothing) Then
                        ' The writable class is needed because ValueType___Expr2Set, reached
                        ' through the setter delegate, runs SetValueTypeValues. Only the writable
                        ' chain overrides that method to copy TimeoutDesired back.
                        expressionCache(1) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, activityContext, true)
                    End If
                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = CType(expressionCache(1),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2)
                    ' The getter and setter delegates let the returned Location read and
                    ' assign Environment.CurrentDirectory through the same object.
                    Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr2Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr2Set), expressionId, Me.rootActivity, activityContext)
                Else
                    ' Id 3 builds the start-of-run message. Its VendorTaxID property reads
                    ' location 1 plus the offset of the slot 0 instance each time the message is
                    ' built.
                    If (expressionId = 3) Then
                        Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                        If (expressionCache(0) Is Nothing) Then
                            expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                        End If
                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                        ' Start-of-run log message. It is built from VendorTaxID at the moment
                        ' of the call.
                        Return dc.ValueType___Expr3Get
                    Else
                        ' The Integer that ValueType___Expr4Get returns is boxed into this
                        ' method's Object result. For example, a TimeoutDesired of 30 comes back
                        ' as a boxed 30, not a Double.
                        If (expressionId = 4) Then
                            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                            If (expressionCache(0) Is Nothing) Then
                                expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                            End If
                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                            ' Returns TimeoutDesired as an Integer, with no conversion.
                            Return dc.ValueType___Expr4Get
                        Else
                            ' The getter delegate passed below is ValueType___Expr5Get, which runs
                            ' GetValueTypeValues first. Every read through the returned Location
                            ' therefore also refreshes TimeoutDesired, even though only Browser is
                            ' returned.
                            If (expressionId = 5) Then
                                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                If (expressionCache(1) Is Nothing) Then
                                    expressionCache(1) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, activityContext, true)
                                End If
                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = CType(expressionCache(1),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2)
                                ' Exposes Browser as a writable Location, so an activity can
                                ' store the element it attaches to.
                                Return dc.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr5Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr5Set), expressionId, Me.rootActivity, activityContext)
                            Else
                                ' A plain read of Browser goes through slot 0, not slot 1. A
                                ' context that both reads Browser and uses it as a reference ends
                                ' up holding two separate instances, one from each chain, over the
                                ' same locations.
                                If (expressionId = 6) Then
                                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                    If (expressionCache(0) Is Nothing) Then
                                        expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                                    ' Read-only access to Browser, for activities that only
                                    ' consume the attached element.
                                    Return dc.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                        If (expressionCache(1) Is Nothing) Then
                                            ' Built here only if ids 2, 5, 20 or this id have not
                                            ' already filled slot 1 in this context. Otherwise the
                                            ' existing TypedDataContext2 instance, with its offset
                                            ' already set, is reused.
                                            expressionCache(1) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, activityContext, true)
                                        End If
                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = CType(expressionCache(1),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2)
                                        ' This branch uses the same slot and the same Browser
                                        ' location as id 5.
                                        Return dc.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr7Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr7Set), expressionId, Me.rootActivity, activityContext)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                            If (expressionCache(0) Is Nothing) Then
                                                expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                                            ' Timeout converted to Double, for activity
                                            ' properties typed as Double.
                                            Return dc.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                ' Ids 9 to 14 and 16 need WSSessionData in scope, so
                                                ' they use TypedDataContext3_ForReadOnly in slot 2.
                                                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                If (expressionCache(2) Is Nothing) Then
                                                    ' TypedDataContext3_ForReadOnly's constructor
                                                    ' subtracts the count of 6 that its Validate stored.
                                                    ' With six references, the offset is 0 and
                                                    ' VendorTaxID is read from location 1.
                                                    expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                End If
                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                ' Returns the vendor tax ID as a plain value.
                                                Return dc.ValueType___Expr9Get
                                            Else
                                                ' Id 10 returns TimeoutDesired as a Double. The
                                                ' value comes from location 0 plus the offset, which
                                                ' ValueType___Expr10Get copies into the field before
                                                ' converting.
                                                If (expressionId = 10) Then
                                                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                    If (expressionCache(2) Is Nothing) Then
                                                        expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                    End If
                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                    Return dc.ValueType___Expr10Get
                                                Else
                                                    ' Id 11 runs the same conversion as ids 10 and 16,
                                                    ' and all three share the slot 2 instance within a
                                                    ' context. Their results differ only if
                                                    ' TimeoutDesired changes between evaluations.
                                                    If (expressionId = 11) Then
                                                        Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                        If (expressionCache(2) Is Nothing) Then
                                                            expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                        End If
                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                        Return dc.ValueType___Expr11Get
                                                    Else
                                                        ' Id 12 uses the same slot 2 instance as ids 9 to
                                                        ' 11. Its TimeoutDesired field is refreshed by the
                                                        ' same GetValueTypeValues override before the
                                                        ' multiplication.
                                                        If (expressionId = 12) Then
                                                            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                            If (expressionCache(2) Is Nothing) Then
                                                                expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                            End If
                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                            ' Returns twice the configured timeout. For example,
                                                            ' TimeoutDesired = 30 gives 60.0.
                                                            Return dc.ValueType___Expr12Get
                                                        Else
                                                            ' Id 13 formats the not-found message from
                                                            ' VendorTaxID, read at location 1 plus the offset of
                                                            ' the six-location window.
                                                            If (expressionId = 13) Then
                                                                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                If (expressionCache(2) Is Nothing) Then
                                                                    expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                                End If
                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                                ' No-invoices message. It is built only when this id
                                                                ' is evaluated.
                                                                Return dc.ValueType___Expr13Get
                                                            Else
                                                                ' Id 14 reads no variable but is still routed
                                                                ' through slot 2. Evaluating it can therefore be the
                                                                ' call that creates the
                                                                ' TypedDataContext3_ForReadOnly instance that later
                                                                ' ids 9 to 13 and 16 reuse.
                                                                If (expressionId = 14) Then
                                                                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                    If (expressionCache(2) Is Nothing) Then
                                                                        expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                                    End If
                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                                    ' Returns a new, empty DataTable on each evaluation,
                                                                    ' so no state is shared between runs.
                                                                    Return dc.ValueType___Expr14Get
                                                                Else
                                                                    If (expressionId = 15) Then
                                                                        ' ExtractedInvoices is written through a Location,
                                                                        ' so it needs the writable TypedDataContext3 in slot
                                                                        ' 3.
                                                                        Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                        ' Slot 3 stays empty until a reference to
                                                                        ' ExtractedInvoices is evaluated in this context,
                                                                        ' because only ids 15 and 17 ever store into it.
                                                                        If (expressionCache(3) Is Nothing) Then
                                                                            expressionCache(3) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locations, activityContext, true)
                                                                        End If
                                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = CType(expressionCache(3),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3)
                                                                        ' The setter lets an extraction activity replace the
                                                                        ' whole table that the variable holds.
                                                                        Return dc.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr15Get), New System.Action(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr15Set), expressionId, Me.rootActivity, activityContext)
                                                                    Else
                                                                        ' Id 16 is one more Double conversion of
                                                                        ' TimeoutDesired on the slot 2 instance. Its result
                                                                        ' depends only on the value in location 0 plus the
                                                                        ' offset at the time of the call.
                                                                        If (expressionId = 16) Then
                                                                            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                            If (expressionCache(2) Is Nothing) Then
                                                                                expressionCache(2) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
                                                                            End If
                                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = CType(expressionCache(2),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly)
                                                                            Return dc.ValueType___Expr16Get
                                                                        Else
                                                                            ' Id 17 builds its Location from the __Expr17
                                                                            ' delegates of the instance in slot 3, which is the
                                                                            ' same instance id 15 uses when both run in one
                                                                            ' context.
                                                                            If (expressionId = 17) Then
                                                                                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                If (expressionCache(3) Is Nothing) Then
                                                                                    expressionCache(3) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locations, activityContext, true)
                                                                                End If
                                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = CType(expressionCache(3),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3)
                                                                                Return dc.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr17Get), New System.Action(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr17Set), expressionId, Me.rootActivity, activityContext)
                                                                            Else
                                                                                ' Id 18 builds the closing log message on the same
                                                                                ' five-location read-only instance in slot 0 that
                                                                                ' produced the opening message for id 3.
                                                                                If (expressionId = 18) Then
                                                                                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                    If (expressionCache(0) Is Nothing) Then
                                                                                        expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                                                    End If
                                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                                                                                    ' End-of-run log message. It reads VendorTaxID
                                                                                    ' again, so a change made during the run shows up
                                                                                    ' here.
                                                                                    Return dc.ValueType___Expr18Get
                                                                                Else
                                                                                    ' Id 19 reads the ____currentDirectory____ variable
                                                                                    ' through slot 0. Id 21 reads the same variable
                                                                                    ' through the TypedDataContext4_ForReadOnly instance
                                                                                    ' in slot 4.
                                                                                    If (expressionId = 19) Then
                                                                                        Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                        If (expressionCache(0) Is Nothing) Then
                                                                                            expressionCache(0) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                                                                        End If
                                                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = CType(expressionCache(0),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly)
                                                                                        ' Reads the ____currentDirectory____ variable, not
                                                                                        ' the process directory.
                                                                                        Return dc.ValueType___Expr19Get
                                                                                    Else
                                                                                        ' Id 20 is, like id 2, a writable Location over
                                                                                        ' Environment.CurrentDirectory. It is built from the
                                                                                        ' __Expr20 delegates of the slot 1 instance.
                                                                                        If (expressionId = 20) Then
                                                                                            Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                            If (expressionCache(1) Is Nothing) Then
                                                                                                expressionCache(1) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, activityContext, true)
                                                                                            End If
                                                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = CType(expressionCache(1),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2)
                                                                                            Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr20Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr20Set), expressionId, Me.rootActivity, activityContext)
                                                                                        Else
                                                                                            If (expressionId = 21) Then
                                                                                                ' TypedDataContext4_ForReadOnly occupies slot 4. It
                                                                                                ' sees five locations and does not include
                                                                                                ' WSSessionData.
                                                                                                Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                                If (expressionCache(4) Is Nothing) Then
                                                                                                    ' TypedDataContext4_ForReadOnly's constructor
                                                                                                    ' subtracts the 5 that its own Validate stored. With
                                                                                                    ' five references, the offset is 0 and
                                                                                                    ' ____currentDirectory____ is read from location 4.
                                                                                                    expressionCache(4) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                                                                                End If
                                                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly = CType(expressionCache(4),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly)
                                                                                                Return dc.ValueType___Expr21Get
                                                                                            Else
                                                                                                If (expressionId = 22) Then
                                                                                                    ' Slot 5 holds the writable TypedDataContext4, which
                                                                                                    ' is used only by id 22.
                                                                                                    Dim expressionCache As System.Activities.XamlIntegration.CompiledDataContext() = Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                                                                                                    If (expressionCache(5) Is Nothing) Then
                                                                                                        ' TypedDataContext4 expects the same five-location
                                                                                                        ' layout as TypedDataContext2. It still gets a slot
                                                                                                        ' of its own, so ids 2 and 22 never share an
                                                                                                        ' instance.
                                                                                                        expressionCache(5) = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4(locations, activityContext, true)
                                                                                                    End If
                                                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4 = CType(expressionCache(5),Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4)
                                                                                                    ' Assigning through this Location changes the
                                                                                                    ' working directory of the whole process, not just
                                                                                                    ' this workflow.
                                                                                                    Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr22Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr22Set), expressionId, Me.rootActivity, activityContext)
                                                                                                Else
                                                                                                    ' Unknown ids fall through to Nothing rather than
                                                                                                    ' throwing, so callers must check the result
                                                                                                    ' themselves.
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
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Evaluation without an activity context. Each branch constructs the class that owns the id
    ''' over the given Location list, with an offset from the count that the class's last Validate
    ''' stored, and evaluates once. Value ids return the ValueType___ExprNGet result. Reference ids
    ''' return a Location from the two-argument GetLocation overload. Nothing is cached between
    ''' calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Uses the same id-to-class mapping as the context-aware overload, so an id is served by
        ' the same class, and sees the same variable layout, on both paths.
        If (expressionId = 0) Then
            ' The offset is computed from the shared expectedLocationsCount, so the matching
            ' Validate must already have run. Otherwise that count is 0 and the offset equals
            ' locations.Count.
            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            ' A fresh instance holds TimeoutDesired as 0 until ValueType___Expr0Get refreshes it.
            ' The returned directory does not depend on that field.
            Return dc.ValueType___Expr0Get
        Else
            ' Since nothing is kept between calls, the type lookup and FileInfo construction in
            ' __Expr1Get run in full on every call of this overload.
            If (expressionId = 1) Then
                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return dc.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    ' The writable class is used so that the setter delegate given to GetLocation
                    ' is ValueType___Expr2Set on this same instance, which writes TimeoutDesired
                    ' back after assigning the directory.
                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, true)
                    ' Without an activity context, GetLocation only wraps the two delegates.
                    Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr2Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr2Set))
                Else
                    If (expressionId = 3) Then
                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                        ' The concatenated String is returned boxed as Object, because __Expr3Get
                        ' is declared As Object.
                        Return dc.ValueType___Expr3Get
                    Else
                        If (expressionId = 4) Then
                            ' The new instance starts with TimeoutDesired at 0, so the value
                            ' returned comes only from the copy that GetValueTypeValues makes
                            ' inside ValueType___Expr4Get.
                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                            Return dc.ValueType___Expr4Get
                        Else
                            If (expressionId = 5) Then
                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, true)
                                ' The Browser location is rebuilt on every call on this path.
                                Return dc.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr5Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr5Set))
                            Else
                                If (expressionId = 6) Then
                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    ' Returns the UiElement currently stored in Browser. On this
                                    ' read-only branch no Location wraps it, so the caller cannot
                                    ' assign through the result.
                                    Return dc.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        ' The delegates built below are bound to this new
                                        ' instance, so the returned Location keeps the instance
                                        ' reachable for as long as the Location itself is held.
                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, true)
                                        Return dc.GetLocation(Of UiPath.Core.UiElement)(New System.Func(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr7Get), New System.Action(Of UiPath.Core.UiElement)(AddressOf dc.ValueType___Expr7Set))
                                    Else
                                        If (expressionId = 8) Then
                                            ' With TimeoutDesired 15 at location 0 plus the
                                            ' offset, GetValueTypeValues copies 15 into the field
                                            ' and this branch returns 15.0.
                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                            Return dc.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                ' Ids 9 to 14 and 16 still require six locations on
                                                ' this path, the last one being WSSessionData.
                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                Return dc.ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                    ' Ids 10, 11 and 16 each build their own instance on
                                                    ' this path, so, unlike the cached path, nothing is
                                                    ' shared between them.
                                                    Return dc.ValueType___Expr10Get
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                        Return dc.ValueType___Expr11Get
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                            ' With TimeoutDesired 20 in the Location list, the
                                                            ' field is refreshed to 20 and the branch returns
                                                            ' 40.0.
                                                            Return dc.ValueType___Expr12Get
                                                        Else
                                                            If (expressionId = 13) Then
                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                                ' The message is rebuilt from the Location list
                                                                ' passed in, so two calls with lists holding
                                                                ' different VendorTaxID values return different
                                                                ' messages.
                                                                Return dc.ValueType___Expr13Get
                                                            Else
                                                                If (expressionId = 14) Then
                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                                    ' Both the data context and the table are created on
                                                                    ' this call, so each call returns a different
                                                                    ' DataTable instance with no columns and no rows.
                                                                    Return dc.ValueType___Expr14Get
                                                                Else
                                                                    If (expressionId = 15) Then
                                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locations, true)
                                                                        ' The ExtractedInvoices location is writable here
                                                                        ' too, so a caller can replace the table.
                                                                        Return dc.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr15Get), New System.Action(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr15Set))
                                                                    Else
                                                                        If (expressionId = 16) Then
                                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locations, true)
                                                                            Return dc.ValueType___Expr16Get
                                                                        Else
                                                                            If (expressionId = 17) Then
                                                                                ' Builds a Location over ExtractedInvoices from the
                                                                                ' __Expr17 delegates of this fresh instance. Writes
                                                                                ' through it land in location 2 plus the offset of
                                                                                ' the given list.
                                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locations, true)
                                                                                Return dc.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr17Get), New System.Action(Of System.Data.DataTable)(AddressOf dc.ValueType___Expr17Set))
                                                                            Else
                                                                                If (expressionId = 18) Then
                                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                                                    Return dc.ValueType___Expr18Get
                                                                                Else
                                                                                    If (expressionId = 19) Then
                                                                                        ' Reads ____currentDirectory____ at location 4 plus
                                                                                        ' an offset computed from the count of 5 that
                                                                                        ' TypedDataContext2_ForReadOnly.Validate stored.
                                                                                        Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                                                                        Return dc.ValueType___Expr19Get
                                                                                    Else
                                                                                        If (expressionId = 20) Then
                                                                                            ' Assigning through the Location returned here
                                                                                            ' changes Environment.CurrentDirectory, exactly as
                                                                                            ' the id 2 Location does.
                                                                                            Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locations, true)
                                                                                            Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr20Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr20Set))
                                                                                        Else
                                                                                            If (expressionId = 21) Then
                                                                                                ' Five locations are expected here. The offset is
                                                                                                ' locations.Count minus 5.
                                                                                                Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                                                                                Return dc.ValueType___Expr21Get
                                                                                            Else
                                                                                                If (expressionId = 22) Then
                                                                                                    ' TypedDataContext4's constructor subtracts the 5
                                                                                                    ' stored by TypedDataContext4.Validate. A Location
                                                                                                    ' list of five entries therefore gives an offset of
                                                                                                    ' 0.
                                                                                                    Dim dc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4(locations, true)
                                                                                                    Return dc.GetLocation(Of String)(New System.Func(Of String)(AddressOf dc.ValueType___Expr22Get), New System.Action(Of String)(AddressOf dc.ValueType___Expr22Set))
                                                                                                Else
                                                                                                    ' Unknown ids return Nothing, just as in the
                                                                                                    ' context-aware overload.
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
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Returns True and sets expressionId when the text and the isReference flag equal one of the
    ''' blocks below and the locations in scope pass that block's Validate. Each Validate is called
    ''' with validateLocationCount True and offset 0, so the offset is always recomputed from the
    ''' end of the location list. A text that matches but fails Validate falls through to the later
    ''' blocks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The blocks are tested in order and the first match wins. Reordering them changes
        ' which id, and therefore which data context, a text maps to.
        If ((isReference = false)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            ' Validate also stores the expected location count that the later constructor
            ' reads, so this call must come before any InvokeExpression for the id.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                ' Id 0 is the read-only form of this text. The reference form, with the same text
                ' and isReference True, is handled further down.
                expressionId = 0
                Return true
            End If
        End If
        ' The doubled quotes are VB escapes inside the compared string. The assembly-qualified
        ' type name has to match character for character.
        If ((isReference = false)  _
                    AndAlso (expressionText = "new System.IO.FileInfo(System.Type.GetType(""UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID, UiPath.VelriRen"").Assembly.Location).Directory.FullName")) Then
            ' Validate checks only the variables in scope, not the type named inside the text. A
            ' True result here therefore says nothing about whether that type can be loaded when
            ' the expression runs.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 1
                Return true
            End If
        End If
        ' Reference form of CurrentDirectory. It is checked against the writable
        ' TypedDataContext2 layout.
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            ' Checked with TypedDataContext2.Validate rather than the read-only one. That stores 5
            ' in TypedDataContext2's own shared count, which is the field the slot 1 constructor
            ' reads.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 2
                Return true
            End If
        End If
        ' Matches the VB text with + and a space on each side. The same message written with &
        ' would not match.
        If ((isReference = false)  _
                    AndAlso (expressionText = """Start downloading all invoices by vendor tax ID: "" + VendorTaxID")) Then
            ' With references TimeoutDesired, VendorTaxID, ExtractedInvoices, Browser and
            ' ____currentDirectory____, Validate computes offset 0 and passes. With a sixth
            ' reference WSSessionData after them, the offset becomes 1, index 5 holds
            ' WSSessionData instead of ____currentDirectory____, and the check fails.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 3
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "TimeoutDesired")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 4
                Return true
            End If
        End If
        ' Browser used as a reference. The isReference flag is what separates it from id 6.
        If ((isReference = true)  _
                    AndAlso (expressionText = "Browser")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 5
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Browser")) Then
            ' A plain read of Browser is checked against the read-only chain, which requires
            ' Browser at index 3 plus the offset with type exactly UiElement.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 6
                Return true
            End If
        End If
        If ((isReference = true)  _
                    AndAlso (expressionText = "Browser")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 7
                Return true
            End If
        End If
        ' Only passes when the layout fits TypedDataContext2_ForReadOnly, meaning five
        ' locations with ____currentDirectory____ last.
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 8
                Return true
            End If
        End If
        ' VendorTaxID on its own maps here only when WSSessionData is the last location in
        ' scope.
        If ((isReference = false)  _
                    AndAlso (expressionText = "VendorTaxID")) Then
            ' With exactly six references the offset is 0, and the variables must sit at indices 0
            ' to 5 in the order TimeoutDesired, VendorTaxID, ExtractedInvoices, Browser,
            ' ____currentDirectory____, WSSessionData.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 9
                Return true
            End If
        End If
        ' Same text as id 8, but validated against the six-location layout.
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 10
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 11
                Return true
            End If
        End If
        ' No spaces around *, and it must be written exactly this way to match.
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)*2")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 12
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = """No invoices found for: "" + VendorTaxID")) Then
            ' This message text differs from the start and end messages, and unlike them it passes
            ' only in the six-location scope checked by TypedDataContext3_ForReadOnly.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 13
                Return true
            End If
        End If
        ' new DataTable() reads no variable, yet it still has to pass the six-location
        ' Validate.
        If ((isReference = false)  _
                    AndAlso (expressionText = "new DataTable()")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 14
                Return true
            End If
        End If
        ' ExtractedInvoices is only ever resolved as a reference and only with WSSessionData
        ' in scope.
        If ((isReference = true)  _
                    AndAlso (expressionText = "ExtractedInvoices")) Then
            ' Reference matches for ExtractedInvoices use the writable TypedDataContext3.Validate,
            ' whose stored count of 6 is the one the slot 3 constructor subtracts.
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.Validate(locations, true, 0) Then
                expressionId = 15
                Return true
            End If
        End If
        If ((isReference = false)  _
                    AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 16
                Return true
            End If
        End If
        If ((isReference = true)  _
                    AndAlso (expressionText = "ExtractedInvoices")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.Validate(locations, true, 0) Then
                expressionId = 17
                Return true
            End If
        End If
        ' The end message is checked against the five-location layout, like the start message of
        ' id 3, so it does not pass when WSSessionData is the last location.
        If ((isReference = false)  _
                    AndAlso (expressionText = """End downloading all invoices by vendor tax ID: "" + VendorTaxID")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 18
                Return true
            End If
        End If
        ' Matches the ____currentDirectory____ variable by name, not
        ' Environment.CurrentDirectory.
        If ((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 19
                Return true
            End If
        End If
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locations, true, 0) Then
                expressionId = 20
                Return true
            End If
        End If
        ' Same text as id 19, checked against TypedDataContext4_ForReadOnly.
        If ((isReference = false)  _
                    AndAlso (expressionText = "____currentDirectory____")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0) Then
                expressionId = 21
                Return true
            End If
        End If
        If ((isReference = true)  _
                    AndAlso (expressionText = "System.Environment.CurrentDirectory")) Then
            If Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4.Validate(locations, true, 0) Then
                expressionId = 22
                Return true
            End If
        End If
        ' -1 together with False tells the caller that no id handles this text in this scope.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' Each If below is independent and every id adds at most one name, so the list has zero or one
    ''' entry. Ids outside 0 to 22 pass no test and also get an empty list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Lists the workflow variables each id reads. Ids 0, 1, 2, 14, 20 and 22 read none, so
        ' they return an empty list.
        Dim locations As System.Collections.Generic.List(Of String) = New System.Collections.Generic.List(Of String)
        ' Only VendorTaxID is listed, even though the data context for this id validates five
        ' variables. The list names what the expression text reads, not the whole layout.
        If (expressionId = 3) Then
            locations.Add("VendorTaxID")
        End If
        If (expressionId = 4) Then
            locations.Add("TimeoutDesired")
        End If
        ' Ids 5, 6 and 7 all list Browser, whether the expression is used as a reference or as a
        ' value.
        If (expressionId = 5) Then
            locations.Add("Browser")
        End If
        If (expressionId = 6) Then
            locations.Add("Browser")
        End If
        If (expressionId = 7) Then
            locations.Add("Browser")
        End If
        ' Every TimeoutDesired form, whether plain or converted to Double, lists the same single
        ' name, so ids 4, 8, 10, 11, 12 and 16 all return it.
        If (expressionId = 8) Then
            locations.Add("TimeoutDesired")
        End If
        If (expressionId = 9) Then
            locations.Add("VendorTaxID")
        End If
        If (expressionId = 10) Then
            locations.Add("TimeoutDesired")
        End If
        If (expressionId = 11) Then
            locations.Add("TimeoutDesired")
        End If
        If (expressionId = 12) Then
            locations.Add("TimeoutDesired")
        End If
        If (expressionId = 13) Then
            locations.Add("VendorTaxID")
        End If
        ' Both reference ids for ExtractedInvoices list it. Id 14, which only creates a new table,
        ' lists nothing.
        If (expressionId = 15) Then
            locations.Add("ExtractedInvoices")
        End If
        If (expressionId = 16) Then
            locations.Add("TimeoutDesired")
        End If
        If (expressionId = 17) Then
            locations.Add("ExtractedInvoices")
        End If
        If (expressionId = 18) Then
            locations.Add("VendorTaxID")
        End If
        If (expressionId = 19) Then
            ' ____currentDirectory____ is a workflow variable, so it must be listed even
            ' though it holds a path.
            locations.Add("____currentDirectory____")
        End If
        ' Id 21 lists the same name as id 19, though its data context is
        ' TypedDataContext4_ForReadOnly instead of TypedDataContext2_ForReadOnly.
        If (expressionId = 21) Then
            locations.Add("____currentDirectory____")
        End If
        ' A new list is returned on each call, so callers may change it without affecting
        ' other ids.
        Return locations
    End Function
    
    ''' <summary>
    ''' Each branch builds a short-lived data context over locationReferences and returns the tree
    ''' from the matching __ExprNGetTree method. The id-to-class mapping is the same as in both
    ''' InvokeExpression overloads, so the tree and the compiled evaluation of an id come from the
    ''' same class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Builds the LINQ expression tree for an id. It uses the constructor that takes only
        ' location references, so no location offset is set.
        If (expressionId = 0) Then
            ' The instance exists only to reach __Expr0GetTree and is dropped after the tree is
            ' returned. No Validate result is consulted on this path.
            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return dcdc.__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dcdc.__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    ' Reference ids still return only a getter tree. No tree is built for the
                    ' __ExprNSet methods of ids 2, 5, 7, 15, 17, 20 or 22.
                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locationReferences)
                    Return dcdc.__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                        Return dcdc.__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                            Return dcdc.__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locationReferences)
                                Return dcdc.__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                    Return dcdc.__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locationReferences)
                                        Return dcdc.__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                            Return dcdc.__Expr8GetTree
                                        Else
                                            If (expressionId = 9) Then
                                                ' Ids 9 to 14 and 16 build their trees on
                                                ' TypedDataContext3_ForReadOnly, the same class
                                                ' InvokeExpression uses for them.
                                                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                Return dcdc.__Expr9GetTree
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                    Return dcdc.__Expr10GetTree
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                        Return dcdc.__Expr11GetTree
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                            Return dcdc.__Expr12GetTree
                                                        Else
                                                            If (expressionId = 13) Then
                                                                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                                Return dcdc.__Expr13GetTree
                                                            Else
                                                                If (expressionId = 14) Then
                                                                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                                    Return dcdc.__Expr14GetTree
                                                                Else
                                                                    If (expressionId = 15) Then
                                                                        Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locationReferences)
                                                                        Return dcdc.__Expr15GetTree
                                                                    Else
                                                                        If (expressionId = 16) Then
                                                                            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly(locationReferences)
                                                                            Return dcdc.__Expr16GetTree
                                                                        Else
                                                                            If (expressionId = 17) Then
                                                                                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3(locationReferences)
                                                                                Return dcdc.__Expr17GetTree
                                                                            Else
                                                                                If (expressionId = 18) Then
                                                                                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                                                                    Return dcdc.__Expr18GetTree
                                                                                Else
                                                                                    If (expressionId = 19) Then
                                                                                        Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                                                                        Return dcdc.__Expr19GetTree
                                                                                    Else
                                                                                        If (expressionId = 20) Then
                                                                                            Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2(locationReferences)
                                                                                            Return dcdc.__Expr20GetTree
                                                                                        Else
                                                                                            If (expressionId = 21) Then
                                                                                                ' Id 21's tree reads the ____currentDirectory____
                                                                                                ' property that TypedDataContext4_ForReadOnly
                                                                                                ' inherits from TypedDataContext2_ForReadOnly.
                                                                                                Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                                                                                Return dcdc.__Expr21GetTree
                                                                                            Else
                                                                                                If (expressionId = 22) Then
                                                                                                    Dim dcdc As Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4 = New Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4(locationReferences)
                                                                                                    Return dcdc.__Expr22GetTree
                                                                                                Else
                                                                                                    ' Unknown ids give Nothing, not an empty tree.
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
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    ''' <summary>
    ''' Root of the writable data context chain. It declares no variables. It supplies the cache
    ''' helpers and ends the Validate chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Every class in the chain keeps its own private copy of the offset.
        ''' SetLocationsOffset overrides keep those copies in step.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances, and set as a side effect of Validate. The last Validate
        ''' that ran decides what the constructors below subtract.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Used when the class is created directly with computelocationsOffset. Subclasses pass
        ''' False so that only the most derived class computes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes the references and the context to CompiledDataContext. Its GetVariableValue
            ' and SetVariableValue are what every property in the subclasses calls with a computed
            ' index.
            MyBase.New(locations, activityContext)
            ' Every subclass passes False here, so this branch runs only when TypedDataContext0 is
            ' itself the class being built, and no branch in the root builds it directly.
            If computelocationsOffset Then
                ' The offset is how many extra locations precede this class's own locations.
                ' For example, with 0 expected and 3 visible, the offset is 3.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' Location-list form, used by the context-free InvokeExpression. The offset rule is
            ' the same as for the reference-list constructor above.
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Tree-only construction. It never sets an offset, so indices are read as written.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Thin wrapper that lets InvokeExpression reach the protected base helper through this
        ''' type.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            ' Forwarded unchanged. The root stores the returned Object and only ever passes it
            ' back into GetCompiledDataContextCacheHelper.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' compiledDataContextCount sets the size of the cache array, so every caller must pass
        ''' the same value of 6.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            ' Every data context class has an identical copy of this wrapper. Whichever class
            ' InvokeExpression names, the same base method runs with the same five arguments.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable so that each subclass can record the offset in its own field and then
        ''' pass it up the chain.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Reached last in the writable SetLocationsOffset chain, because each override stores
            ' its own copy and then calls MyBase. This field therefore ends up equal to the offset
            ' that the most derived class computed.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' The recursive Validate calls end here. The count check only applies when this class
        ''' is validated directly.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            ' Zero because this level declares no locations of its own.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0.expectedLocationsCount = 0
            ' Reaching this line means every subclass check has passed, because each subclass
            ' Validate returns False before delegating on any name or type mismatch.
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext0, and the root of the ForReadOnly chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Receives the offset pushed down by the read-only subclasses' SetLocationsOffset. No
        ''' property at this level reads it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Read only by this class's own constructors when they get True, which none of the
        ''' read-only subclasses pass.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
            ' Same forwarding as TypedDataContext0's helper. This copy is the one the root's
            ' InvokeExpression calls to fill dataContextActivities.
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' End of the read-only SetLocationsOffset chain. CompiledDataContext declares no such
            ' method, so nothing is called further up.
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            ' Ends the read-only Validate chain with the same True result and the same stored
            ' count of 0 as TypedDataContext0.Validate.
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Declares the four workflow arguments at indices 0 to 3: TimeoutDesired, VendorTaxID,
    ''' ExtractedInvoices and Browser, each shifted by the offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Read by VendorTaxID, ExtractedInvoices, Browser and the TimeoutDesired copy steps.
        ''' SetLocationsOffset keeps it equal to the offset of the most derived class.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate. The constructors use it only when this class is built
        ''' with True, which subclasses never pass.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Integer is a value type, so it is held in a field. GetValueTypeValues and
        ''' SetValueTypeValues copy it to and from location 0.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False so the base does not compute its own offset. The correct offset is
            ' pushed down later through SetLocationsOffset.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' If this class were the one being built, six locations and a stored count of 4
                ' would give an offset of 2, putting TimeoutDesired at location 2.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            ' The Location-list form also passes False to the base, for the same reason as the
            ' reference-list constructor.
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reference-type variables are read from the location on every access, so they always
        ''' show the current value.
        ''' </summary>
        Protected Property VendorTaxID() As String
            Get
                ' VendorTaxID sits at index 1 plus the offset. With an offset of 2, it is
                ' location 3.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
            Set
                ' Writes straight to location 1 plus the offset. No value-type copy step is
                ' involved because String is a reference type.
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property ExtractedInvoices() As System.Data.DataTable
            Get
                ' A cast failure here would mean the location at index 2 is not a DataTable.
                ' Validate checks the type beforehand.
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                ' Reached through __Expr15Set and __Expr17Set in TypedDataContext3, which assign
                ' this property. It stores the given table at location 2 plus the offset.
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property Browser() As UiPath.Core.UiElement
            Get
                ' Browser is location 3 plus the offset. Index 4 belongs to
                ' ____currentDirectory____ in TypedDataContext2.
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
            Set
                ' Reached through __Expr5Set and __Expr7Set in TypedDataContext2, which replace
                ' the UiElement stored at location 3 plus the offset.
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores this level's offset and then forwards it, so that base-level fields such as
        ''' TypedDataContext0's stay equal.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Stores this level's copy before forwarding, so when MyBase runs, every property
            ' declared here already uses the new offset.
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Refreshes TimeoutDesired before an expression runs, so the expression sees the
        ''' current argument value and not a stale copy.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' CType to Integer throws if the location holds a value that cannot be converted.
            ' Validate has already checked that the declared type is Int32.
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            ' Chains to CompiledDataContext's own GetValueTypeValues after this level's field is
            ' filled, since TypedDataContext0 does not override it.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes TimeoutDesired back after a setter runs. Without this, a change to the field
        ''' would be lost.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            ' Writes the field back even when no setter changed it, so location 0 plus the offset
            ' is reassigned on every reference write. For example, with TimeoutDesired 30,
            ' ValueType___Expr15Set reads 30, assigns the table, then writes 30 back.
            Me.SetVariableValue((0 + Me.locationsOffset), Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Validates the four argument locations from the end of the list. Shadows, not
        ''' Overrides, because shared methods cannot be overridden.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than four locations cannot hold the required arguments, so matching fails
            ' early.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' Counts from the end of the list. With 6 references, the offset is 2, so
                ' TimeoutDesired must be at index 2 and Browser at index 5.
                offset = (locationReferences.Count - 4)
            End If
            ' Recorded for the constructors. Creating an instance before this call leaves the
            ' count stale.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1.expectedLocationsCount = 4
            ' Both name and exact type must match. A variable of a derived or different type
            ' with the same name is rejected.
            If ((locationReferences((offset + 1)).Name <> "VendorTaxID")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.System.String))) Then
                ' VendorTaxID, ExtractedInvoices and Browser are checked before TimeoutDesired,
                ' and each check returns False at the first mismatch, so later indices are not
                ' examined.
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "ExtractedInvoices")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            ' TimeoutDesired must be exactly Int32. A Long or Double argument fails validation
            ' even though it would convert.
            If ((locationReferences((offset + 0)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Global.System.Int32))) Then
                ' Returning here leaves expectedLocationsCount at 4, because it was recorded
                ' before any name or type was checked.
                Return false
            End If
            ' Passes False with the computed offset, so the base checks positions relative to
            ' this class rather than recomputing from the list end.
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext1. It has no property setters and does not override
    ''' SetValueTypeValues, so TimeoutDesired is never written back from this chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' Separate from TypedDataContext1's field. Only the read-only chain's SetLocationsOffset
        ''' calls write it.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Filled by GetValueTypeValues before each read-only expression runs.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property VendorTaxID() As String
            Get
                ' No setter exists, so the read-only chain cannot assign VendorTaxID. Writable
                ' access goes through TypedDataContext1's property instead.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property ExtractedInvoices() As System.Data.DataTable
            Get
                ' Uses index 2 plus the offset, the same position TypedDataContext1 uses, so both
                ' chains read the same location for the same layout.
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property
        
        Protected ReadOnly Property Browser() As UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Copies the current TimeoutDesired in before any read-only expression evaluates it.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' A Nothing in the location converts to 0 through CType, so TimeoutDesired reads as 0
            ' when the argument holds Nothing.
            Me.TimeoutDesired = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same positional rules as TypedDataContext1.Validate, but it records the count in the
        ''' ForReadOnly class's own shared field.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 4 references the offset is 0. With 5 it is 1, so TimeoutDesired must then
                ' be at index 1 and Browser at index 4.
                offset = (locationReferences.Count - 4)
            End If
            ' A separate shared field from TypedDataContext1's, so validating one chain does
            ' not change the other chain's count.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences((offset + 1)).Name <> "VendorTaxID")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "ExtractedInvoices")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 0)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Global.System.Int32))) Then
                Return false
            End If
            ' Passes False, so TypedDataContext0_ForReadOnly.Validate skips its count check and
            ' only records its count of 0.
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ____currentDirectory____ at index 4 and holds the writable CurrentDirectory and
    ''' Browser expressions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Set by this class's SetLocationsOffset and read by ____currentDirectory____ at index 4.
        ''' The inherited properties read TypedDataContext1's copy, which is forwarded the same
        ''' value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by TypedDataContext2.Validate and read by the constructors that build slot 1
        ''' instances and the context-free instances for ids 2, 5, 7 and 20.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With five references and a stored count of 5, the offset is 0 and
                ' ____currentDirectory____ is location 4. With seven, it is 2 and location 6.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' A workflow variable holding a path string. It is unrelated to
        ''' Environment.CurrentDirectory unless the workflow copies one into the other.
        ''' </summary>
        Protected Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree mirrors __Expr2Get. RewriteExpressionTree adapts it to the workflow's
        ''' locations.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' A lambda over Environment.CurrentDirectory. No workflow variable appears in it,
            ' which matches the empty list GetRequiredLocations gives for id 2.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () System.Environment.CurrentDirectory
            ' The result of the base RewriteExpressionTree is what GetExpressionTreeForExpression
            ' returns for id 2.
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        ''' <summary>
        ''' Refreshes value-type fields first, even though this expression only reads process
        ''' state.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            ' GetValueTypeValues converts location 0 plus the offset to Integer. A value there
            ' that CType cannot convert makes this read throw, even though the result is only the
            ' process directory.
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr2Set(ByVal value As String)
            ' Changes the process-wide working directory, so every relative path resolved
            ' afterwards in the process is affected. A folder that does not exist makes this
            ' throw DirectoryNotFoundException.
            System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As String)
            ' Order matters: refresh value types, assign, then write value types back.
            ' Skipping the last step would lose a change to TimeoutDesired.
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' Browser is a reference-type variable, so the tree reads it through the property
            ' and not through a cached copy.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function  () Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr5Get() As UiPath.Core.UiElement
            ' Reads the Browser location on each call, so two reads return different elements if
            ' another activity assigns the variable in between.
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)
            ' Replaces the element stored in the Browser variable. It does not affect the
            ' browser window itself.
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)
            ' Same refresh, assign and write-back order as the CurrentDirectory setter.
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' The same lambda as __Expr5GetTree, so ids 5 and 7 yield equivalent trees that read
            ' Browser.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function  () Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr7Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr7Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.UiElement)
            ' The same assignment as __Expr5Set, writing location 3 plus the offset through the
            ' inherited Browser setter.
            Me.Browser = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr20GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr20Get() As String
            ' The same read as __Expr2Get, with no workflow variable involved.
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr20Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr20Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr20Set(ByVal value As String)
            ' Same process-wide effect as __Expr2Set.
            System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr20Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr20Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Needs five locations. The fifth from the end must be ____currentDirectory____ of
        ''' type String, and the first four are then checked by TypedDataContext1.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 7 references, the offset is 2, so ____currentDirectory____ must be at
                ' index 6.
                offset = (locationReferences.Count - 5)
            End If
            ' Recorded before the name check, so the count is 5 even when the check below returns
            ' False.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.expectedLocationsCount = 5
            ' The name is compared with <>, so the match is case-sensitive as well as exact.
            If ((locationReferences((offset + 4)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            ' Reuses the same offset so that indices 0 to 3 are checked in the same window.
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only view with five locations. It serves log messages, timeouts and directory reads
    ''' that never assign.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' Read by ____currentDirectory____ at index 4. The inherited read-only properties use
        ''' their own copies, which SetLocationsOffset sets to the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by this class's Validate. It is read when slot 0 is filled and when the
        ''' context-free overload builds instances for ids 0, 1, 3, 4, 6, 8, 18 and 19.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With seven references and a stored count of 5, the offset is 2, so
                ' TimeoutDesired is location 2 and ____currentDirectory____ is location 6.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read from index 4 plus the offset on every access.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' Reads the process working directory at evaluation time, not at the time the
            ' workflow was loaded.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr0Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' The tree must match __Expr1Get exactly so that both paths load the same
            ' assembly.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID, UiPath.VelriRen").Assembly.Location).Directory.FullName
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            ' Type.GetType returns Nothing when the type cannot be loaded, and then .Assembly
            ' throws NullReferenceException. The result is the full path of the folder
            ' containing the assembly file.
            Return New System.IO.FileInfo(System.Type.GetType("UiPath_VelriRen.Invoices.Download_invoices_by_vendor_tax_ID, UiPath.VelriRen").Assembly.Location).Directory.FullName
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' The tree uses & and the runtime method uses +. With String operands both
            ' concatenate.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function  () "Start downloading all invoices by vendor tax ID: "& Me.VendorTaxID
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr3Get() As Object
            ' A Nothing VendorTaxID concatenates as empty, which gives the prefix followed by
            ' nothing. With "123", the message ends in ": 123".
            Return ("Start downloading all invoices by vendor tax ID: " + Me.VendorTaxID)
        End Function
        
        Public Function ValueType___Expr3Get() As Object
            Me.GetValueTypeValues
            ' The String result is returned as Object because __Expr3Get is declared As Object.
            ' Callers receive a boxed String.
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Returns the field refreshed by GetValueTypeValues, not a fresh read of the
            ' location.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function  () Me.TimeoutDesired
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr4Get() As Integer
            ' The value is only current because ValueType___Expr4Get refreshes it first.
            ' Calling this directly may return a stale or zero value.
            Return Me.TimeoutDesired
        End Function
        
        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' The same Browser read as the id 5 tree, but built on the read-only chain.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = Function  () Me.Browser
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr6Get() As UiPath.Core.UiElement
            Return Me.Browser
        End Function
        
        Public Function ValueType___Expr6Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' The Int32 to Double conversion is exact for every Int32, so no timeout value
            ' loses precision.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function  () Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr8Get() As Double
            ' For example, TimeoutDesired = 30 returns 30.0. Negative values pass through
            ' unchanged.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr8Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            ' Same concatenation rules as the start message. Nothing produces just the prefix.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function  () "End downloading all invoices by vendor tax ID: "& Me.VendorTaxID
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr18Get() As Object
            ' With VendorTaxID "123", this returns "End downloading all invoices by vendor tax ID:
            ' 123" as a String typed Object.
            Return ("End downloading all invoices by vendor tax ID: " + Me.VendorTaxID)
        End Function
        
        Public Function ValueType___Expr18Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr18Get
        End Function
        
        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            ' Reads the workflow variable at index 4 plus the offset.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () Me.____currentDirectory____
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr19Get() As String
            ' The variable's value is returned as it is, with no check that it names an existing
            ' folder.
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr19Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr19Get
        End Function
        
        ''' <summary>
        ''' Read-only counterpart of TypedDataContext2.Validate, keeping its own shared count of
        ''' 5.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences((offset + 4)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds WSSessionData at index 5 and holds the writable ExtractedInvoices expressions. It
    ''' expects six locations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Read by WSSessionData at index 5. The inherited properties use copies that
        ''' SetLocationsOffset sets to the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by this class's Validate. It is subtracted when slot 3 is filled and when the
        ''' context-free overload builds ids 15 and 17.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With six references the offset is 0. With eight it is 2, which puts
                ' WSSessionData at location 7 and TimeoutDesired at location 2.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Typed as Object, so no cast is applied and any value stored there is returned as is.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((5 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Both ExtractedInvoices ids read the same location, so a value written through one is
        ''' seen by the other.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function  () Me.ExtractedInvoices
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr15Get() As System.Data.DataTable
            Return Me.ExtractedInvoices
        End Function
        
        Public Function ValueType___Expr15Get() As System.Data.DataTable
            ' ExtractedInvoices is a reference type, so this refresh only updates TimeoutDesired.
            ' The table itself is read from its location afterwards.
            Me.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr15Set(ByVal value As System.Data.DataTable)
            ' Replaces the table held by the variable. Rows already in the old table are not
            ' merged.
            Me.ExtractedInvoices = value
        End Sub
        
        Public Sub ValueType___Expr15Set(ByVal value As System.Data.DataTable)
            ' Same refresh, assign and write-back order as the other setters.
            Me.GetValueTypeValues
            Me.__Expr15Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function  () Me.ExtractedInvoices
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr17Get() As System.Data.DataTable
            Return Me.ExtractedInvoices
        End Function
        
        Public Function ValueType___Expr17Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr17Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr17Set(ByVal value As System.Data.DataTable)
            ' The same assignment as __Expr15Set, through the same inherited ExtractedInvoices
            ' setter.
            Me.ExtractedInvoices = value
        End Sub
        
        Public Sub ValueType___Expr17Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr17Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Six locations are required. WSSessionData must be last, with
        ''' ____currentDirectory____ and the four arguments before it.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With 6 references, the offset is 0. With 9, the offset is 3, and
                ' WSSessionData must then be at index 8.
                offset = (locationReferences.Count - 6)
            End If
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3.expectedLocationsCount = 6
            ' The type must be exactly System.Object. A WSSessionData declared with any
            ' narrower type fails here.
            If ((locationReferences((offset + 5)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Global.System.Object))) Then
                Return false
            End If
            ' Passes the offset on, so TypedDataContext2 checks index 4 of this same window.
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only view used by the six-location expressions: the vendor tax ID, timeouts, the
    ''' not-found message and the empty table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Read by WSSessionData. The other read-only properties use copies that the
        ''' SetLocationsOffset chain sets to the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by Validate. It is read when slot 2 is filled and when the context-free
        ''' overload builds ids 9 to 14 and 16.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property WSSessionData() As Object
            Get
                ' No cast is applied, so Nothing and values of any type come back unchanged.
                Return Me.GetVariableValue((5 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' A lambda over the VendorTaxID property, so the property read becomes part of the
            ' tree passed to RewriteExpressionTree.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () Me.VendorTaxID
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr9Get() As String
            ' Returns whatever String is stored, including Nothing, with no trimming or
            ' conversion.
            Return Me.VendorTaxID
        End Function
        
        Public Function ValueType___Expr9Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function  () Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr10Get() As Double
            ' Same conversion as id 8, but evaluated in the six-location scope.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr10Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            ' The same lambda as __Expr10GetTree, so ids 10 and 11 yield equivalent trees.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function  () Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr11Get() As Double
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr11Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The tree must keep * 2 in the same place as __Expr12Get, otherwise tree
            ' evaluation and direct evaluation would disagree.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function  () Global.System.Convert.ToDouble(Me.TimeoutDesired) * 2
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr12Get() As Double
            ' The multiplication happens in Double, so it cannot overflow even when
            ' TimeoutDesired is Int32.MaxValue. For example, 45 gives 90.0.
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired) * 2
        End Function
        
        Public Function ValueType___Expr12Get() As Double
            ' After this refresh reads -5 from location 0 plus the offset, __Expr12Get returns
            ' -10.0.
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function  () "No invoices found for: "& Me.VendorTaxID
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr13Get() As Object
            ' The message is created each time it is evaluated. With a Nothing VendorTaxID it
            ' ends in ": ".
            Return ("No invoices found for: " + Me.VendorTaxID)
        End Function
        
        Public Function ValueType___Expr13Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function  () New System.Data.DataTable
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr14Get() As System.Data.DataTable
            ' The new table has no columns and no rows. Any caller that needs a schema must
            ' add columns itself.
            Return New System.Data.DataTable
        End Function
        
        Public Function ValueType___Expr14Get() As System.Data.DataTable
            ' GetValueTypeValues still converts TimeoutDesired first, so a location 0 value that
            ' CType cannot convert stops even this call, which only creates a table.
            Me.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Double)) = Function  () Global.System.Convert.ToDouble(Me.TimeoutDesired)
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr16Get() As Double
            Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr16Get() As Double
            Me.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With eight references the offset is 2, so WSSessionData must be at index 7 and
                ' ____currentDirectory____ at index 6.
                offset = (locationReferences.Count - 6)
            End If
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 6
            If ((locationReferences((offset + 5)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Global.System.Object))) Then
                Return false
            End If
            ' Hands the same offset to TypedDataContext2_ForReadOnly.Validate, which checks
            ' ____currentDirectory____ at index 4 of this window and then indices 0 to 3.
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Derives from TypedDataContext2, not TypedDataContext3, so it has no WSSessionData and
    ''' expects only five locations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Set along with the rest of the chain by SetLocationsOffset. No property declared in this
        ''' class reads it.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With five references and a stored count of 5, the offset is 0, the same layout
                ' as TypedDataContext2.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr22Get() As String
            Return System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr22Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr22Get
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Sub __Expr22Set(ByVal value As String)
            ' Same process-wide effect as __Expr2Set. An invalid path throws and leaves the
            ' directory unchanged.
            System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr22Set(ByVal value As String)
            ' Same refresh, assign and write-back order as the other setters.
            Me.GetValueTypeValues
            Me.__Expr22Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Adds no locations of its own. It only records 5 and delegates every check to
        ''' TypedDataContext2.Validate.
        ''' </summary>
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            ' Stored in this class's own shared field, which its constructors read.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4.expectedLocationsCount = 5
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only five-location view that serves only id 21, the ____currentDirectory____ read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(false)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly
        Inherits Download_invoices_by_vendor_tax_ID_Expressions.Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Set through SetLocationsOffset. The inherited ____currentDirectory____ reads
        ''' TypedDataContext2_ForReadOnly's copy, which is forwarded the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With six references and a stored count of 5, the offset is 1, so
                ' ____currentDirectory____ is read from location 5.
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr21GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function  () Me.____currentDirectory____
            Return Me.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr21Get() As String
            ' Reads the variable through the offset set by this class's constructor.
            Return Me.____currentDirectory____
        End Function
        
        Public Function ValueType___Expr21Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr21Get
        End Function
        
        Public Shadows Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            ' Recorded before delegating, so a later constructor subtracts 5 even when the
            ' delegated check fails.
            Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 5
            Return Download_invoices_by_vendor_tax_ID_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
