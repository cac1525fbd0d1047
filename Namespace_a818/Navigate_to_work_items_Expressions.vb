' Gives precompiled evaluation for twelve workflow expressions: four fixed strings, the
' TimeoutDesired integer and its Double conversion, the Browser UI element, and a new Exception.
' The runtime first calls CanExecuteExpression, which matches the expression text, type and
' direction against the visible variables and returns an id. InvokeExpression then evaluates that
' id through a typed data-context class, and GetExpressionTreeForExpression builds the same
' expression as a LINQ tree. The nested context classes form a writable chain and a read-only
' chain. Each level adds variables at fixed indices (TimeoutDesired 0, Browser 1, WSSessionData
' 2), shifted by one shared offset, and that offset depends on counts that Validate records.
Partial Public Class Navigate_to_work_items_Expressions
	Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

	''' <summary>
	''' Activity whose expressions this root serves. It is passed to the framework when resolving
	''' data-context activities and caches, and to GetLocation for reference expressions.
	''' </summary>
	Private rootActivity As System.Activities.Activity
	''' <summary>
	''' Filled lazily on the first InvokeExpression call that has an activity context, then reused.
	''' It is typed as Object because it is only handed back to the framework cache helpers and is
	''' never inspected here.
	''' </summary>
	Private dataContextActivities As Object
	''' <summary>
	''' Stays True for the object's lifetime, and every data-context and cache lookup passes it, so
	''' all lookups here treat the expressions as belonging to the activity's implementation.
	''' </summary>
	Private forImplementation As Boolean = True

	''' <summary>
	''' Rejects a missing activity at once, because every later lookup in InvokeExpression depends
	''' on it.
	''' </summary>
	Public Sub New(ByVal rootActivity As System.Activities.Activity)

		If (rootActivity Is Nothing) Then
			Throw New System.ArgumentNullException("rootActivity")
		End If

		Me.rootActivity = rootActivity
	End Sub

	''' <summary>
	''' Reports that the expression texts matched in CanExecuteExpression are Visual Basic source.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
		Return "VB"
	End Function

	''' <summary>
	''' Evaluates expression expressionId inside a running activity. Each branch gets the cache
	''' array for the current activity context, creates the typed context for its slot if that slot
	''' is empty, then calls the matching ValueType___ExprNGet, which reloads value-type variables
	''' so the result is current. Slot 0 holds the read-only two-variable context, slot 1 the
	''' writable two-variable context, and slot 2 the read-only three-variable context. Branches
	''' that use the same slot reuse one instance.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
		' Resolved once per root object. The root activity is fixed at construction, so the cached
		' result stays valid for later calls.
		If (Me.dataContextActivities Is Nothing) Then
			Me.dataContextActivities = Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
		End If

		'0: "Start navigating to work items"
		If (expressionId = 0) Then
			' Passing 3 sizes the cache for the three context kinds used below. Each class's
			' helper forwards the same arguments to
			' CompiledDataContext.GetCompiledDataContextCache, so the slot index decides which
			' context is found.
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			' The True argument makes the constructor compute the offset from the count recorded
			' by the last Validate of that class. The context is therefore correct only after
			' CanExecuteExpression has validated the same kind of scope.
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
			End If

			' Returns the constant start message boxed as Object. The refresh inside the getter
			' still reads TimeoutDesired from location 0 plus offset first.
			Return CType(compiledDataContextCache(0), Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get
		End If

		'1: TimeoutDesired
		If (expressionId = 1) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
			End If

			' Returns the Int32 boxed as Object, after the getter has reloaded it from its
			' location so a cached context does not hand back an old value.
			Return CType(compiledDataContextCache(0), Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get
		End If

		'2: Browser
		If (expressionId = 2) Then
			' Reference expressions use slot 1 and the writable context, because the returned
			' location must be able to assign Browser.
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(1) Is Nothing) Then
				compiledDataContextCache(1) = New Navigate_to_work_items_Expressions_TypedDataContext1(locations, activityContext, True)
			End If

			Dim CDC = CType(compiledDataContextCache(1), Navigate_to_work_items_Expressions_TypedDataContext1)
			' Wraps the getter and setter delegates in a Location, so the caller can both read
			' Browser and assign it through the cached context.
			Return CDC.GetLocation(Of UiPath.[Core].UiElement)(New System.Func(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr2Get), New System.Action(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr2Set), expressionId, Me.rootActivity, activityContext)
		End If

		'3: Browser
		If (expressionId = 3) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
			End If

			' Value read of Browser through the read-only context. The property reads the location
			' on every call, so a change to the variable shows on the next evaluation.
			Return CType(compiledDataContextCache(0), Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get
		End If

		'4: Browser
		If (expressionId = 4) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(1) Is Nothing) Then
				compiledDataContextCache(1) = New Navigate_to_work_items_Expressions_TypedDataContext1(locations, activityContext, True)
			End If

			Dim CDC = CType(compiledDataContextCache(1), Navigate_to_work_items_Expressions_TypedDataContext1)
			Return CDC.GetLocation(Of UiPath.[Core].UiElement)(New System.Func(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr4Get), New System.Action(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr4Set), expressionId, Me.rootActivity, activityContext)
		End If

		'5: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 5) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(0), Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr5Get
		End If

		'6: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 6) Then
			' Slot 2 holds the three-variable read-only context. CanExecuteExpression matches ids
			' 6 to 10 only in scopes that also declare WSSessionData, so they need this larger
			' layout even though none of them reads that variable.
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(2) Is Nothing) Then
				compiledDataContextCache(2) = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(2), Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get
		End If

		'7: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 7) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(2) Is Nothing) Then
				compiledDataContextCache(2) = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(2), Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get
		End If

		'8: "Navigated successfully to work items"
		If (expressionId = 8) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(2) Is Nothing) Then
				compiledDataContextCache(2) = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(2), Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get
		End If

		'9: "Could not navigate to work items"
		If (expressionId = 9) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(2) Is Nothing) Then
				compiledDataContextCache(2) = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(2), Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get
		End If

		'10: new System.Exception("Could not navigate to work items")
		If (expressionId = 10) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(2) Is Nothing) Then
				compiledDataContextCache(2) = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(2), Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get
		End If

		'11: "End navigating to work items"
		If (expressionId = 11) Then
			Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
			If (compiledDataContextCache(0) Is Nothing) Then
				compiledDataContextCache(0) = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
			End If

			Return CType(compiledDataContextCache(0), Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr11Get
		End If

		' Any id outside 0 to 11, including the -1 that CanExecuteExpression reports for no match,
		' returns Nothing instead of throwing.
		Return Nothing

	End Function

	''' <summary>
	''' Evaluates expressionId from Location objects that are already resolved, without an activity
	''' context. No cache is used: each call builds a new context whose offset is the list count
	''' minus the count recorded by the latest Validate of that class, then reads the value as the
	''' other overload does.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
		'0: "Start navigating to work items"
		If (expressionId = 0) Then
			' Built on every call. With 4 locations and an expected count of 2, the offset is 2,
			' so TimeoutDesired is read at index 2 and Browser at index 3.
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr0Get
		End If

		'1: TimeoutDesired
		If (expressionId = 1) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr1Get
		End If

		'2: Browser
		If (expressionId = 2) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1(locations, True)
			' The returned Location wraps delegates bound to this new context, so an assignment
			' through it writes Browser at index 1 plus offset of the supplied list.
			Return CDC.GetLocation(Of UiPath.[Core].UiElement)(New System.Func(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr2Get), New System.Action(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr2Set))
		End If

		'3: Browser
		If (expressionId = 3) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr3Get
		End If

		'4: Browser
		If (expressionId = 4) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1(locations, True)
			Return CDC.GetLocation(Of UiPath.[Core].UiElement)(New System.Func(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr4Get), New System.Action(Of UiPath.[Core].UiElement)(AddressOf CDC.ValueType___Expr4Set))
		End If

		'5: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 5) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr5Get
		End If

		'6: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 6) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr6Get
		End If

		'7: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 7) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr7Get
		End If

		'8: "Navigated successfully to work items"
		If (expressionId = 8) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr8Get
		End If

		'9: "Could not navigate to work items"
		If (expressionId = 9) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr9Get
		End If

		'10: new System.Exception("Could not navigate to work items")
		If (expressionId = 10) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr10Get
		End If

		'11: "End navigating to work items"
		If (expressionId = 11) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locations, True)
			Return CDC.ValueType___Expr11Get
		End If

		Return Nothing

	End Function

	''' <summary>
	''' Maps an expression, given as source text, result type and whether it is an assignable
	''' reference, to an id. Candidates are checked in id order, and the first whose context class
	''' also validates the visible variables wins. Validate has a side effect: it records the
	''' expected variable count in a shared field of each class it checks, and the constructors used
	''' by InvokeExpression depend on that count.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
		'0: "Start navigating to work items"
		If (Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Start navigating to work items""" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
			' The text must include the quotation marks, because expressionText is the VB string
			' literal. The words alone, without surrounding quotes, do not match.
			expressionId = 0
			Return True
		End If
		'1: TimeoutDesired
		If (Not isReference AndAlso type Is GetType(System.Int32) AndAlso expressionText = "TimeoutDesired" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
			' Only a value read of TimeoutDesired typed Int32 matches. The same name asked for as
			' a reference, or with another type, falls through and ends as -1.
			expressionId = 1
			Return True
		End If
		'2: Browser
		If (isReference AndAlso type Is GetType(UiPath.[Core].UiElement) AndAlso expressionText = "Browser" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
			' Browser matches both as a reference (writable context) and as a value (read-only
			' context, id 3), and isReference alone decides which branch applies.
			expressionId = 2
			Return True
		End If
		'3: Browser
		If (Not isReference AndAlso type Is GetType(UiPath.[Core].UiElement) AndAlso expressionText = "Browser" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 3
			Return True
		End If
		'4: Browser
		If (isReference AndAlso type Is GetType(UiPath.[Core].UiElement) AndAlso expressionText = "Browser" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1.Validate(locations, True, 0)) Then
			expressionId = 4
			Return True
		End If
		'5: Convert.ToDouble(TimeoutDesired)
		If (Not isReference AndAlso type Is GetType(System.Double) AndAlso expressionText = "Convert.ToDouble(TimeoutDesired)" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
			' Ids 5 to 7 share text and type, so the context check decides between them. With
			' references [TimeoutDesired, Browser, WSSessionData], the two-variable validator
			' takes offset 3 - 2 = 1 and finds WSSessionData at index 2 where Browser must be, so
			' id 5 fails and id 6 matches at offset 0. With only [TimeoutDesired, Browser], id 5
			' matches.
			expressionId = 5
			Return True
		End If
		'6: Convert.ToDouble(TimeoutDesired)
		If (Not isReference AndAlso type Is GetType(System.Double) AndAlso expressionText = "Convert.ToDouble(TimeoutDesired)" AndAlso Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 6
			Return True
		End If
		'7: Convert.ToDouble(TimeoutDesired)
		If (Not isReference AndAlso type Is GetType(System.Double) AndAlso expressionText = "Convert.ToDouble(TimeoutDesired)" AndAlso Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 7
			Return True
		End If
		'8: "Navigated successfully to work items"
		If (Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Navigated successfully to work items""" AndAlso Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 8
			Return True
		End If
		'9: "Could not navigate to work items"
		If (Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """Could not navigate to work items""" AndAlso Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 9
			Return True
		End If
		'10: new System.Exception("Could not navigate to work items")
		If (Not isReference AndAlso type Is GetType(System.Exception) AndAlso expressionText = "new System.Exception(""Could not navigate to work items"")" AndAlso Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0)) Then
			' Needs the exact text, including the doubled quotes around the message. Evaluating
			' the id it returns builds a new Exception each time.
			expressionId = 10
			Return True
		End If
		'11: "End navigating to work items"
		If (Not isReference AndAlso type Is GetType(Object) AndAlso expressionText = """End navigating to work items""" AndAlso Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
			expressionId = 11
			Return True
		End If
		' Set before False is returned, so a caller never keeps an id left over from an earlier
		' match.
		expressionId = -1
		Return False
	End Function

	''' <summary>
	''' Returns a new empty list for every id. The contexts find their variables by offset from the
	''' end of the list they receive, not through named required locations.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
		Return New System.Collections.Generic.List(Of String)

	End Function

	''' <summary>
	''' Builds the LINQ expression tree for expressionId, using the same context class that
	''' InvokeExpression picks for that id. Contexts here are made from location references only,
	''' with no offset computed. Each tree passes through the base class RewriteExpressionTree
	''' before it is returned, and unknown ids return Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
		'0: "Start navigating to work items"
		If (expressionId = 0) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
			Return CDC.__Expr0GetTree()
		End If

		'1: TimeoutDesired
		If (expressionId = 1) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
			Return CDC.__Expr1GetTree()
		End If

		'2: Browser
		If (expressionId = 2) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1(locationReferences)
			Return CDC.__Expr2GetTree()
		End If

		'3: Browser
		If (expressionId = 3) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
			Return CDC.__Expr3GetTree()
		End If

		'4: Browser
		If (expressionId = 4) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1(locationReferences)
			Return CDC.__Expr4GetTree()
		End If

		'5: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 5) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
			Return CDC.__Expr5GetTree()
		End If

		'6: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 6) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
			Return CDC.__Expr6GetTree()
		End If

		'7: Convert.ToDouble(TimeoutDesired)
		If (expressionId = 7) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
			Return CDC.__Expr7GetTree()
		End If

		'8: "Navigated successfully to work items"
		If (expressionId = 8) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
			Return CDC.__Expr8GetTree()
		End If

		'9: "Could not navigate to work items"
		If (expressionId = 9) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
			Return CDC.__Expr9GetTree()
		End If

		'10: new System.Exception("Could not navigate to work items")
		If (expressionId = 10) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
			Return CDC.__Expr10GetTree()
		End If

		'11: "End navigating to work items"
		If (expressionId = 11) Then
			Dim CDC = New Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly(locationReferences)
			Return CDC.__Expr11GetTree()
		End If

		Return Nothing

	End Function

	''' <summary>
	''' Root of the writable chain. It declares no variables of its own; it only holds offset
	''' storage, the framework helpers and a Validate that accepts any list.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext0
		Inherits System.Activities.XamlIntegration.CompiledDataContext

		''' <summary>
		''' Index of this chain's first variable within the location list. Derived classes push the
		''' same value down through SetLocationsOffset.
		''' </summary>
		Private locationsOffset As Integer
		''' <summary>
		''' Shared by all instances and written only by Validate, so it holds the count from the
		''' most recent validation, which is zero at this level.
		''' </summary>
		Private Shared expectedLocationsCount As Integer

		''' <summary>
		''' Derived constructors pass False here, so this level computes no offset of its own. The
		''' most derived class computes it once and hands it down.
		''' </summary>
		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext)

			If computelocationsOffset Then
				' With an expected count of 0, the offset equals the full list count; for example,
				' 4 references give offset 4.
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount)
			End If

		End Sub

		''' <summary>
		''' Runtime form taking resolved Location objects. The offset rule is the same as for
		''' location references.
		''' </summary>
		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount)
			End If

		End Sub

		''' <summary>
		''' Used only when building expression trees. No offset is computed, so locationsOffset
		''' keeps its default of 0.
		''' </summary>
		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		''' <summary>
		''' Forwards to the framework so callers can resolve data-context activities through this
		''' class.
		''' </summary>
		Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
			Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
		End Function

		''' <summary>
		''' Returns the cache array for the activity context, sized by compiledDataContextCount;
		''' every caller in this class passes 3.
		''' </summary>
		Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		''' <summary>
		''' Stores the offset at this level, the last stop of the chain that starts in the most
		''' derived class.
		''' </summary>
		Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
		End Sub

		''' <summary>
		''' Returns True for any list and records zero expected locations. The offset argument is
		''' not used, because this level has no variables to check.
		''' </summary>
		Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			'We don't have any constant data
			If validateLocationCount AndAlso locationReferences.Count < 0 Then
				Return False
			End If

			Navigate_to_work_items_Expressions_TypedDataContext0.expectedLocationsCount = 0

			Return True
		End Function
	End Class

	''' <summary>
	''' Read-only counterpart of the root context, with the same behaviour. The read-only chain
	''' builds on it, so value-read expressions never get setters.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly
		Inherits System.Activities.XamlIntegration.CompiledDataContext

		Private locationsOffset As Integer
		Private Shared expectedLocationsCount As Integer

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
			Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
		End Function

		Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
		End Sub

		Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			'We don't have any constant data
			If validateLocationCount AndAlso locationReferences.Count < 0 Then
				Return False
			End If

			Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0

			Return True
		End Function
	End Class

	''' <summary>
	''' Writable context for scopes that declare TimeoutDesired at index 0 and Browser at index 1,
	''' relative to the offset. It serves the Browser reference expressions and is the base of the
	''' three-variable writable context.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext1
		Inherits Navigate_to_work_items_Expressions_TypedDataContext0

		Private locationsOffset As Integer
		Private Shared expectedLocationsCount As Integer
		''' <summary>
		''' Local copy of the TimeoutDesired location. Being a value type, it is reloaded by
		''' GetValueTypeValues before each evaluation and written back by SetValueTypeValues after
		''' each assignment.
		''' </summary>
		Protected TimeoutDesired As Integer

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			' False stops the base from computing an offset from its own zero count, which would
			' equal the whole list count. The correct offset is set once below.
			MyBase.New(locations, activityContext, False)

			If computelocationsOffset Then
				' With 5 references and 2 expected, the offset is 3, so TimeoutDesired is read at
				' 3 and Browser at 4. The shared count comes from this class's last Validate call;
				' before any call it is 0 and the offset would equal the list count.
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		''' <summary>
		''' A reference-type variable, so it is read and written directly through its location each
		''' time instead of being copied into a field.
		''' </summary>
		Protected Property Browser() As UiPath.[Core].UiElement
			Get
				' A Nothing location value comes back as Nothing. A value of any other type makes
				' the CType throw InvalidCastException.
				Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset), UiPath.[Core].UiElement)
			End Get
			Set
				MyBase.SetVariableValue(1 + Me.locationsOffset, value)
			End Set
		End Property

		''' <summary>
		''' Shadows the base helper with the same forwarding call, so InvokeExpression can name this
		''' class when it gets the cache.
		''' </summary>
		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		''' <summary>
		''' Keeps this level's copy of the offset and passes it down, so every level indexes the
		''' same block of locations.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub

		Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
			' The getter is found by name with NonPublic because Browser is Protected. The lambda
			' reads the property on this context instance, which the tree holds as a constant.
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.[Core].UiElement)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.[Core].UiElement))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext1)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1).GetMethod("get_Browser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr2Get() As UiPath.[Core].UiElement
			Return Me.Browser
		End Function

		''' <summary>
		''' Reloads TimeoutDesired first even though Browser is read live, so every value-type field
		''' is current before any expression runs.
		''' </summary>
		Public Function ValueType___Expr2Get() As UiPath.[Core].UiElement
			Me.GetValueTypeValues()
			Return Me.__Expr2Get()
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Sub __Expr2Set(ByVal value As UiPath.[Core].UiElement)
			Me.Browser = value
		End Sub

		''' <summary>
		''' Order matters: reload value types, assign Browser, then write value types back. Writing
		''' back without the reload would store the field's stale or default value, such as 0, into
		''' TimeoutDesired.
		''' </summary>
		Public Sub ValueType___Expr2Set(ByVal value As UiPath.[Core].UiElement)
			Me.GetValueTypeValues()
			Me.__Expr2Set(value)
			Me.SetValueTypeValues()
		End Sub

		''' <summary>
		''' Builds the same tree as id 2; the two ids differ only in their number.
		''' </summary>
		Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.[Core].UiElement)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.[Core].UiElement))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext1)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1).GetMethod("get_Browser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr4Get() As UiPath.[Core].UiElement
			Return Me.Browser
		End Function

		Public Function ValueType___Expr4Get() As UiPath.[Core].UiElement
			Me.GetValueTypeValues()
			Return Me.__Expr4Get()
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Sub __Expr4Set(ByVal value As UiPath.[Core].UiElement)
			Me.Browser = value
		End Sub

		Public Sub ValueType___Expr4Set(ByVal value As UiPath.[Core].UiElement)
			Me.GetValueTypeValues()
			Me.__Expr4Set(value)
			Me.SetValueTypeValues()
		End Sub

		''' <summary>
		''' Copies location 0 plus offset into the field before calling the base. A Nothing value
		''' becomes 0 through the Integer conversion.
		''' </summary>
		Protected Overrides Sub GetValueTypeValues()
			Me.TimeoutDesired = CType(MyBase.GetVariableValue(0 + Me.locationsOffset), Integer)
			MyBase.GetValueTypeValues()
		End Sub

		''' <summary>
		''' Pushes the field back to its location after a setter has run. Browser, a reference type,
		''' needs no such step.
		''' </summary>
		Protected Overrides Sub SetValueTypeValues()
			MyBase.SetVariableValue(0 + Me.locationsOffset, Me.TimeoutDesired)
			MyBase.SetValueTypeValues()
		End Sub

		''' <summary>
		''' Checks that the last two references are TimeoutDesired (Int32) followed by Browser
		''' (UiElement), by exact name and exact type, and records 2 as the expected count. When
		''' validateLocationCount is False, as in calls from a derived class, the count check is
		''' skipped and the caller's offset is used.
		''' </summary>
		Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			If validateLocationCount AndAlso locationReferences.Count < 2 Then
				Return False
			End If

			If (validateLocationCount) Then
				' Variables are matched at the end of the list. For example, 6 references give
				' offset 4, so index 4 must be TimeoutDesired and index 5 Browser.
				offset = locationReferences.Count - 2
			End If

			' Set before the name checks, so even a validation that fails updates the count the
			' constructors use.
			Navigate_to_work_items_Expressions_TypedDataContext1.expectedLocationsCount = 2

			If (locationReferences(offset + 1).Name <> "Browser" OrElse locationReferences(offset + 1).Type IsNot GetType(UiPath.[Core].UiElement)) Then
				Return False
			End If
			If (locationReferences(offset + 0).Name <> "TimeoutDesired" OrElse locationReferences(offset + 0).Type IsNot GetType(System.Int32)) Then
				Return False
			End If

			' Hands the same offset to the root level, which adds no checks but keeps the chain
			' uniform.
			Return Navigate_to_work_items_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
		End Function
	End Class

	''' <summary>
	''' Read-only twin of the two-variable context, used for the value reads with ids 0, 1, 3, 5 and
	''' 11. It exposes Browser without a setter and never writes TimeoutDesired back.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly
		Inherits Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly

		Private locationsOffset As Integer
		Private Shared expectedLocationsCount As Integer
		''' <summary>
		''' Loaded from location 0 plus offset by GetValueTypeValues; nothing in this chain writes
		''' it back.
		''' </summary>
		Protected TimeoutDesired As Integer

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		''' <summary>
		''' Get only, so neither expressions nor trees built on this class can assign Browser.
		''' </summary>
		Protected ReadOnly Property Browser() As UiPath.[Core].UiElement
			Get
				Return CType(MyBase.GetVariableValue(1 + Me.locationsOffset), UiPath.[Core].UiElement)
			End Get
		End Property

		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub

		''' <summary>
		''' Tree for the start message: a String constant converted to Object, depending on no
		''' variable.
		''' </summary>
		Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Start navigating to work items", GetType(System.String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr0Get() As Object
			Return "Start navigating to work items"
		End Function

		Public Function ValueType___Expr0Get() As Object
			Me.GetValueTypeValues()
			Return Me.__Expr0Get()
		End Function

		Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
			' Field access needs NonPublic because TimeoutDesired is Protected. The lambda takes
			' no parameters and reads the field of this instance.
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Int32))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr1Get() As System.Int32
			Return Me.TimeoutDesired
		End Function

		''' <summary>
		''' Without the reload, a cached context would return 0 or whatever an earlier call loaded.
		''' </summary>
		Public Function ValueType___Expr1Get() As System.Int32
			Me.GetValueTypeValues()
			Return Me.__Expr1Get()
		End Function

		Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.[Core].UiElement)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.[Core].UiElement))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr3Get() As UiPath.[Core].UiElement
			Return Me.Browser
		End Function

		Public Function ValueType___Expr3Get() As UiPath.[Core].UiElement
			Me.GetValueTypeValues()
			Return Me.__Expr3Get()
		End Function

		Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Double))(System.Linq.Expressions.Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static, Nothing, New System.Type() {GetType(System.Int32)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr5Get() As System.Double
			' Int32 to Double is exact: a TimeoutDesired of 30000 gives 30000.0.
			Return System.Convert.ToDouble(Me.TimeoutDesired)
		End Function

		Public Function ValueType___Expr5Get() As System.Double
			Me.GetValueTypeValues()
			Return Me.__Expr5Get()
		End Function

		Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("End navigating to work items", GetType(System.String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr11Get() As Object
			Return "End navigating to work items"
		End Function

		Public Function ValueType___Expr11Get() As Object
			Me.GetValueTypeValues()
			Return Me.__Expr11Get()
		End Function

		''' <summary>
		''' Only loads the value. Neither read-only class overrides SetValueTypeValues, so
		''' evaluating here never changes TimeoutDesired.
		''' </summary>
		Protected Overrides Sub GetValueTypeValues()
			Me.TimeoutDesired = CType(MyBase.GetVariableValue(0 + Me.locationsOffset), Integer)
			MyBase.GetValueTypeValues()
		End Sub

		''' <summary>
		''' Same checks as the writable version, but records 2 in this class's own shared count, so
		''' the two chains keep separate counts.
		''' </summary>
		Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			If validateLocationCount AndAlso locationReferences.Count < 2 Then
				Return False
			End If

			If (validateLocationCount) Then
				offset = locationReferences.Count - 2
			End If

			Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 2

			If (locationReferences(offset + 1).Name <> "Browser" OrElse locationReferences(offset + 1).Type IsNot GetType(UiPath.[Core].UiElement)) Then
				Return False
			End If
			If (locationReferences(offset + 0).Name <> "TimeoutDesired" OrElse locationReferences(offset + 0).Type IsNot GetType(System.Int32)) Then
				Return False
			End If

			Return Navigate_to_work_items_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
		End Function
	End Class

	''' <summary>
	''' Writable three-variable context that adds WSSessionData at index 2 after TimeoutDesired and
	''' Browser, extending the writable chain with the three-variable layout.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext2
		Inherits Navigate_to_work_items_Expressions_TypedDataContext1

		Private locationsOffset As Integer
		Private Shared expectedLocationsCount As Integer

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, False)

			If computelocationsOffset Then
				' With 3 references and 3 expected, the offset is 0, so TimeoutDesired is at 0,
				' Browser at 1 and WSSessionData at 2.
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		''' <summary>
		''' An untyped Object variable read and written straight through its location, so it needs
		''' no value-type copy.
		''' </summary>
		Protected Property WSSessionData() As Object
			Get
				Return MyBase.GetVariableValue(2 + Me.locationsOffset)
			End Get
			Set
				MyBase.SetVariableValue(2 + Me.locationsOffset, value)
			End Set
		End Property

		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		''' <summary>
		''' Sets this level's offset and passes it to the two-variable level, which passes it to the
		''' root, so all three levels agree.
		''' </summary>
		Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub

		''' <summary>
		''' Checks that WSSessionData, typed Object, sits at offset plus 2. It then hands the same
		''' offset to the two-variable validator for TimeoutDesired and Browser, and records 3
		''' expected locations.
		''' </summary>
		Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			If validateLocationCount AndAlso locationReferences.Count < 3 Then
				Return False
			End If

			If (validateLocationCount) Then
				' 5 references give offset 2: TimeoutDesired at 2, Browser at 3, WSSessionData at
				' 4.
				offset = locationReferences.Count - 3
			End If

			Navigate_to_work_items_Expressions_TypedDataContext2.expectedLocationsCount = 3

			If (locationReferences(offset + 2).Name <> "WSSessionData" OrElse locationReferences(offset + 2).Type IsNot GetType(Object)) Then
				Return False
			End If

			' Passing False keeps the offset computed here. Otherwise the base would recompute it
			' as Count minus 2 and look one slot too far along the list.
			Return Navigate_to_work_items_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
		End Function
	End Class

	''' <summary>
	''' Read-only three-variable context serving ids 6 to 10: the Double conversions, the success
	''' and failure messages and the Exception. It inherits TimeoutDesired and its refresh from the
	''' two-variable read-only class.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), System.ComponentModel.BrowsableAttribute(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
	Private Class Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly
		Inherits Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly

		Private locationsOffset As Integer
		Private Shared expectedLocationsCount As Integer

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, activityContext, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
			MyBase.New(locations, False)

			If computelocationsOffset Then
				Me.SetLocationsOffset(locations.Count - Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
			End If

		End Sub

		Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
			MyBase.New(locationReferences)

		End Sub

		''' <summary>
		''' Read-only. None of ids 6 to 10 reads it, but Validate still requires it to be in place.
		''' </summary>
		Protected ReadOnly Property WSSessionData() As Object
			Get
				Return MyBase.GetVariableValue(2 + Me.locationsOffset)
			End Get
		End Property

		Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
			Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
		End Function

		Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
			Me.locationsOffset = locationsOffsetValue
			MyBase.SetLocationsOffset(Me.locationsOffset)
		End Sub

		Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
			' The field is looked up on the class that declares it, the two-variable read-only
			' context, while the constant is typed as this class.
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Double))(System.Linq.Expressions.Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static, Nothing, New System.Type() {GetType(System.Int32)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr6Get() As System.Double
			Return System.Convert.ToDouble(Me.TimeoutDesired)
		End Function

		Public Function ValueType___Expr6Get() As System.Double
			' MyBase reaches the inherited refresh, which loads TimeoutDesired from location 0
			' plus offset; this class adds no value types of its own.
			MyBase.GetValueTypeValues()
			Return Me.__Expr6Get()
		End Function

		Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Double)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Double))(System.Linq.Expressions.Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static, Nothing, New System.Type() {GetType(System.Int32)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly)), GetType(Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))}), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr7Get() As System.Double
			Return System.Convert.ToDouble(Me.TimeoutDesired)
		End Function

		Public Function ValueType___Expr7Get() As System.Double
			MyBase.GetValueTypeValues()
			Return Me.__Expr7Get()
		End Function

		Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Navigated successfully to work items", GetType(System.String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr8Get() As Object
			Return "Navigated successfully to work items"
		End Function

		Public Function ValueType___Expr8Get() As Object
			MyBase.GetValueTypeValues()
			Return Me.__Expr8Get()
		End Function

		Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Could not navigate to work items", GetType(System.String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr9Get() As Object
			Return "Could not navigate to work items"
		End Function

		Public Function ValueType___Expr9Get() As Object
			MyBase.GetValueTypeValues()
			Return Me.__Expr9Get()
		End Function

		Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
			Dim lambdaExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.[New](GetType(System.Exception).[GetConstructor](System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(System.String)}, Nothing), New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Could not navigate to work items", GetType(System.String))}), New System.Linq.Expressions.ParameterExpression() {})
			Return MyBase.RewriteExpressionTree(lambdaExprTree)
		End Function

		<System.Diagnostics.DebuggerHidden()>
		Public Function __Expr10Get() As System.Exception
			' A new Exception is built on each evaluation, so two evaluations never return the
			' same instance.
			Return New System.Exception("Could not navigate to work items")
		End Function

		Public Function ValueType___Expr10Get() As System.Exception
			MyBase.GetValueTypeValues()
			Return Me.__Expr10Get()
		End Function

		''' <summary>
		''' Same rules as the writable three-variable check, using this chain's own shared count.
		''' </summary>
		Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
			If validateLocationCount AndAlso locationReferences.Count < 3 Then
				Return False
			End If

			If (validateLocationCount) Then
				offset = locationReferences.Count - 3
			End If

			Navigate_to_work_items_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3

			If (locationReferences(offset + 2).Name <> "WSSessionData" OrElse locationReferences(offset + 2).Type IsNot GetType(Object)) Then
				Return False
			End If

			Return Navigate_to_work_items_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
		End Function
	End Class

End Class
