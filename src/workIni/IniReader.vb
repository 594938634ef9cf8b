Imports System.IO

Namespace workIni

    ''' <summary>
    ''' An INI file of [section] headers and key=value lines. The file is read at every call and
    ''' written at every change; a missing file reads as empty. Section and key names are compared
    ''' without regard to case.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly filePath As String

        Public Sub New(ByVal path As String)
            filePath = path
        End Sub

        ''' <summary>
        ''' The value is everything after the first "=" with its spacing kept: for the line "Name =
        ''' Bob", the key "name" matches because the key part is trimmed and case is ignored, and
        ''' the result is " Bob". The first matching header and the first matching key in that
        ''' section win over any later duplicates.
        ''' </summary>
        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines As List(Of String) = ReadLines()
            Dim keyLine As Integer = FindKey(lines, FindSection(lines, section), key)
            If keyLine < 0 Then Return defaultValue
            Return lines(keyLine).Substring(lines(keyLine).IndexOf("="c) + 1)
        End Function

        ''' <summary>
        ''' An empty default makes a missing key fail TryParse, so defaultValue is returned.
        ''' Integer.TryParse accepts surrounding spaces by default, so " 42" gives 42, while "4.2"
        ''' or a value beyond Integer's range gives defaultValue.
        ''' </summary>
        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            If Integer.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        ''' <summary>Writes one value; an empty section name only makes sure the file exists.</summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As List(Of String) = ReadLines()
            If section <> "" Then
                Dim sectionLine As Integer = FindSection(lines, section)
                Dim keyLine As Integer = FindKey(lines, sectionLine, key)
                If keyLine >= 0 Then
                    ' A replaced line is rebuilt as key=value with the caller's casing and no
                    ' spaces, so the original spacing and key case are lost.
                    lines(keyLine) = key & "=" & value
                ElseIf sectionLine >= 0 Then
                    ' The key is inserted just after the section's last non-empty line, so blank
                    ' lines before the next header stay after the new key.
                    lines.Insert(SectionEnd(lines, sectionLine), key & "=" & value)
                Else
                    ' A new section goes at the end of the file with no blank line before it.
                    lines.Add("[" & section & "]")
                    lines.Add(key & "=" & value)
                End If
            End If
            ' The whole file is rewritten on every call, even when nothing changed, so an empty
            ' section name creates the file if it is missing.
            File.WriteAllLines(filePath, lines)
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim lines As List(Of String) = ReadLines()
            Dim sectionLine As Integer = FindSection(lines, section)
            If sectionLine < 0 Then Return
            ' Only the first matching section is removed, from its header to its last non-empty
            ' line; blank lines after it remain.
            lines.RemoveRange(sectionLine, SectionEnd(lines, sectionLine) - sectionLine)
            File.WriteAllLines(filePath, lines)
        End Sub

        Public Function GetSectionNames() As List(Of String)
            Dim names As New List(Of String)
            For Each line As String In ReadLines()
                ' Names keep their case and inner spaces, and duplicates are listed twice; "[ A ]"
                ' gives " A ", which FindSection will not match against "A".
                If IsHeader(line) Then names.Add(HeaderName(line))
            Next
            Return names
        End Function

        Private Function ReadLines() As List(Of String)
            If Not File.Exists(filePath) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(filePath))
        End Function

        Private Shared Function IsHeader(ByVal line As String) As Boolean
            Dim trimmed As String = line.Trim()
            ' "[]" counts as a header with an empty name.
            Return trimmed.StartsWith("[") AndAlso trimmed.EndsWith("]")
        End Function

        Private Shared Function HeaderName(ByVal line As String) As String
            Dim trimmed As String = line.Trim()
            Return trimmed.Substring(1, trimmed.Length - 2)
        End Function

        Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
            For i As Integer = 0 To lines.Count - 1
                If IsHeader(lines(i)) AndAlso String.Equals(HeaderName(lines(i)), section, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The index just past the section's last non-empty line.</summary>
        Private Shared Function SectionEnd(ByVal lines As List(Of String), ByVal sectionLine As Integer) As Integer
            ' For the lines "[a]", "x=1", "", "[b]" and sectionLine 0, lastLine becomes 1 and the
            ' result is 2. A header with nothing under it gives sectionLine + 1.
            Dim lastLine As Integer = sectionLine
            For i As Integer = sectionLine + 1 To lines.Count - 1
                If IsHeader(lines(i)) Then Exit For
                If lines(i).Trim() <> "" Then lastLine = i
            Next
            Return lastLine + 1
        End Function

        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal sectionLine As Integer, ByVal key As String) As Integer
            If sectionLine < 0 Then Return -1
            For i As Integer = sectionLine + 1 To SectionEnd(lines, sectionLine) - 1
                Dim separator As Integer = lines(i).IndexOf("="c)
                ' A separator at index 0 (a line such as "=v") is skipped, as are lines with no
                ' "=". Any other line counts as a key, so ";k=1" is compared as the key ";k".
                If separator > 0 AndAlso String.Equals(lines(i).Substring(0, separator).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

End Namespace
