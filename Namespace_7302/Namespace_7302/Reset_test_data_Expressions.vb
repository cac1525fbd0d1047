' Evaluates the expressions of a test-data reset workflow: fixed log messages, a timeout read as
' Integer or converted to Double, the Browser element read or assigned, and a new Exception.
' CanExecuteExpression tests an expression's text, type and reference flag, then checks the
' visible variables against one of the nested context classes to pick an id. InvokeExpression
' evaluates that id through a cached or freshly built context, and GetExpressionTreeForExpression
' returns a LINQ tree for it. Each context class keeps a shared expected variable count that
' Validate writes and its constructors read, so validation must come before evaluation.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Activities

Namespace Namespace_7302
''' <summary>
''' This is the compiled expression root for the reset workflow. CanExecuteExpression maps each
''' expression text, type and scope to an id, and the other members evaluate or describe that id.
''' The ids must mean the same thing in CanExecuteExpression, both InvokeExpression overloads and
''' GetExpressionTreeForExpression.
''' </summary>
Public Class Reset_test_data_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

        ''' <summary>
        ''' Kept from the constructor and passed on each cached evaluation to the data-context
        ''' lookup, the cache lookup and GetLocation, so every call on this instance resolves
        ''' contexts against the same root.
        ''' </summary>
        Private rootActivity As Activity
        ''' <summary>
        ''' Typed as Object and filled lazily by the first InvokeExpression call that has an
        ''' activity context. The Location-based overload and GetExpressionTreeForExpression never
        ''' read it, so it stays Nothing if only they are used.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' This flag is passed unchanged to every data-context and cache lookup.
        ''' </summary>
        Private forImplementation As Boolean = True

        ''' <summary>
        ''' A null root is rejected at once, because every evaluation passes the root to the
        ''' data-context lookups.
        ''' </summary>
        Public Sub New(ByVal rootActivity As System.Activities.Activity)
            If (rootActivity Is Nothing) Then
                Throw New System.ArgumentNullException("rootActivity")
            End If
            ' The root is stored as given and never replaced, so one instance serves one root for
            ' its whole life.
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' Browsable False and EditorBrowsable Never keep this member out of property grids and
        ''' code completion; they change nothing at run time. The same attributes sit on every
        ''' interface member and nested class below.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            ' This is the language reported for the expression texts matched in
            ' CanExecuteExpression, which use VB syntax.
            Return "VB"
        End Function

        ''' <summary>
        ''' Dispatches on the id through a chain of independent If tests, so ids are checked in
        ''' ascending order and the first equal one returns. Each branch asks for the three-slot
        ''' array, builds a context in its slot only if the slot is empty, casts the slot to the
        ''' class that branch expects, and then calls the value getter. For reference ids it instead
        ''' wraps a getter and setter pair in a location. The result is returned as Object, so
        ''' Integer and Double values come back boxed.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

            ' The data-context activities for this root are looked up on the first call and kept
            ' for later calls on this instance.
            If (Me.dataContextActivities Is Nothing) Then
            ' The helper is called through the read-only root class, but it only forwards to the
            ' shared base method, so the class used here does not change the result. A Nothing
            ' result leaves the field empty, and the lookup runs again on the next call.
            Me.dataContextActivities = Reset_test_data_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, Me.forImplementation)
            End If

            ' Ids 0, 1, 3, 5 and 11 share slot 0, so the context built by whichever of them runs
            ' first is reused by the others. Its offset is fixed at that moment from the count
            ' stored by the last read-only outer Validate.
            If (expressionId = 0) Then
                ' The cache returned here has three slots, shared by the expressions below. Slot 0
                ' holds the read-only outer context, slot 1 the writable outer context, and slot 2
                ' the read-only context that also sees WSSessionData. Each slot must always hold
                ' the same type, because the casts that follow assume it.
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                ' A context is built only the first time its slot is empty. Later expressions
                ' reuse it, so its offset is computed just once.
                If (compiledDataContextCache(0) Is Nothing) Then
                    ' True makes the constructor compute the offset as locations.Count minus the
                    ' count stored by TypedDataContext1_ForReadOnly.Validate, which is 2. Example:
                    ' four visible references give offset 2, so TimeoutDesired is read from index
                    ' 2 and Browser from index 3.
                    compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If

                ' Even though this expression is a fixed message, the ValueType getter first
                ' copies TimeoutDesired from its location. A value there that cannot convert to
                ' Integer makes CType throw before the message is returned.
                Return CType(compiledDataContextCache(0), Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()
            
            End If

            ' Reads the current TimeoutDesired through the read-only outer context and returns it
            ' boxed.
            If (expressionId = 1) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If

                ' GetValueTypeValues runs inside ValueType___Expr1Get, so each call rereads the
                ' location. A value assigned by an earlier activity is seen even though the
                ' context object itself is cached.
                Return CType(compiledDataContextCache(0), Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()
            
            End If

            If (expressionId = 2) Then
                ' The writable context lives in slot 1, separate from the read-only one in slot 0,
                ' because the two types differ.
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                ' The writable outer context is built on first use and then shared by ids 2 and 4.
                ' Its offset comes from the count that TypedDataContext1.Validate stored, which is
                ' 2.
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext1(locations, activityContext, True)
                End If

                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext1)
                ' A reference expression returns a location built from the getter and setter pair
                ' rather than a value. That lets the activity assign Browser through it.
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext)
            
            End If

            ' Same text as id 2, but read as a value: the read-only context returns the UiElement
            ' held at offset plus one, without wrapping it in a location.
            If (expressionId = 3) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If

                Return CType(compiledDataContextCache(0), Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get()
            
            End If

            ' Built on the writable context in slot 1, the same context object that id 2 uses, and
            ' returns a location over the Expr4 getter and setter.
            If (expressionId = 4) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Reset_test_data_Expressions_TypedDataContext1(locations, activityContext, True)
                End If

                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1 = CType(compiledDataContextCache(1), Reset_test_data_Expressions_TypedDataContext1)
                ' The id, root and activity context go along with the accessor pair to
                ' GetLocation. The returned location, not the element, is the result of this call.
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set, expressionId, rootActivity, activityContext)
            
            End If

            ' Converts the outer TimeoutDesired to Double through the read-only context in slot 0.
            ' Example: a stored 45 comes back as 45.0, boxed in Object.
            If (expressionId = 5) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If

                Return CType(compiledDataContextCache(0), Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr5Get()
            
            End If

            If (expressionId = 6) Then
                ' Ids 6 to 10 all use slot 2, the read-only context that can see WSSessionData.
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                ' This slot holds the context that covers three variables, so its offset is
                ' locations.Count minus 3. Example: six references give offset 3, with
                ' TimeoutDesired at 3, Browser at 4 and WSSessionData at 5.
                If (compiledDataContextCache(2) Is Nothing) Then
                    compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                ' Returns TimeoutDesired as Double, read at the inner context's offset rather than
                ' the outer one.
                Return CType(compiledDataContextCache(2), Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()
            
            End If

            If (expressionId = 7) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(2) Is Nothing) Then
                    compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                ' Returns twice the timeout as Double. The read of TimeoutDesired happens inside
                ' ValueType___Expr7Get, so the doubled value follows the variable's current value.
                Return CType(compiledDataContextCache(2), Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
            
            End If

            If (expressionId = 8) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(2) Is Nothing) Then
                    compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                ' Returns a fixed success message. The inner context is still built or reused,
                ' because this text is matched only where WSSessionData is in scope.
                Return CType(compiledDataContextCache(2), Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()
            
            End If

            If (expressionId = 9) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(2) Is Nothing) Then
                    compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                ' Returns the fixed failure message through the same slot 2 context as id 8.
                Return CType(compiledDataContextCache(2), Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get()
            
            End If

            If (expressionId = 10) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(2) Is Nothing) Then
                    compiledDataContextCache(2) = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
                End If

                ' Returns a newly created Exception, typed as System.Exception and boxed to Object
                ' for this method's return type.
                Return CType(compiledDataContextCache(2), Reset_test_data_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get()
            
            End If

            If (expressionId = 11) Then
                Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, Me.forImplementation, 3)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If

                ' The closing message goes back to slot 0, so it reuses the read-only outer
                ' context if ids 0, 1, 3 or 5 already built one in the same cache.
                Return CType(compiledDataContextCache(0), Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr11Get()
            
            End If

            ' An unknown id returns Nothing instead of throwing.
            Return Nothing

        End Function

        ''' <summary>
        ''' Serves callers that already hold Location values instead of references and an activity
        ''' context. Locations are indexed the same way references are in the first overload, so the
        ''' offsets from Validate apply unchanged. Example: with four locations and an outer count
        ''' of 2, TimeoutDesired is locations(2).
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

            ' This overload receives Location values directly. It builds a new context on every
            ' call and uses no cache. The offset still comes from the count that the last Validate
            ' call for that class stored.
            If (expressionId = 0) Then
                ' True makes the constructor subtract the outer read-only count, 2, from
                ' locations.Count. The context is discarded when the call returns.
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr0Get()
            
            End If

            If (expressionId = 1) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr1Get()
            
            End If

            If (expressionId = 2) Then
                ' Unlike the first overload, GetLocation here takes only the getter and setter
                ' pair, with no id, root or activity context.
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1 = New Reset_test_data_Expressions_TypedDataContext1(locations, True)
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set)
            
            End If

            If (expressionId = 3) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr3Get()
            
            End If

            If (expressionId = 4) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1 = New Reset_test_data_Expressions_TypedDataContext1(locations, True)
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set)
            
            End If

            If (expressionId = 5) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr5Get()
            
            End If

            If (expressionId = 6) Then
                ' Built on the inner read-only class, so its constructor subtracts 3. Example:
                ' with five locations, TimeoutDesired is locations(2).
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr6Get()
            
            End If

            If (expressionId = 7) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr7Get()
            
            End If

            If (expressionId = 8) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr8Get()
            
            End If

            If (expressionId = 9) Then
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr9Get()
            
            End If

            If (expressionId = 10) Then
                ' Each call constructs both a new context and a new Exception.
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext2_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr10Get()
            
            End If

            If (expressionId = 11) Then
                ' The closing message uses the outer read-only class again, with its count of 2.
                Dim dataContext As Reset_test_data_Expressions_TypedDataContext1_ForReadOnly = New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return dataContext.ValueType___Expr11Get()
            
            End If

            ' Ids outside 0 to 11 fall through to Nothing, including the -1 that
            ' CanExecuteExpression reports when nothing matches.
            Return Nothing

        End Function

        ''' <summary>
        ''' Tests the candidates from top to bottom and stops at the first match, so when two
        ''' candidates share text, type and reference flag, the earlier one gets the id. Each test
        ''' checks the reference flag, then the exact Type by identity, then the text, and only then
        ''' calls Validate on the scope. Because AndAlso short-circuits, Validate runs, and updates
        ''' its class's shared expected count, only for candidates that pass the first three tests.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

            ' The text must match the workflow expression character for character. The doubled
            ' quotes mean the expression itself is a quoted string literal. If a message or
            ' variable name in the workflow changes and this text does not, the check fails and
            ' the expression is not matched.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Object))  _
                        AndAlso (expressionText = """Start resetting test data"""))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0))) Then
                ' expressionId is ByRef. It is written on the branch that returns, or set to -1 at
                ' the end, so the caller gets a value on every path.
                expressionId = 0
                Return True
            
            End If

            ' The type must be exactly Integer. A request for Object or Long with this text fails
            ' here, and because no later candidate uses the text TimeoutDesired alone, it ends at
            ' -1.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Integer))  _
                        AndAlso (expressionText = "TimeoutDesired"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 1
                Return True
            
            End If

            ' isReference True selects the writable context and a location result, so the activity
            ' can assign Browser. The same text read by value goes to the read-only context as id
            ' 3.
            If ((isReference  _
                        AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso (expressionText = "Browser"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1.Validate(locations, True, 0))) Then
                ' A successful Validate has just stored 2 as TypedDataContext1's expected count,
                ' which the writable context's constructor later subtracts from the reference
                ' count.
                expressionId = 2
                Return True
            
            End If

            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso (expressionText = "Browser"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0))) Then
                ' Chosen when the element is read rather than assigned, and evaluated through the
                ' read-only context in slot 0.
                expressionId = 3
                Return True
            
            End If

            If ((isReference  _
                        AndAlso ((type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso (expressionText = "Browser"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1.Validate(locations, True, 0))) Then
                expressionId = 4
                Return True
            
            End If

            ' The same text is also matched as id 6. Which id wins depends on the variables in
            ' scope. This check looks only at the last two references, so it succeeds only where
            ' Browser is last. Inside the scope that adds WSSessionData, the last two are Browser
            ' and WSSessionData, so this fails and id 6 is chosen.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Double))  _
                        AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 5
                Return True
            
            End If

            ' Validate for the inner class checks that WSSessionData is the last reference. It
            ' then runs the outer check with the same offset, which tests TimeoutDesired and
            ' Browser just before it.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Double))  _
                        AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 6
                Return True
            
            End If

            ' The doubled wait is matched only where WSSessionData is in scope, because it is
            ' validated against the three-variable context.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Double))  _
                        AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)*2"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0))) Then
                ' Example: where WSSessionData is in scope and TimeoutDesired holds 15, this
                ' matches as id 7, which later evaluates to 30.0.
                expressionId = 7
                Return True
            
            End If

            ' Like ids 9 and 10, this message is accepted only when the last three references are
            ' TimeoutDesired, Browser and WSSessionData with the expected types.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Object))  _
                        AndAlso (expressionText = """Data reset successfully"""))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 8
                Return True
            
            End If

            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Object))  _
                        AndAlso (expressionText = """Could not reset test data"""))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 9
                Return True
            
            End If

            ' Type is matched against System.Exception itself, not a derived exception type. The
            ' text includes the constructor call with its doubled-quote literal.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(System.Exception))  _
                        AndAlso (expressionText = "new System.Exception(""Could not reset test data"")"))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 10
                Return True
            
            End If

            ' The closing message is validated against the outer two-variable context, so it is
            ' found only where Browser is the last visible reference, the same scope as ids 0 and
            ' 1.
            If ((Not (isReference)  _
                        AndAlso ((type Is GetType(Object))  _
                        AndAlso (expressionText = """End resetting test data"""))  _
                        AndAlso Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0))) Then
                expressionId = 11
                Return True
            
            End If

            ' -1 marks no match. Both InvokeExpression overloads return Nothing for it.
            expressionId = -1
            ' False together with -1 tells the caller that this text, type and scope have no
            ' compiled form here.
            Return False

        End Function

        ''' <summary>
        ''' Builds a new empty list on each call, so a caller that adds to the result changes
        ''' nothing shared.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

            ' No expression here lists extra required locations, so every id, known or not, gets
            ' an empty list.
            Return New System.Collections.Generic.List(Of String)
        End Function

        ''' <summary>
        ''' Takes references only, with no activity context and no cache. Each call builds a new
        ''' context of the class that evaluates the id and asks it for its tree. Each tree captures
        ''' that instance and names members of its class, so the id-to-class pairing here must
        ''' follow both InvokeExpression overloads.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

            ' Each id builds its tree on the same context type that evaluates it. The context gets
            ' only references here, so no offset is computed for it.
            If (expressionId = 0) Then
                ' The reference-only constructor leaves every locationsOffset at its default of 0.
                ' The tree is made of member accesses, and the result of the base
                ' RewriteExpressionTree is what is returned.
                Return (New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree
            ElseIf (expressionId = 1) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree
            ElseIf (expressionId = 2) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1(locationReferences)).__Expr2GetTree
            ElseIf (expressionId = 3) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr3GetTree
            ElseIf (expressionId = 4) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1(locationReferences)).__Expr4GetTree
            ElseIf (expressionId = 5) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr5GetTree
            ElseIf (expressionId = 6) Then
                Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr6GetTree
            ElseIf (expressionId = 7) Then
                Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr7GetTree
            ElseIf (expressionId = 8) Then
                Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr8GetTree
            ElseIf (expressionId = 9) Then
                Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr9GetTree
            ElseIf (expressionId = 10) Then
                Return (New Reset_test_data_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr10GetTree
            ElseIf (expressionId = 11) Then
                Return (New Reset_test_data_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr11GetTree
            Else
                ' Unknown ids, including -1, get no tree.
                Return Nothing
            End If

        End Function

        ''' <summary>
        ''' Root of the writable chain. It declares no variables of its own, keeps the offset pushed
        ''' down by derived classes, and exposes the base class's shared lookups through Friend
        ''' helpers that the outer class calls.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext0
                Inherits System.Activities.XamlIntegration.CompiledDataContext

            ''' <summary>
            ''' Private, so each derived class declares its own copy. SetLocationsOffset is the only
            ''' writer.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Shared across all instances and set only by Validate. The constructors read it, so
            ''' contexts built at different times use whatever count was written last.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' The offset is the number of references before this context's variables: the total
            ''' count minus the count stored by Validate.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            ' Derived constructors pass False here, so this branch runs only when this class is
            ' built directly with True.
            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            ''' <summary>
            ''' Location-based constructor for the second InvokeExpression overload; it follows the
            ''' same offset rule as the reference-based one.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            ''' <summary>
            ''' Used for expression trees. No offset is set, so locationsOffset keeps its default of
            ''' 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' Forwards to the shared base GetDataContextActivities with the root and flag
            ''' unchanged.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Friend wrapper around the base GetCompiledDataContextCache that passes every
            ''' argument through unchanged. compiledDataContextCount is the slot count that callers
            ''' index into, 3 for every call here.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' End of the offset chain: it stores the value and passes it no further.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' The root context declares no variables of its own, so it stores zero as its expected
            ''' count. It receives its offset only from the derived classes.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 0))) Then
                    Return False
                End If
                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Read-only counterpart of TypedDataContext0 with the same members. The read-only outer
        ''' and inner contexts derive from it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext0_ForReadOnly
                Inherits System.Activities.XamlIntegration.CompiledDataContext

            ''' <summary>
            ''' Set only through SetLocationsOffset, by the chain that the derived read-only
            ''' constructors start.
            ''' </summary>
            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' InvokeExpression calls this once per root instance to get the data-context
            ''' activities it caches.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' With validateLocationCount False, as derived classes pass, only the stored count
            ''' changes and the references are not examined.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 0))) Then
                    Return False
                End If
                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Writable context for the outer scope, with TimeoutDesired and Browser. TimeoutDesired is
        ''' cached in a field and synced through GetValueTypeValues and SetValueTypeValues, while
        ''' Browser is read and written straight through its location.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext1
                Inherits Reset_test_data_Expressions_TypedDataContext0

            ''' <summary>
            ''' Private to this class, so the Browser property and the value-type methods here read
            ''' this copy, not the base's.
            ''' </summary>
            Private locationsOffset As Integer

            ''' <summary>
            ''' Validate sets this to 2, and the constructors subtract it from the reference or
            ''' location count.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Protected, so the inner writable context that derives from this class reads and
            ''' writes the same field.
            ''' </summary>
            Protected TimeoutDesired As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base constructor from computing an offset from its own shared count.
            ' The offset worked out here is passed down through SetLocationsOffset instead.
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            ''' <summary>
            ''' Location-based constructor for the second InvokeExpression overload; the same offset
            ''' rule applies to the Location list.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' Not copied into a field: each read and each write goes to the variable's location,
            ''' so the value is current without GetValueTypeValues. The getter's CType throws if the
            ''' location holds something that is not a UiElement.
            ''' </summary>
            Protected Property Browser As UiPath.Core.UiElement
                Get
                    ' Browser is stored one slot after TimeoutDesired.
                    Return CType(GetVariableValue((1 + locationsOffset)),UiPath.Core.UiElement)
                End Get
                Set
                    ' Writes to the same index the getter reads, offset plus one.
                    SetVariableValue(1 + locationsOffset, Value)
                End Set
            End Property

            ''' <summary>
            ''' Shadows the base helper with the same body, so calling it through this class or the
            ''' base reaches the same shared method.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Every class in the chain keeps its own private locationsOffset. The value has to be
            ''' handed to each base in turn, because the Browser property and GetValueTypeValues
            ''' read the copy of the class that declares them.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            ' Example: a value of 3 sets this class's copy to 3 and then, through the base call,
            ' TypedDataContext0's copy to 3.
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' Builds a parameterless lambda that reads Browser on this instance, which is captured
            ''' as a constant. New Type(-1) {} is an empty array, so GetMethod looks for the getter
            ''' that takes no parameters.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement))
            ' The tree reads Browser through its getter, found by name with non-public instance
            ' binding. If the property is renamed, GetMethod returns Nothing and building the tree
            ' fails.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext1)),GetType(Reset_test_data_Expressions_TypedDataContext1).GetMethod("get_Browser",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New Type(-1) {},Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            ' The lambda goes to the base RewriteExpressionTree, and its result, not the raw
            ' lambda, is returned.
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            ''' <summary>
            ''' DebuggerHidden makes the debugger step over this accessor and leave it out of call
            ''' stacks.
            ''' </summary>
            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr2Get() As UiPath.Core.UiElement
            Return Browser
            End Function

            ''' <summary>
            ''' GetValueTypeValues copies TimeoutDesired in first even though Browser is read from
            ''' its location directly, so a value in the TimeoutDesired location that cannot convert
            ''' to Integer makes this read throw.
            ''' </summary>
            Public Function ValueType___Expr2Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return __Expr2Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Sub __Expr2Set(ByVal value As UiPath.Core.UiElement)
            Browser = value
            End Sub

            ''' <summary>
            ''' This loads the value-type fields first and assigns Browser straight through to its
            ''' location. It then writes TimeoutDesired back, so the field and the location hold the
            ''' same value afterwards.
            ''' </summary>
            Public Sub ValueType___Expr2Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            __Expr2Set(value)
            ' Nothing here changes TimeoutDesired, so the write-back stores the value that
            ' GetValueTypeValues loaded a moment earlier.
            Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Same tree as id 2: a call to the Browser getter on this instance.
            ''' </summary>
            Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext1)),GetType(Reset_test_data_Expressions_TypedDataContext1).GetMethod("get_Browser",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New Type(-1) {},Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr4Get() As UiPath.Core.UiElement
            Return Browser
            End Function

            Public Function ValueType___Expr4Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return __Expr4Get()
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Sub __Expr4Set(ByVal value As UiPath.Core.UiElement)
            Browser = value
            End Sub

            ''' <summary>
            ''' Same load, set and write-back order as ValueType___Expr2Set.
            ''' </summary>
            Public Sub ValueType___Expr4Set(ByVal value As UiPath.Core.UiElement)
            Me.GetValueTypeValues()
            __Expr4Set(value)
            Me.SetValueTypeValues()
            End Sub

            Protected Overrides Sub GetValueTypeValues()
            ' TimeoutDesired is an Integer held in a field, so it is copied in from its location
            ' before each evaluation. An empty location converts to 0.
            TimeoutDesired = CType(GetVariableValue(0 + locationsOffset),Integer)
            ' The base call runs after the field is set and continues the load in the base
            ' classes.
            MyBase.GetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Mirrors GetValueTypeValues: copies the field back to index 0 plus offset, then lets
            ''' the base write its own values.
            ''' </summary>
            Protected Overrides Sub SetValueTypeValues()
            SetVariableValue(0 + locationsOffset, TimeoutDesired)
            MyBase.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Validate matches the workflow variables against the end of the reference list. With
            ''' validation on, the offset becomes Count - 2, so TimeoutDesired must sit at the
            ''' offset and Browser right after it. Example: five references give offset 3,
            ''' TimeoutDesired at index 3 and Browser at index 4. A wrong name or type at either
            ''' slot returns False, and CanExecuteExpression moves on to its next candidate.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' With fewer than two references there is no room for both variables, so the
                ' candidate is rejected before any index is read. Example: a single reference
                ' returns False here.
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 2))) Then
                    Return False
                End If
                If validateLocationCount = true Then
                ' offset is ByVal, so replacing it affects only this call. Callers that pass
                ' False, such as the inner Validate, keep the offset they supply.
                offset = locationReferences.Count - 2
                End If
                ' The stored count is shared by every instance of this class. The constructors
                ' subtract it from the location count, so Validate has to have run for this class
                ' before a context is built, or the offset will not land on these variables.
                expectedLocationsCount = 2
                ' Browser is checked before TimeoutDesired. Either mismatch returns False, but by
                ' then expectedLocationsCount has already been set to 2.
                If ((locationReferences(offset + 1).Name <> "Browser")  _
                            OrElse (locationReferences(offset + 1).Type IsNot GetType(UiPath.Core.UiElement))) Then
                    Return False
                End If
                If ((locationReferences(offset + 0).Name <> "TimeoutDesired")  _
                            OrElse (locationReferences(offset + 0).Type IsNot GetType(Integer))) Then
                    Return False
                End If
                ' With False, the root check reads no references and returns True, after storing 0
                ' in the root class's own count.
                Return Reset_test_data_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' Read-only context for the outer scope, serving ids 0, 1, 3, 5 and 11. It is also the
        ''' base of the inner read-only context, which inherits its TimeoutDesired field and its
        ''' loading.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext1_ForReadOnly
                Inherits Reset_test_data_Expressions_TypedDataContext0_ForReadOnly

            Private locationsOffset As Integer

            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Protected, so the inner read-only context reads the same field. Its trees look the
            ''' field up on this class by name.
            ''' </summary>
            Protected TimeoutDesired As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset = true Then
            ' The count subtracted here is this class's own shared value, written by the read-only
            ' outer Validate.
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' The read-only variant has only a getter and no SetValueTypeValues. Evaluations
            ''' through it never write a variable back.
            ''' </summary>
            Protected ReadOnly Property Browser As UiPath.Core.UiElement
                Get
                    ' Offset plus one, as in the writable class. The cast throws if the location
                    ' holds another type.
                    Return CType(GetVariableValue((1 + locationsOffset)),UiPath.Core.UiElement)
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Example: an offset of 2 from the inner constructor sets this copy and
            ''' TypedDataContext0_ForReadOnly's copy to 2, so the inherited GetValueTypeValues reads
            ''' index 2.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object))
            ' The literal is converted to Object because this expression is requested as Object.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Start resetting test data", GetType(String)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr0Get() As Object
            ' Returns a String; the Object return type only widens it.
            Return "Start resetting test data"
            End Function

            ''' <summary>
            ''' The load of TimeoutDesired still runs, although the message uses no variable.
            ''' </summary>
            Public Function ValueType___Expr0Get() As Object
            Me.GetValueTypeValues()
            Return __Expr0Get()
            End Function

            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer))
            ' The field is found by the name TimeoutDesired, so that name must match the field
            ' declared on this class.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly)),GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr1Get() As Integer
            ' Returns the field as loaded, not the location, so it is only current after
            ' GetValueTypeValues.
            Return TimeoutDesired
            End Function

            Public Function ValueType___Expr1Get() As Integer
            Me.GetValueTypeValues()
            Return __Expr1Get()
            End Function

            ''' <summary>
            ''' Same shape as the writable tree for id 2, but built on the read-only class, whose
            ''' getter is the only accessor of Browser.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.UiElement))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly)),GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New Type(-1) {},Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr3Get() As UiPath.Core.UiElement
            Return Browser
            End Function

            Public Function ValueType___Expr3Get() As UiPath.Core.UiElement
            Me.GetValueTypeValues()
            Return __Expr3Get()
            End Function

            Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Double))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.[Call](Nothing,GetType(System.Convert).GetMethod("ToDouble",System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static,Nothing,New Type() {GetType(Integer)},Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly)),GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr5Get() As Double
            ' Every Integer is exactly representable as a Double, so this conversion loses
            ' nothing.
            Return CType(CType(TimeoutDesired,Double),Double)
            End Function

            ''' <summary>
            ''' Loads TimeoutDesired first. Without it, the field would hold whatever the last
            ''' evaluation on this cached context left there.
            ''' </summary>
            Public Function ValueType___Expr5Get() As Double
            Me.GetValueTypeValues()
            Return __Expr5Get()
            End Function

            Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object))
            ' Constant tree for the closing message, converted to Object like the opening message.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("End resetting test data", GetType(String)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr11Get() As Object
            Return "End resetting test data"
            End Function

            Public Function ValueType___Expr11Get() As Object
            Me.GetValueTypeValues()
            Return __Expr11Get()
            End Function

            ''' <summary>
            ''' Reads TimeoutDesired from index 0 plus offset, then continues with the base load.
            ''' This class has no write-back to match it.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
            TimeoutDesired = CType(GetVariableValue(0 + locationsOffset),Integer)
            MyBase.GetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Same checks as the writable outer Validate, but the count is stored in this class's
            ''' own shared field, which the read-only outer constructors use.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 2))) Then
                    Return False
                End If
                If validateLocationCount = true Then
                offset = locationReferences.Count - 2
                End If
                ' Written before the name checks, so a failed check still leaves 2 here.
                expectedLocationsCount = 2
                If ((locationReferences(offset + 1).Name <> "Browser")  _
                            OrElse (locationReferences(offset + 1).Type IsNot GetType(UiPath.Core.UiElement))) Then
                    Return False
                End If
                If ((locationReferences(offset + 0).Name <> "TimeoutDesired")  _
                            OrElse (locationReferences(offset + 0).Type IsNot GetType(Integer))) Then
                    Return False
                End If
                ' The root read-only check with False stores 0 in its own count and returns True.
                Return Reset_test_data_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' Writable context for the inner scope, adding WSSessionData after the two outer
        ''' variables. TimeoutDesired and Browser come from TypedDataContext1, with the offset
        ''' pushed down to it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext2
                Inherits Reset_test_data_Expressions_TypedDataContext1

            Private locationsOffset As Integer

            ''' <summary>
            ''' Set to 3 by this class's Validate and subtracted by its constructors.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Passes False down, then sets the offset from its own shared count, 3, once for the
            ''' whole chain.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' WSSessionData is the third variable, typed Object, stored two slots after
            ''' TimeoutDesired.
            ''' </summary>
            Protected Property WSSessionData As Object
                Get
                    ' Returned as stored, with no cast, because the variable is typed Object.
                    Return GetVariableValue((2 + locationsOffset))
                End Get
                Set
                    SetVariableValue(2 + locationsOffset, Value)
                End Set
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Starts a chain of three copies: this one, TypedDataContext1's and
            ''' TypedDataContext0's all receive the same value.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            ''' <summary>
            ''' This scope adds WSSessionData after the two outer variables, so the last three
            ''' references must read TimeoutDesired, Browser, WSSessionData. Example: five
            ''' references give offset 2, with those names at indexes 2, 3 and 4.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' With fewer than three references the inner scope cannot be present. Example: two
                ' references return False here, so a two-variable scope never matches an inner
                ' candidate.
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 3))) Then
                    Return False
                End If
                If validateLocationCount = true Then
                offset = locationReferences.Count - 3
                End If
                ' Written before the WSSessionData check, so a failed check still leaves 3 stored.
                expectedLocationsCount = 3
                If ((locationReferences(offset + 2).Name <> "WSSessionData")  _
                            OrElse (locationReferences(offset + 2).Type IsNot GetType(Object))) Then
                    Return False
                End If
                ' False keeps the offset worked out here for three variables. If the base
                ' recomputed Count - 2, its checks would move one slot right. Example: with five
                ' references it would expect TimeoutDesired at index 3, where Browser actually
                ' sits.
                Return Reset_test_data_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
            End Function
        End Class

        ''' <summary>
        ''' Read-only context for the inner scope, serving ids 6 to 10. It declares only
        ''' WSSessionData and inherits TimeoutDesired and Browser from the outer read-only context.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(false),  _
         System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
        Private Shadows Class Reset_test_data_Expressions_TypedDataContext2_ForReadOnly
                Inherits Reset_test_data_Expressions_TypedDataContext1_ForReadOnly

            Private locationsOffset As Integer

            ''' <summary>
            ''' Set to 3 by this class's Validate and subtracted by its constructors from the
            ''' reference or location count.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' As in the outer context, the base constructor gets False, so only this most-derived
            ''' constructor sets the offset for the whole chain.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            ''' <summary>
            ''' Location-based constructor for the second overload. Example: five locations give
            ''' offset 2.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)

            If computelocationsOffset = true Then
            SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)

            End Sub

            ''' <summary>
            ''' Read-only view of WSSessionData at offset plus two.
            ''' </summary>
            Protected ReadOnly Property WSSessionData As Object
                Get
                    Return GetVariableValue((2 + locationsOffset))
                End Get
            End Property

            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Starts the read-only chain: this copy, then TypedDataContext1_ForReadOnly's, then
            ''' TypedDataContext0_ForReadOnly's all receive the same value.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
            End Sub

            Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Double))
            ' The field is looked up on TypedDataContext1_ForReadOnly, the class that declares it,
            ' while the constant is this derived instance.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.[Call](Nothing,GetType(System.Convert).GetMethod("ToDouble",System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static,Nothing,New Type() {GetType(Integer)},Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext2_ForReadOnly)),GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr6Get() As Double
            ' Same conversion as id 5, applied to the field loaded through the inner context's
            ' offset.
            Return CType(CType(TimeoutDesired,Double),Double)
            End Function

            Public Function ValueType___Expr6Get() As Double
            ' This class does not override GetValueTypeValues, so the base version loads
            ' TimeoutDesired before the expression reads it.
            MyBase.GetValueTypeValues()
            Return __Expr6Get()
            End Function

            Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Double))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Double))(System.Linq.Expressions.Expression.Multiply(System.Linq.Expressions.Expression.[Call](Nothing,GetType(System.Convert).GetMethod("ToDouble",System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static,Nothing,New Type() {GetType(Integer)},Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(Reset_test_data_Expressions_TypedDataContext2_ForReadOnly)),GetType(Reset_test_data_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}),System.Linq.Expressions.Expression.Constant(2R, GetType(Double))),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr7Get() As Double
            ' The multiplication happens in Double, so doubling cannot overflow Integer. Example:
            ' 30 gives 60.0, and Integer.MaxValue (2147483647) gives 4294967294.0.
            Return (CType(CType(TimeoutDesired,Double),Double)*2)
            End Function

            ''' <summary>
            ''' Loads TimeoutDesired through the base before doubling it.
            ''' </summary>
            Public Function ValueType___Expr7Get() As Double
            MyBase.GetValueTypeValues()
            Return __Expr7Get()
            End Function

            ''' <summary>
            ''' A constant tree: no member of this instance is read.
            ''' </summary>
            Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Data reset successfully", GetType(String)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr8Get() As Object
            Return "Data reset successfully"
            End Function

            ''' <summary>
            ''' The load still runs although the message uses no variable.
            ''' </summary>
            Public Function ValueType___Expr8Get() As Object
            MyBase.GetValueTypeValues()
            Return __Expr8Get()
            End Function

            Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object))
            ' Constant tree for the failure message, converted to Object.
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Could not reset test data", GetType(String)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr9Get() As Object
            Return "Could not reset test data"
            End Function

            ''' <summary>
            ''' Same load-then-return order as the other inner getters.
            ''' </summary>
            Public Function ValueType___Expr9Get() As Object
            MyBase.GetValueTypeValues()
            Return __Expr9Get()
            End Function

            ''' <summary>
            ''' Builds a New expression over the Exception(String) constructor, with the message as
            ''' a constant argument.
            ''' </summary>
            Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception))
            lambda = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.[New](GetType(System.Exception).GetConstructor(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New Type() {GetType(String)},Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Could not reset test data", GetType(String))}),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
            End Function

            <System.Diagnostics.DebuggerHiddenAttribute>  _
            Public Function __Expr10Get() As System.Exception
            ' A new exception is created on each evaluation, so every raise gets its own instance.
            Return New System.Exception("Could not reset test data")
            End Function

            ''' <summary>
            ''' The load runs before the new Exception is created, so a value in the TimeoutDesired
            ''' location that cannot convert to Integer makes this call throw before any exception
            ''' object exists.
            ''' </summary>
            Public Function ValueType___Expr10Get() As System.Exception
            MyBase.GetValueTypeValues()
            Return __Expr10Get()
            End Function

            ''' <summary>
            ''' Inner read-only Validate: it stores 3 in this class's shared count, checks
            ''' WSSessionData, and then hands the same offset to the outer read-only check.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If ((validateLocationCount  _
                            AndAlso (locationReferences.Count < 3))) Then
                    Return False
                End If
                ' CanExecuteExpression always passes True, so here the offset is always Count
                ' minus 3.
                If validateLocationCount = true Then
                offset = locationReferences.Count - 3
                End If
                expectedLocationsCount = 3
                ' WSSessionData must be the last reference and typed exactly as Object. Any other
                ' type fails the match.
                If ((locationReferences(offset + 2).Name <> "WSSessionData")  _
                            OrElse (locationReferences(offset + 2).Type IsNot GetType(Object))) Then
                    Return False
                End If
                ' False keeps the three-variable offset, so the outer check reads offset plus one
                ' for Browser and offset for TimeoutDesired. Example: four references give offset
                ' 1, putting TimeoutDesired, Browser and WSSessionData at indexes 1, 2 and 3.
                Return Reset_test_data_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
            End Function
        End Class
End Class
End Namespace
