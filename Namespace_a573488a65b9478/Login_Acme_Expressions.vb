' Resolves the login workflow's VB expressions to compiled code instead of interpreting their
' text. CanExecuteExpression matches an expression's text, its reference flag and the shape of the
' in-scope location list to a numeric id. InvokeExpression evaluates that id through a typed data
' context, and GetExpressionTreeForExpression returns the matching LINQ tree. The context classes
' form a writable chain and a read-only chain, and each level adds a block of named slots at the
' end of the location list. Each Validate records its class's expected location count in a shared
' field, and the constructors subtract that count from the list length to find where the block
' starts, so a class must be validated before it is built with an offset. In the activity-context
' path, contexts are stored in a seven-slot cache array and built only when their slot is empty.
Imports System.Activities.Expressions
Imports System.Activities
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.IO
Imports System.Net
Imports System.Security
Imports UiPath.VelriRen
Imports System.Activities.Statements
Imports System.ComponentModel

''' <summary>
''' Implements ICompiledExpressionRoot for the login workflow. Each VB expression text the workflow
''' uses gets a numeric id, and that id is evaluated by typed data context classes instead of
''' interpreting the text at run time. Ids 0 to 27 must mean the same expression in
''' CanExecuteExpression, both InvokeExpression overloads, GetRequiredLocations and
''' GetExpressionTreeForExpression. Renumbering one table without the others makes an id run a
''' different expression.
''' </summary>
Public Class Login_Acme_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Passed to every cache lookup and to GetLocation. The constructor rejects Nothing, so it is
    ''' always set.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Held as Object because it is only handed back to GetCompiledDataContextCache and never read
    ''' here.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Always True. It is passed to both the activity lookup and the cache lookup, so both use the
    ''' same setting for the root activity.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Only stores the root. The data context activity list and the context cache are fetched
    ''' later, in the LocationReference overload of InvokeExpression, so constructing an instance
    ''' does no lookup work.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' Without a root activity neither the cache lookups nor GetLocation can work, so Nothing
        ' is rejected at construction.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' These attributes hide the member from property grids and IntelliSense. The workflow runtime
    ''' reaches it through the ICompiledExpressionRoot interface, not by browsing.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The expression texts matched in CanExecuteExpression are written in VB syntax.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an id inside a running activity. It fetches the per-activity context cache, reuses
    ''' or builds the context class tied to the id's slot, and returns either a plain value or, for
    ''' reference ids, a Location whose reads and writes go through a getter and setter pair.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Filled on the first call and reused for every id afterwards. The same object is passed
        ' to each cache lookup below.
        If (Me.dataContextActivities Is Nothing) Then
            ' GetDataContextActivitiesHelper forwards to the same
            ' CompiledDataContext.GetDataContextActivities whichever class it is called on, so
            ' calling it on TypedDataContext0_ForReadOnly does not tie the stored result to that
            ' class.
            Me.dataContextActivities = Login_Acme_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Id 0 reads no workflow variable, so the read-only root class, which declares no slots,
        ' is enough for it. It is never assigned, so no writable context is involved.
        If (expressionId = 0) Then
            ' The cache array always has 7 entries, one per data context class. Slot 0 holds
            ' TypedDataContext0_ForReadOnly, slot 1 TypedDataContext2_ForReadOnly, slot 2
            ' TypedDataContext2, slot 3 TypedDataContext3_ForReadOnly, slot 4 TypedDataContext3,
            ' slot 5 TypedDataContext4_ForReadOnly and slot 6 TypedDataContext4. Each slot must
            ' always be filled with the same class, or the CType below throws
            ' InvalidCastException. A new context class needs a new slot and a larger count in
            ' every one of these calls.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext0_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            ' A context object is built once per slot and then reused by every later id mapped to
            ' that slot. For example, ids 1, 2, 4, 5, 7, 9, 23 and 24 all share slot 1.
            If (compiledDataContexts(0) Is Nothing) Then
                ' The True argument makes the context compute offset = locations.Count minus the
                ' count recorded by TypedDataContext0_ForReadOnly.Validate, which is 0. For
                ' example, 4 locations give offset 4. Expression 0 reads no slot through that
                ' offset, so its value does not depend on it.
                compiledDataContexts(0) = New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locations, activityContext, true)
            End If
            ' The cache array is typed as the base CompiledDataContext, so the CType to the
            ' concrete class is needed to reach ValueType___Expr0Get, which only the derived class
            ' declares.
            Dim dataContext As Login_Acme_Expressions_TypedDataContext0_ForReadOnly = CType(compiledDataContexts(0),Login_Acme_Expressions_TypedDataContext0_ForReadOnly)
            ' The ValueType___ wrapper reloads TimeoutDesired before evaluating, so a reused
            ' context never answers with a copy left over from an earlier call.
            Return dataContext.ValueType___Expr0Get
        End If
        ' Id 1 reads Environment.CurrentDirectory as a value. It touches no workflow variable, but
        ' it was matched against the six-location layout, so it takes the read-only
        ' TypedDataContext2 context in slot 1.
        If (expressionId = 1) Then
            ' Every branch repeats the cache lookup with identical arguments and the same count of
            ' 7, so all branches address one array layout and none depends on an earlier branch
            ' having run.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                ' Built from the LocationReference list and the activity context. The offset is
                ' locations.Count minus 6. For example, 8 locations give offset 2, so URL is read
                ' from index 2 and ____currentDirectory____ from index 7.
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            ' Environment.CurrentDirectory is read at evaluation time, so the result reflects any
            ' change made earlier in the process, including one made through the setters of ids 3,
            ' 25 or 27.
            Return dataContext.ValueType___Expr1Get
        End If
        ' Id 2 returns the folder of an assembly located through a type name. It reads no
        ' variable, yet it evaluates through the shared read-only slot-1 context like the other
        ' six-location value ids.
        If (expressionId = 2) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            ' Any exception raised while evaluating reaches the caller unchanged, because no
            ' branch of this method catches anything.
            Return dataContext.ValueType___Expr2Get
        End If
        ' Id 3 is the reference form of Environment.CurrentDirectory. A Location must be able to
        ' write, so it needs the writable TypedDataContext2 in slot 2 instead of the read-only
        ' class used by id 1.
        If (expressionId = 3) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                ' The writable context uses the same offset rule as its read-only twin,
                ' locations.Count minus 6. For example, 6 locations give offset 0.
                compiledDataContexts(2) = New Login_Acme_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2 = CType(compiledDataContexts(2),Login_Acme_Expressions_TypedDataContext2)
            ' A reference expression returns a Location instead of a value. Reads and writes on it
            ' go through the two delegates. expressionId and rootActivity are passed along with
            ' them.
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 4 evaluates a constant message and needs no variable. It still validated against the
        ' six-location layout, so it only matched where ____currentDirectory____ is the last
        ' location.
        If (expressionId = 4) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr4Get
        End If
        ' Id 5 returns the URL argument from slot 0 plus the offset. For example, with 6 locations
        ' the offset is 0 and URL is index 0; with 9 locations it is index 3.
        If (expressionId = 5) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            ' URL is a reference-type property read on every access, so the TimeoutDesired reload
            ' done by the wrapper has no bearing on the value returned here.
            Return dataContext.ValueType___Expr5Get
        End If
        ' Id 6 only matched in CanExecuteExpression if slot 4 is named Browser and declared
        ' exactly as UiPath.Core.UiElement, so the getter's cast is expected to hold.
        If (expressionId = 6) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                compiledDataContexts(2) = New Login_Acme_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2 = CType(compiledDataContexts(2),Login_Acme_Expressions_TypedDataContext2)
            ' Browser is returned as a writable UiElement location, so a value assigned to the
            ' expression is stored in the Browser argument at slot 4.
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 7 reads Browser as a value. No setter is involved, so the read-only context in slot 1
        ' suffices and nothing is written back afterwards.
        If (expressionId = 7) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            ' If the Browser argument holds Nothing, Nothing is returned, because casting Nothing
            ' to a class type does not throw.
            Return dataContext.ValueType___Expr7Get
        End If
        ' Id 8 uses the same context class, the same slot and the same Browser getter and setter
        ' pair as id 6.
        If (expressionId = 8) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                compiledDataContexts(2) = New Login_Acme_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2 = CType(compiledDataContexts(2),Login_Acme_Expressions_TypedDataContext2)
            ' The type argument UiElement must equal the type the delegates read and write, so
            ' that the Location's value type lines up with the Browser property.
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 9 converts the Integer timeout to Double. For example, a TimeoutDesired of 30 yields
        ' 30.0.
        If (expressionId = 9) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            ' ValueType___Expr9Get reloads TimeoutDesired from slot 1 first, so a change to the
            ' argument between two evaluations on the same cached context is picked up.
            Return dataContext.ValueType___Expr9Get
        End If
        ' Id 10 is the same conversion as id 9, evaluated in the seven-location scope. For
        ' example, with 7 locations the offset is 0 and TimeoutDesired is read from index 1.
        If (expressionId = 10) Then
            ' Ids 10 to 22 use the TypedDataContext3 classes because they are only accepted where
            ' WSSessionData is the last location.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                ' Slot 3 holds the read-only TypedDataContext3. Its offset is locations.Count
                ' minus 7, so 10 locations give offset 3 and WSSessionData is index 9.
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr10Get
        End If
        ' Id 11 returns TimeoutDesired unconverted, so the Object result holds a boxed Integer
        ' rather than a Double.
        If (expressionId = 11) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr11Get
        End If
        ' Id 12 is the reference form of Browser in the seven-location scope, served by the
        ' writable TypedDataContext3 in slot 4.
        If (expressionId = 12) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(4) Is Nothing) Then
                compiledDataContexts(4) = New Login_Acme_Expressions_TypedDataContext3(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3 = CType(compiledDataContexts(4),Login_Acme_Expressions_TypedDataContext3)
            ' Writes through this Location call ValueType___Expr12Set, which reloads
            ' TimeoutDesired, assigns Browser and then writes TimeoutDesired back unchanged.
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 13 returns a constant message. The only location read during its evaluation is the
        ' TimeoutDesired reload done by the wrapper.
        If (expressionId = 13) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr13Get
        End If
        ' Id 14 returns the Username argument from slot 2. For example, with 9 locations the
        ' offset is 9 minus 7, which is 2, so Username is read from index 4.
        If (expressionId = 14) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr14Get
        End If
        ' Each id has its own ValueType___ExprNGet method even where the body is the same as
        ' another id's, so the ids stay independently addressable.
        If (expressionId = 15) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr15Get
        End If
        ' Converting an Integer to Double cannot fail. For example, a timeout of -1 becomes -1.0.
        If (expressionId = 16) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr16Get
        End If
        ' Id 17 returns the Password argument from slot 3 as a SecureString. For example, with 7
        ' locations the offset is 0 and Password is read from index 3.
        If (expressionId = 17) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr17Get
        End If
        If (expressionId = 18) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr19Get
        End If
        ' Ids 20 and 21 return constant outcome messages as Object. Besides the TimeoutDesired
        ' reload, no variable is read.
        If (expressionId = 20) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr20Get
        End If
        If (expressionId = 21) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr21Get
        End If
        ' Id 22 returns an Exception object as a value. Nothing in this method throws it.
        If (expressionId = 22) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(3) Is Nothing) Then
                compiledDataContexts(3) = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext3_ForReadOnly = CType(compiledDataContexts(3),Login_Acme_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr22Get
        End If
        ' Id 23 returns to the six-location read-only context in slot 1, so it only matched where
        ' ____currentDirectory____ is the last location.
        If (expressionId = 23) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr23Get
        End If
        ' Id 24 reads the ____currentDirectory____ variable from slot 5. For example, with 6
        ' locations the offset is 0 and the value comes from index 5.
        If (expressionId = 24) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = CType(compiledDataContexts(1),Login_Acme_Expressions_TypedDataContext2_ForReadOnly)
            Return dataContext.ValueType___Expr24Get
        End If
        ' Id 25 is another reference to Environment.CurrentDirectory. It reuses the writable
        ' slot-2 context that ids 3, 6 and 8 also use.
        If (expressionId = 25) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(2) Is Nothing) Then
                compiledDataContexts(2) = New Login_Acme_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext2 = CType(compiledDataContexts(2),Login_Acme_Expressions_TypedDataContext2)
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set, expressionId, Me.rootActivity, activityContext)
        End If
        If (expressionId = 26) Then
            ' Ids 26 and 27 read the same six locations as TypedDataContext2, but use the
            ' TypedDataContext4 classes and cache slots 5 and 6.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(5) Is Nothing) Then
                ' The offset comes from TypedDataContext4_ForReadOnly's own recorded count of 6.
                ' For example, 8 locations give offset 2, so ____currentDirectory____ is read from
                ' index 7.
                compiledDataContexts(5) = New Login_Acme_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(5),Login_Acme_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr26Get
        End If
        ' Id 27 is the reference form of Environment.CurrentDirectory, served by the writable
        ' TypedDataContext4 in slot 6, separate from the slot-2 context.
        If (expressionId = 27) Then
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = Login_Acme_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 7)
            If (compiledDataContexts(6) Is Nothing) Then
                compiledDataContexts(6) = New Login_Acme_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Login_Acme_Expressions_TypedDataContext4 = CType(compiledDataContexts(6),Login_Acme_Expressions_TypedDataContext4)
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr27Get, AddressOf dataContext.ValueType___Expr27Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' An unknown id yields Nothing instead of throwing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' The contexts built here compute their offsets from the expected counts recorded by the last
    ''' Validate of each class. Ids line up with the right slots only when CanExecuteExpression
    ''' validated that class against a list of the same shape.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' This overload receives resolved Location objects and uses no cache. Every call builds a
        ' new context and computes its offset from the list count.
        If (expressionId = 0) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            ' The read-only TypedDataContext2 takes offset = locations.Count minus 6 here too. For
            ' example, a list of 6 Location objects gives offset 0.
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get
        End If
        If (expressionId = 3) Then
            ' A writable context is built fresh on each call, so when its setter runs,
            ' SetValueTypeValues writes TimeoutDesired into the Location list passed to this call.
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2(locations, true)
            ' Here GetLocation gets only the getter and setter delegates, with no activity context
            ' or root activity.
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If
        If (expressionId = 4) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr5Get
        End If
        If (expressionId = 6) Then
            ' The returned Location wraps delegates bound to this new context, so later reads and
            ' writes through it still go to the Location list given in this call.
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        End If
        If (expressionId = 7) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr7Get
        End If
        If (expressionId = 8) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
        End If
        If (expressionId = 9) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get
        End If
        If (expressionId = 10) Then
            ' Ids 10 to 22 again need the seven-location list with WSSessionData last. For
            ' example, 7 Location objects give offset 0, and URL is read from index 0.
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr10Get
        End If
        If (expressionId = 11) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr11Get
        End If
        If (expressionId = 12) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3(locations, true)
            Return dataContext.GetLocation(Of Global.UiPath.Core.UiElement) _
                    (AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set)
        End If
        If (expressionId = 13) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr13Get
        End If
        If (expressionId = 14) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr14Get
        End If
        If (expressionId = 15) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr15Get
        End If
        If (expressionId = 16) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr16Get
        End If
        If (expressionId = 17) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr17Get
        End If
        If (expressionId = 18) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr18Get
        End If
        If (expressionId = 19) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr19Get
        End If
        If (expressionId = 20) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr20Get
        End If
        If (expressionId = 21) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr21Get
        End If
        If (expressionId = 22) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr22Get
        End If
        If (expressionId = 23) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr23Get
        End If
        If (expressionId = 24) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr24Get
        End If
        If (expressionId = 25) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext2(locations, true)
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr25Get, AddressOf dataContext.ValueType___Expr25Set)
        End If
        If (expressionId = 26) Then
            ' This context reads its offset base from TypedDataContext4_ForReadOnly's count, which
            ' only that class's own Validate sets to 6.
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get
        End If
        If (expressionId = 27) Then
            Dim dataContext = New Login_Acme_Expressions_TypedDataContext4(locations, true)
            Return dataContext.GetLocation(Of Global.System.String) _
                    (AddressOf dataContext.ValueType___Expr27Get, AddressOf dataContext.ValueType___Expr27Set)
        End If
        ' An unknown id yields Nothing instead of throwing.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Checks the 28 entries in id order and returns the first whose reference flag, exact text and
    ''' location layout all match. On success expressionId is set through ByRef and True is
    ''' returned.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The flag is tested first and Validate last. With AndAlso short-circuiting, Validate and
        ' its write to expectedLocationsCount run only once the flag and the text already match.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "New System.net.NetworkCredential("""", ""asdf"").SecurePassword")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext0_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 0
            Return true
        End If
        ' Id 1 and id 3 share this text. Only isReference decides between the value form and the
        ' Location form.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 1
            Return true
        End If
        ' The pieces joined with & form one text, so the split points do not matter. The joined
        ' text must still match the workflow's expression character for character. It must also
        ' stay in step with __Expr2Get, because the match is made on this text but __Expr2Get is
        ' what runs.
        If ((isReference = false)  _
                    AndAlso ((expressionText = ("new System.IO.FileInfo(System.Type.GetType(""UiPath_ACME_ObjectReposi"  _
                        &"tory.Login_Acme, UiPath.VelriRen"").Assembly"& _ 
                        ".Location).Directory.FullName"))  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 2
            Return true
        End If
        ' Same text as id 1, but with isReference True it maps to the writable TypedDataContext2,
        ' so the result is a Location that can also be assigned.
        If ((isReference = true)  _
                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 3
            Return true
        End If
        ' The expected text includes the surrounding double quotes, because the workflow
        ' expression is a VB string literal. Each doubled quote in the source stands for one quote
        ' character in the text.
        If ((isReference = false)  _
                    AndAlso ((expressionText = """Start logging into ACME""")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 4
            Return true
        End If
        ' A bare variable name such as URL matches only when the list passes TypedDataContext2's
        ' check. A list ending in WSSessionData has that name where ____currentDirectory____ is
        ' expected, so URL in that scope finds no id and False is returned.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "URL")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 5
            Return true
        End If
        ' The text Browser with isReference True appears for ids 6, 8 and 12. Ids 6 and 8 both
        ' validate against TypedDataContext2, and id 12 against TypedDataContext3. For identical
        ' text, flag and context, the entry listed first is the one returned.
        If ((isReference = true)  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 6
            Return true
        End If
        ' Same text as id 6, but with isReference False it selects the read-only class and yields
        ' a plain value.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 7
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 8
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 9
            Return true
        End If
        ' Same text as id 9, but this entry validates against TypedDataContext3, which needs
        ' WSSessionData as the last location. Take a list of 7 ending in WSSessionData.
        ' TypedDataContext2 uses offset 1 and finds WSSessionData at index 6 where
        ' ____currentDirectory____ must be, so id 9 fails and this entry matches instead.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 10
            Return true
        End If
        ' TimeoutDesired as bare text has only this seven-location entry. The same text in a
        ' six-location scope finds no id, and the method returns False.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "TimeoutDesired")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 11
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((expressionText = "Browser")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3.Validate(locations, true, 0))) Then
            expressionId = 12
            Return true
        End If
        ' Quoted messages match only in the scope their entry validates against. This one needs
        ' the seven-location layout with WSSessionData last.
        If ((isReference = false)  _
                    AndAlso ((expressionText = """Not already logged in""")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 13
            Return true
        End If
        ' Username as text has this single entry, so it compiles only where the list ends in
        ' WSSessionData.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Username")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 14
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 15
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 16
            Return true
        End If
        ' Password likewise has a single entry, id 17, in the seven-location scope.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Password")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 17
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 18
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 19
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = """Logged in successfully""")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 20
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = """Could not log in successfully""")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 21
            Return true
        End If
        ' The constructor call is compared as text, so an equivalent expression written
        ' differently, for example with extra spaces, finds no id.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "new System.Exception(""Could not log in successfully"")")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 22
            Return true
        End If
        ' The closing log message validates against the six-location layout, unlike the messages
        ' of ids 13, 20 and 21.
        If ((isReference = false)  _
                    AndAlso ((expressionText = """End logging into ACME""")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 23
            Return true
        End If
        ' ____currentDirectory____ is the name of a workflow variable and is matched literally as
        ' the whole text.
        If ((isReference = false)  _
                    AndAlso ((expressionText = "____currentDirectory____")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 24
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 25
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((expressionText = "____currentDirectory____")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 26
            Return true
        End If
        If ((isReference = true)  _
                    AndAlso ((expressionText = "System.Environment.CurrentDirectory")  _
                    AndAlso Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
            expressionId = 27
            Return true
        End If
        ' -1 together with False tells the caller that no compiled form exists for this text and
        ' location list.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' Returns the variable names an id depends on. The list is built fresh on every call, so a
    ''' caller that changes it affects nothing here.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Lists the names of the workflow variables an id reads. Literals,
        ' Environment.CurrentDirectory and the constructed credential or exception read none, so
        ' ids 0 to 4, 13, 20 to 23, 25 and 27 return an empty list.
        Dim result = New Global.System.Collections.Generic.List(Of String)()
        ' Each name must match a property the expression reads. For example, id 5 reads URL, so
        ' only URL is listed and not the other four arguments its context also declares.
        If (expressionId = 5) Then
            result.Add("URL")
        End If
        ' Ids 6, 7, 8 and 12 read Browser, whether as a value or as a reference, so each lists
        ' Browser alone.
        If (expressionId = 6) Then
            result.Add("Browser")
        End If
        If (expressionId = 7) Then
            result.Add("Browser")
        End If
        If (expressionId = 8) Then
            result.Add("Browser")
        End If
        ' The conversion ids list TimeoutDesired because the field copy they convert is loaded
        ' from that variable's slot by GetValueTypeValues.
        If (expressionId = 9) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 10) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 11) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 12) Then
            result.Add("Browser")
        End If
        If (expressionId = 14) Then
            result.Add("Username")
        End If
        If (expressionId = 15) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 16) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 17) Then
            result.Add("Password")
        End If
        If (expressionId = 18) Then
            result.Add("TimeoutDesired")
        End If
        If (expressionId = 19) Then
            result.Add("TimeoutDesired")
        End If
        ' Only the variable form is listed. The ids that use Environment.CurrentDirectory depend
        ' on process state, which no location reflects.
        If (expressionId = 24) Then
            result.Add("____currentDirectory____")
        End If
        If (expressionId = 26) Then
            result.Add("____currentDirectory____")
        End If
        ' An id outside 0 to 27 also yields an empty list rather than an error.
        Return result
    End Function
    
    ''' <summary>
    ''' Returns a LINQ expression tree for an id. The tree comes from a throwaway context of the
    ''' same class that InvokeExpression uses for that id, so both describe the same expression.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Contexts here are built from location references only. No offset is set, so
        ' locationsOffset keeps its default of 0. The tree from the matching __ExprNGetTree is
        ' returned.
        If (expressionId = 0) Then
            Return (New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            ' Reference ids return only the getter tree. No tree is produced for the setter.
            Return (New Login_Acme_Expressions_TypedDataContext2(locationReferences)).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return (New Login_Acme_Expressions_TypedDataContext2(locationReferences)).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return (New Login_Acme_Expressions_TypedDataContext2(locationReferences)).__Expr8GetTree
        End If
        If (expressionId = 9) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
        End If
        If (expressionId = 10) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr10GetTree
        End If
        If (expressionId = 11) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr11GetTree
        End If
        If (expressionId = 12) Then
            Return (New Login_Acme_Expressions_TypedDataContext3(locationReferences)).__Expr12GetTree
        End If
        If (expressionId = 13) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr13GetTree
        End If
        If (expressionId = 14) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr14GetTree
        End If
        If (expressionId = 15) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr15GetTree
        End If
        If (expressionId = 16) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr16GetTree
        End If
        If (expressionId = 17) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr17GetTree
        End If
        If (expressionId = 18) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr18GetTree
        End If
        If (expressionId = 19) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr19GetTree
        End If
        If (expressionId = 20) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr20GetTree
        End If
        If (expressionId = 21) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr21GetTree
        End If
        If (expressionId = 22) Then
            Return (New Login_Acme_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr22GetTree
        End If
        If (expressionId = 23) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr23GetTree
        End If
        If (expressionId = 24) Then
            Return (New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr24GetTree
        End If
        If (expressionId = 25) Then
            Return (New Login_Acme_Expressions_TypedDataContext2(locationReferences)).__Expr25GetTree
        End If
        If (expressionId = 26) Then
            Return (New Login_Acme_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr26GetTree
        End If
        If (expressionId = 27) Then
            Return (New Login_Acme_Expressions_TypedDataContext4(locationReferences)).__Expr27GetTree
        End If
        ' An unknown id gives Nothing, as in both InvokeExpression overloads.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the writable context chain. It declares no variables and supplies the offset and
    ''' cache helpers the derived contexts use.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' No property of this class reads it. SetLocationsOffset keeps it equal to the values held
        ''' by the derived levels.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This value is shared by all instances of the class. Validate writes it and the
        ''' constructors read it, so Validate for this class must run before any constructor that
        ''' computes an offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes the references and the activity context to CompiledDataContext, then sets the
        ''' offset only when asked to.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The offset is the number of locations in front of this context's own block,
                ' computed as locations.Count minus the count recorded by Validate. This context's
                ' variables are always the last ones in the list. For example, with 9 locations
                ' and TypedDataContext3 expecting 7, the offset is 2, so URL is read from index 2
                ' and WSSessionData from index 8. expectedLocationsCount is only set by Validate.
                ' If no Validate of this class has run, the count is still 0, the offset equals
                ' locations.Count, and every slot index falls past the end of the list.
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used by the Location overload of InvokeExpression. The offset rule is the same, with the
        ''' count taken from the resolved Location list.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This constructor sets no offset. It is only used to build expression trees, where no
        ''' variable values are read.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards both arguments unchanged to the base CompiledDataContext method. The outer
        ''' class calls the wrapper, not the base method.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards every argument unchanged to the base cache lookup, including the array length
        ''' passed by the caller.
        ''' </summary>
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Ends the chain of SetLocationsOffset calls made by derived classes. It stores the value
        ''' and forwards nothing further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Ends the chain of Validate calls made by TypedDataContext1. The offset argument is
        ''' ignored because this level owns no slots.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' A list count is never negative, so this Validate always returns True after recording
            ' 0 as the expected count.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Login_Acme_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only context chain. It holds expression 0, which reads no variables and so
    ''' needs no slots of its own.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Stored but not read by any member of this class, since expression 0 reads no location.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 0 by Validate. With that value the constructors compute an offset equal to the
        ''' length of the list.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Used directly for id 0 in the cached path and, through the MyBase chain, by every
        ''' read-only context. Derived classes pass False, so this level then computes nothing.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Called once per root instance from InvokeExpression, to fill dataContextActivities
        ''' before the first cache lookup.
        ''' </summary>
        Friend Overloads Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Last stop of the read-only SetLocationsOffset chain. It has no base level to forward to.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree must describe the same expression as __Expr0Get. One is returned for
            ' inspection and the other is what runs, so change both together.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Security.SecureString)) = Function() New Global.System.Net.NetworkCredential("", "asdf").SecurePassword
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Global.System.Security.SecureString
            ' A new NetworkCredential is built on every evaluation and only its SecurePassword is
            ' returned. Nothing is cached between calls.
            Return New Global.System.Net.NetworkCredential("", "asdf").SecurePassword
        End Function
        
        Public Function ValueType___Expr0Get() As Global.System.Security.SecureString
            ' This class keeps no value-type copies, so the call only reaches the base
            ' implementation. It comes first here as in every other wrapper.
            Me.GetValueTypeValues
            Return __Expr0Get
        End Function
        
        ''' <summary>
        ''' Validate for id 0 accepts any location list, because expression 0 reads no variable, and
        ''' records 0 as the expected count.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            Login_Acme_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Declares the five workflow arguments at fixed slots relative to locationsOffset: URL 0,
    ''' TimeoutDesired 1, Username 2, Password 3, Browser 4. It holds no expressions of its own.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext1
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' Each class keeps its own private offset. They must all hold the same value, and the
        ''' chained SetLocationsOffset makes sure of that.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by Validate. It is read only when this class itself is built with
        ''' computelocationsOffset True; derived classes pass False and use their own counts.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' TimeoutDesired is an Integer, so it is held as a field copy instead of a property over
        ''' the location. The copy is only valid after GetValueTypeValues has loaded it from slot 1.
        ''' In writable contexts it is pushed back to slot 1 by SetValueTypeValues.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base constructor is passed False so that only the most derived class computes
            ' the offset, from its own expected count. The base classes receive that same value
            ' through the chained SetLocationsOffset call. If they computed it themselves from
            ' their smaller counts, they would point at the wrong slots.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule for resolved Location lists. MyBase gets False for the same reason as
        ''' in the LocationReference constructor.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reference-type arguments are read fresh on each access instead of being copied into a
        ''' field, so no reload step is needed for them.
        ''' </summary>
        Protected Property URL() As String
            Get
                ' The list index is the slot number plus the offset. For example, with an offset
                ' of 2, URL is read from index 2.
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
            Set
                ' Reference expressions use the setter. The value goes to the same index the
                ' getter reads.
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Username sits at slot 2, after TimeoutDesired at slot 1. TimeoutDesired has no property
        ''' here because it is held as a field.
        ''' </summary>
        Protected Property Username() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property Password() As Global.System.Security.SecureString
            Get
                ' Whatever slot 3 holds is returned, cast to SecureString. If the argument was
                ' never set, the result is Nothing.
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),Global.System.Security.SecureString)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Browser at slot 4 is the last of the five arguments. TypedDataContext2 continues the
        ''' numbering at slot 5.
        ''' </summary>
        Protected Property Browser() As Global.UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
            Set
                ' Assigning through this setter is how ids 6, 8 and 12 store a new element.
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Each class in the chain keeps its own private locationsOffset, and every property reads
        ''' through its own class's field. Calling MyBase here copies the same offset into every
        ''' level. If that call is dropped, properties declared in base classes, such as URL or
        ''' Browser, keep reading with offset 0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' The Integer argument is copied from slot 1 into the field before any expression
            ' reads it. The base implementation is called afterwards so that lower levels can load
            ' their own value-type copies.
            Me.TimeoutDesired = CType(Me.GetVariableValue((1 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' The field is written back to slot 1 after a setter has run. Only the writable
            ' contexts do this; the ForReadOnly classes never write values back.
            Me.SetVariableValue((1 + Me.locationsOffset), Me.TimeoutDesired)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The list must hold at least 5 locations. When validateLocationCount is True, the
            ' offset is recomputed so the five names are checked against the last five entries.
            ' When it is False, a derived class has already fixed the offset and it is used
            ' unchanged.
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, 9 references give offset 4 when this class validates on its own.
                ' When TypedDataContext2 calls it, the offset arrives already computed.
                offset = (locationReferences.Count - 5)
            End If
            ' This side effect is what the constructors rely on. It records 5 so that a context
            ' built with computelocationsOffset True uses offset = Count - 5.
            Login_Acme_Expressions_TypedDataContext1.expectedLocationsCount = 5
            ' Each slot must match both its name and its exact type. The IsNot GetType test
            ' rejects subclasses as well as other types. Slot order is URL 0, TimeoutDesired 1,
            ' Username 2, Password 3, Browser 4. The properties above use the same numbers, so the
            ' two must change together.
            If ((locationReferences((offset + 0)).Name <> "URL")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "Username")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "Password")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.System.Security.SecureString))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            If ((locationReferences((offset + 1)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.System.Int32))) Then
                Return false
            End If
            ' The base is called with False and the offset already computed here, so it checks its
            ' slots in the same block instead of recomputing the offset from its own smaller
            ' count.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1. It has the same slot layout but getters only,
    ''' and it has no SetValueTypeValues override, so no value is ever written back.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext1_ForReadOnly
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' The chained SetLocationsOffset keeps it equal to the derived levels' offsets. URL,
        ''' Username, Password, Browser and TimeoutDesired are read through this copy.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by this class's Validate. It is separate from the count of the writable
        ''' TypedDataContext1.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Integer copy of slot 1 that the read-only conversions read. GetValueTypeValues loads it,
        ''' and this chain never writes it back.
        ''' </summary>
        Protected TimeoutDesired As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter only, because no read-only expression assigns URL.
        ''' </summary>
        Protected ReadOnly Property URL() As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property Username() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property Password() As Global.System.Security.SecureString
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),Global.System.Security.SecureString)
            End Get
        End Property
        
        Protected ReadOnly Property Browser() As Global.UiPath.Core.UiElement
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),Global.UiPath.Core.UiElement)
            End Get
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Copies the offset into this level and forwards it to TypedDataContext0_ForReadOnly, so
        ''' both levels agree.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Loads TimeoutDesired before each read-only evaluation. For example, if slot 1 holds 45,
        ''' the field becomes 45 and ids 9 or 10 return 45.0. If the slot holds Nothing, CType gives
        ''' 0.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.TimeoutDesired = CType(Me.GetVariableValue((1 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Same count rule as the writable class: at least 5 locations, with the offset taken
            ' from the end of the list when counting.
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            Login_Acme_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences((offset + 0)).Name <> "URL")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "Username")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "Password")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(Global.System.Security.SecureString))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "Browser")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
                Return false
            End If
            ' TimeoutDesired must be exactly Int32. The field copy and the CType in
            ' GetValueTypeValues depend on that.
            If ((locationReferences((offset + 1)).Name <> "TimeoutDesired")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(Global.System.Int32))) Then
                Return false
            End If
            ' Passing False stops TypedDataContext0_ForReadOnly from recomputing the offset. It
            ' only records 0 and returns True.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ____currentDirectory____ at slot 5 and holds the reference expressions 3, 6, 8 and 25.
    ''' Values assigned through them are written back to the workflow.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext2
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext1
        
        ''' <summary>
        ''' Only ____currentDirectory____ reads this copy. The inherited properties read their own
        ''' levels' copies, which SetLocationsOffset keeps equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by Validate. The constructors with computelocationsOffset True subtract it from
        ''' the list count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' For example, a list of 8 references gives offset 2, and the chained call hands that same
        ''' 2 to every level below.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 5 follows the five arguments of TypedDataContext1, so this index only holds if that
        ''' block keeps exactly five slots.
        ''' </summary>
        Protected Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset used for slot 5 and passes it down, so TypedDataContext1's argument
        ''' properties use the same base index.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree must describe the same expression as __Expr3Get and __Expr3Set.
        ''' </summary>
        Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As String
            ' This reads the process working directory, not the ____currentDirectory____ variable,
            ' and the two can differ.
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        ''' <summary>
        ''' GetValueTypeValues runs first even though CurrentDirectory needs no variable. This keeps
        ''' TimeoutDesired current in the cached context, which other ids share.
        ''' </summary>
        Public Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues
            Return __Expr3Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As String)
            ' Setting Environment.CurrentDirectory changes the working directory of the whole
            ' process. Every relative path resolved afterwards, anywhere in the process, is
            ' affected. The assignment throws if the directory does not exist.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr3Set(ByVal value As String)
            ' The order matters. First load the value-type copies, then run the setter, then write
            ' the copies back. Without the first step, SetValueTypeValues writes whatever the
            ' TimeoutDesired field last held back into slot 1. On a freshly built context that is
            ' 0, which would overwrite the workflow's timeout with 0.
            Me.GetValueTypeValues
            __Expr3Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
            ' Browser in the lambda is the inherited TypedDataContext1 property, which reads slot
            ' 4 at the current offset.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Function() Browser
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As Global.UiPath.Core.UiElement
            ' Reads slot 4. For example, with 6 locations the offset is 0 and the value comes from
            ' index 4.
            Return Browser
        End Function
        
        Public Function ValueType___Expr6Get() As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return __Expr6Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr6Set(ByVal value As Global.UiPath.Core.UiElement)
            ' Assigning Browser writes to slot 4 through SetVariableValue, at the current offset.
            Browser = value
        End Sub
        
        Public Sub ValueType___Expr6Set(ByVal value As Global.UiPath.Core.UiElement)
            ' Same Get, set, Set order as for id 3. It keeps TimeoutDesired in slot 1 unchanged
            ' while Browser is written.
            Me.GetValueTypeValues
            __Expr6Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Function() Browser
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As Global.UiPath.Core.UiElement
            Return Browser
        End Function
        
        Public Function ValueType___Expr8Get() As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return __Expr8Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr8Set(ByVal value As Global.UiPath.Core.UiElement)
            ' Writes slot 4 in the same way as __Expr6Set. The wrapper brackets the write with the
            ' value-type load and write-back.
            Browser = value
        End Sub
        
        Public Sub ValueType___Expr8Set(ByVal value As Global.UiPath.Core.UiElement)
            Me.GetValueTypeValues
            __Expr8Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr25GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr25Get() As String
            ' Gives the same value as ids 1, 3 and 27: the process working directory at the moment
            ' of the read.
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr25Get() As String
            Me.GetValueTypeValues
            Return __Expr25Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr25Set(ByVal value As String)
            ' Like id 3, this changes the process-wide working directory and throws for a folder
            ' that does not exist.
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr25Set(ByVal value As String)
            Me.GetValueTypeValues
            __Expr25Set(value)
            ' Writes TimeoutDesired back with the value just loaded, because the assignment
            ' changed CurrentDirectory, which is not a slot of this context.
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' TypedDataContext2 needs 6 locations. It checks slot 5 itself and leaves slots 0 to 4 to
        ''' TypedDataContext1 at the same offset. For example, with exactly 6 locations the offset
        ''' is 0 and ____currentDirectory____ must be at index 5.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, 8 references give offset 2, so the name check then looks at index
                ' 7.
                offset = (locationReferences.Count - 6)
            End If
            Login_Acme_Expressions_TypedDataContext2.expectedLocationsCount = 6
            If ((locationReferences((offset + 5)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            ' Hands the same offset to TypedDataContext1, which then checks indexes offset through
            ' offset+4.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext2, used for the value expressions 1, 2, 4, 5, 7, 9,
    ''' 23 and 24.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext2_ForReadOnly
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by Validate. Both InvokeExpression overloads read it when they build slot-1
        ''' contexts.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only twin of the writable ____currentDirectory____ property. Ids 24 and 26 read it.
        ''' </summary>
        Protected ReadOnly Property ____currentDirectory____() As String
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr1Get() As String
            ' The timeout reload does not change this expression's result, but every wrapper
            ' follows the same load-then-evaluate pattern.
            Me.GetValueTypeValues
            Return __Expr1Get
        End Function
        
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            ' Must describe the same call as __Expr2Get. The type name and the assembly name are
            ' passed to Type.GetType as one assembly-qualified string.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.Login_Acme, UiPath.VelriRen").Assembly.Location).Directory.FullName
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As String
            ' Returns the folder of the assembly that defines the named type. Type.GetType returns
            ' Nothing when the assembly-qualified name cannot be resolved, and the Assembly access
            ' then throws NullReferenceException. The type name must stay identical to the one in
            ' __Expr2GetTree, and to the text matched for id 2.
            Return New Global.System.IO.FileInfo(Global.System.Type.GetType("UiPath_VelriRen.Login_Acme, U"& _ 
                    "iPath.VelriRen").Assembly.Location).Directory.FullName
        End Function
        
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues
            Return __Expr2Get
        End Function
        
        Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
            ' The log text is returned as Object, so the caller receives the literal string typed
            ' as Object.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Start logging into ACME"
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Object
            Return "Start logging into ACME"
        End Function
        
        Public Function ValueType___Expr4Get() As Object
            Me.GetValueTypeValues
            Return __Expr4Get
        End Function
        
        Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
            ' URL in the lambda is the read-only property from TypedDataContext1_ForReadOnly.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() URL
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As String
            Return URL
        End Function
        
        Public Function ValueType___Expr5Get() As String
            Me.GetValueTypeValues
            Return __Expr5Get
        End Function
        
        Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Function() Browser
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Global.UiPath.Core.UiElement
            Return Browser
        End Function
        
        Public Function ValueType___Expr7Get() As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return __Expr7Get
        End Function
        
        Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As Double
            ' Uses the field loaded by GetValueTypeValues. Calling __Expr9Get without the wrapper
            ' would convert whatever the field last held, 0 on a new context.
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr9Get() As Double
            Me.GetValueTypeValues
            Return __Expr9Get
        End Function
        
        Friend Function __Expr23GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "End logging into ACME"
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr23Get() As Object
            Return "End logging into ACME"
        End Function
        
        Public Function ValueType___Expr23Get() As Object
            Me.GetValueTypeValues
            Return __Expr23Get
        End Function
        
        Friend Function __Expr24GetTree() As Global.System.Linq.Expressions.Expression
            ' This reads the workflow variable ____currentDirectory____ at slot 5, not
            ' Environment.CurrentDirectory. Its value is whatever was last assigned to the
            ' variable.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() ____currentDirectory____
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr24Get() As String
            ' For example, with 6 locations this reads index 5, and with 8 locations it reads
            ' index 7.
            Return ____currentDirectory____
        End Function
        
        Public Function ValueType___Expr24Get() As String
            Me.GetValueTypeValues
            Return __Expr24Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Needs 6 locations, with ____currentDirectory____ last. Slots 0 to 4 are left to
            ' TypedDataContext1_ForReadOnly at the same offset.
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            Login_Acme_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 6
            If ((locationReferences((offset + 5)).Name <> "____currentDirectory____")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Global.System.String))) Then
                Return false
            End If
            ' Slots 0 to 4 are then checked at the same offset, so all six names must sit together
            ' at the end of the list.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds WSSessionData at slot 6 and holds the reference expression 12. It is only accepted
    ''' where WSSessionData directly follows ____currentDirectory____.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext3
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 7 by Validate. The slot-4 constructors read it when they build the context for id
        ''' 12.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' For example, 7 references give offset 0 and 10 references give offset 3.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Typed Object, so the value is returned as stored, with no cast.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((6 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Starts a four-level chain. TypedDataContext3, 2, 1 and 0 each store the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr12GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Function() Browser
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As Global.UiPath.Core.UiElement
            ' Browser is the TypedDataContext1 property. With 7 locations it reads index 4 and
            ' leaves WSSessionData at index 6 untouched.
            Return Browser
        End Function
        
        Public Function ValueType___Expr12Get() As Global.UiPath.Core.UiElement
            Me.GetValueTypeValues
            Return __Expr12Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr12Set(ByVal value As Global.UiPath.Core.UiElement)
            Browser = value
        End Sub
        
        Public Sub ValueType___Expr12Set(ByVal value As Global.UiPath.Core.UiElement)
            ' Same load, assign, write-back order as the TypedDataContext2 setters. TimeoutDesired
            ' is the only value-type copy in this chain.
            Me.GetValueTypeValues
            __Expr12Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' TypedDataContext3 needs 7 locations, with WSSessionData in the last slot. For example,
        ''' with 9 locations the offset is 2: WSSessionData must be at index 8,
        ''' ____currentDirectory____ at index 7, and URL at index 2.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            ' The count is recorded before the name checks, so it is updated even when Validate
            ' then returns False.
            Login_Acme_Expressions_TypedDataContext3.expectedLocationsCount = 7
            ' WSSessionData must be declared exactly as Object. A variable of any more specific
            ' type fails this test.
            If ((locationReferences((offset + 6)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(Global.System.Object))) Then
                Return false
            End If
            ' TypedDataContext2 then checks slot 5 and passes on to TypedDataContext1 for slots 0
            ' to 4, all at this offset.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext3, used for the value expressions 10 to 22.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext3_ForReadOnly
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 7 by Validate. It is read when the slot-3 contexts for ids 10, 11 and 13 to 22
        ''' are built.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
        End Property
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr10GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As Double
            ' For example, a TimeoutDesired of 60 gives 60.0. The conversion is exact for every
            ' Integer value.
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr10Get() As Double
            Me.GetValueTypeValues
            Return __Expr10Get
        End Function
        
        Friend Function __Expr11GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Integer)) = Function() TimeoutDesired
            ' Func(Of Integer) keeps the tree's result type Integer, matching __Expr11Get.
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As Integer
            ' Unlike ids 10, 15, 16, 18 and 19, this returns the Integer unconverted.
            Return TimeoutDesired
        End Function
        
        Public Function ValueType___Expr11Get() As Integer
            Me.GetValueTypeValues
            Return __Expr11Get
        End Function
        
        Friend Function __Expr13GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Not already logged in"
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr13Get() As Object
            Return "Not already logged in"
        End Function
        
        Public Function ValueType___Expr13Get() As Object
            Me.GetValueTypeValues
            Return __Expr13Get
        End Function
        
        Friend Function __Expr14GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Username
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr14Get() As String
            ' Returns slot 2 cast to String. If the argument was never set, the result is Nothing.
            Return Username
        End Function
        
        Public Function ValueType___Expr14Get() As String
            Me.GetValueTypeValues
            Return __Expr14Get
        End Function
        
        Friend Function __Expr15GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr15Get() As Double
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr15Get() As Double
            Me.GetValueTypeValues
            Return __Expr15Get
        End Function
        
        Friend Function __Expr16GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr16Get() As Double
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr16Get() As Double
            Me.GetValueTypeValues
            Return __Expr16Get
        End Function
        
        Friend Function __Expr17GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree only references the Password property. It never turns the SecureString into
            ' plain text.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Security.SecureString)) = Function() Password
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr17Get() As Global.System.Security.SecureString
            ' Returns slot 3 cast to SecureString. If the argument was never set, the result is
            ' Nothing.
            Return Password
        End Function
        
        Public Function ValueType___Expr17Get() As Global.System.Security.SecureString
            Me.GetValueTypeValues
            Return __Expr17Get
        End Function
        
        Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr18Get() As Double
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr18Get() As Double
            Me.GetValueTypeValues
            Return __Expr18Get
        End Function
        
        Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Function() Global.System.Convert.ToDouble(TimeoutDesired)
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr19Get() As Double
            Return Global.System.Convert.ToDouble(TimeoutDesired)
        End Function
        
        Public Function ValueType___Expr19Get() As Double
            Me.GetValueTypeValues
            Return __Expr19Get
        End Function
        
        Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Logged in successfully"
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr20Get() As Object
            Return "Logged in successfully"
        End Function
        
        Public Function ValueType___Expr20Get() As Object
            Me.GetValueTypeValues
            Return __Expr20Get
        End Function
        
        Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() "Could not log in successfully"
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr21Get() As Object
            Return "Could not log in successfully"
        End Function
        
        Public Function ValueType___Expr21Get() As Object
            Me.GetValueTypeValues
            Return __Expr21Get
        End Function
        
        Friend Function __Expr22GetTree() As Global.System.Linq.Expressions.Expression
            ' The tree builds the same Exception message as __Expr22Get.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Exception)) = Function() New Global.System.Exception("Could not log in successfully")
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr22Get() As Global.System.Exception
            ' A new Exception is built on every evaluation. The workflow receives a fresh instance
            ' each time this expression runs.
            Return New Global.System.Exception("Could not log in successfully")
        End Function
        
        Public Function ValueType___Expr22Get() As Global.System.Exception
            Me.GetValueTypeValues
            Return __Expr22Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Same seven-location rule as the writable TypedDataContext3.
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, 10 references give offset 3, so WSSessionData must be at index 9.
                offset = (locationReferences.Count - 7)
            End If
            Login_Acme_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 7
            If ((locationReferences((offset + 6)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(Global.System.Object))) Then
                Return false
            End If
            ' Passing False stops TypedDataContext2_ForReadOnly from recomputing the offset as
            ' Count minus 6. With 7 references that would give 1 instead of 0 and shift every
            ' check by one slot.
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Inherits TypedDataContext2 and adds no slots. It gives id 27 its own cache slot, 6, and its
    ''' own expected location count.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext4
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Builds the slot-6 context for id 27. The chain below it is TypedDataContext2's, so the
        ''' layout is the six-location one.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' expectedLocationsCount here is set to 6 by this class's own Validate.
                ' TypedDataContext2's shared value is not what this constructor reads.
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr27GetTree() As Global.System.Linq.Expressions.Expression
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() Global.System.Environment.CurrentDirectory
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr27Get() As String
            Return Global.System.Environment.CurrentDirectory
        End Function
        
        Public Function ValueType___Expr27Get() As String
            Me.GetValueTypeValues
            Return __Expr27Get
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr27Set(ByVal value As String)
            Global.System.Environment.CurrentDirectory = value
        End Sub
        
        Public Sub ValueType___Expr27Set(ByVal value As String)
            Me.GetValueTypeValues
            __Expr27Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Needs the same 6 locations as TypedDataContext2. All slot checks are left to that
            ' class's Validate at the computed offset.
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                ' For example, 6 references give offset 0, and ____currentDirectory____ must then
                ' be at index 5 for TypedDataContext2's check to pass.
                offset = (locationReferences.Count - 6)
            End If
            ' Only this class's count is set here. TypedDataContext2.Validate then sets its own
            ' count to 6 as the check continues.
            Login_Acme_Expressions_TypedDataContext4.expectedLocationsCount = 6
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext4. It holds id 26 and uses cache slot 5.
    ''' </summary>
    <System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Activities", "4.0.0.0")>  _
    Private Class Login_Acme_Expressions_TypedDataContext4_ForReadOnly
        Inherits Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by this class's Validate and read only by its own constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Login_Acme_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Overloads Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr26GetTree() As Global.System.Linq.Expressions.Expression
            ' Reads the ____currentDirectory____ variable, like id 24, not the process working
            ' directory.
            Dim tree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of String)) = Function() ____currentDirectory____
            Return Me.RewriteExpressionTree(tree)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr26Get() As String
            Return ____currentDirectory____
        End Function
        
        Public Function ValueType___Expr26Get() As String
            Me.GetValueTypeValues
            Return __Expr26Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Same rule as TypedDataContext4: 6 locations, with every name and type check left to
            ' TypedDataContext2_ForReadOnly.
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            ' Recorded here, and TypedDataContext2_ForReadOnly records 6 again for itself as the
            ' check chain continues.
            Login_Acme_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 6
            Return Login_Acme_Expressions.Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
