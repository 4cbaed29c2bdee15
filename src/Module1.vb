' Sets up a RandomKeyGenerator with lowercase letters and digits, calls Generate twenty times, and
' then waits for console input before Main returns.
Imports Microsoft.VisualBasic
Imports System
Imports Microsoft.Win32


Module Module1

    Public r As String
    Public currentuser As String
    Public currentpassword As String
    Public ipaddress As String


    Public Sub Main()
        Dim amount As Integer = 20
        Dim keyset As RandomKeyGenerator
        keyset = New RandomKeyGenerator()
        keyset.KeyLetters = "abcdefghijklmnopqrstuvwxyz"
        keyset.KeyNumbers = "0123456789"
        keyset.KeyChars = 12
       
        Dim key As String

        For i As Integer = 1 To amount
            key = keyset.Generate()
            
        Next

        ' Console.Read blocks until input arrives, which keeps the console window open.
        Console.WriteLine("Press any key to exit...")
        Console.Read()
    End Sub
End Module
