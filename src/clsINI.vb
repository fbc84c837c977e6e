Imports System.IO

' Settings and .z204 files: "key=value" lines under "[section]" headers.
Public Module clsINI

    ' Gives the value of key in section, or def where the file, the section or the key is missing.
    Public Function INI_LEGGI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal def As String) As String
        If Not IO.File.Exists(file) Then Return def
        Dim lines() As String = IO.File.ReadAllLines(file)
        Dim i As Integer = FindKey(lines, FindSection(lines, section), key)
        If i < 0 Then Return def
        Return lines(i).Substring(lines(i).IndexOf("=") + 1).Trim()
    End Function

    ' Adds or replaces key in section, creating the file and its folder where missing.
    Public Sub INI_SCRIVI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim dir As String = Path.GetDirectoryName(Path.GetFullPath(file))
        If Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
        Dim lines As New List(Of String)
        If IO.File.Exists(file) Then lines.AddRange(IO.File.ReadAllLines(file))
        Dim s As Integer = FindSection(lines, section)
        Dim i As Integer = FindKey(lines, s, key)
        If i >= 0 Then
            lines(i) = key & "=" & value
        ElseIf s < 0 Then
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        Else
            ' after the section's last line that is not blank
            Dim e As Integer = s
            For k As Integer = s + 1 To lines.Count - 1
                If IsSection(lines(k)) Then Exit For
                If lines(k).Trim() <> "" Then e = k
            Next
            lines.Insert(e + 1, key & "=" & value)
        End If
        IO.File.WriteAllLines(file, lines.ToArray())
    End Sub

    Private Function IsSection(ByVal line As String) As Boolean
        Return line.Trim().StartsWith("[") AndAlso line.Trim().EndsWith("]")
    End Function

    Private Function FindSection(ByVal lines As IList(Of String), ByVal section As String) As Integer
        For k As Integer = 0 To lines.Count - 1
            If String.Equals(lines(k).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return k
        Next
        Return -1
    End Function

    ' The line of key inside the section that starts at line s, or -1.
    Private Function FindKey(ByVal lines As IList(Of String), ByVal s As Integer, ByVal key As String) As Integer
        If s < 0 Then Return -1
        For k As Integer = s + 1 To lines.Count - 1
            If IsSection(lines(k)) Then Exit For
            Dim p As Integer = lines(k).IndexOf("=")
            If p > 0 AndAlso String.Equals(lines(k).Substring(0, p).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return k
        Next
        Return -1
    End Function

End Module
