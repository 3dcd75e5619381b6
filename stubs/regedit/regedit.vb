' STAND-IN: this program stands in for the Windows program regedit.exe, which this machine lacks.
' It does only the export that Backup asks for, "regedit /E file key", from the registry the
' program uses here, into a .reg file of the usual text format.
Imports Microsoft.Win32

Module regedit

    Function Main(ByVal args() As String) As Integer
        If args.Length <> 3 OrElse UCase(args(0)) <> "/E" OrElse Not args(2).StartsWith("HKEY_CURRENT_USER\") Then
            Console.Error.WriteLine("usage: regedit /E file HKEY_CURRENT_USER\key")
            Return 1
        End If
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(args(2).Substring("HKEY_CURRENT_USER\".Length))
        If key Is Nothing Then
            Console.Error.WriteLine("regedit: no such key: " & args(2))
            Return 1
        End If
        Dim export As New Text.StringBuilder("Windows Registry Editor Version 5.00" & vbCrLf)
        Write(export, args(2), key)
        IO.File.WriteAllText(args(1), export.ToString(), Text.Encoding.Unicode)
        Return 0
    End Function

    ''' <summary>A [key] section with its values, then one for each subkey.</summary>
    Sub Write(ByVal export As Text.StringBuilder, ByVal name As String, ByVal key As RegistryKey)
        export.Append(vbCrLf & "[" & name & "]" & vbCrLf)
        For Each valueName As String In key.GetValueNames()
            Dim value As Object = key.GetValue(valueName)
            export.Append("""" & Escape(valueName) & """=")
            If TypeOf value Is Integer Then
                export.Append("dword:" & CInt(value).ToString("x8") & vbCrLf)
            Else
                export.Append("""" & Escape(CStr(value)) & """" & vbCrLf)
            End If
        Next
        For Each subkeyName As String In key.GetSubKeyNames()
            Write(export, name & "\" & subkeyName, key.OpenSubKey(subkeyName))
        Next
    End Sub

    Function Escape(ByVal text As String) As String
        Return text.Replace("\", "\\").Replace("""", "\""")
    End Function

End Module
