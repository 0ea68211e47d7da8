' Stand-in for GetPrivateProfileString and WritePrivateProfileString, the INI file functions of
' the Windows kernel32 library, which Mono cannot load. Form1 keeps its settings in conf.ini
' through them. They read and write the file for real: [SECTION] headers and KEY=VALUE lines.
Module Kernel32

    ''' <summary>
    ''' Puts the key's value from its section into lpReturnedString, or lpDefault when the file,
    ''' section or key is missing, cut to nSize - 1 characters. Returns the length put there.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = ReadLines(lpFileName)
        Dim sectionEnd As Integer
        Dim i As Integer = FindKey(lines, lpAppName, lpKeyName, sectionEnd)
        Dim value As String = lpDefault
        If i >= 0 Then value = lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
        If value.Length > nSize - 1 Then value = value.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString.Length = 0
        lpReturnedString.Append(value)
        Return value.Length
    End Function

    ''' <summary>
    ''' Replaces the key's line in its section, or adds the key at the end of the section, adding
    ''' the section at the end of the file when it is missing. The file is created when absent.
    ''' Returns 1 on success.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = ReadLines(lpFileName)
        Dim sectionEnd As Integer
        Dim i As Integer = FindKey(lines, lpAppName, lpKeyName, sectionEnd)
        Dim entry As String = lpKeyName & "=" & lpString
        If i >= 0 Then
            lines(i) = entry
        ElseIf sectionEnd >= 0 Then
            lines.Insert(sectionEnd, entry)
        Else
            lines.Add("[" & lpAppName & "]")
            lines.Add(entry)
        End If
        System.IO.File.WriteAllLines(lpFileName, lines)
        Return 1
    End Function

    Private Function ReadLines(ByVal fileName As String) As List(Of String)
        If Not System.IO.File.Exists(fileName) Then Return New List(Of String)
        Return New List(Of String)(System.IO.File.ReadAllLines(fileName))
    End Function

    ''' <summary>
    ''' Returns the index of the key's line in the section, or -1. sectionEnd is set just past the
    ''' section's last entry, or to -1 when there is no such section. Names match in any case.
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
        Dim inSection As Boolean = False
        sectionEnd = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") And line.EndsWith("]") Then
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection And line <> "" Then
                sectionEnd = i + 1
                Dim eq As Integer = line.IndexOf("="c)
                If eq >= 0 AndAlso String.Equals(line.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

End Module
