' Resolves the workflow's compiled expressions against the runtime's variable locations through
' ICompiledExpressionRoot. CanExecuteExpression maps an expression's text, result type, reference
' flag and location layout to a numeric id, and both InvokeExpression overloads and
' GetExpressionTreeForExpression dispatch on that id. Each id is served by a nested data-context
' class, read-write for the Browser references and read-only for the SecureString value, which
' maps Browser and Extracted to the last two location slots. The nested classes form two parallel
' chains whose levels each keep a copy of one offset, and Validate sets a shared count that the
' constructors then read, so validation must come first.
Imports System.ComponentModel
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Reflection
Imports System.Net
Imports System.Security
Imports UiPath.Core

Namespace Namespace_cf7a
    ''' <summary>
    ''' Holds the root activity and one lazily fetched data-context-activities object for the life
    ''' of the instance, and every cached expression lookup goes through these two fields.
    ''' </summary>
    Public Class Test_Expressions
        Implements ICompiledExpressionRoot

        ''' <summary>
        ''' The activity tree the expressions belong to; it is set once in the constructor and
        ''' passed to every cache lookup, so it is never Nothing after construction.
        ''' </summary>
        Private rootActivity As Activity
        ''' <summary>
        ''' Filled on the first InvokeExpression call that has an activity context, then reused. It
        ''' stays Nothing until then, and the Location-list overload never reads it.
        ''' </summary>
        Private dataContextActivities As Object

        ''' <summary>
        ''' Passed unchanged to the activities lookup and to every cache helper; no code here
        ''' changes it from True.
        ''' </summary>
        Private forImplementation As Boolean = True

        Public Sub New(rootActivity As Activity)
            ' Rejecting Nothing here keeps InvokeExpression from handing a missing root to the
            ' cache lookups later.
            If rootActivity Is Nothing Then
                Throw New ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
            ' Reports VB as the language of the expression texts matched in CanExecuteExpression.
            Return "VB"
        End Function

        ''' <summary>
        ''' This is the runtime path. It fetches the per-context cache of data contexts and creates
        ''' the needed one on first use. It then returns a Location for the reference ids 0 and 2,
        ''' or evaluates id 1 to a SecureString; any other id yields Nothing.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of LocationReference), activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
            If Me.dataContextActivities Is Nothing Then
                ' Fetched once per instance through the helper declared on the chain's base class;
                ' later calls skip straight to the cache.
                Me.dataContextActivities = Test_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, forImplementation)
            End If

            If expressionId = 0 Then
                ' The count 2 sizes the cache array. Slot 0 holds the read-write context shared by
                ' ids 0 and 2, and slot 1 holds the read-only one for id 1.
                Dim compiledDataContextCache As CompiledDataContext() = Test_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, forImplementation, 2)
                ' Built only when the slot is empty, so repeated evaluations in the same activity
                ' context reuse one context. Passing True makes the constructor derive the slot
                ' offset from the location count.
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New Test_Expressions_TypedDataContext2(locations, activityContext, True)
                End If

                Dim typedDataContext As Test_Expressions_TypedDataContext2 = DirectCast(compiledDataContextCache(0), Test_Expressions_TypedDataContext2)

                ' A reference expression returns a Location wrapping the getter and setter pair,
                ' so the caller can assign Browser through it rather than receive its value.
                Return typedDataContext.GetLocation(Of UiElement)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            End If

            If expressionId = 1 Then
                ' Requested on the read-only class with the same count of 2; only slot 1 of the
                ' returned array is used here.
                Dim compiledDataContextCache As CompiledDataContext() = Test_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, forImplementation, 2)
                If compiledDataContextCache(1) Is Nothing Then
                    compiledDataContextCache(1) = New Test_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                Dim typedDataContext As Test_Expressions_TypedDataContext2_ForReadOnly = DirectCast(compiledDataContextCache(1), Test_Expressions_TypedDataContext2_ForReadOnly)

                ' A value expression is evaluated at once, and the SecureString itself is
                ' returned, not a Location.
                Return typedDataContext.ValueType___Expr1Get()
            End If

            If expressionId = 2 Then
                ' Same slot and context type as id 0, so ids 0 and 2 share one cached read-write
                ' context per activity context.
                Dim compiledDataContextCache As CompiledDataContext() = Test_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, forImplementation, 2)
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New Test_Expressions_TypedDataContext2(locations, activityContext, True)
                End If

                Dim typedDataContext As Test_Expressions_TypedDataContext2 = DirectCast(compiledDataContextCache(0), Test_Expressions_TypedDataContext2)

                Return typedDataContext.GetLocation(Of UiElement)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            End If

            ' Ids outside 0 to 2 fall through to Nothing rather than throwing.
            Return Nothing
        End Function

        ''' <summary>
        ''' This overload works from already resolved Locations. It builds a fresh data context on
        ''' every call with no caching, and passes True so the offset still comes from the list
        ''' length; for example, 2 locations and an expected count of 2 give offset 0.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
            If expressionId = 0 Then
                Dim typedDataContext As Test_Expressions_TypedDataContext2 = New Test_Expressions_TypedDataContext2(locations, True)
                ' Unlike the cached path, GetLocation is called here without an id, root or
                ' activity context.
                Return typedDataContext.GetLocation(Of UiElement)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set)
            End If

            If expressionId = 1 Then
                Dim typedDataContext As Test_Expressions_TypedDataContext2_ForReadOnly = New Test_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                ' Evaluated directly on the new read-only context; the result is the SecureString
                ' value.
                Return typedDataContext.ValueType___Expr1Get()
            End If

            If expressionId = 2 Then
                Dim typedDataContext As Test_Expressions_TypedDataContext2 = New Test_Expressions_TypedDataContext2(locations, True)
                Return typedDataContext.GetLocation(Of UiElement)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set)
            End If

            Return Nothing
        End Function

        ''' <summary>
        ''' Matching is exact: type identity, the literal expression text, the reference flag and a
        ''' Validate pass over the locations must all hold. The first branch that matches sets
        ''' expressionId, and a miss sets it to -1 and returns False.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
            ' For a reference to Browser as UiElement, Validate with True checks that the last two
            ' locations are Browser and Extracted, whatever comes before them.
            If isReference _
                AndAlso type Is GetType(Global.UiPath.Core.UiElement) _
                AndAlso expressionText = "Browser" _
                AndAlso Test_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 0
                Return True
            End If

            ' A value expression whose text must equal this literal exactly, doubled quotes
            ' included; the location check is the same layout test the read-write class performs.
            If Not isReference _
                AndAlso type Is GetType(Global.System.Security.SecureString) _
                AndAlso expressionText = "new System.Net.NetworkCredential("""", ""asdf"").SecurePassword" _
                AndAlso Test_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 1
                Return True
            End If

            If isReference _
                AndAlso type Is GetType(Global.UiPath.Core.UiElement) _
                AndAlso expressionText = "Browser" _
                AndAlso Test_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
                expressionId = 2
                Return True
            End If

            ' The value -1 tells the caller that no expression here matched.
            expressionId = -1
            Return False
        End Function

        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
            ' Returns a new empty list on every call, whatever the id, so no location is named as
            ' required.
            Return New List(Of String)()
        End Function

        ''' <summary>
        ''' Builds a LINQ expression tree for the id, using a data context made from location
        ''' references alone; unknown ids give Nothing.
        ''' </summary>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
            If expressionId = 0 Then
                ' The context is temporary, but the tree captures it as a constant, so it lives as
                ' long as the returned tree does.
                Return (New Test_Expressions_TypedDataContext2(locationReferences)).__Expr0GetTree()
            End If

            If expressionId = 1 Then
                Return (New Test_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree()
            End If

            If expressionId = 2 Then
                Return (New Test_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree()
            End If

            Return Nothing
        End Function

        ''' <summary>
        ''' This is the base of the read-write chain. It declares no variables, and its Validate
        ''' accepts any list, so it adds nothing to the slot layout.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext0
            Inherits CompiledDataContext

            ''' <summary>
            ''' Shared by all instances and written only by Validate; with no variables to map, it
            ''' is set to 0.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' This level's copy of the offset; the derived levels push the same value down through
            ''' SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Used with an activity context. When computelocationsOffset is True, the offset is
            ''' the list length minus the shared count; for example, 3 locations and a count of 0
            ''' give 3.
            ''' </summary>
            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' Variant over resolved Locations, with the same offset rule.
            ''' </summary>
            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' Tree-building constructor; it sets no offset, so the field keeps its default of 0.
            ''' </summary>
            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                ' Forwards to the base class's shared lookup with the same arguments.
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                ' Returns the cache array for this activity context, sized by
                ' compiledDataContextCount; the root class writes its contexts into its slots.
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Derived classes shadow this method rather than override it, so this version runs
            ''' only through their MyBase calls or through a call typed as this class.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Returns True for any list it is given, and its one lasting effect is setting the
            ''' shared count to 0.
            ''' </summary>
            Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If

                expectedLocationsCount = 0

                Return True
            End Function
        End Class

        ''' <summary>
        ''' This is the base of the read-only chain and matches TypedDataContext0 member for member.
        ''' The separate chain lets the read-only contexts declare getter-only properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext

            ''' <summary>
            ''' Separate from TypedDataContext0's shared count, since each class declares its own.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            Private locationsOffset As Integer

            ''' <summary>
            ''' Same offset rule as the read-write base: list length minus this class's shared
            ''' count, applied only when computelocationsOffset is True.
            ''' </summary>
            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Forwards to the base class's shared lookup unchanged.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Returns the per-context cache array sized by compiledDataContextCount.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Stores the offset passed down from the read-only levels above.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Accepts any list and only resets this class's shared count to 0.
            ''' </summary>
            Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If

                expectedLocationsCount = 0

                Return True
            End Function
        End Class

        ''' <summary>
        ''' Middle level of the read-write chain with no variables of its own. It passes False to
        ''' its base, so the offset is set once, from the most derived class, and flows down.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext1
            Inherits Test_Expressions_TypedDataContext0

            ''' <summary>
            ''' Shadows the base field and is set to 0 by this level's Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            Private locationsOffset As Integer

            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                ' False stops the base constructor from computing an offset from its own count of
                ' 0.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Shadows the base helper with identical forwarding, so a call through any level
            ''' reaches the same shared base method.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Stores the value in this level's field and then hands the same value to the base, so
            ''' every level reads variables at one offset.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue

                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' Checks this level, which has nothing to check, then the base with
            ''' validateLocationCount False so the base keeps the caller's offset.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If

                expectedLocationsCount = 0

                Return Test_Expressions_TypedDataContext0.Validate(locationReferences, False, offset) AndAlso
                       True
            End Function
        End Class

        ''' <summary>
        ''' Read-only middle level, mirroring TypedDataContext1 with no variables of its own.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext1_ForReadOnly
            Inherits Test_Expressions_TypedDataContext0_ForReadOnly

            Private Shared expectedLocationsCount As Integer
            Private locationsOffset As Integer

            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                ' False here too, so the offset arrives only through SetLocationsOffset from the
                ' level above.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Copies the offset into this level and passes it to the read-only base.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue

                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' Resets this level's count to 0 and defers to the base with the caller's offset
            ''' unchanged.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If

                expectedLocationsCount = 0

                Return Test_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset) AndAlso
                       True
            End Function
        End Class

        ''' <summary>
        ''' Read-write data context for ids 0 and 2. It maps Browser and Extracted to the last two
        ''' slots of the location list, and exposes Browser through getter and setter methods and
        ''' through expression trees.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext2
            Inherits Test_Expressions_TypedDataContext1

            ''' <summary>
            ''' Set to 2 by Validate and read by the constructors to compute the offset. A context
            ''' built before any Validate call sees 0 and gets an offset equal to the full list
            ''' length.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            Private locationsOffset As Integer

            ''' <summary>
            ''' For example, 5 locations with the count at 2 give an offset of 5 - 2 = 3, so Browser
            ''' is slot 3 and Extracted is slot 4.
            ''' </summary>
            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                ' Passing False to the base keeps each level from computing its own offset; the
                ' value arrives through SetLocationsOffset instead.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' First of the two trailing slots; assigning writes through SetVariableValue to that
            ''' same slot.
            ''' </summary>
            Protected Property Browser As UiElement
                Get
                    Return DirectCast(GetVariableValue(0 + locationsOffset), UiElement)
                End Get

                Set(value As UiElement)
                    SetVariableValue(0 + locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Second trailing slot, cast to DataTable on read.
            ''' </summary>
            Protected Property Extracted As DataTable
                Get
                    Return DirectCast(GetVariableValue(1 + locationsOffset), DataTable)
                End Get

                Set(value As DataTable)
                    SetVariableValue(1 + locationsOffset, value)
                End Set
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Sets this level's field first and then the base levels'. Browser and Extracted are
            ''' declared here, so they read this level's copy.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue

                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' Builds a parameterless lambda whose body reads Browser from this instance, held as a
            ''' constant. The getter is found by its accessor name with NonPublic included, because
            ''' the property is Protected.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                Dim parameters = New System.Linq.Expressions.ParameterExpression() {}
                Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Test_Expressions_TypedDataContext2)), GetType(Test_Expressions_TypedDataContext2).GetMethod("get_Browser", (BindingFlags.Instance Or (BindingFlags.Public Or BindingFlags.NonPublic)), Nothing, New Type() {}, Nothing)), parameters)
                ' Hands the lambda to the base class's rewrite and returns what it produces.
                Return MyBase.RewriteExpressionTree(lambda)
            End Function

            ''' <summary>
            ''' Plain read of Browser; DebuggerHidden keeps the debugger from stepping into it.
            ''' </summary>
            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr0Get() As UiPath.Core.UiElement
                Return Browser
            End Function

            ''' <summary>
            ''' Calls GetValueTypeValues before the read, so the read follows the base class's
            ''' value-type step.
            ''' </summary>
            Public Function ValueType___Expr0Get() As UiPath.Core.UiElement
                GetValueTypeValues()
                Return Me.__Expr0Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Sub __Expr0Set(value As UiPath.Core.UiElement)
                Browser = value
            End Sub

            ''' <summary>
            ''' Order matters: GetValueTypeValues runs before the assignment and SetValueTypeValues
            ''' after it, so any state the base class keeps is loaded before the write and stored
            ''' after it.
            ''' </summary>
            Public Sub ValueType___Expr0Set(value As UiPath.Core.UiElement)
                GetValueTypeValues()
                Me.__Expr0Set(value)
                SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Same tree as id 0, since both expressions have the text Browser.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                Dim parameters = New System.Linq.Expressions.ParameterExpression() {}
                Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Test_Expressions_TypedDataContext2)), GetType(Test_Expressions_TypedDataContext2).GetMethod("get_Browser", (BindingFlags.Instance Or (BindingFlags.Public Or BindingFlags.NonPublic)), Nothing, New Type() {}, Nothing)), parameters)
                Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr2Get() As UiPath.Core.UiElement
                Return Browser
            End Function

            ''' <summary>
            ''' Same sequence as the id 0 getter: the value-type step first, then the Browser read.
            ''' </summary>
            Public Function ValueType___Expr2Get() As UiPath.Core.UiElement
                GetValueTypeValues()
                Return Me.__Expr2Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Sub __Expr2Set(value As UiPath.Core.UiElement)
                Browser = value
            End Sub

            ''' <summary>
            ''' Same bracketing as the id 0 setter, with the value-type steps before and after the
            ''' write.
            ''' </summary>
            Public Sub ValueType___Expr2Set(value As UiPath.Core.UiElement)
                GetValueTypeValues()
                Me.__Expr2Set(value)
                SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' With validateLocationCount True the check is anchored at the end of the list: offset
            ''' becomes Count - 2, so 4 locations check indexes 2 and 3. With False, the caller's
            ''' offset is used as given.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                ' Fewer than two locations cannot hold both variables, so the match fails before
                ' any indexing.
                If validateLocationCount AndAlso locationReferences.Count < 2 Then
                    Return False
                End If
                If validateLocationCount Then
                    offset = locationReferences.Count - 2
                End If
                ' Written before the name checks, so the shared count becomes 2 even when the
                ' match then fails.
                expectedLocationsCount = 2
                ' Name and exact type must both agree; a Browser of another type fails the match.
                If locationReferences(offset + 0).Name <> "Browser" OrElse locationReferences(offset + 0).Type <> GetType(Global.UiPath.Core.UiElement) Then Return False
                If locationReferences(offset + 1).Name <> "Extracted" OrElse locationReferences(offset + 1).Type <> GetType(Global.System.Data.DataTable) Then Return False
                ' The base levels are checked with False, so they keep this offset rather than
                ' recomputing their own.
                Return Test_Expressions_TypedDataContext1.Validate(locationReferences, False, offset) AndAlso
                       True
            End Function
        End Class

        ''' <summary>
        ''' Read-only counterpart for id 1. It has the same slot layout and validation, but its
        ''' properties have only getters, and it evaluates the credential expression, which reads
        ''' none of them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <EditorBrowsable(EditorBrowsableState.Never)>
        <Browsable(False)>
        Private Class Test_Expressions_TypedDataContext2_ForReadOnly
            Inherits Test_Expressions_TypedDataContext1_ForReadOnly

            Private Shared expectedLocationsCount As Integer
            Private locationsOffset As Integer

            ''' <summary>
            ''' Same offset rule as the read-write class: list length minus the count of 2 that
            ''' Validate set.
            ''' </summary>
            Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Getter-only, so this context cannot write Browser back.
            ''' </summary>
            Protected ReadOnly Property Browser As UiElement
                Get
                    Return DirectCast(GetVariableValue(0 + locationsOffset), UiElement)
                End Get
            End Property

            Protected ReadOnly Property Extracted As DataTable
                Get
                    Return DirectCast(GetVariableValue(1 + locationsOffset), DataTable)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue

                MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' Tree form of id 1. It calls NetworkCredential's two-string constructor, found by
            ''' reflection, with two string constants, then reads SecurePassword; the lambda takes
            ''' no parameters.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                Dim parameters = New System.Linq.Expressions.ParameterExpression() {}
                Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Security.SecureString)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Security.SecureString))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.[New](GetType(System.Net.NetworkCredential).GetConstructor((BindingFlags.Instance Or (BindingFlags.Public Or BindingFlags.NonPublic)), Nothing, New Type() {GetType(System.String), GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("", GetType(System.String)), System.Linq.Expressions.Expression.Constant("asdf", GetType(System.String))), GetType(System.Net.NetworkCredential).GetMethod("get_SecurePassword", (BindingFlags.Instance Or (BindingFlags.Public Or BindingFlags.NonPublic)), Nothing, New Type() {}, Nothing)), parameters)
                Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute()>
            Public Function __Expr1Get() As System.Security.SecureString
                ' A new NetworkCredential is built on every call; nothing is kept between
                ' evaluations.
                Return New System.Net.NetworkCredential("", "asdf").SecurePassword
            End Function

            ''' <summary>
            ''' GetValueTypeValues runs first, as in the other getters, even though this expression
            ''' reads no variable.
            ''' </summary>
            Public Function ValueType___Expr1Get() As System.Security.SecureString
                GetValueTypeValues()
                Return Me.__Expr1Get()
            End Function

            ''' <summary>
            ''' Same layout check as the read-write class, so id 1 also needs Browser and Extracted
            ''' as the last two locations; for example, 2 locations check indexes 0 and 1.
            ''' </summary>
            Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 2 Then
                    Return False
                End If
                If validateLocationCount Then
                    offset = locationReferences.Count - 2
                End If
                expectedLocationsCount = 2
                If locationReferences(offset + 0).Name <> "Browser" OrElse locationReferences(offset + 0).Type <> GetType(Global.UiPath.Core.UiElement) Then Return False
                If locationReferences(offset + 1).Name <> "Extracted" OrElse locationReferences(offset + 1).Type <> GetType(Global.System.Data.DataTable) Then Return False
                Return Test_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset) AndAlso
                       True
            End Function
        End Class
    End Class
End Namespace
