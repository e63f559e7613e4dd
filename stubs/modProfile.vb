' Stand-in for the Windows profile functions of KERNEL32.DLL, which Mono cannot call: the same
' names and parameters as the Declares they replace, reading and writing the ini file itself in
' Encoding.Default. Section and key names match case-insensitively, as on Windows.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

Module modProfile

    ''' <summary>
    ''' The index of the key's line in [section], or -1. sectionEnd is the index after the
    ''' section's last non-blank line, or -1 when the section is missing.
    ''' </summary>
    Private Function findKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
        Dim inSection As Boolean = False
        sectionEnd = -1
        For i As Integer = 0 To lines.Count - 1
            Dim line As String = lines(i).Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                If inSection Then Return -1
                inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                If inSection Then sectionEnd = i + 1
            ElseIf inSection AndAlso line <> "" Then
                sectionEnd = i + 1
                Dim equal As Integer = line.IndexOf("="c)
                If equal > 0 AndAlso String.Equals(line.Substring(0, equal).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    Private Function readLines(ByVal fileName As String) As List(Of String)
        If Not File.Exists(fileName) Then Return New List(Of String)
        Return New List(Of String)(File.ReadAllLines(fileName, Encoding.Default))
    End Function

    ''' <summary>
    ''' The value of key in [section], or Nothing when the file, section or key is missing.
    ''' </summary>
    Private Function readValue(ByVal section As String, ByVal key As String, ByVal fileName As String) As String
        Dim lines As List(Of String) = readLines(fileName)
        Dim index As Integer = findKey(lines, section, key, 0)
        If index < 0 Then Return Nothing
        Return lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
    End Function

    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim value As String = readValue(lpAppName, lpKeyName, lpFileName)
        If value Is Nothing Then value = If(lpDefault, "")
        If value.Length > nSize - 1 Then value = value.Substring(0, Math.Max(nSize - 1, 0))
        lpReturnedString.Clear().Append(value)
        Return value.Length
    End Function

    ''' <summary>
    ''' The integer at the start of the value, sign included; 0 when it starts with no number.
    ''' </summary>
    Public Function GetPrivateProfileInt(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal nDefault As Integer, ByVal lpFileName As String) As Integer
        Dim value As String = readValue(lpAppName, lpKeyName, lpFileName)
        If value Is Nothing Then Return nDefault
        Dim number As Integer
        Integer.TryParse(Regex.Match(value, "^[-+]?\d+").Value, number)
        Return number
    End Function

    ''' <summary>
    ''' Creates the file, the section and the key as needed and keeps every other line. Returns 0
    ''' when the file can't be written.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Try
            Dim lines As List(Of String) = readLines(lpFileName)
            Dim sectionEnd As Integer
            Dim index As Integer = findKey(lines, lpAppName, lpKeyName, sectionEnd)
            Dim line As String = lpKeyName & "=" & lpString
            If index >= 0 Then
                lines(index) = line
            ElseIf sectionEnd >= 0 Then
                lines.Insert(sectionEnd, line)
            Else
                lines.Add("[" & lpAppName & "]")
                lines.Add(line)
            End If
            File.WriteAllLines(lpFileName, lines, Encoding.Default)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function
End Module
