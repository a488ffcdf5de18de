''' <summary>
''' Main names its files as Windows paths under c:\Selvilia, in mixed case. LocalPath turns such a
''' path into this machine's. On Windows it returns the path unchanged. Elsewhere a leading "c:"
''' becomes the user's home folder, backslashes become "/", and each part takes the name of an
''' existing entry that matches it regardless of case, as Windows would.
''' </summary>
Public Module LocalPaths

    Public Function LocalPath(path As String) As String
        If IO.Path.DirectorySeparatorChar = "\"c Then Return path
        If path.StartsWith("c:", StringComparison.OrdinalIgnoreCase) Then
            path = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\" & path.Substring(2)
        End If
        Dim parts = path.Replace("\"c, "/"c).Split("/"c)
        Dim result = parts(0)
        For Each part In parts.Skip(1)
            Dim folder = If(result = "", "/", result)
            If part <> "" AndAlso Not IO.File.Exists(folder & "/" & part) AndAlso Not IO.Directory.Exists(folder & "/" & part) AndAlso IO.Directory.Exists(folder) Then
                Dim match = IO.Directory.GetFileSystemEntries(folder).Select(Function(entry) IO.Path.GetFileName(entry)).
                    FirstOrDefault(Function(name) String.Equals(name, part, StringComparison.OrdinalIgnoreCase))
                If match IsNot Nothing Then part = match
            End If
            result = If(result.EndsWith("/"), result, result & "/") & part
        Next
        Return result
    End Function
End Module
