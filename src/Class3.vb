Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports System.Drawing.Printing
Partial Public Class Class3

    Inherits System.Windows.Forms.Form
    Private con As New SqlConnection()
    Private dst As New DataSet()
    Dim connstr As String = "server=server;UID=sa;pwd=;initial catalog=salesforce"
    ''' <summary>
    ''' Shared by checkuser, checkpwd and checkeid. Each opens it only when it is closed and closes
    ''' it again in its Finally block, so it is not left open between calls.
    ''' </summary>
    Dim db As New OleDbConnection(Connection.ASConnection)
    Dim dbserver As Object

    Dim da1 As New OleDbDataAdapter
    ''' <summary>
    ''' Reused by returndataset, load1 and returngrid. Each clears and refills it under the table
    ''' name "data", so a result from one call is overwritten by the next.
    ''' </summary>
    Dim ds1 As New DataSet
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet

    Dim da3 As New OleDbDataAdapter
    Dim ds3 As New DataSet


    Dim da5 As New OleDbDataAdapter
    Dim ds5 As New DataSet

    Dim com1 As New OleDbCommand()
    ''' <summary>
    ''' Shared command used by delete and deleteall. Each call sets its text, connection and command
    ''' type afresh.
    ''' </summary>
    Dim com As New OleDbCommand()
    ''' <summary>
    ''' Replaced on every load1 call with a builder attached to the adapter that call returns.
    ''' </summary>
    Dim bld As New OleDbCommandBuilder()
    Dim adp As New OleDbDataAdapter()
    Dim count1 As Integer
    Dim trial_ver As Boolean
    Dim str_password As String
    ''' <summary>
    ''' Holds the affected-row count from the latest insertdata call. delete and deleteall use their
    ''' own local variable of the same name instead.
    ''' </summary>
    Dim no As Integer
    Dim int As Integer = 0
    Dim txt As New TextBox
    Dim globalgrid As New DataGridView()

    ''' <summary>
    ''' Returns False only when login2 holds the given name. A missing row, a null value, a mismatch
    ''' or any error returns True, so True means the user is not confirmed.
    ''' </summary>
    Public Function checkuser(ByVal user_name As String) As Boolean
        Try
            Dim user_com As OleDbCommand
            Dim str_username As String
            If db.State = ConnectionState.Closed Then
                db.Open()

            End If
            user_com = New OleDbCommand("Select UserName from login2 where UserName = ?", db)
            ' A null name is sent as an empty string. OleDb binds parameters by position, so this
            ' value fills the single ? whatever name it is given.
            user_com.Parameters.AddWithValue("@UserName", If(user_name, ""))
            str_username = ""
            ' ExecuteScalar gives the first column of the first row, or Nothing when no row
            ' matches.
            Dim found_name As Object = user_com.ExecuteScalar
            If found_name Is Nothing OrElse IsDBNull(found_name) Then
                Return True
            End If
            str_username = CStr(found_name)
            ' Trailing spaces are removed before comparing, so a stored padded value such as
            ' "admin   " still matches "admin".
            str_username = str_username.TrimEnd
            If Not str_username = user_name Then
                checkuser = True
            Else
                checkuser = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return True
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same True-means-not-confirmed rule as checkuser. It returns False only when the
    ''' stored Pass for the name, trimmed at the end, equals user_pass exactly; no row, a null, a
    ''' mismatch or an error all give True.
    ''' </summary>
    Public Function checkpwd(ByVal user_name As String, ByVal user_pass As String) As Boolean
        Try
            Dim user_com As OleDbCommand
            Dim str_pass As String
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            user_com = New OleDbCommand("Select Pass from login2 where UserName = ?", db)
            user_com.Parameters.AddWithValue("@UserName", If(user_name, ""))
            str_pass = ""
            Dim found_pass As Object = user_com.ExecuteScalar
            If found_pass Is Nothing OrElse IsDBNull(found_pass) Then
                Return True
            End If
            str_pass = CStr(found_pass)
            str_pass = str_pass.TrimEnd
            If str_pass <> user_pass Then
                checkpwd = True
            Else
                checkpwd = False

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return True
        Finally
            db.Close()
        End Try
    End Function
    ''' <summary>
    ''' Looks up the emailid stored for user_name and returns False only when that value, trimmed at
    ''' the end, equals user_eid. Otherwise, including on error, it returns True.
    ''' </summary>
    Public Function checkeid(ByVal user_eid As String, ByVal user_name As String) As Boolean
        Try
            Dim eid_com As OleDbCommand
            Dim str_id As String

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            eid_com = New OleDbCommand("Select emailid from login2 where UserName = ?", db)
            eid_com.Parameters.AddWithValue("@UserName", If(user_name, ""))

            str_id = ""
            Dim found_id As Object = eid_com.ExecuteScalar
            If found_id Is Nothing OrElse IsDBNull(found_id) Then
                Return True
            End If
            str_id = CStr(found_id)
            str_id = str_id.TrimEnd
            If str_id <> user_eid Then
                checkeid = True
            Else
                checkeid = False

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return True
        Finally
            db.Close()
        End Try
    End Function


    ''' <summary>
    ''' Runs sql as a non-query on its own connection and returns True only when exactly one row is
    ''' affected, so a statement touching 0 or 2 rows gives False. On an exception the message is
    ''' shown and the unassigned result stays False.
    ''' </summary>
    Public Function insertdata(ByVal sql As String) As Boolean

        Dim com As OleDbCommand
        Dim db As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            com = New OleDbCommand
            com.Connection = db
            com.CommandText = sql
            com.CommandType = CommandType.Text
            no = com.ExecuteNonQuery()
            If no = 1 Then
                insertdata = True
            Else
                insertdata = False
            End If

        Catch myex As Exception
            MessageBox.Show(myex.Message)
        Finally
            db.Close()
        End Try
    End Function

    ''' <summary>
    ''' Unlike the other readers there is no Try here, so an error while opening or filling
    ''' propagates to the caller.
    ''' </summary>
    Public Function returndataset(ByVal sql As String) As DataSet

        Dim db2 As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, db2)
        Dim bld As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        Dim com As OleDbCommand = New OleDbCommand
        If db2.State = ConnectionState.Closed Then
            db2.Open()
        End If
        ' The brackets make the builder quote table and column names in any commands it generates
        ' for this adapter.
        bld.QuotePrefix = "["
        bld.QuoteSuffix = "]"
        com.Connection = db2
        com.CommandText = sql
        ' The adapter's select command is replaced by one with the same text on the same
        ' connection.
        da.SelectCommand = com
        ds1.Clear()
        ' The connection was opened explicitly, so Fill leaves it open and the next line closes
        ' it.
        da.Fill(ds1, "data")
        db2.Close()
        ' The DataSet returned is the shared ds1 field itself, not a copy.
        Return ds1
    End Function


    ''' <summary>
    ''' Returns the filled adapter only when the query yields at least one row. With no rows it
    ''' shows "No Data Exist", and on an error it shows the message; both paths return Nothing. The
    ''' builder stays attached to the returned adapter, so a later Update on it can generate insert,
    ''' update and delete commands from the select.
    ''' </summary>
    Public Function load1(ByVal sql As String) As OleDbDataAdapter

        Dim db As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, db)
        bld = New OleDbCommandBuilder(da)
        Dim com As OleDbCommand = New OleDbCommand
        Try
            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            bld.QuotePrefix = "["
            bld.QuoteSuffix = "]"
            com.Connection = db
            com.CommandText = sql
            da.SelectCommand = com
            ds1.Clear()
            da.Fill(ds1, "data")
            If ds1.Tables("data").Rows.Count > 0 Then
                Return da

            Else
                MsgBox("No Data Exist")
            End If
        Catch myex As Exception
            MsgBox(myex.Message.ToString)
        Finally
            db.Close()

        End Try
    End Function

    ''' <summary>
    ''' Runs sql with k bound to its single positional parameter and returns 1 when exactly one row
    ''' is affected, otherwise 0; after an exception the result defaults to 0. For example, a
    ''' statement ending "where id = ?" with k = 7 that removes one row returns 1.
    ''' </summary>
    Public Function delete(ByVal sql As String, ByVal k As Integer) As Integer
        Dim db As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Try

            Dim no As Integer = 0

            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            com.Parameters.Add("@p1", OleDbType.Numeric, 32265).Value = k
            com.CommandText = sql
            com.Connection = db
            com.CommandType = CommandType.Text
            no = com.ExecuteNonQuery()

            If no = 1 Then
                Return no
            Else
                Return 0
            End If
        Catch myex As Exception

            MessageBox.Show(myex.Message)


        Finally

            db.Close()
            ' Clearing the parameters keeps a later call on the shared com from sending a leftover
            ' @p1.
            com.Parameters.Clear()
            com.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns the "data" table of the shared ds1 when the query yields rows. An empty result shows
    ''' "No Data Exist" and an error shows its message; both return Nothing.
    ''' </summary>
    Public Function returngrid(ByVal sql As String) As DataTable

        Dim db2 As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Dim da As OleDbDataAdapter = New OleDbDataAdapter(sql, db2)
        Dim bld As OleDbCommandBuilder = New OleDbCommandBuilder(da)
        Dim com As OleDbCommand = New OleDbCommand
        Try
            If db2.State = ConnectionState.Closed Then
                db2.Open()
            End If
            bld.QuotePrefix = "["
            bld.QuoteSuffix = "]"
            com.Connection = db2
            com.CommandText = sql
            da.SelectCommand = com
            ds1.Clear()
            da.Fill(ds1, "data")
            If ds1.Tables("data").Rows.Count > 0 Then
                Return ds1.Tables("data")


            Else
                MsgBox("No Data Exist")
            End If
        Catch myex As Exception
            MsgBox(myex.Message.ToString)
        Finally
            db2.Close()
        End Try
    End Function
    ''' <summary>
    ''' With implicit conversion the key text is turned into a number before comparing, so it is
    ''' expected to hold a character code. Because And binds tighter than Or, codes 48 to 57
    ''' (digits) and 8 (backspace) return False, while anything else, such as "65", returns True.
    ''' </summary>
    Public Function numericonly(ByVal key As String) As Boolean
        If (key >= 48 And key <= 57 Or key = 8) Then
            Return False
        Else
            Return True

        End If

    End Function
    ''' <summary>
    ''' Runs sql without parameters on the shared com and returns the affected-row count when it is
    ''' positive, such as 3 for three deleted rows. It returns 0 when no rows are affected or when
    ''' an exception has been shown.
    ''' </summary>
    Public Function deleteall(ByVal sql As String) As Integer
        Dim db As OleDbConnection = New OleDbConnection(Connection.ASConnection)
        Try

            Dim no As Integer = 0


            If db.State = ConnectionState.Closed Then
                db.Open()
            End If
            com.CommandText = sql
            com.Connection = db
            com.CommandType = CommandType.Text
            no = com.ExecuteNonQuery()

            If no > 0 Then
                Return no
            Else
                Return 0
            End If
        Catch myex As Exception
            MessageBox.Show(myex.Message)


        Finally
            db.Close()

        End Try
    End Function

    Private Sub Class3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
