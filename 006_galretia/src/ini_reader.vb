Imports System.IO
Imports System.Text

Namespace ini_reader

    ''' <summary>
    ''' Reads and writes an INI file: [section] lines followed by key=value lines. The file is read on
    ''' every call and rewritten on every Write, so several readers of one file always agree.
    ''' </summary>
    Public Class IniReader
        ''' <summary>
        ''' Set before each read or write; nothing is opened here, and an empty name or a missing
        ''' file simply reads as an empty file.
        ''' </summary>
        Public Property Filename As String

        Public Sub New(ByVal file As String)
            Filename = file
        End Sub

        ''' <summary>
        ''' The first matching key in the section wins; a missing file, section or key gives
        ''' defaultValue.
        ''' </summary>
        Public Function ReadString(ByVal section As String, ByVal key As String, Optional ByVal defaultValue As String = "") As String
            Dim lines As List(Of String) = ReadLines()
            Dim i As Integer = FindKey(lines, section, key)
            If i < 0 Then Return defaultValue
            ' The value is everything after the first "=", untrimmed, so the line "font = a=b"
            ' returns " a=b" with its leading space.
            Return lines(i).Substring(lines(i).IndexOf("="c) + 1)
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim v As Integer
            ' The text is trimmed before parsing, and anything that is not a whole integer, such
            ' as "12abc" or an empty value, gives defaultValue.
            If Integer.TryParse(ReadString(section, key, "").Trim, v) Then Return v
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            ' The comparison ignores case, so the "True" that Boolean.ToString writes reads back
            ' as True.
            Select Case ReadString(section, key, "").Trim.ToLowerInvariant
                Case "true", "1" : Return True
                Case "false", "0" : Return False
            End Select
            Return defaultValue
        End Function

        Public Function Write(ByVal section As String, ByVal key As String, ByVal value As String) As Boolean
            Try
                Dim lines As List(Of String) = ReadLines()
                Dim i As Integer = FindKey(lines, section, key)
                If i >= 0 Then
                    ' A replaced line is rebuilt as key=value, which drops its spacing and the
                    ' key's original letter case.
                    lines(i) = key & "=" & value
                Else
                    ' This header match is exact and case-sensitive, whereas FindKey ignores case,
                    ' so "[Main]" is not found for "main" and a new section is appended.
                    Dim s As Integer = lines.FindIndex(Function(l) l.Trim = "[" & section & "]")
                    If s < 0 Then
                        lines.Add("[" & section & "]")
                        lines.Add(key & "=" & value)
                    Else
                        ' Walks to the next header so that the key lands at the end of its
                        ' section; with lines [a], x=1, [b], writing y into a inserts at index 2,
                        ' and a last section gets the key appended at the end.
                        Dim e As Integer = s + 1
                        While e < lines.Count AndAlso Not lines(e).TrimStart.StartsWith("[")
                            e += 1
                        End While
                        lines.Insert(e, key & "=" & value)
                    End If
                End If
                ' The whole file is rewritten as UTF-8 from the kept lines, so comments and other
                ' sections survive.
                File.WriteAllLines(Filename, lines, Encoding.UTF8)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function Write(ByVal section As String, ByVal key As String, ByVal value As Integer) As Boolean
            Return Write(section, key, value.ToString)
        End Function

        Public Function Write(ByVal section As String, ByVal key As String, ByVal value As Boolean) As Boolean
            Return Write(section, key, value.ToString)
        End Function

        Private Function ReadLines() As List(Of String)
            If String.IsNullOrEmpty(Filename) OrElse Not File.Exists(Filename) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(Filename, Encoding.UTF8))
        End Function

        ''' <summary>The line index of key in section, or -1.</summary>
        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
            ' Lines before the first header belong to no section and never match; a section name
            ' that repeats is searched again each time its header appears.
            Dim inSection As Boolean = False
            For i As Integer = 0 To lines.Count - 1
                Dim l As String = lines(i).Trim
                If l.StartsWith("[") AndAlso l.EndsWith("]") Then
                    inSection = String.Equals(l.Substring(1, l.Length - 2), section, StringComparison.OrdinalIgnoreCase)
                ElseIf inSection AndAlso l.Contains("=") AndAlso String.Equals(l.Substring(0, l.IndexOf("="c)).Trim, key, StringComparison.OrdinalIgnoreCase) Then
                    Return i
                End If
            Next
            Return -1
        End Function
    End Class
End Namespace
