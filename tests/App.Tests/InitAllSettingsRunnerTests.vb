''' <summary>
''' Runs the start on a workbook and an assets file that each test makes, as a person would from
''' the command line.
''' </summary>
Public Class InitAllSettingsRunnerTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own temporary folder, which Dispose deletes with everything in
    ''' it.
    ''' </summary>
    Private ReadOnly folder As String = Directory.CreateTempSubdirectory().FullName

    Private Shared ReadOnly SettingColumns As String() = {"Name", "Value"}
    Private Shared ReadOnly AssetColumns As String() = {"Name", "Asset", "OrchestratorAssetFolder"}

    Private Function Workbook(settings As String()(), constants As String()(), assets As String()()) As String
        Dim file = Path.Combine(folder, "Config.xlsx")
        Using book As New XLWorkbook()
            AddSheet(book, "Settings", SettingColumns, settings)
            AddSheet(book, "Constants", SettingColumns, constants)
            AddSheet(book, "Assets", AssetColumns, assets)
            book.SaveAs(file)
        End Using
        Return file
    End Function

    Private Shared Sub AddSheet(book As XLWorkbook, name As String, columns As String(), rows As String()())
        Dim sheet = book.Worksheets.Add(name)
        ' A Nothing table leaves the sheet without even a header row, so ReadSheet returns an
        ' empty table for it.
        If rows Is Nothing Then Return
        ' The column names become row 1 and data row i becomes row i + 1. A Nothing cell is left
        ' unset, so it reads back as DBNull.
        For Each line In {columns}.Concat(rows).Select(Function(cells, index) (cells, index))
            For column = 0 To line.cells.Length - 1
                If line.cells(column) IsNot Nothing Then sheet.Cell(line.index + 1, column + 1).SetValue(line.cells(column))
            Next
        Next
    End Sub

    Private Function AssetsFile(ParamArray lines As String()) As String
        Dim file = Path.Combine(folder, "assets.txt")
        System.IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ''' <summary>
    ''' The console is redirected so Main's output and errors can be captured. Both streams are put
    ''' back in Finally, so a failing run does not leave later tests writing into these writers.
    ''' </summary>
    Private Shared Function Start(ParamArray args As String()) As (ExitCode As Integer, Output As String, Errors As String)
        Dim output As New StringWriter(), errors As New StringWriter()
        Dim consoleOutput = Console.Out, consoleErrors = Console.Error
        Console.SetOut(output)
        Console.SetError(errors)
        Try
            Return (InitAllSettingsRunner.Main(args), output.ToString(), errors.ToString())
        Finally
            Console.SetOut(consoleOutput)
            Console.SetError(consoleErrors)
        End Try
    End Function

    <Fact>
    Sub PrintsTheSettingsConstantsAndAssets()
        Dim config = Workbook(
            {New String() {" MailUser ", "robot@example.org"}, New String() {Nothing, "no name"}},
            {New String() {"MaxRetryNumber", "3"}},
            {New String() {"MailPassword", "Mail_Password", "Shared"}, New String() {"ApiKey", "Api_Key", Nothing}})
        ' The empty line is skipped by AssetServer. The line that starts with a tab has an empty
        ' folder, which matches the ApiKey row's blank folder cell because DBNull's ToString is
        ' empty.
        Dim assets = AssetsFile("Shared" & vbTab & "Mail_Password" & vbTab & "secret", "", vbTab & "Api_Key" & vbTab & "key-123")

        Dim result = Start(config, assets)

        Assert.Equal("", result.Errors)
        ' The output shows the trimmed MailUser key and no entry for the nameless setting. Entries
        ' come in the order they were read: settings, then constants, then assets.
        Assert.Equal(String.Join(Environment.NewLine, "Initializing settings...", "MailUser: robot@example.org", "MaxRetryNumber: 3", "MailPassword: secret", "ApiKey: key-123", ""), result.Output)
        Assert.Equal(0, result.ExitCode)
    End Sub

    <Fact>
    Sub AMissingAssetStopsTheRunUnlessItsRowHasNoName()
        ' The asset row named " " is blank after trimming, so its missing asset is ignored.
        ' MailPassword exists only in folder Other, so looking it up in Shared ends the run with
        ' exit code 1.
        Dim config = Workbook({}, Nothing,
            {New String() {" ", "Unnamed_Asset", "Shared"}, New String() {"MailPassword", "Mail_Password", "Shared"}})
        Dim assets = AssetsFile("Other" & vbTab & "Mail_Password" & vbTab & "secret")

        Dim result = Start(config, assets)

        Assert.Equal("Loading asset Mail_Password failed: Asset 'Mail_Password' was not found in folder 'Shared'." & Environment.NewLine, result.Errors)
        Assert.Equal(1, result.ExitCode)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(folder, True)
    End Sub

End Class
