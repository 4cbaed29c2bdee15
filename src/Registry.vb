''' <summary>Reads and writes string values under a registry hive named by its Microsoft.Win32.Registry field.</summary>
Module Registry

    Private Function Hive(ByVal name As String) As Microsoft.Win32.RegistryKey
        Return CType(GetType(Microsoft.Win32.Registry).GetField(name).GetValue(Nothing), Microsoft.Win32.RegistryKey)
    End Function

    ''' <summary>Writes value under hive\key, creating the key; False when it cannot be written.</summary>
    Public Function WriteString(ByVal hiveName As String, ByVal key As String, ByVal name As String, ByVal value As String) As Boolean
        Try
            Using k As Microsoft.Win32.RegistryKey = Hive(hiveName).CreateSubKey(key)
                k.SetValue(name, value)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>The value under hive\key, or "" when the key or the value is missing.</summary>
    Public Function ReadString(ByVal hiveName As String, ByVal key As String, ByVal name As String) As String
        Using k As Microsoft.Win32.RegistryKey = Hive(hiveName).OpenSubKey(key)
            If k Is Nothing Then Return ""
            Return CStr(k.GetValue(name, ""))
        End Using
    End Function

End Module
