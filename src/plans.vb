Imports System.Data.OleDb
Public Class plans
    Dim conn As New OleDbConnection
    Dim cmd As New OleDbCommand

    ''' <summary>
    ''' An empty labid inserts a new plan; otherwise labid holds the planno of the row to update.
    ''' The date and the time are stored as dates, the time on the plan's own day, so that
    ''' plnfrm's "order by plandate,planstime" lists the plans in date order.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        conn.ConnectionString = ASConnection
        If labid.Text = "" Then
            cmd = New OleDbCommand("insert into plantable(plandate,planstime,plantext,plannote) values(?,?,?,?)", conn)
        Else
            cmd = New OleDbCommand("update plantable set plandate=?,planstime=?,plantext=?,plannote=? where planno=?", conn)
        End If
        cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date)
        cmd.Parameters.AddWithValue("?", DateTimePicker3.Value.Date + DateTimePicker1.Value.TimeOfDay)
        cmd.Parameters.AddWithValue("?", TextBox1.Text)
        cmd.Parameters.AddWithValue("?", TextBox2.Text)
        If labid.Text <> "" Then
            cmd.Parameters.AddWithValue("?", Integer.Parse(labid.Text))
        End If
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        plnfrmobj.getplandata()
        plnfrmobj.color()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class

''' <summary>
''' The plan editor's date and time pickers. plnfrm fills them through Text with the grid's date
''' strings; Mono's DateTimePicker reads Text only in its own display pattern, so Text is read
''' here with Date.Parse, as the Windows control does.
''' </summary>
Public Class PlanDatePicker
    Inherits DateTimePicker

    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            Me.Value = Date.Parse(value)
        End Set
    End Property
End Class
