''' <summary>
''' Calls the compiled expressions as the workflow runtime does: an id is always found with
''' CanExecuteExpression before it is invoked, since the data contexts read the expected count
''' that Validate stores.
''' </summary>
Public Class InitAllSettingsExpressionsTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own expression root over an
    ''' empty activity.
    ''' </summary>
    Private ReadOnly Root As New InitAllSettings_Expressions(New System.Activities.Activity())

    Private Shared ReadOnly WorkflowScope As IList(Of LocationReference) = Scope()
    ''' <summary>
    ''' These scopes mirror the runner's nested scopes. AssetLoadScope has AssetValue but no
    ''' Exception, and AssetFailureScope has Exception but no AssetValue, because the two are
    ''' sibling scopes under the row scope.
    ''' </summary>
    Private Shared ReadOnly SheetScope As IList(Of LocationReference) = Scope(Variable("Sheet", GetType(String)), Variable("dt_SettingsAndConstants", GetType(DataTable)))
    Private Shared ReadOnly SettingRowScope As IList(Of LocationReference) = Scope(Variable("Sheet", GetType(String)), Variable("dt_SettingsAndConstants", GetType(DataTable)), Variable("Row", GetType(DataRow)))
    Private Shared ReadOnly AssetsScope As IList(Of LocationReference) = Scope(Variable("dt_Assets", GetType(DataTable)))
    Private Shared ReadOnly AssetLoadScope As IList(Of LocationReference) = Scope(Variable("dt_Assets", GetType(DataTable)), Variable("Row", GetType(DataRow)), Variable("AssetValue", GetType(Object)))
    Private Shared ReadOnly AssetFailureScope As IList(Of LocationReference) = Scope(Variable("dt_Assets", GetType(DataTable)), Variable("Row", GetType(DataRow)), Variable("Exception", GetType(Exception)))

    ''' <summary>
    ''' Expression texts are looked up as written. "row" and "Row" appear in different texts that
    ''' have different ids, so these constants must match the runner's texts exactly.
    ''' </summary>
    Private Const FailureText As String = "new Exception(""Loading asset "" + Row(""Asset"").ToString + "" failed: "" + Exception.Message)"
    Private Const SettingText As String = "out_Config(Row(""Name"").ToString.Trim)"

    Private Shared Function Variable(name As String, type As Type) As LocationReference
        Return New LocationReference(name, type)
    End Function

    ''' <summary>
    ''' The workflow's arguments, in the order the Validate methods check them, then a scope's own
    ''' variables.
    ''' </summary>
    Private Shared Function Scope(ParamArray variables As LocationReference()) As IList(Of LocationReference)
        ' The arguments come in the same order the runner declares them, so positions 0 to 2
        ' always hold out_Config, in_ConfigSheets and in_ConfigFile.
        Dim arguments = {Variable("out_Config", GetType(Dictionary(Of String, Object))), Variable("in_ConfigSheets", GetType(String())), Variable("in_ConfigFile", GetType(String))}
        Return arguments.Concat(variables).ToList()
    End Function

    Private Shared Function Locations(config As Dictionary(Of String, Object), ParamArray variables As Object()) As IList(Of Location)
        ' Values are bound by position. out_Config gets the given dictionary, the other two
        ' arguments get Nothing, and the scope's own variables follow in order. These locations
        ' are passed straight to the InvokeExpression overload that takes locations, with no
        ' activity context.
        Return New Object() {config, Nothing, Nothing}.Concat(variables).Select(Function(value) CType(New Location(Of Object) With {.Value = value}, Location)).ToList()
    End Function

    Private Function Find(type As Type, text As String, isReference As Boolean, references As IList(Of LocationReference)) As Integer
        Dim expressionId As Integer
        ' The expression text is the assertion message, so a failing lookup names the text it
        ' could not find.
        Assert.True(Root.CanExecuteExpression(type, text, isReference, references, expressionId), text)
        Return expressionId
    End Function

    <Fact>
    Sub EachExpressionTextIsFoundInItsScope()
        ' Ids run from 0 to 21 in the order the runner first uses each text. The same text gets a
        ' different id by scope, type or reference flag. For example, in_ConfigFile is 7 in
        ' SheetScope and 13 in AssetsScope, and Dt_SettingsAndConstants is 5 as a reference and 8
        ' as a value.
        Dim expected = {
            (0, GetType(String()), "{""Settings"",""Constants""}", False, WorkflowScope),
            (1, GetType(Object), """Initializing settings...""", False, WorkflowScope),
            (2, GetType(Dictionary(Of String, Object)), "New Dictionary(of String, Object)", False, WorkflowScope),
            (3, GetType(Dictionary(Of String, Object)), "out_Config", True, WorkflowScope),
            (4, GetType(IEnumerable), "in_ConfigSheets", False, WorkflowScope),
            (5, GetType(DataTable), "Dt_SettingsAndConstants", True, SheetScope),
            (6, GetType(String), "Sheet", False, SheetScope),
            (7, GetType(String), "in_ConfigFile", False, SheetScope),
            (8, GetType(DataTable), "Dt_SettingsAndConstants", False, SheetScope),
            (9, GetType(Boolean), "Not String.IsNullOrWhiteSpace(row(""Name"").ToString.Trim)", False, SettingRowScope),
            (10, GetType(Object), "Row(""Value"")", False, SettingRowScope),
            (11, GetType(Object), SettingText, True, SettingRowScope),
            (12, GetType(DataTable), "dt_Assets", True, AssetsScope),
            (13, GetType(String), "in_ConfigFile", False, AssetsScope),
            (14, GetType(DataTable), "dt_Assets", False, AssetsScope),
            (15, GetType(Object), "AssetValue", True, AssetLoadScope),
            (16, GetType(String), "row(""Asset"").ToString", False, AssetLoadScope),
            (17, GetType(String), "row(""OrchestratorAssetFolder"").ToString", False, AssetLoadScope),
            (18, GetType(Object), "AssetValue", False, AssetLoadScope),
            (19, GetType(Object), "out_Config(row(""Name"").ToString)", True, AssetLoadScope),
            (20, GetType(Boolean), "Not String.IsNullOrWhiteSpace(Row(""Name"").ToString.Trim)", False, AssetFailureScope),
            (21, GetType(Exception), FailureText, False, AssetFailureScope)}
        For Each entry In expected
            Assert.Equal(entry.Item1, Find(entry.Item2, entry.Item3, entry.Item4, entry.Item5))
        Next

        ' Starting from 7 shows that a failed lookup overwrites the ByRef id with -1. With only
        ' the workflow arguments in scope, in_ConfigFile is not found.
        Dim expressionId = 7
        Assert.False(Root.CanExecuteExpression(GetType(String), "in_ConfigFile", False, WorkflowScope, expressionId))
        Assert.Equal(-1, expressionId)
    End Sub

    <Fact>
    Sub ResolvedLocationsBuildTheFailureAndStoreUnderTheTrimmedName()
        Dim table As New DataTable()
        table.Columns.Add("Name")
        table.Columns.Add("Asset")
        ' The name is padded with spaces so the test can check the trimming in the setting's key.
        Dim row = table.Rows.Add(" MailUser ", "Mail_User")
        Dim config As New Dictionary(Of String, Object)

        Dim failureId = Find(GetType(Exception), FailureText, False, AssetFailureScope)
        ' The locations after the config map to dt_Assets, Row and Exception. The message is built
        ' as "Loading asset " + "Mail_User" + " failed: " + "not found".
        Dim failure = DirectCast(Root.InvokeExpression(failureId, Locations(config, table, row, New Exception("not found"))), Exception)
        Assert.Equal("Loading asset Mail_User failed: not found", failure.Message)

        Dim settingId = Find(GetType(Object), SettingText, True, SettingRowScope)
        ' The reference expression returns a location, and writing its Value stores the value in
        ' config under the trimmed name.
        DirectCast(Root.InvokeExpression(settingId, Locations(config, "Settings", table, row)), Location).Value = "mail@example.org"
        Assert.Equal("mail@example.org", CStr(config("MailUser")))
    End Sub

    <Fact>
    Sub ExpressionTreesMatchTheCompiledExpressions()
        ' Exactly 22 expressions have trees. Every id is asked for with WorkflowScope, even ids
        ' whose variables belong to deeper scopes, and id 22 gives Nothing.
        For expressionId = 0 To 21
            Assert.NotNull(Root.GetExpressionTreeForExpression(expressionId, WorkflowScope))
        Next
        Assert.Null(Root.GetExpressionTreeForExpression(22, WorkflowScope))

        ' Each workflow argument gets its own empty location, enough for the context that
        ' InvokeExpression needs.
        Dim context As New System.Activities.ActivityContext(WorkflowScope.ToDictionary(Function(reference) reference, Function(reference) CType(New Location(Of Object), Location)))
        Dim expected = {
            (GetType(String()), "{""Settings"",""Constants""}"),
            (GetType(Object), """Initializing settings..."""),
            (GetType(Dictionary(Of String, Object)), "New Dictionary(of String, Object)")}
        ' Only the three constant expressions are compared. They read no variables, so their
        ' compiled trees take no arguments and DynamicInvoke() can run them.
        For Each entry In expected
            Dim expressionId = Find(entry.Item1, entry.Item2, False, WorkflowScope)
            Dim tree = DirectCast(Root.GetExpressionTreeForExpression(expressionId, WorkflowScope), LambdaExpression)
            Assert.Equal(Root.InvokeExpression(expressionId, WorkflowScope, context), tree.Compile().DynamicInvoke())
        Next
    End Sub

End Class
