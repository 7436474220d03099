' Stand-in for the asset server, which is not rebuilt: it holds the assets of an assets file, one
' a line, with its folder, name and value separated by tabs; the folder may be empty. Blank lines
' are skipped.

Public Class AssetServer

    Private ReadOnly assets As New Dictionary(Of (Folder As String, Name As String), String)

    ''' <summary>
    ''' Without an assets file the server holds no asset.
    ''' </summary>
    Public Sub New(Optional assetsFile As String = Nothing)
        If assetsFile Is Nothing Then Return
        For Each line In File.ReadAllLines(assetsFile).Where(Function(text) text <> "")
            Dim fields = line.Split({ControlChars.Tab}, 3)
            assets((fields(0), fields(1))) = fields(2)
        Next
    End Sub

    Public Function GetAsset(name As String, folder As String) As Object
        Dim value As String = Nothing
        If Not assets.TryGetValue((folder, name), value) Then
            Throw New KeyNotFoundException($"Asset '{name}' was not found in folder '{folder}'.")
        End If
        Return value
    End Function

End Class
