Imports System.IO

''' <summary>
''' Reads and writes INI files in managed code, doing the work of Windows' GetPrivateProfileString
''' and WritePrivateProfileString, so that the Updater's INI calls run where no Windows DLL does.
''' Section and key names match without regard to case.
''' </summary>
Public Module INIDatei
    ''' <summary>
    ''' Puts the value of strKey in strSection, or strDefault where the file, section or key is
    ''' missing, into strReturned, cut to nSize - 1 characters, and returns its length.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByRef strReturned As String, ByVal nSize As Integer, ByVal strFile As String) As Integer
        Dim lines As List(Of String) = ReadLines(strFile)
        Dim intSectionEnd As Integer
        Dim intLine As Integer = FindKey(lines, strSection, strKey, intSectionEnd)
        Dim strValue As String = If(intLine >= 0, lines(intLine).Substring(lines(intLine).IndexOf("="c) + 1).Trim(), If(strDefault, ""))
        strReturned = strValue.Substring(0, Math.Min(strValue.Length, Math.Max(nSize - 1, 0)))
        Return strReturned.Length
    End Function

    ''' <summary>
    ''' Sets strKey in strSection to strValue, adding the section and the key where they are missing
    ''' and leaving every other line as it was. Returns 0 when the file cannot be written.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Integer
        Try
            Dim lines As List(Of String) = ReadLines(strFile)
            Dim intSectionEnd As Integer
            Dim intLine As Integer = FindKey(lines, strSection, strKey, intSectionEnd)
            Dim strEntry As String = strKey & "=" & strValue
            If intLine >= 0 Then
                lines(intLine) = strEntry
            ElseIf intSectionEnd >= 0 Then
                lines.Insert(intSectionEnd, strEntry)
            Else
                lines.Add("[" & strSection & "]")
                lines.Add(strEntry)
            End If
            File.WriteAllLines(strFile, lines)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function ReadLines(ByVal strFile As String) As List(Of String)
        Return If(File.Exists(strFile), New List(Of String)(File.ReadAllLines(strFile)), New List(Of String))
    End Function

    ''' <summary>
    ''' Returns the index of strKey's line in strSection, or -1; intSectionEnd becomes the index after
    ''' the section's last non-empty line, or -1 when the section is missing.
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal strSection As String, ByVal strKey As String, ByRef intSectionEnd As Integer) As Integer
        Dim blnInSection As Boolean = False
        intSectionEnd = -1
        For i As Integer = 0 To lines.Count - 1
            Dim strLine As String = lines(i).Trim()
            If strLine.StartsWith("[") AndAlso strLine.EndsWith("]") Then
                blnInSection = String.Equals(strLine.Substring(1, strLine.Length - 2).Trim(), strSection, StringComparison.OrdinalIgnoreCase)
                If blnInSection Then intSectionEnd = i + 1
            ElseIf blnInSection AndAlso strLine <> "" Then
                intSectionEnd = i + 1
                Dim intEquals As Integer = strLine.IndexOf("="c)
                If intEquals > 0 AndAlso String.Equals(strLine.Substring(0, intEquals).Trim(), strKey, StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function
End Module
