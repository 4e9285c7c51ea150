Imports System.IO
Imports System.Text

Namespace workIni

    ''' <summary>
    ''' Reads and writes one INI text file ([section] lines followed by key=value lines). Section
    ''' and key names are compared without regard to case. The file is read again on every call
    ''' and written back whole on every change, so it always holds what was last written.
    ''' </summary>
    Public Class IniReader

        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines As List(Of String) = ReadLines()
            Dim i As Integer = FindKey(lines, section, key)
            If i < 0 Then Return defaultValue
            Return lines(i).Substring(lines(i).IndexOf("="c) + 1)
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            If Integer.TryParse(ReadString(section, key, Nothing), value) Then Return value
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Dim value As Boolean
            If Boolean.TryParse(ReadString(section, key, Nothing), value) Then Return value
            Return defaultValue
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As List(Of String) = ReadLines()
            Dim i As Integer = FindKey(lines, section, key)
            If i >= 0 Then
                lines(i) = key & "=" & value
            Else
                Dim s As Integer = FindSection(lines, section)
                If s < 0 Then
                    lines.Add("[" & section & "]")
                    lines.Add(key & "=" & value)
                Else
                    lines.Insert(SectionEnd(lines, s), key & "=" & value)
                End If
            End If
            File.WriteAllLines(path, lines, Encoding.UTF8)
        End Sub

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Integer)
            Write(section, key, value.ToString())
        End Sub

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Boolean)
            Write(section, key, value.ToString())
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim lines As List(Of String) = ReadLines()
            Dim s As Integer = FindSection(lines, section)
            If s < 0 Then Exit Sub
            lines.RemoveRange(s, SectionEnd(lines, s) - s)
            File.WriteAllLines(path, lines, Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' The section names in file order; one empty name when the file holds no section.
        ''' </summary>
        Public Function GetSectionNames() As String()
            Dim names As New List(Of String)
            For Each line As String In ReadLines()
                If IsSection(line) Then names.Add(line.Trim().Trim("["c, "]"c))
            Next
            If names.Count = 0 Then names.Add("")
            Return names.ToArray()
        End Function

        Private Function ReadLines() As List(Of String)
            If Not File.Exists(path) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(path, Encoding.UTF8))
        End Function

        Private Shared Function IsSection(ByVal line As String) As Boolean
            Dim t As String = line.Trim()
            Return t.StartsWith("[") AndAlso t.EndsWith("]")
        End Function

        Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
            For i As Integer = 0 To lines.Count - 1
                If IsSection(lines(i)) AndAlso String.Equals(lines(i).Trim().Trim("["c, "]"c), section, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The index of the next section's line after section line s, or the line count.</summary>
        Private Shared Function SectionEnd(ByVal lines As List(Of String), ByVal s As Integer) As Integer
            For i As Integer = s + 1 To lines.Count - 1
                If IsSection(lines(i)) Then Return i
            Next
            Return lines.Count
        End Function

        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
            Dim s As Integer = FindSection(lines, section)
            If s < 0 Then Return -1
            For i As Integer = s + 1 To SectionEnd(lines, s) - 1
                Dim eq As Integer = lines(i).IndexOf("="c)
                If eq > 0 AndAlso String.Equals(lines(i).Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

    End Class

End Namespace
