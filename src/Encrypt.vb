''' <summary>A reversible encoding of the values the licence window keeps in the registry.</summary>
Module Encrypt

    Public Function Encode(ByVal text As String) As String
        Return Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(text))
    End Function

    Public Function Decode(ByVal text As String) As String
        Return System.Text.Encoding.UTF8.GetString(Convert.FromBase64String(text))
    End Function

End Module
