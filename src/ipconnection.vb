''' <summary>
''' Holds SQL Server connection settings and two connection strings, one using the SQL login fields
''' over TCP/IP and one using Windows integrated security.
''' </summary>
Public Class ipconnection
    
    'sql server
    Public MSServer As String = "203.0.113.10"
    Public MSDatabase As String = "desktoprose"
    Public MSUid As String = "sampleuser"
    Public MSPwd As String = "<password>"
    Public dbserver As New SqlClient.SqlConnection
    Public s As String
    Public MSConnection  As String = "Data Source=" & MSServer & _
          ";Initial Catalog=" & MSDatabase & ";User Id=" & MSUid & ";pwd=" & _
          MSPwd & ";Network Library=DBMSSOCN"
    Public Server As String = "m10"
    Public Database As String = "desktoprose1"
    Public MSConnection1 As String = "Data Source=" & Server & _
              ";Initial Catalog=" & Database & ";Integrated Security=True;"

    ''' <summary>
    ''' The field initializers build MSConnection only once, so after changing MSServer, MSDatabase,
    ''' MSUid or MSPwd, call this to rebuild it; it always returns 0.
    ''' </summary>
    Public Function ipchange()


        MSConnection = "Data Source=" & MSServer & _
              ";Initial Catalog=" & MSDatabase & ";User Id=" & MSUid & ";pwd=" & _
              MSPwd & ";Network Library=DBMSSOCN"


        Return (0)

    End Function
End Class
