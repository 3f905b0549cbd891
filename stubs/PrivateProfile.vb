' Stand-in for the Windows API's INI calls (kernel32 GetPrivateProfileString and
' WritePrivateProfileString), which this machine lacks; ini-parser-netstandard reads and writes the file.
Module PrivateProfile

    Public Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String,
                                            ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer,
                                            ByVal lpFileName As String) As Integer
        Dim value As String = Nothing
        If System.IO.File.Exists(lpFileName) Then
            Dim data As IniParser.Model.IniData = New IniParser.FileIniDataParser().ReadFile(lpFileName, System.Text.Encoding.UTF8)
            If data.Sections.ContainsSection(lpAppName) Then
                value = data(lpAppName)(lpKeyName)
            End If
        End If
        If value Is Nothing Then
            value = lpDefault
        End If
        If value.Length > nSize - 1 Then
            value = value.Substring(0, nSize - 1)
        End If
        lpReturnedString.Length = 0
        lpReturnedString.Append(value)
        Return value.Length
    End Function

    Public Function WritePrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String,
                                              ByVal lpFileName As String) As Integer
        Dim parser As New IniParser.FileIniDataParser()
        Dim data As New IniParser.Model.IniData()
        If System.IO.File.Exists(lpFileName) Then
            data = parser.ReadFile(lpFileName, System.Text.Encoding.UTF8)
        End If
        data.Sections.AddSection(lpAppName)
        data(lpAppName)(lpKeyName) = lpString
        parser.WriteFile(lpFileName, data, System.Text.Encoding.UTF8)
        ' Always 1 here, whereas Windows returns zero on failure; unlike Windows, a null key or
        ' value does not delete the section or key.
        Return 1
    End Function

End Module
