Imports System.Activities


Namespace Namespace_10a8
''' <summary>
''' This class serves a workflow whose expressions are precompiled. Each expression text is mapped
''' to a numeric id, and each id to a typed data context that reads or writes workflow variables by
''' their position in the location list.
''' </summary>
Public Class InitAllSettings_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    ''' <summary>
    ''' The root activity is kept for the instance's lifetime and handed to the data-context lookup,
    ''' to every cache lookup and to every writable GetLocation call in the cached InvokeExpression
    ''' overload, so all of them work against the same activity. The location-list overload and the
    ''' tree builder never read this field; they build their contexts from the lists passed in
    ''' alone.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' This field starts as Nothing and is filled on the first InvokeExpression call, then reused
    ''' for the life of this instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' This flag is True and never changes. The same value is passed to every cache and activity
    ''' lookup, so those lookups stay consistent with each other.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The root activity is required for looking up the data-context cache. A Nothing root is
    ''' rejected here so the failure happens now rather than on the first evaluation.
    ''' </summary>
    Public Sub New(rootActivity As Activity)
        If (rootActivity Is Nothing) Then
            Throw (New ArgumentNullException("rootActivity"))
        End If

        ' The field is assigned only after the Nothing check has passed, and nothing else in this
        ' class assigns it later. Once construction finishes, rootActivity is therefore never
        ' Nothing, and the cached overload always passes the activity given here.
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' The language string reports that these expressions use Visual Basic syntax.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
    Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The returned text is a fixed literal. It does not depend on any state of this instance,
        ' so it is the same before and after any expression has been evaluated.
        Return "VB"
    End Function

    ''' <summary>
    ''' This overload evaluates an expression through the per-activity-context cache. Value
    ''' expressions return their result. Reference expressions (ids 3, 5, 11, 12, 15 and 19) return
    ''' a Location built from a getter and setter pair, so the workflow can assign through it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' The activity lookup depends only on the root activity and on forImplementation, so it is
        ' computed once here rather than on every call.
        If Me.dataContextActivities Is Nothing Then
            Me.dataContextActivities = InitAllSettings_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If



        ' Each branch compares the id with one constant and returns from inside, so at most one
        ' branch runs per call, and the order of the branches cannot change which one answers.
        ' Nothing here checks that the references fit the chosen context class. The id must
        ' therefore be one that CanExecuteExpression produced for this same reference list.
        If (expressionId = 0) Then
            ' The cache array belongs to the activity context and has 12 entries, one per context
            ' class that is actually evaluated. Slots 0 to 11 are fixed here: each class always
            ' uses the same slot, and ids that share a class share one instance. Every call passes
            ' the same count of 12. Any new slot index must stay below that count, or the array
            ' access will fail.
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext0_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            ' The context is created lazily, on the first evaluation that needs this slot in this
            ' activity context, and later evaluations reuse it. The True argument makes the
            ' constructor compute the location offset from the references passed in.
            If dataContextArray(0) Is Nothing Then dataContextArray(0) = New InitAllSettings_Expressions_TypedDataContext0_ForReadOnly(locations, activityContext, True)
            ' The cast only succeeds because slot 0 is never filled by any other class. Pointing
            ' two different context classes at one slot would throw InvalidCastException on
            ' whichever reads it second.
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext0_ForReadOnly = DirectCast(dataContextArray(0), InitAllSettings_Expressions_TypedDataContext0_ForReadOnly)
            ' Id 0 reads no variable, yet its context is still fetched and cached in slot 0 before
            ' the array is built. The first call in an activity context creates the context
            ' object, and later calls only build the new two-element array.
            Return dataContext.ValueType___Expr0Get()
        End If


        If (expressionId = 1) Then
            ' Ids 1, 2 and 4 all use Context1_ForReadOnly in slot 1, so one instance serves all
            ' three within the same activity context.
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(1) Is Nothing Then dataContextArray(1) = New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext1_ForReadOnly = DirectCast(dataContextArray(1), InitAllSettings_Expressions_TypedDataContext1_ForReadOnly)
            Return dataContext.ValueType___Expr1Get()
        End If


        ' This branch reuses the instance that id 1 or id 4 left in slot 1, if either already ran
        ' in this activity context, and creates one only while the slot is still empty. The
        ' expression itself reads no variable and returns a fresh empty dictionary.
        If (expressionId = 2) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(1) Is Nothing Then dataContextArray(1) = New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext1_ForReadOnly = DirectCast(dataContextArray(1), InitAllSettings_Expressions_TypedDataContext1_ForReadOnly)
            Return dataContext.ValueType___Expr2Get()
        End If


        ' The type argument given to GetLocation below must equal the property type of out_Config.
        ' The getter and setter handed over are the ValueType wrappers, so every read and every
        ' write through the returned location goes through GetValueTypeValues first.
        If (expressionId = 3) Then
            ' The writable Context1 lives in its own slot 2, apart from the read-only view of the
            ' same variables in slot 1.
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(2) Is Nothing Then dataContextArray(2) = New InitAllSettings_Expressions_TypedDataContext1(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext1 = DirectCast(dataContextArray(2), InitAllSettings_Expressions_TypedDataContext1)
            ' The returned location passes the id, root and context on, so writes go through
            ' ValueType___Expr3Set into out_Config.
            Return dataContext.GetLocation(Of System.Collections.Generic.Dictionary(Of System.String, System.Object))(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        End If


        ' Id 4 reads in_ConfigSheets through the same read-only object in slot 1 that ids 1 and 2
        ' use. Its offset is therefore the one computed when that object was first built in this
        ' activity context. A later Validate that stores a different shared count does not move
        ' the offset, because it was copied into the instance fields at construction.
        If (expressionId = 4) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(1) Is Nothing Then dataContextArray(1) = New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext1_ForReadOnly = DirectCast(dataContextArray(1), InitAllSettings_Expressions_TypedDataContext1_ForReadOnly)
            Return dataContext.ValueType___Expr4Get()
        End If


        ' Id 5 gets its own writable Context3 in slot 3. The location it returns is typed
        ' DataTable, so a value assigned through it has to be a DataTable reference. Its setter
        ' replaces the dt_SettingsAndConstants variable at index 4 plus the offset, the same index
        ' that the read-only object for ids 6 to 8 reads.
        If (expressionId = 5) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(3) Is Nothing Then dataContextArray(3) = New InitAllSettings_Expressions_TypedDataContext3(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext3 = DirectCast(dataContextArray(3), InitAllSettings_Expressions_TypedDataContext3)
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        End If


        ' Ids 6, 7 and 8 all use slot 4 with one Context3_ForReadOnly. The Sheet text, the
        ' in_ConfigFile text and the settings table therefore come from one instance per activity
        ' context. The three branches differ only in the method called at the end.
        If (expressionId = 6) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(4) Is Nothing Then dataContextArray(4) = New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext3_ForReadOnly = DirectCast(dataContextArray(4), InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr6Get()
        End If


        If (expressionId = 7) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(4) Is Nothing Then dataContextArray(4) = New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext3_ForReadOnly = DirectCast(dataContextArray(4), InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr7Get()
        End If


        If (expressionId = 8) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(4) Is Nothing Then dataContextArray(4) = New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext3_ForReadOnly = DirectCast(dataContextArray(4), InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)
            Return dataContext.ValueType___Expr8Get()
        End If


        ' Ids 9 and 10 share slot 5 and one Context4_ForReadOnly, and both read the current Row at
        ' index 5 plus the offset. Tracing a list of eight references: the offset is 8 - 6 = 2, so
        ' Row comes from index 7, the last entry, and out_Config from index 2.
        If (expressionId = 9) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(5) Is Nothing Then dataContextArray(5) = New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext4_ForReadOnly = DirectCast(dataContextArray(5), InitAllSettings_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr9Get()
        End If


        If (expressionId = 10) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(5) Is Nothing Then dataContextArray(5) = New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext4_ForReadOnly = DirectCast(dataContextArray(5), InitAllSettings_Expressions_TypedDataContext4_ForReadOnly)
            Return dataContext.ValueType___Expr10Get()
        End If


        ' Id 11 uses the writable Context4 in slot 6, kept apart from the read-only one in slot 5
        ' because its setter writes into out_Config. The location is typed Object because
        ' dictionary values are Object. Its read side calls the same indexer as __Expr11Get and
        ' fails in the same cases.
        If (expressionId = 11) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(6) Is Nothing Then dataContextArray(6) = New InitAllSettings_Expressions_TypedDataContext4(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext4 = DirectCast(dataContextArray(6), InitAllSettings_Expressions_TypedDataContext4)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set, expressionId, rootActivity, activityContext)
        End If


        ' Id 12 is the writable form of dt_Assets, held in slot 7. Its class belongs to the asset
        ' branch, where index 3 means dt_Assets. When the object is created, its offset uses the
        ' count of 4 stored by the last Context5 Validate.
        If (expressionId = 12) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(7) Is Nothing Then dataContextArray(7) = New InitAllSettings_Expressions_TypedDataContext5(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext5 = DirectCast(dataContextArray(7), InitAllSettings_Expressions_TypedDataContext5)
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set, expressionId, rootActivity, activityContext)
        End If


        ' Ids 13 and 14 share slot 8. Id 13 returns the same in_ConfigFile text as id 7, but it
        ' reads through the asset-branch object, so its offset is computed against a count of 4
        ' rather than 5. Both still land on the same relative index 2.
        If (expressionId = 13) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(8) Is Nothing Then dataContextArray(8) = New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext5_ForReadOnly = DirectCast(dataContextArray(8), InitAllSettings_Expressions_TypedDataContext5_ForReadOnly)
            Return dataContext.ValueType___Expr13Get()
        End If


        If (expressionId = 14) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(8) Is Nothing Then dataContextArray(8) = New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext5_ForReadOnly = DirectCast(dataContextArray(8), InitAllSettings_Expressions_TypedDataContext5_ForReadOnly)
            Return dataContext.ValueType___Expr14Get()
        End If


        If (expressionId = 15) Then
            ' Ids 15 and 19 both use Context7 in slot 9. The AssetValue location and the
            ' out_Config entry keyed by the row's Name are therefore served by one instance.
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext7.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(9) Is Nothing Then dataContextArray(9) = New InitAllSettings_Expressions_TypedDataContext7(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext7 = DirectCast(dataContextArray(9), InitAllSettings_Expressions_TypedDataContext7)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set, expressionId, rootActivity, activityContext)
        End If


        ' Ids 16, 17 and 18 share slot 10, the read-only Context7, which is a different object
        ' from the writable one in slot 9. A read of AssetValue through id 18 therefore shares no
        ' context object with the write made through id 15. Both address the same relative index
        ' 5.
        If (expressionId = 16) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(10) Is Nothing Then dataContextArray(10) = New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext7_ForReadOnly = DirectCast(dataContextArray(10), InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr16Get()
        End If


        If (expressionId = 17) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(10) Is Nothing Then dataContextArray(10) = New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext7_ForReadOnly = DirectCast(dataContextArray(10), InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr17Get()
        End If


        If (expressionId = 18) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(10) Is Nothing Then dataContextArray(10) = New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext7_ForReadOnly = DirectCast(dataContextArray(10), InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)
            Return dataContext.ValueType___Expr18Get()
        End If


        ' Id 19 finds the Context7 that id 15 may already have placed in slot 9 and reuses it. Its
        ' getter and setter index out_Config with the Name text untrimmed, which is where this id
        ' differs from id 11.
        If (expressionId = 19) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext7.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(9) Is Nothing Then dataContextArray(9) = New InitAllSettings_Expressions_TypedDataContext7(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext7 = DirectCast(dataContextArray(9), InitAllSettings_Expressions_TypedDataContext7)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set, expressionId, rootActivity, activityContext)
        End If


        ' Ids 20 and 21 share slot 11 with one Context8_ForReadOnly. Both read Row at relative
        ' index 4 of the asset branch, and id 21 also reads Exception at relative index 5.
        If (expressionId = 20) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(11) Is Nothing Then dataContextArray(11) = New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext8_ForReadOnly = DirectCast(dataContextArray(11), InitAllSettings_Expressions_TypedDataContext8_ForReadOnly)
            Return dataContext.ValueType___Expr20Get()
        End If


        If (expressionId = 21) Then
            Dim dataContextArray As System.Activities.XamlIntegration.CompiledDataContext() = InitAllSettings_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, rootActivity, forImplementation, 12)
            If dataContextArray(11) Is Nothing Then dataContextArray(11) = New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, True)
            Dim dataContext As InitAllSettings_Expressions_TypedDataContext8_ForReadOnly = DirectCast(dataContextArray(11), InitAllSettings_Expressions_TypedDataContext8_ForReadOnly)
            Return dataContext.ValueType___Expr21Get()
        End If


        ' An id outside 0 to 21 falls through every branch and yields Nothing; no exception is
        ' raised.
        Return Nothing
    End Function

    ''' <summary>
    ''' This overload works from already-resolved locations and uses no cache, so every call builds
    ''' a new context. It does not call Validate, so the offset comes from whatever expected count
    ''' the class last stored.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression


        ' Id 0 reads no location, so the offset computed in the constructor has no effect on its
        ' result. With an empty list and a stored count of 0, that offset is 0 - 0 = 0.
        If (expressionId = 0) Then
            ' A new instance is created on every call; nothing is kept between evaluations on this
            ' path.
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext0_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr0Get()
        End If


        ' The read-only Context1 is built anew here. Its offset is the list count minus the count
        ' that Context1_ForReadOnly.Validate last stored, which is 3 once any Validate has got
        ' past its length check. With exactly three locations the offset is 0, so out_Config reads
        ' index 0.
        If (expressionId = 1) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr1Get()
        End If


        If (expressionId = 2) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr2Get()
        End If


        If (expressionId = 3) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext1(locations, True)
            ' This GetLocation form takes only the getter and setter; no id, root or activity
            ' context is passed on this path.
            Return dataContext.GetLocation(Of System.Collections.Generic.Dictionary(Of System.String, System.Object))(AddressOf dataContext.ValueType___Expr3Get, AddressOf dataContext.ValueType___Expr3Set)
        End If


        If (expressionId = 4) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr4Get()
        End If


        ' The returned location's getter and setter are delegates bound to this one context
        ' object. After this method returns, no other code path reaches that object except through
        ' those two delegates.
        If (expressionId = 5) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext3(locations, True)
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        End If


        If (expressionId = 6) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr6Get()
        End If


        If (expressionId = 7) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr7Get()
        End If


        If (expressionId = 8) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr8Get()
        End If


        If (expressionId = 9) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr9Get()
        End If


        If (expressionId = 10) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr10Get()
        End If


        ' For id 11, the Row that supplies the key is read from index 5 plus the offset each time
        ' the getter or setter runs, not once when the location is built. A location obtained here
        ' therefore follows the current value at that index.
        If (expressionId = 11) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext4(locations, True)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr11Get, AddressOf dataContext.ValueType___Expr11Set)
        End If


        If (expressionId = 12) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext5(locations, True)
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr12Get, AddressOf dataContext.ValueType___Expr12Set)
        End If


        If (expressionId = 13) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr13Get()
        End If


        If (expressionId = 14) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr14Get()
        End If


        ' Ids 15 and 19 each build their own Context7 on this overload. In the cached overload
        ' they share slot 9.
        If (expressionId = 15) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext7(locations, True)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr15Get, AddressOf dataContext.ValueType___Expr15Set)
        End If


        If (expressionId = 16) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr16Get()
        End If


        If (expressionId = 17) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr17Get()
        End If


        If (expressionId = 18) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr18Get()
        End If


        If (expressionId = 19) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext7(locations, True)
            Return dataContext.GetLocation(Of System.Object)(AddressOf dataContext.ValueType___Expr19Get, AddressOf dataContext.ValueType___Expr19Set)
        End If


        ' Ids 20 and 21 build separate Context8_ForReadOnly objects here. Each computes its offset
        ' from the count that Context8_ForReadOnly.Validate last stored, 6 after any call that
        ' gets past the length check.
        If (expressionId = 20) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr20Get()
        End If


        If (expressionId = 21) Then
            Dim dataContext As New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locations, True)
            Return dataContext.ValueType___Expr21Get()
        End If


        ' An id outside 0 to 21 falls through every branch and returns Nothing, without building
        ' any context.
        Return Nothing
    End Function

    ''' <summary>
    ''' This method maps an expression's text, requested type and reference flag to the id used by
    ''' the two InvokeExpression overloads and by GetExpressionTreeForExpression. The ids must agree
    ''' across all three methods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Function CanExecuteExpression(type As System.Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' The checks run in order and the first full match wins. A match needs all four to agree:
        ' the isReference flag, the exact requested type, the exact expression text (quotes
        ' doubled, casing included), and a Validate that accepts the location list. Identical text
        ' can map to different ids, so reordering these blocks can change which data context
        ' answers.
        If isReference = False AndAlso type Is GetType(System.String()) AndAlso expressionText = "{""Settings"",""Constants""}" AndAlso InitAllSettings_Expressions_TypedDataContext0_ForReadOnly.Validate(locations, True, 0) = True Then
            ' Id 0 depends in practice only on the flag, the String() type and the literal text.
            ' The Context0_ForReadOnly Validate at the end of its condition compares a Count with
            ' zero and so returns True for every list that reaches it.
            expressionId = 0
            Return True
        End If
        ' Ids 1, 2 and 4 validate against Context1_ForReadOnly, which needs at least three
        ' references ending in out_Config, in_ConfigSheets and in_ConfigFile. A list that has
        ' those three followed by Sheet fails here. With that list, index offset + 0 holds
        ' in_ConfigSheets rather than out_Config, because the check looks only at the last three
        ' entries.
        If isReference = False AndAlso type Is GetType(System.Object) AndAlso expressionText = """Initializing settings...""" AndAlso InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 1
            Return True
        End If
        ' The requested type must be exactly Dictionary(Of String, Object). A request for Object
        ' or for an interface with the same text matches no entry, so the method ends with -1 and
        ' False.
        If isReference = False AndAlso type Is GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object)) AndAlso expressionText = "New Dictionary(of String, Object)" AndAlso InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 2
            Return True
        End If
        ' This is the only entry whose text is out_Config alone, and it requires isReference True.
        ' A value read of the plain text out_Config matches nothing and returns False. Because
        ' Validate is the last operand of AndAlso, it runs only after the flag, type and text have
        ' matched.
        If isReference = True AndAlso type Is GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object)) AndAlso expressionText = "out_Config" AndAlso InitAllSettings_Expressions_TypedDataContext1.Validate(locations, True, 0) = True Then
            expressionId = 3
            Return True
        End If
        ' in_ConfigSheets is a String() variable but is matched here only when requested as
        ' IEnumerable. A request typed String() with the same text fails the Is test and finds no
        ' entry.
        If isReference = False AndAlso type Is GetType(System.Collections.IEnumerable) AndAlso expressionText = "in_ConfigSheets" AndAlso InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 4
            Return True
        End If
        ' The text here begins with a capital D, while the variable is dt_SettingsAndConstants.
        ' Visual Basic names are case-insensitive, so this still binds. The match against the
        ' incoming text, however, is an exact string comparison.
        If isReference = True AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "Dt_SettingsAndConstants" AndAlso InitAllSettings_Expressions_TypedDataContext3.Validate(locations, True, 0) = True Then
            expressionId = 5
            Return True
        End If
        ' Sheet is matched only in the five-reference settings-table scope. Context3_ForReadOnly
        ' looks for dt_SettingsAndConstants at the last index, then Sheet before it, then the
        ' three arguments before that.
        If isReference = False AndAlso type Is GetType(System.String) AndAlso expressionText = "Sheet" AndAlso InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 6
            Return True
        End If
        ' This "in_ConfigFile" entry is accepted only when the list ends with Sheet and
        ' dt_SettingsAndConstants. That is how it differs from id 13, which has the same text but
        ' needs dt_Assets at the tail.
        If isReference = False AndAlso type Is GetType(System.String) AndAlso expressionText = "in_ConfigFile" AndAlso InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 7
            Return True
        End If
        ' This is the same text and type as id 5 but with isReference False. Here the table is
        ' only read; id 5 returns a writable location.
        If isReference = False AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "Dt_SettingsAndConstants" AndAlso InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 8
            Return True
        End If
        ' Id 9 needs the six-reference settings row scope, which ends with Row after the table,
        ' Sheet and the arguments. Tracing an example: a list of exactly six gives offset 0, so
        ' Row is checked at index 5 and out_Config at index 0.
        If isReference = False AndAlso type Is GetType(System.Boolean) AndAlso expressionText = "Not String.IsNullOrWhiteSpace(row(""Name"").ToString.Trim)" AndAlso InitAllSettings_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 9
            Return True
        End If
        ' The text spells the variable Row with a capital R, while id 9's text uses lowercase row.
        ' Both validate against Context4_ForReadOnly, whose name check wants exactly "Row". The
        ' casing of the expression text and the casing of the reference name are therefore checked
        ' separately and do not affect each other.
        If isReference = False AndAlso type Is GetType(System.Object) AndAlso expressionText = "Row(""Value"")" AndAlso InitAllSettings_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 10
            Return True
        End If
        ' Id 11 trims the Name before using it as the key, so the text must include .Trim to match
        ' here. The untrimmed form with lowercase row is id 19, which validates only in the asset
        ' scope with AssetValue last.
        If isReference = True AndAlso type Is GetType(System.Object) AndAlso expressionText = "out_Config(Row(""Name"").ToString.Trim)" AndAlso InitAllSettings_Expressions_TypedDataContext4.Validate(locations, True, 0) = True Then
            expressionId = 11
            Return True
        End If
        ' Context5.Validate needs dt_Assets as the last reference. In the asset row scope the last
        ' entry is AssetValue or Exception, so this entry fails there. The text dt_Assets is
        ' matched only where dt_Assets is the innermost variable.
        If isReference = True AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dt_Assets" AndAlso InitAllSettings_Expressions_TypedDataContext5.Validate(locations, True, 0) = True Then
            expressionId = 12
            Return True
        End If
        ' This has the same text as id 7. It is chosen only when Validate finds dt_Assets as the
        ' last reference, so which entry matches depends on the variables in scope, not on the
        ' text.
        If isReference = False AndAlso type Is GetType(System.String) AndAlso expressionText = "in_ConfigFile" AndAlso InitAllSettings_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 13
            Return True
        End If
        ' This is the read form of id 12. It has the same text and type and differs only in the
        ' reference flag, so the same scope rule applies: dt_Assets must be the final reference.
        If isReference = False AndAlso type Is GetType(System.Data.DataTable) AndAlso expressionText = "dt_Assets" AndAlso InitAllSettings_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 14
            Return True
        End If
        ' The "AssetValue" text appears twice. This entry returns a writable location for storing
        ' the loaded asset, and id 18 reads the value back.
        If isReference = True AndAlso type Is GetType(System.Object) AndAlso expressionText = "AssetValue" AndAlso InitAllSettings_Expressions_TypedDataContext7.Validate(locations, True, 0) = True Then
            expressionId = 15
            Return True
        End If
        ' Id 16 needs AssetValue as the last of six references. In the error scope, where
        ' Exception is last, Context7_ForReadOnly rejects the list, and the same text matches no
        ' other entry.
        If isReference = False AndAlso type Is GetType(System.String) AndAlso expressionText = "row(""Asset"").ToString" AndAlso InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 16
            Return True
        End If
        ' The column name inside the text must match exactly, including case, because the
        ' comparison is an ordinary string equality. The same scope rule as id 16 decides the
        ' Validate step.
        If isReference = False AndAlso type Is GetType(System.String) AndAlso expressionText = "row(""OrchestratorAssetFolder"").ToString" AndAlso InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 17
            Return True
        End If
        ' This entry matches only when the requested type is Object exactly, the same type that
        ' Validate requires for the AssetValue reference itself.
        If isReference = False AndAlso type Is GetType(System.Object) AndAlso expressionText = "AssetValue" AndAlso InitAllSettings_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 18
            Return True
        End If
        ' Id 19 builds the key without Trim and uses lowercase row in the text. The text match is
        ' exact, so the Trim form belongs to id 11 and never reaches this entry.
        If isReference = True AndAlso type Is GetType(System.Object) AndAlso expressionText = "out_Config(row(""Name"").ToString)" AndAlso InitAllSettings_Expressions_TypedDataContext7.Validate(locations, True, 0) = True Then
            expressionId = 19
            Return True
        End If
        ' This differs from id 9 only in the capital R of "Row". The text must match exactly, so
        ' each spelling needs its own entry and its own data context. This one is validated
        ' against a list that ends with Exception.
        If isReference = False AndAlso type Is GetType(System.Boolean) AndAlso expressionText = "Not String.IsNullOrWhiteSpace(Row(""Name"").ToString.Trim)" AndAlso InitAllSettings_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 20
            Return True
        End If
        ' The message is assembled from the failing row's Asset text and the caught exception's
        ' message, for example "Loading asset MailUser failed: Not found". This entry is accepted
        ' only where a variable named Exception of type System.Exception is the last reference.
        If isReference = False AndAlso type Is GetType(System.Exception) AndAlso expressionText = "new Exception(""Loading asset "" + Row(""Asset"").ToString + "" failed: "" + Exception.Message)" AndAlso InitAllSettings_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, True, 0) = True Then
            expressionId = 21
            Return True
        End If
        ' The id is set to -1 before returning False, so callers never see a stale id from an
        ' earlier partial match.
        expressionId = -1
        ' Reaching this line means no entry matched. Only the Validate calls whose flag, type and
        ' text matched have run, and each of those has already stored its class's expected count.
        Return False
    End Function

    ''' <summary>
    ''' No extra locations are ever requested: the list is always empty, whatever the id.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' A new empty list is created on every call, so a caller that adds to the result cannot
        ' affect what later calls return.
        Return New System.Collections.Generic.List(Of String)()
    End Function

    ''' <summary>
    ''' Each call builds the expression tree from a new context constructed from the references
    ''' alone. The numbering must match CanExecuteExpression, and an unknown id yields Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If expressionId = 0 Then
            ' The references-only constructor computes no offset, so locationsOffset stays 0. The
            ' tree methods take property getters as nodes without calling them, so no variable is
            ' read at this point.
            Return New InitAllSettings_Expressions_TypedDataContext0_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        ' Ids 1, 2 and 4 each build their own read-only Context1 for the tree. No instance is
        ' shared between tree requests or with either InvokeExpression overload.
        If expressionId = 1 Then
            Return New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
        End If
        If expressionId = 2 Then
            Return New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        ' Reference ids 3, 5, 11, 12, 15 and 19 build the writable class here, the same class that
        ' backs their locations in the InvokeExpression overloads. The tree and the location
        ' therefore use the same property getters.
        If expressionId = 3 Then
            Return New InitAllSettings_Expressions_TypedDataContext1(locationReferences).__Expr3GetTree()
        End If
        If expressionId = 4 Then
            Return New InitAllSettings_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        ' Id 5's tree is built on a fresh writable Context3 and reads dt_SettingsAndConstants
        ' through the getter declared on that class.
        If expressionId = 5 Then
            Return New InitAllSettings_Expressions_TypedDataContext3(locationReferences).__Expr5GetTree()
        End If
        If expressionId = 6 Then
            Return New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr6GetTree()
        End If
        If expressionId = 7 Then
            Return New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr7GetTree()
        End If
        If expressionId = 8 Then
            Return New InitAllSettings_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr8GetTree()
        End If
        If expressionId = 9 Then
            ' Ids 9 and 10 use the read-only settings row class, whose Row getter sits at relative
            ' index 5.
            Return New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        If expressionId = 10 Then
            Return New InitAllSettings_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr10GetTree()
        End If
        If expressionId = 11 Then
            Return New InitAllSettings_Expressions_TypedDataContext4(locationReferences).__Expr11GetTree()
        End If
        If expressionId = 12 Then
            Return New InitAllSettings_Expressions_TypedDataContext5(locationReferences).__Expr12GetTree()
        End If
        ' Id 13 shares its text with id 7 but builds the asset-branch read-only class. The tree
        ' therefore refers to an instance of Context5_ForReadOnly, not Context3_ForReadOnly.
        If expressionId = 13 Then
            Return New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr13GetTree()
        End If
        If expressionId = 14 Then
            Return New InitAllSettings_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr14GetTree()
        End If
        If expressionId = 15 Then
            ' Id 15 builds the writable Context7, whose AssetValue getter sits at relative index
            ' 5.
            Return New InitAllSettings_Expressions_TypedDataContext7(locationReferences).__Expr15GetTree()
        End If
        If expressionId = 16 Then
            Return New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr16GetTree()
        End If
        If expressionId = 17 Then
            Return New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr17GetTree()
        End If
        If expressionId = 18 Then
            Return New InitAllSettings_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr18GetTree()
        End If
        If expressionId = 19 Then
            Return New InitAllSettings_Expressions_TypedDataContext7(locationReferences).__Expr19GetTree()
        End If
        If expressionId = 20 Then
            ' Ids 20 and 21 build the read-only error-scope class, whose tree reflects Row on
            ' Context6_ForReadOnly and Exception on this class.
            Return New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr20GetTree()
        End If
        If expressionId = 21 Then
            Return New InitAllSettings_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr21GetTree()
        End If

        Return Nothing
    End Function


    ''' <summary>
    ''' This is the root of the writable chain of contexts. It owns no variables, so its expected
    ''' count is 0. It also provides the helpers for looking up data-context activities and the
    ''' cache.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Each class in the chain declares its own private locationsOffset, and the properties of
        ''' a class read only the field of that class. On a derived instance this field gets the
        ''' same value as every other level, because each override calls down through MyBase.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Being Shared, this value is one per class rather than one per instance. Each class in
        ''' the chain has its own copy, so Context1's 3 and Context4's 6 never overwrite each other,
        ''' while two Validate calls on the same class do.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' This constructor is used by the cached path, with references plus an activity context.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset = True Then
                ' The offset is the count of location references minus the number this class
                ' expects, so the typed properties find their variables at the tail of the list.
                ' For example, if this context expects 6 references and 8 are passed in, the
                ' offset is 2: slot 0 reads index 2 and slot 5 reads index 7, the last entry. The
                ' expected count is the shared field that Validate last stored for this class.
                ' Before any Validate call it is 0, which makes the offset equal the full count.
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This constructor is used by the location-list overload of InvokeExpression.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        ''' <summary>
        ''' This constructor is used only to build expression trees. It takes no offset.
        ''' </summary>
        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' The helper forwards both arguments to the base static method. The untyped result is kept
        ''' in the root's dataContextActivities field and passed back as the first argument of every
        ''' cache lookup.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' The helper passes all five arguments unchanged. The count argument is the same 12 at
        ''' every call site in InvokeExpression.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' The method is Overridable so that each derived class can store the value in its own
        ''' field and then pass it down. This root version ends the chain: it only stores.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub


        ''' <summary>
        ''' This class expects no locations of its own, so it only records an expected count of 0
        ''' and accepts the list.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            ' Context0 reads no slot of its own, so there is nothing to compare. The method stores
            ' 0 and returns True, and in a chain the outcome depends wholly on the derived checks
            ' that ran before it.
            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                Return (False)
            End If
            expectedLocationsCount = 0

            Return (True)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only root. It owns no variables and evaluates expression 0, which does not
    ''' read any location.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' These constructors work like Context0's. For id 0 the expected count is 0, so the
        ''' computed offset equals the full reference count, and that offset is never used because
        ''' Expr0 reads no location.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub


        ''' <summary>
        ''' The tree is a lambda whose body is a NewArrayInit of two String constants.
        ''' ParameterExpression(-1) {} is the Visual Basic form of an empty array, so the lambda
        ''' takes no arguments, as Func(Of String()) requires.
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' The tree has to produce the same two strings, in the same order, as __Expr0Get.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String())) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String()))(System.Linq.Expressions.Expression.NewArrayInit(GetType(System.String), System.Linq.Expressions.Expression.Constant("Settings", GetType(System.String)), System.Linq.Expressions.Expression.Constant("Constants", GetType(System.String))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this method. The ValueType wrapper
        ''' below is the visible entry point.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Function __Expr0Get() As System.String()
            ' A new array is built on every evaluation, so a caller that changes the result does
            ' not affect later calls. The order is always "Settings" first, then "Constants".
            Return {"Settings", "Constants"}
        End Function


        ''' <summary>
        ''' The value-type refresh runs first, as in every ValueType wrapper in this file, even
        ''' though Expr0 reads no location. The refresh cannot change the constant array that is
        ''' returned.
        ''' </summary>
        Function ValueType___Expr0Get() As System.String()
            Me.GetValueTypeValues()
            Return __Expr0Get()
        End Function


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 0) Then
                Return (False)
            End If
            expectedLocationsCount = 0

            Return (True)
        End Function


    End Class

    ''' <summary>
    ''' This is the writable view of the three arguments, kept at slots 0 to 2 relative to the
    ''' offset: out_Config, in_ConfigSheets, in_ConfigFile. Validate requires that exact order of
    ''' names and types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext1
        Inherits InitAllSettings_Expressions_TypedDataContext0

        ''' <summary>
        ''' This is Context1's own copy of the offset. out_Config, in_ConfigSheets and in_ConfigFile
        ''' add it to their fixed indexes 0, 1 and 2.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' This holds 3 once Context1.Validate has run past its length check, including when a
        ''' derived Validate calls it with False. Context1's constructors subtract it from the
        ''' reference count only when an instance of Context1 itself is created.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            ' The base constructor is told not to compute an offset. Only the most-derived class
            ' computes it, using its own expected count, and then pushes the value down through
            ' SetLocationsOffset. If a base class computed it, a smaller expected count would give
            ' a different offset, and the base-level properties would read the wrong slots.
            MyBase.New(locations, activityContext, False)
            ' Tracing a list of five references with a stored count of 3: the offset is 5 - 3 = 2.
            ' out_Config is then read at index 2, in_ConfigSheets at 3 and in_ConfigFile at 4, the
            ' last entry.
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' The Location-list constructor follows the same rule as the reference constructor: the
        ''' base is told False, and only this level computes the offset, from the list count and
        ''' Context1's shared count.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 0 plus the offset. The setter writes the dictionary reference itself back to the
		 ''' workflow location.
		 ''' </summary>
		 Protected Property out_Config As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            Get
                ' DirectCast throws InvalidCastException if the location holds anything other than
                ' a Dictionary(Of String, Object). A Nothing value passes through as Nothing.
                Return DirectCast(Me.GetVariableValue(0 + locationsOffset), System.Collections.Generic.Dictionary(Of System.String, System.Object))
            End Get
            Set
                Me.SetVariableValue(0 + locationsOffset, Value)
            End Set
        End Property

		 ''' <summary>
		 ''' Slot 1 plus the offset, typed as an array of strings.
		 ''' </summary>
		 Protected Property in_ConfigSheets As System.String()
            Get
                ' DirectCast requires an actual String array. Nothing comes back as Nothing, and a
                ' value of another collection type throws InvalidCastException.
                Return DirectCast(Me.GetVariableValue(1 + locationsOffset), System.String())
            End Get
            Set
                Me.SetVariableValue(1 + locationsOffset, Value)
            End Set
        End Property

		 ''' <summary>
		 ''' Slot 2 plus the offset. CStr turns a Nothing value into Nothing, not into an empty
		 ''' string.
		 ''' </summary>
		 Protected Property in_ConfigFile As System.String
            Get
                Return CStr(Me.GetVariableValue(2 + locationsOffset))
            End Get
            Set
                Me.SetVariableValue(2 + locationsOffset, Value)
            End Set
        End Property


        ''' <summary>
        ''' Every class in the file shadows this helper with a body that forwards to the same base
        ''' method with the same arguments. Calling it through any one of the classes gives the same
        ''' result as calling it through another; the class named at the call site only documents
        ''' which context the slot holds.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' Every level of the hierarchy keeps its own private locationsOffset, because each
        ''' property reads the field declared in its own class. This override stores the value and
        ''' then forwards it, so all levels agree. Dropping the MyBase call would leave inherited
        ''' properties such as out_Config reading at offset 0.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' The tree is a property access on this instance, captured as a constant, with the
            ' getter found on Context1, the class that declares it. Because the node is the getter
            ' itself, the variable is read when the compiled tree runs, not when it is built.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of System.String, System.Object))) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.Generic.Dictionary(Of System.String, System.Object)))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext1)), GetType(InitAllSettings_Expressions_TypedDataContext1).GetMethod("get_out_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr3Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            ' The dictionary reference itself is returned, not a copy. Entry changes made through
            ' the result are visible to every later read of out_Config.
            Return Me.out_Config
        End Function


        ''' <summary>
        ''' The cached value-type values are refreshed before the read, so the getter sees the
        ''' current state of the workflow's locations.
        ''' </summary>
        Function ValueType___Expr3Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            Me.GetValueTypeValues()
            Return __Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr3Set(value As System.Collections.Generic.Dictionary(Of System.String, System.Object))
            Me.out_Config = value
        End Sub

        ''' <summary>
        ''' The set is wrapped the same way as the read: the values are refreshed first, then the
        ''' change is pushed back with SetValueTypeValues, so the new value reaches the workflow
        ''' location and not just the cached copy.
        ''' </summary>
        Sub ValueType___Expr3Set(value As System.Collections.Generic.Dictionary(Of System.String, System.Object))
            Me.GetValueTypeValues()
            __Expr3Set(value)
            Me.SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' When validateLocationCount is True, the offset is computed so that the three arguments
        ''' are the last three references. The base Validate is then called with False and the same
        ''' offset, so every level checks its own slots at one shared alignment. This call also
        ''' stores the expected count that the constructors read.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            ' The length check rejects a list shorter than three before any index is used, so the
            ' indexing below never starts below index 0 on this path.
            If (validateLocationCount AndAlso locationReferences.Count < 3) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' The arguments are taken from the end of the list. With five references the
                ' offset is 2, and the three checks look at indexes 2, 3 and 4.
                offset = locationReferences.Count - 3
            End If
            ' The count is stored before the name checks run. It is therefore 3 after this call
            ' even when a check below returns False.
            expectedLocationsCount = 3
            ' Both the name and the exact type must match. The type test uses Is, so a subclass or
            ' another assignable type is rejected.
            If Not (locationReferences(offset + 0).Name = "out_Config" AndAlso locationReferences(offset + 0).Type Is GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object))) Then
                Return (False)
            End If
            ' in_ConfigSheets must be declared exactly as String(). A reference declared as
            ' IEnumerable or as a generic list fails the Is test.
            If Not (locationReferences(offset + 1).Name = "in_ConfigSheets" AndAlso locationReferences(offset + 1).Type Is GetType(System.String())) Then
                Return (False)
            End If
            If Not (locationReferences(offset + 2).Name = "in_ConfigFile" AndAlso locationReferences(offset + 2).Type Is GetType(System.String)) Then
                Return (False)
            End If

            ' The base check runs with validateLocationCount False, which makes it use the offset
            ' passed in rather than compute one from its own expected count.
            Return InitAllSettings_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only view of the same three arguments, at the same slots. It carries
    ''' expressions 1, 2 and 4, none of which write anything.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext1_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext0_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' The offset rule is the same as in the writable class, but the count comes from
        ''' Context1_ForReadOnly's own shared field, which only the read-only Validate chain sets.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		''' <summary>
		''' This property is read-only, so a read-only expression cannot change out_Config through
		''' this context.
		''' </summary>
		Protected ReadOnly Property out_Config As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            Get
                Return DirectCast(Me.GetVariableValue(0 + locationsOffset), System.Collections.Generic.Dictionary(Of System.String, System.Object))
            End Get
        End Property

		Protected ReadOnly Property in_ConfigSheets As System.String()
            Get
                Return DirectCast(Me.GetVariableValue(1 + locationsOffset), System.String())
            End Get
        End Property

		Protected ReadOnly Property in_ConfigFile As System.String
            Get
                Return CStr(Me.GetVariableValue(2 + locationsOffset))
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        ''' <summary>
        ''' The value is forwarded down to Context0_ForReadOnly so that every level holds the same
        ''' offset. The read-only properties of this class read this class's own field.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' The string constant is wrapped in a Convert to Object, so the lambda body has the
            ' Object type that Func(Of Object) requires.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Initializing settings...", GetType(System.String)), GetType(System.Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr1Get() As System.Object
            ' The message is returned as an Object because the requested type for id 1 is
            ' System.Object.
            Return "Initializing settings..."
        End Function


        Function ValueType___Expr1Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr1Get()
        End Function


        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' Expression.New with only a type uses the parameterless constructor, the one
            ' __Expr2Get calls. Each run of the compiled tree therefore also produces a new empty
            ' dictionary.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of System.String, System.Object))) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.Generic.Dictionary(Of System.String, System.Object)))(System.Linq.Expressions.Expression.[New](GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr2Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            ' Every evaluation returns a new, empty dictionary. The same instance is never handed
            ' out twice.
            Return New System.Collections.Generic.Dictionary(Of System.String, System.Object)()
        End Function


        Function ValueType___Expr2Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)
            Me.GetValueTypeValues()
            Return __Expr2Get()
        End Function


        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' The String() property value is converted to IEnumerable in the tree, matching the
            ' declared return type of __Expr4Get and the type requested for id 4.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.IEnumerable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.IEnumerable))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext1_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_ConfigSheets", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.IEnumerable)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr4Get() As System.Collections.IEnumerable
            ' The array is exposed only as IEnumerable. If in_ConfigSheets is Nothing, Nothing is
            ' returned unchanged.
            Return Me.in_ConfigSheets
        End Function


        Function ValueType___Expr4Get() As System.Collections.IEnumerable
            Me.GetValueTypeValues()
            Return __Expr4Get()
        End Function


        ''' <summary>
        ''' Validate checks the same three names and types as the writable class but chains to the
        ''' read-only root, so the two chains stay separate.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 3) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' Tracing an example: with three references the offset is 0 and the checks read
                ' indexes 0, 1 and 2. With four, the offset is 1 and index 0 is never examined.
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            ' A mismatch at any of the three indexes returns False before the base check runs. The
            ' stored count of 3 remains set either way.
            If Not (locationReferences(offset + 0).Name = "out_Config" AndAlso locationReferences(offset + 0).Type Is GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object))) Then
                Return (False)
            End If
            If Not (locationReferences(offset + 1).Name = "in_ConfigSheets" AndAlso locationReferences(offset + 1).Type Is GetType(System.String())) Then
                Return (False)
            End If
            If Not (locationReferences(offset + 2).Name = "in_ConfigFile" AndAlso locationReferences(offset + 2).Type Is GetType(System.String)) Then
                Return (False)
            End If

            Return InitAllSettings_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class adds Sheet at slot 3 on top of the arguments. No id creates it directly; it is
    ''' the base that gives Context3 its Sheet slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext2
        Inherits InitAllSettings_Expressions_TypedDataContext1

        ''' <summary>
        ''' This is Context2's copy of the offset. Sheet adds it to index 3.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' When an instance of Context2 itself is created, these constructors apply the count of 4
        ''' stored by Context2.Validate. Context3 calls them with False, so an instance of Context3
        ''' never uses this count.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 3 plus the offset. The index is counted from the first argument, not from the end
		 ''' of the list.
		 ''' </summary>
		 Protected Property Sheet As System.String
            Get
                ' CStr converts the stored Object by Visual Basic rules. A non-string value that
                ' can be converted is therefore turned into text rather than rejected.
                Return CStr(Me.GetVariableValue(3 + locationsOffset))
            End Get
            Set
                Me.SetVariableValue(3 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Four references are required, with Sheet last. The remaining slots are checked by the
        ''' Context1 Validate at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' Tracing a list of six: the offset is 6 - 4 = 2. Sheet must then be at index 5,
                ' and the arguments at indexes 2 to 4.
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If Not (locationReferences(offset + 3).Name = "Sheet" AndAlso locationReferences(offset + 3).Type Is GetType(System.String)) Then
                Return (False)
            End If

            ' The same offset is passed with False, so Context1 checks indexes offset to offset +
            ' 2 instead of recomputing from the end. Recomputing would look at the last three
            ' entries, which end with Sheet, and the check would fail.
            Return InitAllSettings_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only form of the Sheet scope, and the base for Context3_ForReadOnly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext2_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property Sheet As System.String
            Get
                Return CStr(Me.GetVariableValue(3 + locationsOffset))
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If Not (locationReferences(offset + 3).Name = "Sheet" AndAlso locationReferences(offset + 3).Type Is GetType(System.String)) Then
                Return (False)
            End If

            ' The read-only chain goes on to Context1_ForReadOnly with the same offset, so the
            ' argument checks line up with the Sheet found at offset + 3.
            Return InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class adds dt_SettingsAndConstants at slot 4 and serves id 5, which returns a writable
    ''' location for that table.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext3
        Inherits InitAllSettings_Expressions_TypedDataContext2

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 4 plus the offset. A value that is not a DataTable would make DirectCast throw
		 ''' InvalidCastException.
		 ''' </summary>
		 Protected Property dt_SettingsAndConstants As System.Data.DataTable
            Get
                Return DirectCast(Me.GetVariableValue(4 + locationsOffset), System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue(4 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' The tree reads dt_SettingsAndConstants through the getter declared on Context3 and
            ' yields the same DataTable reference that __Expr5Get returns.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext3)), GetType(InitAllSettings_Expressions_TypedDataContext3).GetMethod("get_dt_SettingsAndConstants", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr5Get() As System.Data.DataTable
            Return Me.dt_SettingsAndConstants
        End Function


        ''' <summary>
        ''' This is the read half of the location returned for id 5. The value is read afresh from
        ''' index 4 plus the offset on each call.
        ''' </summary>
        Function ValueType___Expr5Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr5Set(value As System.Data.DataTable)
            ' The setter replaces the variable's reference; it does not copy the table's rows.
            Me.dt_SettingsAndConstants = value
        End Sub

        ''' <summary>
        ''' This is the write half of the id 5 location: the new table reference is set between the
        ''' refresh and the write-back.
        ''' </summary>
        Sub ValueType___Expr5Set(value As System.Data.DataTable)
            Me.GetValueTypeValues()
            __Expr5Set(value)
            Me.SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Five references are required, ending Sheet then dt_SettingsAndConstants. A list with
        ''' only the arguments and dt_Assets is rejected here.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 5) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' Tracing an example: with five references the offset is 0. With seven, it is 2,
                ' and dt_SettingsAndConstants must sit at index 6.
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            ' dt_SettingsAndConstants must be the last entry, declared exactly as DataTable. A
            ' list whose last entry is dt_Assets fails here on the name, even though its type is
            ' the same.
            If Not (locationReferences(offset + 4).Name = "dt_SettingsAndConstants" AndAlso locationReferences(offset + 4).Type Is GetType(System.Data.DataTable)) Then
                Return (False)
            End If

            ' Context2 then checks Sheet at offset + 3, and Context1 checks the arguments at
            ' offset to offset + 2, all at the alignment fixed here.
            Return InitAllSettings_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only view of the Sheet and table scope, serving ids 6, 7 and 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext3_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property dt_SettingsAndConstants As System.Data.DataTable
            Get
                ' This read-only getter uses the same relative index 4 as the writable class, so
                ' ids 5 and 8 address the same variable.
                Return DirectCast(Me.GetVariableValue(4 + locationsOffset), System.Data.DataTable)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' GetMethod uses DeclaredOnly, so the reflected type has to be the class that declares
            ' the property, here Context2_ForReadOnly for Sheet, not the class building the tree.
            ' If the property moves to a different class, GetMethod returns Nothing and building
            ' the tree fails.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Sheet", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr6Get() As System.String
            ' If Sheet is Nothing, Nothing is returned as is; this step does no check.
            Return Me.Sheet
        End Function


        Function ValueType___Expr6Get() As System.String
            Me.GetValueTypeValues()
            Return __Expr6Get()
        End Function


        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' in_ConfigFile is declared two levels up, on Context1_ForReadOnly. The DeclaredOnly
            ' lookup has to name that class even though the constant passed in is this instance.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_ConfigFile", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr7Get() As System.String
            Return Me.in_ConfigFile
        End Function


        Function ValueType___Expr7Get() As System.String
            Me.GetValueTypeValues()
            Return __Expr7Get()
        End Function


        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' The getter is declared on this class, so the lookup names this class directly.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext3_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext3_ForReadOnly).GetMethod("get_dt_SettingsAndConstants", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr8Get() As System.Data.DataTable
            Return Me.dt_SettingsAndConstants
        End Function


        ''' <summary>
        ''' The DataTable reference itself is returned. Row changes made through it change the table
        ''' that the variable holds.
        ''' </summary>
        Function ValueType___Expr8Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr8Get()
        End Function


        ''' <summary>
        ''' Validate checks only slot 4 here, then leaves Sheet and the arguments to the base checks
        ''' at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 5) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            If Not (locationReferences(offset + 4).Name = "dt_SettingsAndConstants" AndAlso locationReferences(offset + 4).Type Is GetType(System.Data.DataTable)) Then
                Return (False)
            End If

            ' The chain continues through Context2_ForReadOnly to Context1_ForReadOnly, so the
            ' full required tail is out_Config, in_ConfigSheets, in_ConfigFile, Sheet,
            ' dt_SettingsAndConstants.
            Return InitAllSettings_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class adds the current settings Row at slot 5 and serves id 11, the writable dictionary
    ''' entry keyed by the trimmed Name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext4
        Inherits InitAllSettings_Expressions_TypedDataContext3

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' Once Context4.Validate has run, the count here is 6. With seven references the offset is
        ''' then 1, which places Row at index 6 and out_Config at index 1.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 5 plus the offset. This sits one position after dt_SettingsAndConstants because
		 ''' this scope is nested inside the table scope.
		 ''' </summary>
		 Protected Property Row As System.Data.DataRow
            Get
                ' A Nothing value passes through DirectCast. Indexing it with Row("Name") in the
                ' expression methods then throws NullReferenceException.
                Return DirectCast(Me.GetVariableValue(5 + locationsOffset), System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue(5 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            ' The tree mirrors __Expr11Get: Row("Name"), then ToString, then Trim, then the
            ' dictionary indexer. get_out_Config is looked up on Context1, the class that declares
            ' it.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext4)), GetType(InitAllSettings_Expressions_TypedDataContext1).GetMethod("get_out_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object)).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext4)), GetType(InitAllSettings_Expressions_TypedDataContext4).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Name", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), GetType(System.String).GetMethod("Trim", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {})), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr11Get() As System.Object
            ' Reading through the indexer throws KeyNotFoundException when the key has not been
            ' stored yet. Row must have a "Name" column, or the DataRow indexer throws
            ' ArgumentException. If out_Config is Nothing, the lookup throws
            ' NullReferenceException.
            Return out_Config(Row("Name").ToString().Trim)
        End Function


        ''' <summary>
        ''' This is the read half of id 11. The key is rebuilt from the current Row on every call,
        ''' so the entry read follows the row that is current at that moment.
        ''' </summary>
        Function ValueType___Expr11Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr11Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr11Set(value As System.Object)
            ' The dictionary indexer adds the key if it is new and overwrites the value if it
            ' exists. If two rows share the same trimmed Name, the later row's value replaces the
            ' earlier one without any error.
            Me.out_Config(Row("Name").ToString().Trim) = value
        End Sub

        Sub ValueType___Expr11Set(value As System.Object)
            ' The GetValueTypeValues and SetValueTypeValues pair around the set applies here too,
            ' so the new dictionary entry is stored through the cached context before it is
            ' written back.
            Me.GetValueTypeValues()
            __Expr11Set(value)
            Me.SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Six references are required, with Row last. The DataRow type must match exactly.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            If Not (locationReferences(offset + 5).Name = "Row" AndAlso locationReferences(offset + 5).Type Is GetType(System.Data.DataRow)) Then
                Return (False)
            End If

            ' The chain continues to Context3 with the same offset: dt_SettingsAndConstants at
            ' offset + 4, Sheet at offset + 3 and the arguments below. Id 11 is therefore found
            ' only when all six names appear in exactly this order at the end of the list.
            Return InitAllSettings_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only form of the settings Row scope, serving the Name filter (id 9) and the
    ''' Value read (id 10).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext4_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext3_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property Row As System.Data.DataRow
            Get
                Return DirectCast(Me.GetVariableValue(5 + locationsOffset), System.Data.DataRow)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' The tree calls String.IsNullOrWhiteSpace on the trimmed Name and negates the result,
            ' matching __Expr9Get.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Boolean))(System.Linq.Expressions.Expression.[Not](System.Linq.Expressions.Expression.Call(Nothing, GetType(System.String).GetMethod("IsNullOrWhiteSpace", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext4_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Name", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), GetType(System.String).GetMethod("Trim", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr9Get() As System.Boolean
            ' A Name that is DBNull becomes "" through ToString. A Name that is empty or contains
            ' only spaces also fails this test, so all of these rows yield False.
            Return Not String.IsNullOrWhiteSpace(Row("Name").ToString().Trim)
        End Function


        Function ValueType___Expr9Get() As System.Boolean
            Me.GetValueTypeValues()
            Return __Expr9Get()
        End Function


        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            ' The tree is a single DataRow string-indexer call with the key Value. Like
            ' __Expr10Get it does no conversion, so its result type is Object.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext4_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext4_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Value", GetType(System.String))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr10Get() As System.Object
            ' The cell is returned as a raw Object with no conversion. A missing value therefore
            ' stays DBNull.Value rather than becoming an empty string.
            Return Row("Value")
        End Function


        Function ValueType___Expr10Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr10Get()
        End Function


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' Tracing an example: with six references the offset is 0. With nine it is 3, and
                ' Row is checked at index 8.
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            If Not (locationReferences(offset + 5).Name = "Row" AndAlso locationReferences(offset + 5).Type Is GetType(System.Data.DataRow)) Then
                Return (False)
            End If

            ' The read-only chain then checks the settings table at offset + 4, Sheet at offset +
            ' 3 and the arguments at offset to offset + 2.
            Return InitAllSettings_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the asset branch. It derives directly from Context1, so dt_Assets takes slot 3, the
    ''' same index that Sheet uses in the other branch. The slot index describes the shape of this
    ''' branch only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext5
        Inherits InitAllSettings_Expressions_TypedDataContext1

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' With a count of 4 from Context5.Validate and six references, the offset is 2. out_Config
        ''' is then read at index 2, in_ConfigSheets at 3, in_ConfigFile at 4 and dt_Assets at 5.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 3 plus the offset in this branch. It must not be read through a Context2-based
		 ''' class, where slot 3 holds Sheet.
		 ''' </summary>
		 Protected Property dt_Assets As System.Data.DataTable
            Get
                Return DirectCast(Me.GetVariableValue(3 + locationsOffset), System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue(3 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The getter is reflected on Context5, the class that declares dt_Assets. The
            ' DeclaredOnly flag would not find it on any other class.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext5)), GetType(InitAllSettings_Expressions_TypedDataContext5).GetMethod("get_dt_Assets", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr12Get() As System.Data.DataTable
            Return Me.dt_Assets
        End Function


        Function ValueType___Expr12Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr12Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr12Set(value As System.Data.DataTable)
            Me.dt_Assets = value
        End Sub

        ''' <summary>
        ''' This is the write half of id 12. It replaces the dt_Assets reference between the refresh
        ''' and the write-back.
        ''' </summary>
        Sub ValueType___Expr12Set(value As System.Data.DataTable)
            Me.GetValueTypeValues()
            __Expr12Set(value)
            Me.SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Four references are required, with dt_Assets last. Sheet is not expected here, so the
        ''' settings loop contexts never validate against this list.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            ' dt_Assets must be the last entry. Its name, not its type, is what tells it apart
            ' from dt_SettingsAndConstants, because both are declared as DataTable.
            If Not (locationReferences(offset + 3).Name = "dt_Assets" AndAlso locationReferences(offset + 3).Type Is GetType(System.Data.DataTable)) Then
                Return (False)
            End If

            ' Calling Context1 directly, rather than Context2, keeps Sheet out of this chain: no
            ' check looks for Sheet at offset + 3.
            Return InitAllSettings_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only asset-table scope, serving ids 13 and 14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext5_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property dt_Assets As System.Data.DataTable
            Get
                Return DirectCast(Me.GetVariableValue(3 + locationsOffset), System.Data.DataTable)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            ' in_ConfigFile is declared on Context1_ForReadOnly, so that is the type searched with
            ' DeclaredOnly.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext5_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_ConfigFile", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr13Get() As System.String
            Return Me.in_ConfigFile
        End Function


        ''' <summary>
        ''' Id 13 reads in_ConfigFile at index 2 plus this object's offset. In the asset scope with
        ''' four references the offset is 0, so the value comes from index 2.
        ''' </summary>
        Function ValueType___Expr13Get() As System.String
            Me.GetValueTypeValues()
            Return __Expr13Get()
        End Function


        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            ' The tree reads dt_Assets through the getter declared on this read-only class, the
            ' same getter that __Expr14Get uses.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataTable))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext5_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_dt_Assets", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr14Get() As System.Data.DataTable
            Return Me.dt_Assets
        End Function


        Function ValueType___Expr14Get() As System.Data.DataTable
            Me.GetValueTypeValues()
            Return __Expr14Get()
        End Function


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If Not (locationReferences(offset + 3).Name = "dt_Assets" AndAlso locationReferences(offset + 3).Type Is GetType(System.Data.DataTable)) Then
                Return (False)
            End If

            ' The read-only chain skips Context2_ForReadOnly and goes straight to the argument
            ' checks, just as the writable asset chain skips Context2.
            Return InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class adds the current asset Row at slot 4 of the asset branch. It is the shared base
    ''' of Context7 and Context8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext6
        Inherits InitAllSettings_Expressions_TypedDataContext5

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 4 plus the offset, right after dt_Assets. In the settings branch, Row is at slot 5
		 ''' instead.
		 ''' </summary>
		 Protected Property Row As System.Data.DataRow
            Get
                Return DirectCast(Me.GetVariableValue(4 + locationsOffset), System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue(4 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Five references are required, with Row last and dt_Assets before it.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 5) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                ' Tracing an example: with six references the offset is 6 - 5 = 1, so Row must be
                ' at index 5 and dt_Assets at index 4.
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            ' Row is checked at offset + 4. In the asset row scope the list may be longer than
            ' five, and only its last five entries are examined.
            If Not (locationReferences(offset + 4).Name = "Row" AndAlso locationReferences(offset + 4).Type Is GetType(System.Data.DataRow)) Then
                Return (False)
            End If

            ' Context5 then checks dt_Assets at offset + 3, and Context1 checks the arguments
            ' below it, at the alignment fixed here.
            Return InitAllSettings_Expressions_TypedDataContext5.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only asset Row scope, and the base of Context7_ForReadOnly and
    ''' Context8_ForReadOnly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext6_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext5_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property Row As System.Data.DataRow
            Get
                Return DirectCast(Me.GetVariableValue(4 + locationsOffset), System.Data.DataRow)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 5) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            If Not (locationReferences(offset + 4).Name = "Row" AndAlso locationReferences(offset + 4).Type Is GetType(System.Data.DataRow)) Then
                Return (False)
            End If

            ' The read-only chain goes on to Context5_ForReadOnly and then Context1_ForReadOnly at
            ' the same offset.
            Return InitAllSettings_Expressions_TypedDataContext5_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class adds AssetValue at slot 5 and serves ids 15 and 19: storing the loaded value, and
    ''' copying it into out_Config under the row's Name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext7
        Inherits InitAllSettings_Expressions_TypedDataContext6

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' With six references and a count of 6 the offset is 0, so AssetValue is index 5, Row
        ''' index 4 and dt_Assets index 3.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 5 plus the offset. The type is Object, so no cast is done and any value, including
		 ''' Nothing, passes through.
		 ''' </summary>
		 Protected Property AssetValue As System.Object
            Get
                Return Me.GetVariableValue(5 + locationsOffset)
            End Get
            Set
                Me.SetVariableValue(5 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            ' The tree returns AssetValue through the getter declared on Context7, unconverted, as
            ' Object.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7)), GetType(InitAllSettings_Expressions_TypedDataContext7).GetMethod("get_AssetValue", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr15Get() As System.Object
            Return Me.AssetValue
        End Function


        Function ValueType___Expr15Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr15Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr15Set(value As System.Object)
            Me.AssetValue = value
        End Sub

        ''' <summary>
        ''' This is the write half of id 15. It stores any Object into AssetValue between the
        ''' refresh and the write-back.
        ''' </summary>
        Sub ValueType___Expr15Set(value As System.Object)
            Me.GetValueTypeValues()
            __Expr15Set(value)
            Me.SetValueTypeValues()
        End Sub


        Friend Function __Expr19GetTree() As System.Linq.Expressions.Expression
            ' get_Row is reflected on Context6, which declares it, and get_out_Config on Context1.
            ' The tree has no Trim call, so the key is built exactly as __Expr19Get builds it.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7)), GetType(InitAllSettings_Expressions_TypedDataContext1).GetMethod("get_out_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.Generic.Dictionary(Of System.String, System.Object)).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7)), GetType(InitAllSettings_Expressions_TypedDataContext6).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Name", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {})), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr19Get() As System.Object
            ' Tracing a Name cell of " Timeout ": id 19 uses the key " Timeout " with its spaces,
            ' while id 11 uses "Timeout". The two ids therefore address different dictionary
            ' entries for the same row text.
            Return out_Config(Row("Name").ToString())
        End Function


        Function ValueType___Expr19Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr19Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Sub __Expr19Set(value As System.Object)
            ' The key is the Name text exactly as ToString returns it. The dictionary's indexer
            ' rules apply: a new key is added and an existing key is overwritten.
            out_Config(Row("Name").ToString()) = value
        End Sub

        ''' <summary>
        ''' This is the write half of id 19. The Row that is current when the value is assigned
        ''' decides which dictionary entry receives it.
        ''' </summary>
        Sub ValueType___Expr19Set(value As System.Object)
            Me.GetValueTypeValues()
            __Expr19Set(value)
            Me.SetValueTypeValues()
        End Sub


        ''' <summary>
        ''' Six references are required, with AssetValue last and typed exactly as Object.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            If Not (locationReferences(offset + 5).Name = "AssetValue" AndAlso locationReferences(offset + 5).Type Is GetType(System.Object)) Then
                Return (False)
            End If

            ' Context6 checks Row at offset + 4 and Context5 checks dt_Assets at offset + 3, then
            ' Context1 checks the arguments. The full required tail is out_Config,
            ' in_ConfigSheets, in_ConfigFile, dt_Assets, Row, AssetValue.
            Return InitAllSettings_Expressions_TypedDataContext6.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only AssetValue scope, serving the Asset name (16), the folder (17) and the
    ''' stored value (18).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext7_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext6_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property AssetValue As System.Object
            Get
                Return Me.GetVariableValue(5 + locationsOffset)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            ' Row is reflected on Context6_ForReadOnly, which declares it. The tree then calls the
            ' string indexer with Asset and Object.ToString, the same path as __Expr16Get.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext6_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Asset", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr16Get() As System.String
            ' A DBNull Asset cell becomes "" through ToString. A missing "Asset" column makes the
            ' indexer throw.
            Return Me.Row("Asset").ToString()
        End Function


        Function ValueType___Expr16Get() As System.String
            Me.GetValueTypeValues()
            Return __Expr16Get()
        End Function


        Friend Function __Expr17GetTree() As System.Linq.Expressions.Expression
            ' This tree has the same shape as id 16's, with the folder column name as the indexer
            ' key.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext6_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("OrchestratorAssetFolder", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr17Get() As System.String
            ' The folder text is passed on exactly as ToString returns it: it is not trimmed, and
            ' DBNull becomes "".
            Return Me.Row("OrchestratorAssetFolder").ToString()
        End Function


        Function ValueType___Expr17Get() As System.String
            Me.GetValueTypeValues()
            Return __Expr17Get()
        End Function


        Friend Function __Expr18GetTree() As System.Linq.Expressions.Expression
            ' The tree reads AssetValue through the getter declared on this read-only class.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Object))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext7_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext7_ForReadOnly).GetMethod("get_AssetValue", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr18Get() As System.Object
            ' This returns whatever was last stored through id 15 in this location.
            Return Me.AssetValue
        End Function


        Function ValueType___Expr18Get() As System.Object
            Me.GetValueTypeValues()
            Return __Expr18Get()
        End Function


        ''' <summary>
        ''' Validate checks slot 5 for AssetValue only; Row, dt_Assets and the arguments are left to
        ''' the base classes.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            ' AssetValue must be declared exactly as Object. A reference declared as String with
            ' the same name fails the Is test.
            If Not (locationReferences(offset + 5).Name = "AssetValue" AndAlso locationReferences(offset + 5).Type Is GetType(System.Object)) Then
                Return (False)
            End If

            ' The chain goes on to Context6_ForReadOnly and below at this offset, checking Row,
            ' then dt_Assets, then the arguments.
            Return InitAllSettings_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class is a sibling of Context7 under the asset Row scope. It puts Exception at slot 5,
    ''' the same index that AssetValue uses in Context7, so the two must never be validated against
    ''' the same list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext8
        Inherits InitAllSettings_Expressions_TypedDataContext6

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		''' <summary>
		''' Slot 5 plus the offset. DirectCast accepts any subclass of Exception that is stored
		''' there.
		''' </summary>
		Protected Property Exception As System.Exception
            Get
                Return DirectCast(Me.GetVariableValue(5 + locationsOffset), System.Exception)
            End Get
            Set
                Me.SetVariableValue(5 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Six references are required, with Exception last and typed exactly as System.Exception.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            ' The reference check and the value cast differ. The reference must be declared as
            ' System.Exception, while the value stored in it may be any subclass.
            If Not (locationReferences(offset + 5).Name = "Exception" AndAlso locationReferences(offset + 5).Type Is GetType(System.Exception)) Then
                Return (False)
            End If

            ' Context6 and its bases then run, so the full required tail is out_Config,
            ' in_ConfigSheets, in_ConfigFile, dt_Assets, Row, Exception.
            Return InitAllSettings_Expressions_TypedDataContext6.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only form of the asset error scope, serving the Name check (20) and the
    ''' wrapping exception (21).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext8_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext6_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property Exception As System.Exception
            Get
                Return DirectCast(Me.GetVariableValue(5 + locationsOffset), System.Exception)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        Friend Function __Expr20GetTree() As System.Linq.Expressions.Expression
            ' This tree is the same as id 9's, except that Row is reflected on
            ' Context6_ForReadOnly, where Row sits at relative index 4.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Boolean))(System.Linq.Expressions.Expression.[Not](System.Linq.Expressions.Expression.Call(Nothing, GetType(System.String).GetMethod("IsNullOrWhiteSpace", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext8_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext6_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Name", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), GetType(System.String).GetMethod("Trim", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr20Get() As System.Boolean
            ' This is the same test as id 9, evaluated in the asset error scope, where Row is at
            ' slot 4.
            Return Not String.IsNullOrWhiteSpace(Row("Name").ToString().Trim)
        End Function


        Function ValueType___Expr20Get() As System.Boolean
            Me.GetValueTypeValues()
            Return __Expr20Get()
        End Function


        Friend Function __Expr21GetTree() As System.Linq.Expressions.Expression
            ' The four parts are joined with String.Concat over four strings, matching the nested
            ' + operators in __Expr21Get.
            Dim ___ExprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.[New](GetType(System.Exception).GetConstructor(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Call(Nothing, GetType(System.String).GetMethod("Concat", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String), GetType(System.String), GetType(System.String), GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Loading asset ", GetType(System.String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext8_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext6_ForReadOnly).GetMethod("get_Row", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Data.DataRow).GetMethod("get_Item", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, {GetType(System.String)}, Nothing), System.Linq.Expressions.Expression.Constant("Asset", GetType(System.String))), GetType(System.Object).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing), {}), System.Linq.Expressions.Expression.Constant(" failed: ", GetType(System.String)), System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(InitAllSettings_Expressions_TypedDataContext8_ForReadOnly)), GetType(InitAllSettings_Expressions_TypedDataContext8_ForReadOnly).GetMethod("get_Exception", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), GetType(System.Exception).GetMethod("get_Message", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(___ExprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Function __Expr21Get() As System.Exception
            ' Exception must already hold the caught exception, or reading Message throws
            ' NullReferenceException. Only the message text is carried into the new exception; the
            ' original is not attached as an inner exception. If the Asset cell is DBNull, the
            ' name part is empty, giving "Loading asset  failed: ...".
            Return New System.Exception(("Loading asset " + (Row("Asset").ToString() + (" failed: " + Exception.Message))))
        End Function


        ''' <summary>
        ''' The new exception object is returned as a value. This method builds it but does not
        ''' throw it.
        ''' </summary>
        Function ValueType___Expr21Get() As System.Exception
            Me.GetValueTypeValues()
            Return __Expr21Get()
        End Function


        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 6) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 6
            End If
            expectedLocationsCount = 6
            If Not (locationReferences(offset + 5).Name = "Exception" AndAlso locationReferences(offset + 5).Type Is GetType(System.Exception)) Then
                Return (False)
            End If

            ' Context7_ForReadOnly and this class share the same base chain. Only the name and
            ' type at offset + 5 decide which of the two accepts a list.
            Return InitAllSettings_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This class puts Exception at slot 3 directly on top of the arguments, with no table or row
    ''' in scope. No id creates it directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext9
        Inherits InitAllSettings_Expressions_TypedDataContext1

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        ''' <summary>
        ''' With a count of 4 from Context9.Validate and four references, the offset is 0 and
        ''' Exception is read at index 3.
        ''' </summary>
        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		 ''' <summary>
		 ''' Slot 3 plus the offset, the same index used by Sheet and dt_Assets in the other
		 ''' branches.
		 ''' </summary>
		 Protected Property Exception As System.Exception
            Get
                Return DirectCast(Me.GetVariableValue(3 + locationsOffset), System.Exception)
            End Get
            Set
                Me.SetVariableValue(3 + locationsOffset, Value)
            End Set
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Four references are required, with Exception last. Only lists whose tail is the three
        ''' arguments plus Exception pass.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If Not (locationReferences(offset + 3).Name = "Exception" AndAlso locationReferences(offset + 3).Type Is GetType(System.Exception)) Then
                Return (False)
            End If

            ' Context1 then checks the three arguments at offset to offset + 2. A list ending in
            ' dt_Assets or Sheet has already failed at the name check above.
            Return InitAllSettings_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function


    End Class

    ''' <summary>
    ''' This is the read-only form of the argument-level Exception scope.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <System.ComponentModel.Browsable(False), System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class InitAllSettings_Expressions_TypedDataContext9_ForReadOnly
        Inherits InitAllSettings_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer


        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset = True Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub


        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

		Protected ReadOnly Property Exception As System.Exception
            Get
                Return DirectCast(Me.GetVariableValue(3 + locationsOffset), System.Exception)
            End Get
        End Property


        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function


        Public Overrides Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub


        ''' <summary>
        ''' Validate checks only the Exception slot here and leaves the three arguments to the
        ''' Context1_ForReadOnly checks at the same offset.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso locationReferences.Count < 4) Then
                Return (False)
            End If
            If (validateLocationCount) Then
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If Not (locationReferences(offset + 3).Name = "Exception" AndAlso locationReferences(offset + 3).Type Is GetType(System.Exception)) Then
                Return (False)
            End If

            Return InitAllSettings_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function


    End Class
End Class
End Namespace
