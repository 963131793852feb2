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
    ''' Index of the key's line in the section, or -(line after the section's last line) - 1 when the
    ''' section holds no such key, or Integer.MinValue when there is no such section.
    ''' </summary>
    Private Function Find(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim inSection As Boolean = False
        Dim sectionEnd As Integer = Integer.MinValue
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = -(i + 1) - 1
            ElseIf inSection Then
                Dim eq As Integer = line.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(line.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
                If line <> "" Then sectionEnd = -(i + 1) - 1
            End If
        Next
        Return sectionEnd
    End Function

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal [default] As String) As String
        Dim lines As List(Of String) = ReadLines()
        Dim i As Integer = Find(lines, section, key)
        If i < 0 Then Return [default]
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As List(Of String) = ReadLines()
        Dim i As Integer = Find(lines, section, key)
        If i >= 0 Then
            lines(i) = key & "=" & value
        ElseIf i = Integer.MinValue Then
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        Else
            lines.Insert(-i - 1, key & "=" & value)
        End If
        IO.File.WriteAllLines(path, lines)
    End Sub
End Class
