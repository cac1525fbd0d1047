Imports System.Activities

''' <summary>
''' Expression root handed to the workflow runtime through ICompiledExpressionRoot; one instance
''' belongs to one root activity, and that activity is passed to every cache lookup.
''' </summary>
Public Class Navigate_to_home_page_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

   ''' <summary>
   ''' The activity whose data contexts are looked up and cached; the constructor guarantees it is
   ''' never Nothing.
   ''' </summary>
   Private rootActivity As System.Activities.Activity
   ''' <summary>
   ''' Filled lazily by the first InvokeExpression call that takes location references, then reused
   ''' for every later call on this instance; it is typed Object because it is only passed back into
   ''' CompiledDataContext.
   ''' </summary>
   Private dataContextActivities As Object
   ''' <summary>
   ''' Never changed in the shown code; it is passed unchanged to both the data-context lookup and
   ''' the cache lookup, so both calls see the same value.
   ''' </summary>
   Private forImplementation As Boolean = true

   ''' <summary>
   ''' Rejects a missing root up front, because every cached evaluation later passes rootActivity to
   ''' CompiledDataContext and a Nothing there would fail far from its cause.
   ''' </summary>
   Public Sub New(rootActivity As System.Activities.Activity)
      If rootActivity Is Nothing Then
          Throw New System.ArgumentNullException("rootActivity")
      End If
      Me.rootActivity = rootActivity
  End Sub
  
  ''' <summary>
  ''' Reports VB, the language in which all expression texts matched by CanExecuteExpression are
  ''' written.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
      Return "VB"
  End Function

  '-------------------------------------------------------
  '-----------Expression Invocation methods---------------
  '-------------------------------------------------------
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
      ' The data-context activities are computed once per instance; without this check every
      ' evaluation would walk the root activity again.
      If dataContextActivities Is Nothing Then
          dataContextActivities = Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
      End If
      ' Ids 0 to 9 are the ones CanExecuteExpression hands out; each branch picks the context
      ' class whose Validate approved that id, so the members used by the branch exist at the
      ' expected positions.
      If (expressionId = 0) Then
          ' The cache array has three slots, one per context class in use. Slot 0 holds the
          ' read-only Browser/TimeoutDesired context, slot 1 holds the writable one and slot 2
          ' holds the read-only context that also sees WSSessionData. Every branch passes the same
          ' count of 3.
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          ' A slot is filled on first use for this activity context, and later ids that share the
          ' slot reuse that object instead of building a new one.
          If dataContexts(0) Is Nothing Then
              dataContexts(0) = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
          End If
          ' The ValueType wrapper refreshes copied value-type fields such as TimeoutDesired from
          ' their locations before the expression body runs.
          Return CType(dataContexts(0), Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()
      Else If (expressionId = 1) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(0) Is Nothing Then
              dataContexts(0) = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(0), Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()
      Else If (expressionId = 2) Then
          ' Id 2 is the only reference expression, so it needs the writable context class, which
          ' keeps its own slot 1 apart from the read-only instance in slot 0.
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(1) Is Nothing Then
              dataContexts(1) = New Navigate_to_home_page_Expressions_TypedDataContext1(locations, activityContext, true)
          End If
          With CType(dataContexts(1), Navigate_to_home_page_Expressions_TypedDataContext1)
              ' Instead of a value, id 2 returns a location built from a getter and a setter.
              ' Writes through it go to ValueType___Expr2Set, which assigns Browser and then
              ' copies TimeoutDesired back. The id, root and context are passed along as well.
              Return .GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf .ValueType___Expr2Get, AddressOf .ValueType___Expr2Set, expressionId, rootActivity, activityContext)
          End With
      Else If (expressionId = 3) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(0) Is Nothing Then
              dataContexts(0) = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(0), Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get()
      Else If (expressionId = 4) Then
          ' Ids 4 to 8 share slot 2, whose context class also validated WSSessionData as the last
          ' visible variable.
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(2) Is Nothing Then
              dataContexts(2) = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(2), Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
      Else If (expressionId = 5) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(2) Is Nothing Then
              dataContexts(2) = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(2), Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr5Get()
      Else If (expressionId = 6) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(2) Is Nothing Then
              dataContexts(2) = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(2), Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get()
      Else If (expressionId = 7) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(2) Is Nothing Then
              dataContexts(2) = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(2), Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr7Get()
      Else If (expressionId = 8) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(2) Is Nothing Then
              dataContexts(2) = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(2), Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get()
      Else If (expressionId = 9) Then
          Dim dataContexts = Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 3)
          If dataContexts(0) Is Nothing Then
              dataContexts(0) = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
          End If
          Return CType(dataContexts(0), Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr9Get()
      Else
          Return Nothing
      End If
  End Function
  
  ''' <summary>
  ''' Unlike the overload above, this one takes runtime locations directly and keeps no cache, so
  ''' each call builds a fresh data context that is discarded after the single evaluation.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Overloads Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
      If (expressionId = 0) Then
          ' Passing True computes the offset from locations.Count and the shared
          ' expectedLocationsCount. That count is only correct once this class's Validate has run;
          ' before that it is 0, and the offset would equal the whole list length.
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr0Get()
      Else If (expressionId = 1) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr1Get()
      Else If (expressionId = 2) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext1(locations, true)
          With dataContext
              ' The two-argument GetLocation wraps the same getter and setter as the cached path,
              ' without the id, root or activity context.
              Return .GetLocation(Of Global.UiPath.Core.UiElement)(AddressOf .ValueType___Expr2Get, AddressOf .ValueType___Expr2Set)
          End With
      Else If (expressionId = 3) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr3Get()
      Else If (expressionId = 4) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr4Get()
      Else If (expressionId = 5) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr5Get()
      Else If (expressionId = 6) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr6Get()
      Else If (expressionId = 7) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr7Get()
      Else If (expressionId = 8) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr8Get()
      Else If (expressionId = 9) Then
          Dim dataContext = New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locations, true)
          Return dataContext.ValueType___Expr9Get()
      Else
          Return Nothing
      End If
  End Function
  
  ''' <summary>
  ''' Checks run top to bottom and the first one whose text, type, kind and location layout all
  ''' match wins. The order therefore decides the id whenever two entries share the same text.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Overloads Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
      ' Both the type test and the text test are exact: the type must be the very Type object, and
      ' the text must equal the expression source character for character.
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Object)) _
                  AndAlso (expressionText = """Start navigating to Home"""))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 0
              Return true
          End If
      End If
      ' Browser read as a value maps to id 1 on the read-only context; the same text requested as
      ' a reference falls through to the next check and maps to id 2.
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Global.UiPath.Core.UiElement)) _
                  AndAlso (expressionText = "Browser"))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 1
              Return true
          End If
      End If
      If ((isReference = true)  _
                  AndAlso ((type Is GetType(Global.UiPath.Core.UiElement)) _
                  AndAlso (expressionText = "Browser"))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext1.Validate(locations, true, 0) Then
              expressionId = 2
              Return true
          End If
      End If
      ' Ids 3, 4 and 5 share this text and type, so the location layout decides. With visible
      ' variables ending in TimeoutDesired, Browser, the read-only context 1 check passes and
      ' gives id 3. If they end in TimeoutDesired, Browser, WSSessionData, that check sees
      ' WSSessionData where Browser should be and fails, so the next check gives id 4.
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Double)) _
                  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 3
              Return true
          End If
      End If
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Double)) _
                  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))) Then
          ' Succeeds only when the last three location references are TimeoutDesired, Browser and
          ' WSSessionData, in that order and with those exact types.
          If Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 4
              Return true
          End If
      End If
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Double)) _
                  AndAlso (expressionText = "Convert.ToDouble(TimeoutDesired)"))) Then
          ' Has the same conditions as the check for id 4 above, and that earlier check returns
          ' first whenever these conditions hold.
          If Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 5
              Return true
          End If
      End If
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Object)) _
                  AndAlso (expressionText = """Navigated to Home successfully"""))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 6
              Return true
          End If
      End If
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Object)) _
                  AndAlso (expressionText = """Could not navigate to Home successfully"""))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 7
              Return true
          End If
      End If
      ' The compared text is the VB source of the constructor call, with the inner message quotes
      ' doubled.
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Global.System.Exception)) _
                  AndAlso (expressionText = "new System.Exception(""Could not navigate to home"")"))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 8
              Return true
          End If
      End If
      If ((isReference = false)  _
                  AndAlso ((type Is GetType(Object)) _
                  AndAlso (expressionText = """End navigating to Home"""))) Then
          If Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
              expressionId = 9
              Return true
          End If
      End If
      ' -1 marks that no compiled expression applies, and the runtime is left to handle the text
      ' some other way.
      expressionId = -1
      Return false
  End Function
  
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
      ' Each call returns a new empty list, whatever the id, so no expression here asks the caller
      ' for extra named locations.
      Return New System.Collections.Generic.List(Of String)()
  End Function
  
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
  Public Overloads Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
      ' Each branch builds a context only from location references, with no runtime values, and
      ' asks it for the LINQ tree of the expression with the same id that InvokeExpression
      ' evaluates.
      If (expressionId = 0) Then
          ' The single-argument constructor never computes a location offset, which the tree
          ' builders do not need because the trees reference members of the context object itself.
          Return New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr0GetTree()
      Else If (expressionId = 1) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
      Else If (expressionId = 2) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext1(locationReferences).__Expr2GetTree()
      Else If (expressionId = 3) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr3GetTree()
      Else If (expressionId = 4) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr4GetTree()
      Else If (expressionId = 5) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr5GetTree()
      Else If (expressionId = 6) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr6GetTree()
      Else If (expressionId = 7) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr7GetTree()
      Else If (expressionId = 8) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly(locationReferences).__Expr8GetTree()
      Else If (expressionId = 9) Then
          Return New Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr9GetTree()
      Else
          Return Nothing
      End If
  End Function
  
  ''' <summary>
  ''' Base of the writable chain. It declares no variables of its own, but it stores the offset and
  ''' wraps the CompiledDataContext helpers that the derived classes use.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext0
       Inherits System.Activities.XamlIntegration.CompiledDataContext

       ''' <summary>
       ''' Position in the location list where this class's first variable lives; it is written only
       ''' through SetLocationsOffset.
       ''' </summary>
       Private locationsOffset As Integer

       ''' <summary>
       ''' Shared by all instances and threads of this class; it is written by Validate and read by
       ''' the offset-computing constructors.
       ''' </summary>
       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          MyBase.New(locations, activityContext)
          If (computelocationsOffset) Then
              ' Offset = total locations minus the variables this class expects, so its variables
              ' are the last ones in the list. For example, 4 locations and 2 expected give offset
              ' 2.
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount)
          End If
      End Sub

      ''' <summary>
      ''' Used when only a tree is wanted; no offset is set, so the offset keeps its default of 0.
      ''' </summary>
      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
          ' Called once per root instance from InvokeExpression to obtain the object later passed
          ' to the cache lookup.
          Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
      End Function
      
      Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          ' Returns the shared array of compiledDataContextCount slots for this activity context;
          ' the callers above fill empty slots themselves.
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      ''' <summary>
      ''' Overridable, but each derived class shadows it. Each level sets its own private copy and
      ''' then passes the same value to its base, so every level in a chain ends with an equal
      ''' offset.
      ''' </summary>
      Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
      End Sub

      ''' <summary>
      ''' Called last in the Validate chain, with validateLocationCount False, so the count test is
      ''' skipped. It records zero variables for this level and accepts.
      ''' </summary>
      Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
              Return false
          End If
          ' Zero expected variables means a context of this exact class would take the whole
          ' location count as its offset.
          Navigate_to_home_page_Expressions_TypedDataContext0.expectedLocationsCount = 0
          Return true
      End Function

  End Class
  
  ''' <summary>
  ''' Same role as the class above, for the chain of contexts that only read variables.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly
       Inherits System.Activities.XamlIntegration.CompiledDataContext

       Private locationsOffset As Integer

       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          MyBase.New(locations, activityContext)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
          Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
      End Function
      
      Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
      End Sub

      Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
              Return false
          End If
          ' Records that this level expects no variables; the derived read-only classes check
          ' their own slots before delegating here.
          Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
          Return true
      End Function

  End Class
  
  ''' <summary>
  ''' Writable context for two variables. TimeoutDesired sits at offset+0 and is copied into a
  ''' field, and Browser sits at offset+1 and is read and written through its location.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext1
       Inherits Navigate_to_home_page_Expressions_TypedDataContext0

       ''' <summary>
       ''' Shadows the base field of the same name; SetLocationsOffset below keeps both equal.
       ''' </summary>
       Private locationsOffset As Integer

       ''' <summary>
       ''' Set to 2 by this class's Validate; the constructors subtract it from the location count.
       ''' </summary>
       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          ' False stops the base constructor from computing an offset from its own zero count;
          ' this constructor sets the offset for the whole chain once instead.
          MyBase.New(locations, activityContext, false)
          If (computelocationsOffset) Then
              ' For example, 5 locations give offset 3, so TimeoutDesired is read from index 3 and
              ' Browser from index 4.
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations, false)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      ''' <summary>
      ''' Browser is a reference type, so each read and write goes straight to the location, and no
      ''' copy needs syncing.
      ''' </summary>
      Protected Property Browser() As Global.UiPath.Core.UiElement
          Get
              Return CType(Me.GetVariableValue(1+Me.locationsOffset),Global.UiPath.Core.UiElement)
          End Get
          Set
              Me.SetVariableValue(1+Me.locationsOffset, value)
          End Set
      End Property
      
      Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      ''' <summary>
      ''' Sets this level's offset and then forwards the same number down, so the base classes index
      ''' their variables from the same start.
      ''' </summary>
      Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
          MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
          ' Builds a lambda that reads the non-public Browser getter on this context instance,
          ' found by reflection under the name get_Browser, and lets the base class rewrite the
          ' tree.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Core.UiElement))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me,GetType(Navigate_to_home_page_Expressions_TypedDataContext1)),GetType(Navigate_to_home_page_Expressions_TypedDataContext1).GetMethod("get_Browser",(Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance),Nothing,New Global.System.Type() {},Nothing)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr2Get() As Global.UiPath.Core.UiElement
          ' Returns the current value of the Browser location through the property above.
          Return Me.Browser
      End Function

      ''' <summary>
      ''' Copies TimeoutDesired in before reading, which matches the order used by every other
      ''' ValueType wrapper.
      ''' </summary>
      Public Function ValueType___Expr2Get() As Global.UiPath.Core.UiElement
          Me.GetValueTypeValues
          Return Me.__Expr2Get
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Sub __Expr2Set(ByVal value As Global.UiPath.Core.UiElement)
          Me.Browser = value
      End Sub

      ''' <summary>
      ''' The order matters: value types are loaded, Browser is assigned, and then TimeoutDesired is
      ''' written back so the field copy does not drift from its location.
      ''' </summary>
      Public Sub ValueType___Expr2Set(ByVal value As Global.UiPath.Core.UiElement)
          Me.GetValueTypeValues
          Me.__Expr2Set(value)
          Me.SetValueTypeValues
      End Sub

      Protected Overrides Sub GetValueTypeValues()
          ' Integer values are held in a field rather than read live; this refresh must run before
          ' any expression body that reads TimeoutDesired.
          Me.TimeoutDesired = CType(Me.GetVariableValue(0+Me.locationsOffset),Integer)
          MyBase.GetValueTypeValues
      End Sub

      Protected Overrides Sub SetValueTypeValues()
          ' Pushes the field copy back to the location at offset+0 and then lets the base class
          ' push its own copies.
          Me.SetVariableValue(0+Me.locationsOffset, Me.TimeoutDesired)
          MyBase.SetValueTypeValues
      End Sub


      ''' <summary>
      ''' Field copy of the workflow variable, valid only after GetValueTypeValues has run.
      ''' </summary>
      Protected TimeoutDesired As Integer

      ''' <summary>
      ''' Checks that the last two location references, or two starting at the given offset when
      ''' called from a derived class, are TimeoutDesired as Integer followed by Browser as
      ''' UiElement.
      ''' </summary>
      Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          ' Fewer than two references cannot hold both variables; returning early also avoids
          ' indexing before the start of the list.
          If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
              Return false
          End If
          If (validateLocationCount) Then
              ' When called directly, the two variables must be the last two references, so 6
              ' references give offset 4.
              offset = locationReferences.Count - 2
          End If
          ' This shared count is set before the name checks, so it is updated even when validation
          ' then fails.
          Navigate_to_home_page_Expressions_TypedDataContext1.expectedLocationsCount = 2
          ' Name and exact type must both match, so a Browser declared with any other type makes
          ' the expression unusable here.
          If ((locationReferences(offset+1).Name <> "Browser")  _
                      OrElse (locationReferences(offset+1).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
              Return false
          End If
          If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                      OrElse (locationReferences(offset+0).Type IsNot GetType(Integer))) Then
              Return false
          End If
          ' Passes the already computed offset down with the count check switched off, and the
          ' base accepts after recording zero variables.
          Return Navigate_to_home_page_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
      End Function

  End Class
  
  ''' <summary>
  ''' Read-only counterpart of the class above. It serves ids 0, 1, 3 and 9 and is the base of the
  ''' WSSessionData read-only context.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly
       Inherits Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly

       Private locationsOffset As Integer

       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          MyBase.New(locations, activityContext, false)
          If (computelocationsOffset) Then
              ' The offset uses the count recorded by this class's Validate, which is 2, so the
              ' variables are the last two locations.
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations, false)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      ''' <summary>
      ''' Has a getter only, so an expression on this context can read Browser but never assign it.
      ''' </summary>
      Protected ReadOnly Property Browser() As Global.UiPath.Core.UiElement
          Get
              Return CType(Me.GetVariableValue(1+Me.locationsOffset),Global.UiPath.Core.UiElement)
          End Get
      End Property
      
      Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
          MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
          ' The tree is a constant string converted to Object, matching the Object result type
          ' that CanExecuteExpression required for id 0.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("Start navigating to Home",GetType(String)),GetType(Object)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr0Get() As Object
          Return "Start navigating to Home"
      End Function

      Public Function ValueType___Expr0Get() As Object
          Me.GetValueTypeValues
          Return Me.__Expr0Get
      End Function

      Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
          ' Reads get_Browser on this read-only class; the lookup uses this type because the
          ' property is redeclared here.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.UiPath.Core.UiElement)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.UiPath.Core.UiElement))(Global.System.Linq.Expressions.Expression.[Property](Global.System.Linq.Expressions.Expression.Constant(Me,GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly)),GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser",(Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance),Nothing,New Global.System.Type() {},Nothing)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr1Get() As Global.UiPath.Core.UiElement
          Return Me.Browser
      End Function

      ''' <summary>
      ''' Browser needs no copy, but GetValueTypeValues still runs first so that TimeoutDesired is
      ''' current if the expression used it.
      ''' </summary>
      Public Function ValueType___Expr1Get() As Global.UiPath.Core.UiElement
          Me.GetValueTypeValues
          Return Me.__Expr1Get
      End Function

      Friend Function __Expr3GetTree() As Global.System.Linq.Expressions.Expression
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Double))(Global.System.Linq.Expressions.Expression.[Call](Nothing,GetType(Global.System.Convert).GetMethod("ToDouble",(Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Static)),Nothing,New Global.System.Type() {GetType(Integer)},Nothing),Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me,GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly)),GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",(Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr3Get() As Double
          ' Widens the Integer to Double; for example, a TimeoutDesired of 30000 yields 30000.0.
          Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
      End Function

      Public Function ValueType___Expr3Get() As Double
          ' Without this refresh the field would still hold its default of 0 or an older value.
          Me.GetValueTypeValues
          Return Me.__Expr3Get
      End Function

      Friend Function __Expr9GetTree() As Global.System.Linq.Expressions.Expression
          ' Same pattern as id 0, with the closing message.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("End navigating to Home",GetType(String)),GetType(Object)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr9Get() As Object
          Return "End navigating to Home"
      End Function

      Public Function ValueType___Expr9Get() As Object
          Me.GetValueTypeValues
          Return Me.__Expr9Get
      End Function

      Protected Overrides Sub GetValueTypeValues()
          ' Reads the Integer at offset+0. This class has no write-back, because no expression on
          ' it assigns the variable.
          Me.TimeoutDesired = CType(Me.GetVariableValue(0+Me.locationsOffset),Integer)
          MyBase.GetValueTypeValues
      End Sub


      ''' <summary>
      ''' Field copy read by ids 3 to 5; the trees for ids 4 and 5 look it up on this class, where
      ''' it is declared.
      ''' </summary>
      Protected TimeoutDesired As Integer

      ''' <summary>
      ''' Same layout check as the writable class, but it records the count and delegates to the
      ''' read-only chain.
      ''' </summary>
      Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          If (validateLocationCount AndAlso (locationReferences.Count < 2)) Then
              Return false
          End If
          If (validateLocationCount) Then
              ' With 2 references the offset is 0: TimeoutDesired at 0 and Browser at 1.
              offset = locationReferences.Count - 2
          End If
          Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 2
          If ((locationReferences(offset+1).Name <> "Browser")  _
                      OrElse (locationReferences(offset+1).Type IsNot GetType(Global.UiPath.Core.UiElement))) Then
              Return false
          End If
          If ((locationReferences(offset+0).Name <> "TimeoutDesired")  _
                      OrElse (locationReferences(offset+0).Type IsNot GetType(Integer))) Then
              Return false
          End If
          ' Delegates to the read-only base with the count check off; that base accepts after
          ' recording zero.
          Return Navigate_to_home_page_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
      End Function

  End Class
  
  ''' <summary>
  ''' Writable context with a third variable, WSSessionData, at offset+2 above the two inherited
  ''' ones; its cache slot 1 is the one used by id 2.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext2
       Inherits Navigate_to_home_page_Expressions_TypedDataContext1

       Private locationsOffset As Integer

       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          MyBase.New(locations, activityContext, false)
          If (computelocationsOffset) Then
              ' Subtracts 3, so with 3 locations the offset is 0 and WSSessionData is the last
              ' one.
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations, false)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      ''' <summary>
      ''' Declared as Object, so no conversion is applied on read, and the value goes straight to or
      ''' from the location.
      ''' </summary>
      Protected Property WSSessionData() As Object
          Get
              Return Me.GetVariableValue(2+Me.locationsOffset)
          End Get
          Set
              Me.SetVariableValue(2+Me.locationsOffset, value)
          End Set
      End Property
      
      Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
          ' Forwarding keeps TypedDataContext1's copy of the offset equal, which Browser and
          ' TimeoutDesired rely on.
          MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          ' Three variables are needed; fewer references fail before any indexing.
          If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
              Return false
          End If
          If (validateLocationCount) Then
              ' For example, 7 references give offset 4, so WSSessionData is at 6, Browser at 5
              ' and TimeoutDesired at 4.
              offset = locationReferences.Count - 3
          End If
          Navigate_to_home_page_Expressions_TypedDataContext2.expectedLocationsCount = 3
          ' Checks the top slot first; the base call then checks slots offset+1 and offset+0.
          If ((locationReferences(offset+2).Name <> "WSSessionData")  _
                      OrElse (locationReferences(offset+2).Type IsNot GetType(Object))) Then
              Return false
          End If
          ' Passing False together with the offset makes the base check its two variables just
          ' below WSSessionData instead of at the end of the list.
          Return Navigate_to_home_page_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
      End Function

  End Class
  
  ''' <summary>
  ''' Read-only context for three variables that serves ids 4 to 8 through cache slot 2; it inherits
  ''' the TimeoutDesired copy logic from its base.
  ''' </summary>
  <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), Global.System.ComponentModel.BrowsableAttribute(false), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)> _
   Private Class Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly
       Inherits Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly

       Private locationsOffset As Integer

       Private Shared expectedLocationsCount As Integer


       Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
          MyBase.New(locations, activityContext, false)
          If (computelocationsOffset) Then
              ' The offset is the location count minus 3, as recorded by this class's Validate; it
              ' is then forwarded to both base levels.
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
          MyBase.New(locations, false)
          If (computelocationsOffset) Then
              Me.SetLocationsOffset(locations.Count - Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
          End If
      End Sub

      Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
          MyBase.New(locationReferences)
      End Sub
      
      ''' <summary>
      ''' Has a getter only; none of the expressions on this class reads it, but its presence in
      ''' Validate still constrains which ids are chosen.
      ''' </summary>
      Protected ReadOnly Property WSSessionData() As Object
          Get
              Return Me.GetVariableValue(2+Me.locationsOffset)
          End Get
      End Property
      
      Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
          Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
      End Function

      Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
          Me.locationsOffset = locationsOffsetValue
          ' The inherited GetValueTypeValues reads TimeoutDesired at the base level's offset, so
          ' this forwarding must happen for it to read the right slot.
          MyBase.SetLocationsOffset(locationsOffset)
      End Sub

      Friend Function __Expr4GetTree() As Global.System.Linq.Expressions.Expression
          ' The field lookup uses the base type because TimeoutDesired is declared there as a
          ' non-public instance field, while the constant is this instance.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Double))(Global.System.Linq.Expressions.Expression.[Call](Nothing,GetType(Global.System.Convert).GetMethod("ToDouble",(Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Static)),Nothing,New Global.System.Type() {GetType(Integer)},Nothing),Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me,GetType(Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)),GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",(Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr4Get() As Double
          ' Reads the field copy that the inherited GetValueTypeValues refreshed just before.
          Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
      End Function

      Public Function ValueType___Expr4Get() As Double
          Me.GetValueTypeValues
          Return Me.__Expr4Get
      End Function

      Friend Function __Expr5GetTree() As Global.System.Linq.Expressions.Expression
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Double)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Double))(Global.System.Linq.Expressions.Expression.[Call](Nothing,GetType(Global.System.Convert).GetMethod("ToDouble",(Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Static)),Nothing,New Global.System.Type() {GetType(Integer)},Nothing),Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me,GetType(Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly)),GetType(Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired",(Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)))))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr5Get() As Double
          ' Has the same body as Expr4; it differs only in the id through which it is reached.
          Return Global.System.Convert.ToDouble(Me.TimeoutDesired)
      End Function

      Public Function ValueType___Expr5Get() As Double
          Me.GetValueTypeValues
          Return Me.__Expr5Get
      End Function

      Friend Function __Expr6GetTree() As Global.System.Linq.Expressions.Expression
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("Navigated to Home successfully",GetType(String)),GetType(Object)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr6Get() As Object
          ' A constant message that needs no variable, though the surrounding wrapper still
          ' refreshes value types.
          Return "Navigated to Home successfully"
      End Function

      Public Function ValueType___Expr6Get() As Object
          Me.GetValueTypeValues
          Return Me.__Expr6Get
      End Function

      Friend Function __Expr7GetTree() As Global.System.Linq.Expressions.Expression
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("Could not navigate to Home successfully",GetType(String)),GetType(Object)))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr7Get() As Object
          ' Same constant-string pattern as Expr6, with the failure message.
          Return "Could not navigate to Home successfully"
      End Function

      Public Function ValueType___Expr7Get() As Object
          Me.GetValueTypeValues
          Return Me.__Expr7Get
      End Function

      Friend Function __Expr8GetTree() As Global.System.Linq.Expressions.Expression
          ' Builds a tree that calls the Exception constructor taking one String, found by
          ' reflection, with the message as a constant argument.
          Dim expr As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Exception)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Exception))(Global.System.Linq.Expressions.Expression.[New](GetType(Global.System.Exception).GetConstructor((Global.System.Reflection.BindingFlags.Public Or (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance)),Nothing,New Global.System.Type() {GetType(String)},Nothing),Global.System.Linq.Expressions.Expression.Constant("Could not navigate to home",GetType(String))))
          Return Me.RewriteExpressionTree(expr)
      End Function

      <Global.System.Diagnostics.DebuggerHiddenAttribute()> _
      Public Function __Expr8Get() As Global.System.Exception
          ' Each evaluation creates a new Exception object, so callers never share one instance.
          Return New Global.System.Exception("Could not navigate to home")
      End Function

      Public Function ValueType___Expr8Get() As Global.System.Exception
          ' The refresh runs for uniformity only, since the exception message uses no variable.
          Me.GetValueTypeValues
          Return Me.__Expr8Get
      End Function

      Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
          ' Fails fast when fewer than three references exist, so the indexing below stays inside
          ' the list.
          If (validateLocationCount AndAlso (locationReferences.Count < 3)) Then
              Return false
          End If
          If (validateLocationCount) Then
              ' When the count is checked, the three variables must be the last three references.
              offset = locationReferences.Count - 3
          End If
          ' Recorded before the checks; the constructors subtract this 3 from the location count.
          Navigate_to_home_page_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 3
          ' The type check is an exact match with Object, so a WSSessionData declared with any
          ' narrower type makes every id on this class fail.
          If ((locationReferences(offset+2).Name <> "WSSessionData")  _
                      OrElse (locationReferences(offset+2).Type IsNot GetType(Object))) Then
              Return false
          End If
          ' Hands the same offset to the read-only base, which then requires Browser and
          ' TimeoutDesired directly below WSSessionData.
          Return Navigate_to_home_page_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
      End Function

  End Class
  
End Class
