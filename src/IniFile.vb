''' <summary>
''' A plain INI file of [Section] and Key=Value lines, read and written with managed file I/O.
''' Section and key names match regardless of case.
''' </summary>
Public Class IniFile

    Private ReadOnly path As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim lines As List(Of String) = ReadLines()
        Dim insertAt As Integer
        Dim i As Integer = FindKey(lines, section, key, insertAt)
        If i < 0 Then Return defaultValue
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As List(Of String) = ReadLines()
        Dim insertAt As Integer
        Dim i As Integer = FindKey(lines, section, key, insertAt)
        If i >= 0 Then
            ' Keep the key as it is spelt in the file; only the value changes.
            lines(i) = lines(i).Substring(0, lines(i).IndexOf("="c) + 1) & value
        Else
            If insertAt < 0 Then
                lines.Add("[" & section & "]")
                insertAt = lines.Count
            End If
            lines.Insert(insertAt, key & "=" & value)
        End If
        IO.File.WriteAllLines(path, lines)
    End Sub

    Private Function ReadLines() As List(Of String)
        If Not IO.File.Exists(path) Then Return New List(Of String)
        Return New List(Of String)(IO.File.ReadAllLines(path))
    End Function

    ''' <summary>
    ''' Returns the line of the key, or -1. insertAt is where a new key of the section goes,
    ''' after its last entry, or -1 when the section is missing.
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef insertAt As Integer) As Integer
        Dim inSection As Boolean = False
        insertAt = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then insertAt = i + 1
            ElseIf inSection AndAlso line.Contains("=") Then
                If String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
                insertAt = i + 1
            End If
        Next
        Return -1
    End Function

End Class
