Imports System.IO

Namespace CockpitX
''' <summary>
''' An INI file of [Section] headers and Key=Value lines, read afresh on every call. A missing
''' file, section or key gives the caller's default; names are matched without regard to case.
''' </summary>
Public Class IniFile
    Private path As String

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    ''' <summary>
    ''' Replaces the key's value in its section, adding the key, the section or the file as needed.
    ''' </summary>
    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)
        If File.Exists(path) Then lines.AddRange(File.ReadAllLines(path))
        Dim i As Integer = FindSection(lines, section)
        If i < 0 Then
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        Else
            i += 1
            Do While i < lines.Count AndAlso Not lines(i).TrimStart().StartsWith("[") AndAlso Not IsKey(lines(i), key)
                i += 1
            Loop
            If i < lines.Count AndAlso IsKey(lines(i), key) Then
                lines(i) = key & "=" & value
            Else
                lines.Insert(i, key & "=" & value)
            End If
        End If
        File.WriteAllLines(path, lines)
    End Sub

    ''' <summary>
    ''' "1" reads as True and "0" as False, as WriteString stores them.
    ''' </summary>
    Public Function GetBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
        Select Case ReadValue(section, key)
            Case "1" : Return True
            Case "0" : Return False
            Case Else : Return defaultValue
        End Select
    End Function

    Public Function GetInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
        Dim result As Integer
        If Integer.TryParse(ReadValue(section, key), result) Then Return result
        Return defaultValue
    End Function

    ''' <summary>
    ''' The key's value, or "" when the file, the section or the key is missing.
    ''' </summary>
    Private Function ReadValue(ByVal section As String, ByVal key As String) As String
        If Not File.Exists(path) Then Return ""
        Dim lines As New List(Of String)(File.ReadAllLines(path))
        Dim i As Integer = FindSection(lines, section)
        If i < 0 Then Return ""
        For i = i + 1 To lines.Count - 1
            If lines(i).TrimStart().StartsWith("[") Then Exit For
            If IsKey(lines(i), key) Then Return lines(i).Substring(lines(i).IndexOf("=") + 1).Trim()
        Next
        Return ""
    End Function

    Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
        Return lines.FindIndex(Function(line) String.Equals(line.Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase))
    End Function

    Private Shared Function IsKey(ByVal line As String, ByVal key As String) As Boolean
        Dim equalsAt As Integer = line.IndexOf("=")
        Return equalsAt > 0 AndAlso String.Equals(line.Substring(0, equalsAt).Trim(), key, StringComparison.OrdinalIgnoreCase)
    End Function
End Class
End Namespace
