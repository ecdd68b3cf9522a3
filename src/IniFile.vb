Module IniFile

    ''' <summary>
    ''' Reads key from [section] of an ini file of "key=value" lines. Returns predefinito when the
    ''' key is missing; a file that can't be read raises its IOException. With maiuscole = False the
    ''' section and key are matched ignoring case.
    ''' </summary>
    Public Function IniRead(ByVal file As String, ByVal section As String, ByVal key As String, ByVal predefinito As String, ByVal maiuscole As Boolean) As String
        Dim confronto As StringComparison = If(maiuscole, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
        Dim sezione As String = Nothing
        For Each riga As String In System.IO.File.ReadAllLines(file)
            riga = riga.Trim()
            If riga.StartsWith("[") AndAlso riga.EndsWith("]") Then
                sezione = riga.Substring(1, riga.Length - 2).Trim()
            ElseIf riga.Contains("=") AndAlso String.Equals(sezione, section, confronto) Then
                If String.Equals(riga.Substring(0, riga.IndexOf("=")).Trim(), key, confronto) Then
                    Return riga.Substring(riga.IndexOf("=") + 1).Trim()
                End If
            End If
        Next
        Return predefinito
    End Function

End Module
