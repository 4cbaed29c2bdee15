' Holds module-level session strings and two helpers that turn a date into a day-count label such
' as "3Days".
Imports System.IO.Directory
Imports System.Data.SqlClient
Imports System.IO
Imports Microsoft.VisualBasic


Module Module11

    Public r As String
    Public currentuser As String
    Public currentpassword As String
    Public ipaddress As String
    Public path As String

    Sub Main()

    End Sub

    Sub mod_ip()
        Dim dns As New DNSName.Class1
        Dim ip As String = ""

       
        ' ip is still the empty string it was given at declaration, so ipaddress ends up empty.
        ipaddress = ip
       
        

    End Sub
    ''' <summary>
    ''' DateDiff counts day boundaries from startdate to now, so a start three days ago gives
    ''' "3Days", and a future date gives a negative count.
    ''' </summary>
    Function find_date_diff(ByVal startdate As Date) As String

        find_date_diff = CInt(DateDiff(DateInterval.Day, startdate, Date.Now)).ToString & "Days"

    End Function
    ''' <summary>
    ''' The arguments are the reverse of find_date_diff, so this counts days remaining until
    ''' startdate, and a date already passed gives a result such as "-2Days".
    ''' </summary>
    Function find_date_diff1(ByVal startdate As Date) As String

        find_date_diff1 = CInt(DateDiff(DateInterval.Day, Date.Now, startdate)).ToString & "Days"

    End Function

End Module

 
