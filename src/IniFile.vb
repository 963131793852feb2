''' <summary>
''' Reads and writes a Windows-style ini file ([section], key=value lines). Sections and keys match
''' without regard to case; a write creates the file, section or key, or replaces the value in place.
''' </summary>
Public Class IniFile
    Private ReadOnly path As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Private Function ReadLines() As List(Of String)
        If Not IO.File.Exists(path) Then Return New List(Of String)
        Return New List(Of String)(IO.File.ReadAllLines(path))
    End Function

    ''' <summary>
    ''' The line of key in section, or -1; after is the line that follows the section's last entry,
    ''' or -1 when the file has no such section.
    ''' </summary>
    Private Function Find(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef after As Integer) As Integer
        Dim inSection As Boolean = False
        after = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then after = i + 1
            ElseIf inSection AndAlso line <> "" Then
                after = i + 1
                Dim eq As Integer = line.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(line.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
        Dim after As Integer
        Dim lines As List(Of String) = ReadLines()
        Dim i As Integer = Find(lines, section, key, after)
        If i < 0 Then Return [default]
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim after As Integer
        Dim lines As List(Of String) = ReadLines()
        Dim i As Integer = Find(lines, section, key, after)
        If i >= 0 Then
            lines(i) = key & "=" & value
        ElseIf after >= 0 Then
            lines.Insert(after, key & "=" & value)
        Else
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        IO.File.WriteAllLines(path, lines)
    End Sub
End Class
