' Declares an internal class named Class1 in the DNSName namespace, with no members.
Namespace DNSName
Friend Class Class1

End Class
End Namespace
