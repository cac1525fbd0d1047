' Supplies compiled Visual Basic expressions for a workflow through ICompiledExpressionRoot.
' CanExecuteExpression matches a request's reference flag, result type, exact text and variable
' layout to an integer id, and the two InvokeExpression overloads and
' GetExpressionTreeForExpression dispatch on that id. Each id is served by a nested typed data
' context that maps the workflow variables URL, TimeoutDesired, Username, Password, Browser and
' WSSessionData to fixed slots counted from an offset near the end of the location list. The
' contexts form two parallel inheritance chains: a read-only chain for plain values and a
' read-write chain whose results come back as assignable locations. The Validate methods must run
' before a context is built with offset computation, because Validate alone sets the shared
' expected location count that the constructors subtract from the list length.
Imports System.Linq.Expressions
Imports System.Activities
Imports System.Activities.Expressions
Imports System.CodeDom
Imports System.ComponentModel
Imports System.Activities.ExpressionParser
Imports System.Activities.XamlIntegration
Imports System.Net
Imports System.Security
Imports UiPath.Core

Namespace Namespace_456d
    ''' <summary>
    ''' Holds the workflow root and a lazily fetched data-context lookup object, which the
    ''' activity-context overload of InvokeExpression reuses across calls. The same
    ''' forImplementation value is passed to every cache and lookup call made here.
    ''' </summary>
    Public Class Login_Acme_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

        ''' <summary>
        ''' Root of the workflow tree; each cached evaluation passes it to the cache lookup and to
        ''' GetLocation, so compiled contexts and locations are tied to this root.
        ''' </summary>
        Private rootActivity As Activity
        ''' <summary>
        ''' Stays Nothing until the first InvokeExpression call that carries an activity context,
        ''' then keeps the result for all later calls; it is held as Object because this class only
        ''' hands it back to GetCompiledDataContextCache.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' Initialised to True and not reassigned anywhere in this class, so every data-context
        ''' lookup and cache call here receives True.
        ''' </summary>
        Private forImplementation As Boolean = True

        ''' <summary>
        ''' Rejects a null root immediately, because every cached evaluation later depends on it for
        ''' both the lookup and the location calls.
        ''' </summary>
        Public Sub New(ByVal rootActivity As Activity)
            If rootActivity Is Nothing Then
                Throw New ArgumentNullException("rootActivity")
            End If

            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' Reports the expression language as VB, the language in which the expression texts
        ''' matched by CanExecuteExpression are written.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            Return "VB"
        End Function

        ''' <summary>
        ''' Evaluates the expression picked by CanExecuteExpression during execution, reusing typed
        ''' contexts cached per activity context rather than building one on each call. The cache
        ''' array has five slots, one per context class used here: 0 for
        ''' TypedDataContext0_ForReadOnly, 1 for TypedDataContext1_ForReadOnly, 2 for
        ''' TypedDataContext1, 3 for TypedDataContext2_ForReadOnly and 4 for TypedDataContext2. A
        ''' class must keep to its own slot, because each branch converts the slot's content to its
        ''' class and a different type there would fail that conversion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' The lookup depends only on the root and forImplementation, both fixed for this
            ' instance, so it is fetched once and kept for later calls.
            If (Me.dataContextActivities Is Nothing) Then
                Me.dataContextActivities = Login_Acme_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If


            ' Id 0 produces a SecureString from a credential built from two literals; it uses slot
            ' 0 because its value needs no workflow variables.
            If expressionId = 0 Then
                ' The final argument 5 sizes the per-context cache array; the branches below use
                ' slots 0 through 4, so a smaller count would leave some of them out of range.
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext0_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                ' A slot is filled the first time any id needing that class runs for this activity
                ' context; True tells the constructor to compute the location offset from the list
                ' length.
                If dataContexts(0) Is Nothing Then
                    dataContexts(0) = New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext0_ForReadOnly = dataContexts(0)


                ' The ValueType wrapper refreshes copied value-type variables before running the
                ' expression body.
                Return dataContext.ValueType___Expr0Get()
            ElseIf expressionId = 1 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(1) Is Nothing Then
                    dataContexts(1) = New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1_ForReadOnly = dataContexts(1)


                Return dataContext.ValueType___Expr1Get()
            ElseIf expressionId = 2 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(1) Is Nothing Then
                    dataContexts(1) = New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1_ForReadOnly = dataContexts(1)


                Return dataContext.ValueType___Expr2Get()
            ElseIf expressionId = 3 Then
                ' Id 3 treats Browser as an assignable reference, so it needs the read-write
                ' TypedDataContext1, cached separately in slot 2.
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(2) Is Nothing Then
                    dataContexts(2) = New Login_Acme_Expressions_TypedDataContext1(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1 = dataContexts(2)


                ' GetLocation gets getter and setter closures over this context plus the id, root
                ' and activity context; writes made through the returned location run
                ' ValueType___Expr3Set, which reloads value types, sets Browser, then writes value
                ' types back.
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr3Get(), Sub(value) dataContext.ValueType___Expr3Set(value), expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 4 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(1) Is Nothing Then
                    dataContexts(1) = New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1_ForReadOnly = dataContexts(1)


                Return dataContext.ValueType___Expr4Get()
            ElseIf expressionId = 5 Then
                ' Id 5 follows the same shape as id 3, using the slot-2 read-write context and its
                ' own Expr5 accessors.
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(2) Is Nothing Then
                    dataContexts(2) = New Login_Acme_Expressions_TypedDataContext1(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1 = dataContexts(2)


                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr5Get(), Sub(value) dataContext.ValueType___Expr5Set(value), expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 6 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(1) Is Nothing Then
                    dataContexts(1) = New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1_ForReadOnly = dataContexts(1)


                Return dataContext.ValueType___Expr6Get()
            ElseIf expressionId = 7 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr7Get()
            ElseIf expressionId = 8 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr8Get()
            ElseIf expressionId = 9 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(4) Is Nothing Then
                    dataContexts(4) = New Login_Acme_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2 = dataContexts(4)


                ' The type argument UiElement must match the Browser property type that the getter
                ' and setter lambdas read and write.
                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr9Get(), Sub(value) dataContext.ValueType___Expr9Set(value), expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 10 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr10Get()
            ElseIf expressionId = 11 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr11Get()
            ElseIf expressionId = 12 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr12Get()
            ElseIf expressionId = 13 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr13Get()
            ElseIf expressionId = 14 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr14Get()
            ElseIf expressionId = 15 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr15Get()
            ElseIf expressionId = 16 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr16Get()
            ElseIf expressionId = 17 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr17Get()
            ElseIf expressionId = 18 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr18Get()
            ElseIf expressionId = 19 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(3) Is Nothing Then
                    dataContexts(3) = New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext2_ForReadOnly = dataContexts(3)


                Return dataContext.ValueType___Expr19Get()
            ElseIf expressionId = 20 Then
                Dim dataContexts As CompiledDataContext() = Login_Acme_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
                If dataContexts(1) Is Nothing Then
                    dataContexts(1) = New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
                End If
                Dim dataContext As Login_Acme_Expressions_TypedDataContext1_ForReadOnly = dataContexts(1)


                Return dataContext.ValueType___Expr20Get()
            End If
            ' An id outside 0 to 20 matches no branch and yields Nothing instead of raising an
            ' error.
            Return Nothing

        End Function

        ''' <summary>
        ''' Evaluates an expression over a list of already resolved Location objects with no
        ''' activity context. No cache is involved, so each call builds a fresh typed context over
        ''' the list. The id-to-class mapping is the same as in the other overload, and the
        ''' reference ids return a location built from getter and setter lambdas alone.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression


            ' True makes the constructor compute the offset from this list's length, so the
            ' variables the class expects must be the last entries of the list.
            If expressionId = 0 Then
                ' Id 0 needs no variables, yet it still goes through a context so every branch has
                ' the same shape.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr0Get()
            ElseIf expressionId = 1 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr1Get()
            ElseIf expressionId = 2 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr2Get()
            ElseIf expressionId = 3 Then
                ' Id 3 uses the read-write class so the returned location can assign Browser; this
                ' GetLocation overload takes only the two lambdas.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1(locations, true)

                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr3Get(), Sub(value) dataContext.ValueType___Expr3Set(value))
            ElseIf expressionId = 4 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr4Get()
            ElseIf expressionId = 5 Then
                ' Id 5 builds its location the same way as id 3 from the Expr5 accessors.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1(locations, true)

                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr5Get(), Sub(value) dataContext.ValueType___Expr5Set(value))
            ElseIf expressionId = 6 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr6Get()
            ElseIf expressionId = 7 Then
                ' Ids 7 and 8 and 10 through 19 each build a new TypedDataContext2_ForReadOnly,
                ' since nothing is cached on this path.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr7Get()
            ElseIf expressionId = 8 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr8Get()
            ElseIf expressionId = 9 Then
                ' Id 9 needs TypedDataContext2 so that Browser is assigned through the
                ' six-variable offset.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2(locations, true)

                Return dataContext.GetLocation(Of UiPath.Core.UiElement)(Function() dataContext.ValueType___Expr9Get(), Sub(value) dataContext.ValueType___Expr9Set(value))
            ElseIf expressionId = 10 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr10Get()
            ElseIf expressionId = 11 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr11Get()
            ElseIf expressionId = 12 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr12Get()
            ElseIf expressionId = 13 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr13Get()
            ElseIf expressionId = 14 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr14Get()
            ElseIf expressionId = 15 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr15Get()
            ElseIf expressionId = 16 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr16Get()
            ElseIf expressionId = 17 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr17Get()
            ElseIf expressionId = 18 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr18Get()
            ElseIf expressionId = 19 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr19Get()
            ElseIf expressionId = 20 Then
                ' Id 20 uses the five-variable read-only class, like ids 1, 2, 4 and 6.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locations, true)

                Return dataContext.ValueType___Expr20Get()
            End If
            ' Unknown ids return Nothing, as in the other overload.
            Return Nothing

        End Function


        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function CanExecuteExpression(ByVal type As Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' AndAlso short-circuits, so Validate runs only once the flag, type and text already
            ' match; Validate is also what records the expected location count that the
            ' constructors later use.
            If ((Not (isReference)  _
                        AndAlso (type Is GetType(SecureString))  _
                        AndAlso ((expressionText = "New System.net.NetworkCredential("""", ""asdf"").SecurePassword")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext0_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 0
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Object))  _
                        AndAlso ((expressionText = """Start logging into ACME""")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 1
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(String))  _
                        AndAlso ((expressionText = "URL")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 2
                Return true
            ElseIf ((isReference  _
                        AndAlso (type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso ((expressionText = "Browser")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1.Validate(locations, true, 0)))) Then
                expressionId = 3
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso ((expressionText = "Browser")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 4
                Return true
            ElseIf ((isReference  _
                        AndAlso (type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso ((expressionText = "Browser")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1.Validate(locations, true, 0)))) Then
                expressionId = 5
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 6
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 7
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Integer))  _
                        AndAlso ((expressionText = "TimeoutDesired")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 8
                Return true
            ElseIf ((isReference  _
                        AndAlso (type Is GetType(UiPath.Core.UiElement))  _
                        AndAlso ((expressionText = "Browser")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
                expressionId = 9
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Object))  _
                        AndAlso ((expressionText = """Not already logged in""")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 10
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(String))  _
                        AndAlso ((expressionText = "Username")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 11
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 12
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 13
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(SecureString))  _
                        AndAlso ((expressionText = "Password")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 14
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 15
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Double))  _
                        AndAlso ((expressionText = "Convert.ToDouble(TimeoutDesired)")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 16
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Object))  _
                        AndAlso ((expressionText = """Logged in successfully""")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 17
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Object))  _
                        AndAlso ((expressionText = """Could not log in successfully""")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 18
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(System.Exception))  _
                        AndAlso ((expressionText = "new System.Exception(""Could not log in successfully"")")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 19
                Return true
            ElseIf ((Not (isReference)  _
                        AndAlso (type Is GetType(Object))  _
                        AndAlso ((expressionText = """End logging into ACME""")  _
                        AndAlso Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)))) Then
                expressionId = 20
                Return true
            End If
            ' When no branch matches, expressionId is set to -1 and False is returned.
            expressionId = -1
            Return false

        End Function

        ''' <summary>
        ''' Returns a new empty list for any id, so no location names are reported as required for
        ''' any expression.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' Builds a LINQ expression tree for an id from a context made only of location references;
        ''' that constructor never sets an offset, so locationsOffset stays 0 at every level. Each
        ''' branch uses the same class as the invoke paths, and an unknown id returns Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            If expressionId = 0 Then
                ' Id 0's tree holds only the credential construction and refers to no variables.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext0_ForReadOnly(locationReferences)

                Return dataContext.__Expr0GetTree()
            End If
            If expressionId = 1 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locationReferences)

                Return dataContext.__Expr1GetTree()
            End If
            If expressionId = 2 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locationReferences)

                Return dataContext.__Expr2GetTree()
            End If
            If expressionId = 3 Then
                ' The reference ids 3, 5 and 9 still return a getter tree that reads Browser; the
                ' setter appears only on the invoke paths.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1(locationReferences)

                Return dataContext.__Expr3GetTree()
            End If
            If expressionId = 4 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locationReferences)

                Return dataContext.__Expr4GetTree()
            End If
            If expressionId = 5 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1(locationReferences)

                Return dataContext.__Expr5GetTree()
            End If
            If expressionId = 6 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locationReferences)

                Return dataContext.__Expr6GetTree()
            End If
            If expressionId = 7 Then
                ' Ids 7, 8 and 10 through 19 build their trees on TypedDataContext2_ForReadOnly,
                ' which matches the class used to invoke them.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr7GetTree()
            End If
            If expressionId = 8 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr8GetTree()
            End If
            If expressionId = 9 Then
                ' Id 9 uses the read-write six-variable class, whose tree reads Browser through
                ' the accessor declared on TypedDataContext1.
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2(locationReferences)

                Return dataContext.__Expr9GetTree()
            End If
            If expressionId = 10 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr10GetTree()
            End If
            If expressionId = 11 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr11GetTree()
            End If
            If expressionId = 12 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr12GetTree()
            End If
            If expressionId = 13 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr13GetTree()
            End If
            If expressionId = 14 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr14GetTree()
            End If
            If expressionId = 15 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr15GetTree()
            End If
            If expressionId = 16 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr16GetTree()
            End If
            If expressionId = 17 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr17GetTree()
            End If
            If expressionId = 18 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr18GetTree()
            End If
            If expressionId = 19 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext2_ForReadOnly(locationReferences)

                Return dataContext.__Expr19GetTree()
            End If
            If expressionId = 20 Then
                Dim dataContext As New Login_Acme_Expressions_TypedDataContext1_ForReadOnly(locationReferences)

                Return dataContext.__Expr20GetTree()
            End If
            ' Ids outside 0 to 20 produce no tree.
            Return Nothing

        End Function

#Region "Class: Namespace_456d_Login_Acme_Expressions_TypedDataContext0"
        ''' <summary>
        ''' Base of the read-write chain. It declares no variables and serves as the bottom of the
        ''' offset chain and of the Validate recursion, with zero expected locations; no branch
        ''' creates it directly, since it is reached only through TypedDataContext1's constructors
        ''' and Validate.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext0
            Inherits CompiledDataContext
            ''' <summary>
            ''' Private to this level; the derived SetLocationsOffset methods forward their value
            ''' down so that each level holds the same offset.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Shared by all instances of this class and written only by Validate; the constructors
            ''' subtract it from the list length.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' With computelocationsOffset True the offset is count − expectedLocationsCount, which
            ''' equals the list length here because this class expects no locations; derived classes
            ''' pass False.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Same offset rule as the LocationReference overload, applied to a list of resolved
            ''' Location objects.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Sets no offset; in this class it is reached only from the tree-building path through
            ''' derived constructors.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Friend wrapper through which the outer class calls the CompiledDataContext lookup.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Friend wrapper around the per-activity-context cache lookup;
            ''' compiledDataContextCount sets the array size.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' Stores the offset for this level; nothing at this level reads it, since the class
            ''' has no variables.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' A list count is never negative, so with a non-null list this returns True and
            ''' records zero expected locations; derived Validate methods call it last with
            ''' validateLocationCount False.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return false
                End If
                expectedLocationsCount = 0
                Return true
            End Function

        End Class
#End Region

#Region "Class ForReadOnly: Namespace_456d_Login_Acme_Expressions_TypedDataContext0"
        ''' <summary>
        ''' Root of the read-only chain and the context for id 0, whose value uses no workflow
        ''' variables.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext0_ForReadOnly
            Inherits CompiledDataContext
            ''' <summary>
            ''' Private offset for this level, kept equal to the derived levels' offset by the
            ''' forwarding SetLocationsOffset calls.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Written by this class's Validate, separately from the read-write chain's count.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Builds a cached or fresh context over location references with an activity context;
            ''' the offset is computed only when requested.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Location-list overload used by the context-free InvokeExpression path.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Tree-only constructor; the offset remains 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' The outer class uses this wrapper to fill dataContextActivities for all ids.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object
                Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Used for id 0; each derived class shadows it with an identical body so every branch
            ''' can call through its own class.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' Stores the offset; derived classes call this as the last step of their forwarding
            ''' chain.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub


#Region "__Expr0"
            ''' <summary>
            ''' Reflects the two-String NetworkCredential constructor and its get_SecurePassword
            ''' accessor, so the tree computes the same value as __Expr0Get.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression

                Dim __Expr0 As Expression(Of System.Func(Of SecureString)) = Expression.Lambda(Of System.Func(Of SecureString))(Expression.[Property](Expression.[New](GetType(NetworkCredential).GetConstructor(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New Expression() {Expression.Constant(CObj(""), GetType(String)), Expression.Constant(CObj("asdf"), GetType(String))}), GetType(NetworkCredential).GetMethod("get_SecurePassword", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr0)
            End Function

            ''' <summary>
            ''' Builds a new credential on every call and returns its SecurePassword.
            ''' </summary>
            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr0Get() As SecureString
                Return New NetworkCredential("", "asdf").SecurePassword
            End Function
            ''' <summary>
            ''' This class does not override GetValueTypeValues, so the CompiledDataContext version
            ''' runs before the body.
            ''' </summary>
            Public Function ValueType___Expr0Get() As SecureString
                GetValueTypeValues()
                Return __Expr0Get()
            End Function
#End Region


            ''' <summary>
            ''' Accepts any non-null list and records zero expected locations;
            ''' TypedDataContext1_ForReadOnly.Validate calls it last with its own offset.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                    Return false
                End If
                expectedLocationsCount = 0
                Return true
            End Function

        End Class
#End Region

#Region "Class: Namespace_456d_Login_Acme_Expressions_TypedDataContext1"
        ''' <summary>
        ''' Read-write context for the five-variable layout URL, TimeoutDesired, Username, Password
        ''' and Browser at slots 0 to 4, used for ids 3 and 5, where Browser is assigned through a
        ''' location; TypedDataContext2 extends it with WSSessionData.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext1
            Inherits Login_Acme_Expressions_TypedDataContext0
            ''' <summary>
            ''' This level's offset; all five properties and both value-type methods add it to their
            ''' slot numbers.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Set to 5 by Validate before the constructors read it.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Holds a copy of the Integer variable at slot 1. Expressions read this field rather
            ''' than a property, so GetValueTypeValues must refresh it before evaluation and
            ''' SetValueTypeValues must write it back after an assignment.
            ''' </summary>
            Protected TimeoutDesired As Integer
            ''' <summary>
            ''' The base is built with False so only this level computes the offset, and
            ''' SetLocationsOffset then passes the same value down. Example: with 7 locations and an
            ''' expected count of 5 the offset is 2, so URL is read from index 2 and Browser from
            ''' index 6.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Same offset rule over a list of resolved Location objects.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Tree-only constructor; the offset stays 0, so slots are read at their plain indices.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Reads and writes go straight to the location list at offset + 0, so every access
            ''' sees the current variable value with no cached copy.
            ''' </summary>
            Protected Property URL() As String
                Get
                    Return CType(MyBase.GetVariableValue(0 + Me.locationsOffset),String)
                End Get
                Set
                    MyBase.SetVariableValue(0 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Username sits at slot 2 because TimeoutDesired occupies slot 1, between URL and
            ''' Username.
            ''' </summary>
            Protected Property Username() As String
                Get
                    Return CType(MyBase.GetVariableValue(2 + Me.locationsOffset),String)
                End Get
                Set
                    MyBase.SetVariableValue(2 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Password occupies slot 3 and is returned as a SecureString.
            ''' </summary>
            Protected Property Password() As SecureString
                Get
                    Return CType(MyBase.GetVariableValue(3 + Me.locationsOffset),SecureString)
                End Get
                Set
                    MyBase.SetVariableValue(3 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Browser occupies slot 4; ids 3 and 5 read and write it through this property.
            ''' </summary>
            Protected Property Browser() As UiPath.Core.UiElement
                Get
                    Return CType(MyBase.GetVariableValue(4 + Me.locationsOffset),UiPath.Core.UiElement)
                End Get
                Set
                    MyBase.SetVariableValue(4 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Shadows the base helper with the same body so callers can reach it through this
            ''' class name.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' Stores the offset at this level and forwards it, because each level reads its
            ''' variables through its own private field; the forwarding keeps TypedDataContext0
            ''' consistent with this level.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub


#Region "__Expr3"
            ''' <summary>
            ''' The tree reads the non-public get_Browser accessor on a constant reference to this
            ''' context, so evaluating it goes through the same slot-4 read as __Expr3Get.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression

                Dim __Expr3 As Expression(Of System.Func(Of UiPath.Core.UiElement)) = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext1)), GetType(Login_Acme_Expressions_TypedDataContext1).GetMethod("get_Browser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr3)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr3Get() As UiPath.Core.UiElement
                Return Me.Browser
            End Function
            ''' <summary>
            ''' Loads value types first so the context's fields are current before Browser is read.
            ''' </summary>
            Public Function ValueType___Expr3Get() As UiPath.Core.UiElement
                GetValueTypeValues()
                Return __Expr3Get()
            End Function

            ''' <summary>
            ''' Assigns Browser through the property, which writes slot 4 directly.
            ''' </summary>
            <System.Diagnostics.DebuggerHidden()> _
            Public Sub __Expr3Set(ByVal value As UiPath.Core.UiElement)
                Me.Browser = value
            End Sub
            ''' <summary>
            ''' The order matters: value types are loaded first, so the write-back after the set
            ''' stores the current TimeoutDesired rather than an old or default field value.
            ''' </summary>
            Public Sub ValueType___Expr3Set(ByVal value As UiPath.Core.UiElement)
                GetValueTypeValues()
                __Expr3Set(value)
                SetValueTypeValues()
            End Sub

#End Region


#Region "__Expr5"
            ''' <summary>
            ''' Same tree as id 3, reading Browser from this context.
            ''' </summary>
            Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression

                Dim __Expr5 As Expression(Of System.Func(Of UiPath.Core.UiElement)) = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext1)), GetType(Login_Acme_Expressions_TypedDataContext1).GetMethod("get_Browser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr5)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr5Get() As UiPath.Core.UiElement
                Return Me.Browser
            End Function
            ''' <summary>
            ''' Getter wrapper for id 5, with the same refresh-then-read order as id 3.
            ''' </summary>
            Public Function ValueType___Expr5Get() As UiPath.Core.UiElement
                GetValueTypeValues()
                Return __Expr5Get()
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Sub __Expr5Set(ByVal value As UiPath.Core.UiElement)
                Me.Browser = value
            End Sub
            ''' <summary>
            ''' Setter wrapper for id 5, with the same load, set and write-back order as id 3.
            ''' </summary>
            Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.UiElement)
                GetValueTypeValues()
                __Expr5Set(value)
                SetValueTypeValues()
            End Sub

#End Region


            ''' <summary>
            ''' Copies slot 1 into the TimeoutDesired field and then runs the base step; this
            ''' override is what lets the ValueType wrappers see an up-to-date field.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                Me.TimeoutDesired = CType(MyBase.GetVariableValue(1 + Me.locationsOffset),Integer)
                MyBase.GetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Writes the TimeoutDesired field back to slot 1, so a value held in the field reaches
            ''' the workflow variable.
            ''' </summary>
            Protected Overrides Sub SetValueTypeValues()
                MyBase.SetVariableValue(1 + Me.locationsOffset, Me.TimeoutDesired)
                MyBase.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' With validateLocationCount True it requires at least 5 references and sets offset =
            ''' count − 5, so the layout is read from the end of the list; with False, as called
            ''' from TypedDataContext2, it keeps the caller's offset. Each slot must match both name
            ''' and exact type, and the check ends by recursing into TypedDataContext0.Validate with
            ''' the same offset.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset =(locationReferences.Count - 5)
                End If
                ' Stored before the slot checks, so the count is recorded even when a later check
                ' returns False.
                expectedLocationsCount = 5
                ' Slots are checked in the order 0, 2, 3, 4, 1; the order only decides which
                ' mismatch is found first, since any mismatch returns False.
                If (((Not (locationReferences(offset + 0).Name = "URL")) _
                            OrElse (Not (locationReferences(offset + 0).Type Is GetType(String))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 2).Name = "Username")) _
                            OrElse (Not (locationReferences(offset + 2).Type Is GetType(String))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 3).Name = "Password")) _
                            OrElse (Not (locationReferences(offset + 3).Type Is GetType(SecureString))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 4).Name = "Browser")) _
                            OrElse (Not (locationReferences(offset + 4).Type Is GetType(UiPath.Core.UiElement))))) Then
                    Return false
                End If
                ' TimeoutDesired must be declared as Integer, because GetValueTypeValues converts
                ' slot 1 to that type.
                If (((Not (locationReferences(offset + 1).Name = "TimeoutDesired")) _
                            OrElse (Not (locationReferences(offset + 1).Type Is GetType(Integer))))) Then
                    Return false
                End If
                ' False stops the base from recomputing the offset, so it checks the same slots.
                Return Login_Acme_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
            End Function

        End Class
#End Region

#Region "Class ForReadOnly: Namespace_456d_Login_Acme_Expressions_TypedDataContext1"
        ''' <summary>
        ''' Read-only counterpart of TypedDataContext1, serving the five-variable value reads (ids
        ''' 1, 2, 4, 6 and 20) and serving as the base of TypedDataContext2_ForReadOnly; its
        ''' properties have only getters, and this chain defines no SetValueTypeValues override.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext1_ForReadOnly
            Inherits Login_Acme_Expressions_TypedDataContext0_ForReadOnly
            ''' <summary>
            ''' Private offset for this level, passed down to TypedDataContext0_ForReadOnly when
            ''' set.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Set to 5 by this class's Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Copy of slot 1 used by the TimeoutDesired expressions; GetValueTypeValues refills it
            ''' before each evaluation.
            ''' </summary>
            Protected TimeoutDesired As Integer
            ''' <summary>
            ''' The base is given False, and this level computes count − 5 and forwards it.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Location-list overload used by the context-free InvokeExpression path.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Tree-only constructor; the offset remains 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Read-only view of slot 0 at the current offset.
            ''' </summary>
            Protected ReadOnly Property URL() As String
                Get
                    Return CType(MyBase.GetVariableValue(0 + Me.locationsOffset),String)
                End Get
            End Property

            ''' <summary>
            ''' Read-only view of slot 2.
            ''' </summary>
            Protected ReadOnly Property Username() As String
                Get
                    Return CType(MyBase.GetVariableValue(2 + Me.locationsOffset),String)
                End Get
            End Property

            ''' <summary>
            ''' Read-only view of slot 3, typed as SecureString.
            ''' </summary>
            Protected ReadOnly Property Password() As SecureString
                Get
                    Return CType(MyBase.GetVariableValue(3 + Me.locationsOffset),SecureString)
                End Get
            End Property

            ''' <summary>
            ''' Read-only view of slot 4, used by id 4.
            ''' </summary>
            Protected ReadOnly Property Browser() As UiPath.Core.UiElement
                Get
                    Return CType(MyBase.GetVariableValue(4 + Me.locationsOffset),UiPath.Core.UiElement)
                End Get
            End Property

            ''' <summary>
            ''' Identical shadowing wrapper used by ids 1, 2, 4, 6 and 20.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' Forwards the offset so the base level stays in step with this one.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub


#Region "__Expr1"
            ''' <summary>
            ''' A String constant converted to Object, so the tree's result type matches the Object
            ''' type requested for id 1.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression

                Dim __Expr1 As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant(CObj("Start logging into ACME"), GetType(String)), GetType(Object)))
                Return RewriteExpressionTree(__Expr1)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr1Get() As Object
                Return "Start logging into ACME"
            End Function
            ''' <summary>
            ''' Refreshes value types even though the result is a constant, keeping the wrapper
            ''' pattern uniform.
            ''' </summary>
            Public Function ValueType___Expr1Get() As Object
                GetValueTypeValues()
                Return __Expr1Get()
            End Function
#End Region


#Region "__Expr2"
            ''' <summary>
            ''' Reflects the non-public get_URL accessor on this class, where the read-only URL
            ''' property is declared.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression

                Dim __Expr2 As Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_URL", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr2)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr2Get() As String
                Return Me.URL
            End Function
            Public Function ValueType___Expr2Get() As String
                GetValueTypeValues()
                Return __Expr2Get()
            End Function
#End Region


#Region "__Expr4"
            ''' <summary>
            ''' Reads Browser through the read-only accessor, so no setter is involved.
            ''' </summary>
            Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression

                Dim __Expr4 As Expression(Of System.Func(Of UiPath.Core.UiElement)) = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Browser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr4)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr4Get() As UiPath.Core.UiElement
                Return Me.Browser
            End Function
            Public Function ValueType___Expr4Get() As UiPath.Core.UiElement
                GetValueTypeValues()
                Return __Expr4Get()
            End Function
#End Region


#Region "__Expr6"
            Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression

                Dim __Expr6 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr6)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr6Get() As Double
                ' Integer to Double is exact, so a stored 30 becomes 30.0 with no rounding.
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' Without the refresh the field would hold whatever was last copied, or 0 on a new
            ''' context.
            ''' </summary>
            Public Function ValueType___Expr6Get() As Double
                GetValueTypeValues()
                Return __Expr6Get()
            End Function
#End Region


#Region "__Expr20"
            ''' <summary>
            ''' Constant end message converted to Object, mirroring the id 1 tree.
            ''' </summary>
            Friend Function __Expr20GetTree() As System.Linq.Expressions.Expression

                Dim __Expr20 As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant(CObj("End logging into ACME"), GetType(String)), GetType(Object)))
                Return RewriteExpressionTree(__Expr20)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr20Get() As Object
                Return "End logging into ACME"
            End Function
            Public Function ValueType___Expr20Get() As Object
                GetValueTypeValues()
                Return __Expr20Get()
            End Function
#End Region


            ''' <summary>
            ''' Loads only slot 1; since this chain never writes, there is nothing to copy back.
            ''' </summary>
            Protected Overrides Sub GetValueTypeValues()
                Me.TimeoutDesired = CType(MyBase.GetVariableValue(1 + Me.locationsOffset),Integer)
                MyBase.GetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Mirrors TypedDataContext1.Validate but records the count in this class's own shared
            ''' field and recurses into the read-only root, so the two chains keep separate counts.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset =(locationReferences.Count - 5)
                End If
                expectedLocationsCount = 5
                If (((Not (locationReferences(offset + 0).Name = "URL")) _
                            OrElse (Not (locationReferences(offset + 0).Type Is GetType(String))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 2).Name = "Username")) _
                            OrElse (Not (locationReferences(offset + 2).Type Is GetType(String))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 3).Name = "Password")) _
                            OrElse (Not (locationReferences(offset + 3).Type Is GetType(SecureString))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 4).Name = "Browser")) _
                            OrElse (Not (locationReferences(offset + 4).Type Is GetType(UiPath.Core.UiElement))))) Then
                    Return false
                End If
                If (((Not (locationReferences(offset + 1).Name = "TimeoutDesired")) _
                            OrElse (Not (locationReferences(offset + 1).Type Is GetType(Integer))))) Then
                    Return false
                End If
                ' Passes the derived offset down with False so the base does not recompute it.
                Return Login_Acme_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
            End Function

        End Class
#End Region

#Region "Class: Namespace_456d_Login_Acme_Expressions_TypedDataContext2"
        ''' <summary>
        ''' Adds WSSessionData at slot 5 to the five-variable layout of the read-write chain; used
        ''' for id 9.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext2
            Inherits Login_Acme_Expressions_TypedDataContext1
            ''' <summary>
            ''' This level's offset, used for WSSessionData and forwarded to TypedDataContext1 for
            ''' the other five slots.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Set to 6 by this class's Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Example: with 6 locations and an expected count of 6 the offset is 0;
            ''' SetLocationsOffset passes 0 down, so TypedDataContext1 reads URL at 0 and Browser at
            ''' 4, and this level reads WSSessionData at 5.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Location-list overload, with the same offset rule of count − 6.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Tree-only constructor; the offset stays 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Typed as Object, so it is returned without conversion.
            ''' </summary>
            Protected Property WSSessionData() As Object
                Get
                    Return MyBase.GetVariableValue(5 + Me.locationsOffset)
                End Get
                Set
                    MyBase.SetVariableValue(5 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Identical shadowing wrapper used by id 9.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' The forwarding is what lets inherited properties such as Browser use the offset;
            ''' without it TypedDataContext1's own field would stay 0, because its constructor was
            ''' called with False.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub


#Region "__Expr9"
            ''' <summary>
            ''' The accessor is looked up on TypedDataContext1, where Browser is declared, while the
            ''' constant is typed as this class.
            ''' </summary>
            Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression

                Dim __Expr9 As Expression(Of System.Func(Of UiPath.Core.UiElement)) = Expression.Lambda(Of System.Func(Of UiPath.Core.UiElement))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2)), GetType(Login_Acme_Expressions_TypedDataContext1).GetMethod("get_Browser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr9)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr9Get() As UiPath.Core.UiElement
                Return Me.Browser
            End Function
            ''' <summary>
            ''' This class adds no value-type variables, so MyBase.GetValueTypeValues runs
            ''' TypedDataContext1's override and TimeoutDesired is still refreshed.
            ''' </summary>
            Public Function ValueType___Expr9Get() As UiPath.Core.UiElement
                MyBase.GetValueTypeValues()
                Return __Expr9Get()
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Sub __Expr9Set(ByVal value As UiPath.Core.UiElement)
                Me.Browser = value
            End Sub
            ''' <summary>
            ''' Load, set, write-back order as in TypedDataContext1, through the base class's
            ''' value-type methods.
            ''' </summary>
            Public Sub ValueType___Expr9Set(ByVal value As UiPath.Core.UiElement)
                MyBase.GetValueTypeValues()
                __Expr9Set(value)
                MyBase.SetValueTypeValues()
            End Sub

#End Region


            ''' <summary>
            ''' Requires at least 6 references and derives offset = count − 6, checks only
            ''' WSSessionData at slot 5, then hands the same offset to TypedDataContext1.Validate
            ''' with False so the five shared slots are checked from the same base. Example: 9
            ''' references give offset 3, so WSSessionData must be at index 8 and URL at index 3.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset =(locationReferences.Count - 6)
                End If
                expectedLocationsCount = 6
                If (((Not (locationReferences(offset + 5).Name = "WSSessionData")) _
                            OrElse (Not (locationReferences(offset + 5).Type Is GetType(Object))))) Then
                    Return false
                End If
                ' Returns False if any of the five inherited slots fails its name or type check.
                Return Login_Acme_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
            End Function

        End Class
#End Region

#Region "Class ForReadOnly: Namespace_456d_Login_Acme_Expressions_TypedDataContext2"
        ''' <summary>
        ''' Read-only six-variable context serving ids 7, 8 and 10 through 19, all of which share
        ''' cache slot 3 per activity context.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"), _
         System.ComponentModel.BrowsableAttribute(False), _
         System.ComponentModel.EditorBrowsableAttribute(EditorBrowsableState.Never)> _
        Private Class Login_Acme_Expressions_TypedDataContext2_ForReadOnly
            Inherits Login_Acme_Expressions_TypedDataContext1_ForReadOnly
            ''' <summary>
            ''' Private offset for this level, forwarded to TypedDataContext1_ForReadOnly so its
            ''' properties and TimeoutDesired load use it.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Set to 6 by this class's Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Computes count − 6 and forwards it; the base constructor is given False.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Location-list overload used by the context-free InvokeExpression path.
            ''' </summary>
            Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, false)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub
            ''' <summary>
            ''' Tree-only constructor; the offset remains 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As IList(Of LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Read-only view of slot 5, returned as Object without conversion.
            ''' </summary>
            Protected ReadOnly Property WSSessionData() As Object
                Get
                    Return MyBase.GetVariableValue(5 + Me.locationsOffset)
                End Get
            End Property

            ''' <summary>
            ''' Identical shadowing wrapper used by ids 7, 8 and 10 through 19.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
                Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function


            ''' <summary>
            ''' Forwards the offset so the inherited URL, Username, Password, Browser and
            ''' TimeoutDesired reads use it.
            ''' </summary>
            Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub


#Region "__Expr7"
            ''' <summary>
            ''' The field is reflected on TypedDataContext1_ForReadOnly, its declaring class, while
            ''' the constant is typed as this class.
            ''' </summary>
            Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression

                Dim __Expr7 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr7)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr7Get() As Double
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' This class has no GetValueTypeValues override, so the call runs
            ''' TypedDataContext1_ForReadOnly's, which loads TimeoutDesired before the conversion.
            ''' </summary>
            Public Function ValueType___Expr7Get() As Double
                MyBase.GetValueTypeValues()
                Return __Expr7Get()
            End Function
#End Region


#Region "__Expr8"
            ''' <summary>
            ''' Reads the Integer field directly with no conversion, matching the Integer type
            ''' requested for id 8.
            ''' </summary>
            Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression

                Dim __Expr8 As Expression(Of System.Func(Of Integer)) = Expression.Lambda(Of System.Func(Of Integer))(Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)))
                Return RewriteExpressionTree(__Expr8)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr8Get() As Integer
                Return Me.TimeoutDesired
            End Function
            ''' <summary>
            ''' Refreshes the field first, so a stored 30 is returned as 30 rather than a stale
            ''' value.
            ''' </summary>
            Public Function ValueType___Expr8Get() As Integer
                MyBase.GetValueTypeValues()
                Return __Expr8Get()
            End Function
#End Region


#Region "__Expr10"
            ''' <summary>
            ''' Constant message converted to Object for id 10.
            ''' </summary>
            Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression

                Dim __Expr10 As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant(CObj("Not already logged in"), GetType(String)), GetType(Object)))
                Return RewriteExpressionTree(__Expr10)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr10Get() As Object
                Return "Not already logged in"
            End Function
            Public Function ValueType___Expr10Get() As Object
                MyBase.GetValueTypeValues()
                Return __Expr10Get()
            End Function
#End Region


#Region "__Expr11"
            ''' <summary>
            ''' Reflects get_Username on the read-only base class where it is declared.
            ''' </summary>
            Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression

                Dim __Expr11 As Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Username", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr11)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr11Get() As String
                Return Me.Username
            End Function
            ''' <summary>
            ''' Username is a reference-type property read live from slot 2; the refresh only
            ''' matters for TimeoutDesired.
            ''' </summary>
            Public Function ValueType___Expr11Get() As String
                MyBase.GetValueTypeValues()
                Return __Expr11Get()
            End Function
#End Region


#Region "__Expr12"
            Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression

                Dim __Expr12 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr12)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr12Get() As Double
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' Loads TimeoutDesired before converting it, as in id 7.
            ''' </summary>
            Public Function ValueType___Expr12Get() As Double
                MyBase.GetValueTypeValues()
                Return __Expr12Get()
            End Function
#End Region


#Region "__Expr13"
            ''' <summary>
            ''' Same Double conversion tree, built for id 13.
            ''' </summary>
            Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression

                Dim __Expr13 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr13)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr13Get() As Double
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' Value-type refresh, then the conversion, as in id 7.
            ''' </summary>
            Public Function ValueType___Expr13Get() As Double
                MyBase.GetValueTypeValues()
                Return __Expr13Get()
            End Function
#End Region


#Region "__Expr14"
            ''' <summary>
            ''' Reflects get_Password on TypedDataContext1_ForReadOnly, where the read-only property
            ''' is declared.
            ''' </summary>
            Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression

                Dim __Expr14 As Expression(Of System.Func(Of SecureString)) = Expression.Lambda(Of System.Func(Of SecureString))(Expression.[Property](Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_Password", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {}, Nothing)))
                Return RewriteExpressionTree(__Expr14)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr14Get() As SecureString
                Return Me.Password
            End Function
            ''' <summary>
            ''' Returns whatever SecureString is stored in slot 3 at the current offset.
            ''' </summary>
            Public Function ValueType___Expr14Get() As SecureString
                MyBase.GetValueTypeValues()
                Return __Expr14Get()
            End Function
#End Region


#Region "__Expr15"
            ''' <summary>
            ''' Same Double conversion tree, built for id 15.
            ''' </summary>
            Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression

                Dim __Expr15 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr15)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr15Get() As Double
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' Refresh, then conversion, for id 15.
            ''' </summary>
            Public Function ValueType___Expr15Get() As Double
                MyBase.GetValueTypeValues()
                Return __Expr15Get()
            End Function
#End Region


#Region "__Expr16"
            ''' <summary>
            ''' Same Double conversion tree, built for id 16.
            ''' </summary>
            Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression

                Dim __Expr16 As Expression(Of System.Func(Of Double)) = Expression.Lambda(Of System.Func(Of Double))(Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToDouble", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(Integer)}, Nothing), New Expression() {Expression.Field(Expression.Constant(Me, GetType(Login_Acme_Expressions_TypedDataContext2_ForReadOnly)), GetType(Login_Acme_Expressions_TypedDataContext1_ForReadOnly).GetField("TimeoutDesired", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic))}))
                Return RewriteExpressionTree(__Expr16)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr16Get() As Double
                Return Convert.ToDouble(Me.TimeoutDesired)
            End Function
            ''' <summary>
            ''' Refresh, then conversion, for id 16.
            ''' </summary>
            Public Function ValueType___Expr16Get() As Double
                MyBase.GetValueTypeValues()
                Return __Expr16Get()
            End Function
#End Region


#Region "__Expr17"
            ''' <summary>
            ''' Constant success message converted to Object for id 17.
            ''' </summary>
            Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression

                Dim __Expr17 As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant(CObj("Logged in successfully"), GetType(String)), GetType(Object)))
                Return RewriteExpressionTree(__Expr17)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr17Get() As Object
                Return "Logged in successfully"
            End Function
            Public Function ValueType___Expr17Get() As Object
                MyBase.GetValueTypeValues()
                Return __Expr17Get()
            End Function
#End Region


#Region "__Expr18"
            ''' <summary>
            ''' Constant failure message converted to Object for id 18.
            ''' </summary>
            Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression

                Dim __Expr18 As Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant(CObj("Could not log in successfully"), GetType(String)), GetType(Object)))
                Return RewriteExpressionTree(__Expr18)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr18Get() As Object
                Return "Could not log in successfully"
            End Function
            Public Function ValueType___Expr18Get() As Object
                MyBase.GetValueTypeValues()
                Return __Expr18Get()
            End Function
#End Region


#Region "__Expr19"
            ''' <summary>
            ''' Reflects the Exception(String) constructor with the failure message as a constant
            ''' argument.
            ''' </summary>
            Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression

                Dim __Expr19 As Expression(Of System.Func(Of System.Exception)) = Expression.Lambda(Of System.Func(Of System.Exception))(Expression.[New](GetType(System.Exception).GetConstructor(System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(String)}, Nothing), New Expression() {Expression.Constant(CObj("Could not log in successfully"), GetType(String))}))
                Return RewriteExpressionTree(__Expr19)
            End Function

            <System.Diagnostics.DebuggerHidden()> _
            Public Function __Expr19Get() As System.Exception
                ' Creates a new Exception on every evaluation; this method does not throw it.
                Return New System.Exception("Could not log in successfully")
            End Function
            Public Function ValueType___Expr19Get() As System.Exception
                MyBase.GetValueTypeValues()
                Return __Expr19Get()
            End Function
#End Region


            ''' <summary>
            ''' Requires at least 6 references, sets offset = count − 6, checks WSSessionData at
            ''' slot 5 as Object, then checks the five shared slots through
            ''' TypedDataContext1_ForReadOnly.Validate with the same offset.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                    Return false
                End If
                If validateLocationCount Then
                    offset =(locationReferences.Count - 6)
                End If
                expectedLocationsCount = 6
                If (((Not (locationReferences(offset + 5).Name = "WSSessionData")) _
                            OrElse (Not (locationReferences(offset + 5).Type Is GetType(Object))))) Then
                    Return false
                End If
                ' False keeps the base from recomputing the offset, so both levels check against
                ' the same starting index.
                Return Login_Acme_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
            End Function

        End Class
#End Region

    End Class
End Namespace
