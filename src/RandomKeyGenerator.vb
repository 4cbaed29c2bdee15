''' <summary>Makes random keys of KeyChars characters drawn from KeyLetters and KeyNumbers.</summary>
Public Class RandomKeyGenerator

    Public KeyLetters As String
    Public KeyNumbers As String
    Public KeyChars As Integer
    Private Shared ReadOnly random As New Random

    Public Function Generate() As String
        Dim pool As String = KeyLetters & KeyNumbers
        Dim key As New System.Text.StringBuilder
        For i As Integer = 1 To KeyChars
            key.Append(pool(random.Next(pool.Length)))
        Next
        Return key.ToString
    End Function

End Class
