Module Module_SchemeRegistry

    ''' <summary>The key under HKEY_CURRENT_USER that holds one key for each saved scheme.</summary>
    Private Const schemesKeyName As String = "Software\SuperCopy\Schemes"

    ''' <summary>The names of the saved schemes; none when the key is missing.</summary>
    Friend Function ReadRegScheme() As String()
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(schemesKeyName)
            If key Is Nothing Then
                Return New String() {}
            End If
            Return key.GetSubKeyNames()
        End Using
    End Function

    ''' <summary>A stored value of a scheme, or Nothing when the scheme or the value is missing.</summary>
    Friend Function ReadRegValue(schemeName As String, valueName As String) As Object
        Using key As Microsoft.Win32.RegistryKey = OpenSchemeKey(schemeName)
            If key Is Nothing Then
                Return Nothing
            End If
            Return key.GetValue(valueName)
        End Using
    End Function

    ''' <summary>The scheme's key, opened for reading, or Nothing when it is missing.</summary>
    Private Function OpenSchemeKey(schemeName As String) As Microsoft.Win32.RegistryKey
        Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey(schemesKeyName & "\" & schemeName)
    End Function

    Friend Sub RemoveScheme(schemeName As String)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(schemesKeyName & "\" & schemeName, False)
    End Sub

    ''' <summary>Whether the scheme shuts the computer down when it is done.</summary>
    Friend Function ShutdownCurrentSchemeDone(schemeName As String) As Boolean
        Return RegDwordTrue(schemeName, "Shutdown")
    End Function

    ''' <summary>
    ''' The copy mode, the log and shutdown summary, then each stored value as "name = value" with
    ''' its hint, one a line.
    ''' </summary>
    Friend Function FormatSchemeRegistryDetails(schemeName As String) As String
        Dim details As New Text.StringBuilder()
        details.AppendLine(GetCopyModeText(schemeName))
        details.AppendLine(LogAndShutdownText(schemeName))
        details.AppendLine()
        Using key As Microsoft.Win32.RegistryKey = OpenSchemeKey(schemeName)
            If key IsNot Nothing Then
                For Each valueName As String In key.GetValueNames()
                    Dim hint As String = SchemeRegistryValueHint(valueName)
                    details.Append($"{valueName} = {key.GetValue(valueName)}")
                    details.AppendLine(If(hint = "", "", $"    ({hint})"))
                Next
            End If
        End Using
        Return details.ToString()
    End Function

End Module
