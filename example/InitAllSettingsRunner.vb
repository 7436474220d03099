''' <summary>
''' Runs the InitAllSettings workflow through its compiled expressions, doing the workflow
''' runtime's part: InitAllSettingsRunner &lt;config workbook&gt; [&lt;assets file&gt;] prints out_Config.
''' </summary>
Public Module InitAllSettingsRunner

    ''' <summary>
    ''' Argument 0 is the workbook path and argument 1 an optional assets file. Any exception,
    ''' including one from a missing first argument, becomes its message on standard error and exit
    ''' code 1. Otherwise each entry of the returned configuration is printed as "key: value".
    ''' </summary>
    Public Function Main(args As String()) As Integer
        Try
            Dim assets = If(args.Length > 1, New AssetServer(args(1)), New AssetServer())
            For Each entry In Run(args(0), assets)
                Console.WriteLine($"{entry.Key}: {entry.Value}")
            Next
            Return 0
        Catch failure As Exception
            Console.Error.WriteLine(failure.Message)
            Return 1
        End Try
    End Function

    Public Function Run(configFile As String, assets As AssetServer) As Dictionary(Of String, Object)
        ' The three workflow arguments are declared in the order out_Config, in_ConfigSheets,
        ' in_ConfigFile. That is the order of references the compiled expressions check, so
        ' reordering these lines makes every lookup in Find fail.
        Dim workflow As New WorkflowScope(New InitAllSettings_Expressions(New System.Activities.Activity()))
        ' This keeps the out_Config location so that the dictionary assigned through the reference
        ' expression below can be returned at the end.
        Dim config = workflow.DeclareVariable(Of Dictionary(Of String, Object))("out_Config")
        Dim configSheets = workflow.DeclareVariable(Of String())("in_ConfigSheets")
        workflow.DeclareVariable(Of String)("in_ConfigFile").Value = configFile
        ' The sheets are read in this order, Settings before Constants, so their rows reach the
        ' dictionary in that order.
        configSheets.Value = workflow.Evaluate(Of String())("{""Settings"",""Constants""}")

        Console.WriteLine(workflow.Evaluate(Of Object)("""Initializing settings..."""))
        workflow.Assign("out_Config", workflow.Evaluate(Of Dictionary(Of String, Object))("New Dictionary(of String, Object)"))

        For Each sheet In workflow.Evaluate(Of IEnumerable)("in_ConfigSheets")
            ' Each sheet, and below each row, gets a fresh nested scope. The reference list then
            ' holds exactly the variables the compiled expression expects at that point, for
            ' example the three arguments, Sheet, dt_SettingsAndConstants and Row.
            Dim sheetScope = workflow.Nested()
            sheetScope.DeclareVariable(Of String)("Sheet").Value = sheet
            sheetScope.DeclareVariable(Of DataTable)("dt_SettingsAndConstants")
            sheetScope.Assign("Dt_SettingsAndConstants", ReadSheet(sheetScope.Evaluate(Of String)("in_ConfigFile"), sheetScope.Evaluate(Of String)("Sheet")))
            For Each row As DataRow In sheetScope.Evaluate(Of DataTable)("Dt_SettingsAndConstants").Rows
                Dim rowScope = sheetScope.Nested()
                rowScope.DeclareVariable(Of DataRow)("Row").Value = row
                ' An empty Name cell reads as DBNull, whose ToString is empty. That row is
                ' skipped, as is a name of only spaces.
                If rowScope.Evaluate(Of Boolean)("Not String.IsNullOrWhiteSpace(row(""Name"").ToString.Trim)") Then
                    ' The key is trimmed, so " MailUser " is stored as "MailUser".
                    rowScope.Assign("out_Config(Row(""Name"").ToString.Trim)", rowScope.Evaluate(Of Object)("Row(""Value"")"))
                End If
            Next
        Next

        ' This scope is nested from the workflow scope rather than a sheet scope, so the sheet
        ' loop's variables are not among its references.
        Dim assetsScope = workflow.Nested()
        assetsScope.DeclareVariable(Of DataTable)("dt_Assets")
        assetsScope.Assign("dt_Assets", ReadSheet(assetsScope.Evaluate(Of String)("in_ConfigFile"), "Assets"))
        For Each row As DataRow In assetsScope.Evaluate(Of DataTable)("dt_Assets").Rows
            Dim rowScope = assetsScope.Nested()
            rowScope.DeclareVariable(Of DataRow)("Row").Value = row
            Try
                ' The load scope and the failure scope are separate children of rowScope.
                ' AssetValue is declared only while loading, and Exception only while handling the
                ' failure.
                Dim loadScope = rowScope.Nested()
                loadScope.DeclareVariable(Of Object)("AssetValue")
                loadScope.Assign(Of Object)("AssetValue", assets.GetAsset(loadScope.Evaluate(Of String)("row(""Asset"").ToString"), loadScope.Evaluate(Of String)("row(""OrchestratorAssetFolder"").ToString")))
                ' Here the key is the Name cell as written, not trimmed.
                loadScope.Assign("out_Config(row(""Name"").ToString)", loadScope.Evaluate(Of Object)("AssetValue"))
            Catch failure As Exception
                Dim failureScope = rowScope.Nested()
                failureScope.DeclareVariable(Of Exception)("Exception").Value = failure
                ' When the row's name is blank after trimming, the failure is dropped and the loop
                ' moves to the next row. Otherwise the new exception stops Run and Main prints its
                ' message.
                If failureScope.Evaluate(Of Boolean)("Not String.IsNullOrWhiteSpace(Row(""Name"").ToString.Trim)") Then
                    Throw failureScope.Evaluate(Of Exception)("new Exception(""Loading asset "" + Row(""Asset"").ToString + "" failed: "" + Exception.Message)")
                End If
            End Try
        Next

        Return config.Value
    End Function

    ''' <summary>
    ''' Reads a sheet of the workbook into a table whose columns are named by the sheet's first row.
    ''' An empty cell gives DBNull, and an empty sheet a table with no columns.
    ''' </summary>
    Function ReadSheet(workbookFile As String, sheetName As String) As DataTable
        Dim table As New DataTable(sheetName)
        Using workbook As New XLWorkbook(workbookFile)
            Dim used = workbook.Worksheet(sheetName).RangeUsed()
            ' A sheet with no used cells, not even a header, gives an empty table, and the loops
            ' over its rows do nothing.
            If used Is Nothing Then Return table
            Dim rows = used.Rows()
            Dim header = rows.First()
            For column = 1 To header.CellCount()
                table.Columns.Add(header.Cell(column).GetString())
            Next
            For Each row In rows.Skip(1)
                ' Cells are read by position up to the header's width. An empty cell gives DBNull
                ' and any other cell its formatted text, so every value in the table is a string
                ' or DBNull.
                table.Rows.Add(Enumerable.Range(1, table.Columns.Count).Select(Function(column) If(row.Cell(column).IsEmpty(), DBNull.Value, CObj(row.Cell(column).GetFormattedString()))).ToArray())
            Next
        End Using
        Return table
    End Function

End Module
