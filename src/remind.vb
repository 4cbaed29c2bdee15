Imports System.Data.OleDb
''' <summary>
''' Form for adding or editing one row of remindertable. An empty labid means a new reminder is
''' inserted, and any other value is the reno of the row that gets updated.
''' </summary>
Public Class remind
    Dim i As Integer
    ''' <summary>
    ''' Shared by every command built in OK_Click. It is opened just before each ExecuteNonQuery and
    ''' closed right after.
    ''' </summary>
    Dim conn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    ''' <summary>
    ''' Hold "true" or "false" as text, taken from chkenable and chksound. They are stored as
    ''' strings in reenabled and resound.
    ''' </summary>
    Dim enabledflag, soundflag As String
    Private Sub remind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set here, before OK_Click can open the connection.
        conn.ConnectionString = ASConnection

        ' Uses the same rule as chksound_CheckedChanged, so the file controls match a box that was
        ' already checked when the form loads.
        If chksound.Checked = False Then
            txtfile.Enabled = False
            cmdbrowse.Enabled = False
        Else
            txtfile.Enabled = True
            cmdbrowse.Enabled = True
        End If

    End Sub

    Private Sub cmdbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdbrowse.Click
        ' The name is cleared first and the dialog's result is not checked. So cancelling the
        ' dialog writes an empty name into txtfile.
        OpenFileDialog1.FileName = ""
        ' The text before the pipe is shown to the user, and "*.wav" after it is the pattern that
        ' filters the files.
        OpenFileDialog1.Filter = "Welvibex reminder wav files(*.wav) | *.wav"
        OpenFileDialog1.ShowDialog()
        txtfile.Text = OpenFileDialog1.FileName.ToString
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        ' Hide keeps the form instance and its field values alive for the next time it is shown.
        ' flagvar2 is set just as after a successful OK.
        Me.Hide()
        flagvar2 = 1

    End Sub

    ''' <summary>
    ''' The sound file path and the browse button are usable only while sound is on.
    ''' </summary>
    Private Sub chksound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chksound.CheckedChanged
        If chksound.Checked = False Then
            txtfile.Enabled = False
            cmdbrowse.Enabled = False
        Else
            txtfile.Enabled = True
            cmdbrowse.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Parameters are bound by position, not by name. Each "?" takes the next added value, so this
    ''' order must match the column list: retitle, recontent, reinterval, soundfiles, reenabled,
    ''' resound. enabledflag and soundflag are read here, so they must be set before this call.
    ''' </summary>
    Private Sub AddReminderParameters()
        cmd.Parameters.AddWithValue("?", txttitle.Text)
        cmd.Parameters.AddWithValue("?", txtcontent.Text)
        cmd.Parameters.AddWithValue("?", intervalbox.Value.ToString)
        cmd.Parameters.AddWithValue("?", txtfile.Text)
        cmd.Parameters.AddWithValue("?", enabledflag)
        cmd.Parameters.AddWithValue("?", soundflag)
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        Try
            ' Choosing between insert and update rests only on whether labid holds text.
            If labid.Text = "" Then

                ' The title check is made only on the insert path.
                If txttitle.Text = "" Then
                    MessageBox.Show("Enter the Title", "Interval Reminder", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else

                    ' The four branches differ only in the two flags they set. For example, sound
                    ' checked and enable unchecked gives soundflag "true" and enabledflag "false",
                    ' so reenabled is stored as "false" and resound as "true".
                    If chksound.Checked = True And chkenable.Checked = True Then
                        soundflag = "true"
                        enabledflag = "true"
                        ' A new command is built each time, so parameters from an earlier click do
                        ' not pile up in its Parameters collection.
                        cmd = New OleDbCommand("insert into remindertable(retitle,recontent,reinterval,soundfiles,reenabled,resound) Values(?,?,?,?,?,?)", conn)
                        AddReminderParameters()
                        conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                    ElseIf chksound.Checked = True And chkenable.Checked = False Then
                        soundflag = "true"
                        enabledflag = "false"
                        cmd = New OleDbCommand("insert into remindertable(retitle,recontent,reinterval,soundfiles,reenabled,resound) Values(?,?,?,?,?,?)", conn)
                        AddReminderParameters()
                        conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                    ElseIf chksound.Checked = False And chkenable.Checked = True Then
                        soundflag = "false"
                        enabledflag = "true"
                        cmd = New OleDbCommand("insert into remindertable(retitle,recontent,reinterval,soundfiles,reenabled,resound) Values(?,?,?,?,?,?)", conn)
                        AddReminderParameters()
                        conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                    Else
                        soundflag = "false"
                        enabledflag = "false"
                        cmd = New OleDbCommand("insert into remindertable(retitle,recontent,reinterval,soundfiles,reenabled,resound) Values(?,?,?,?,?,?)", conn)
                        AddReminderParameters()
                        conn.Open()
                        cmd.ExecuteNonQuery()
                        conn.Close()
                    End If
                    ' On insert, remindset runs before the form hides. On update the order is the
                    ' other way round.
                    main_form.remindset()
                    Me.Hide()
                End If
            Else
                If chksound.Checked = True And chkenable.Checked = True Then
                    soundflag = "true"
                    enabledflag = "true"
                    cmd = New OleDbCommand("update remindertable set retitle = ?, recontent=?,reinterval=?, soundfiles=?,reenabled=?,resound=?  where reno=?", conn)
                    AddReminderParameters()
                    ' Added after the six shared values so it binds to the seventh "?", the one in
                    ' the where clause. For example, labid "5" updates only the row whose reno is
                    ' 5.
                    cmd.Parameters.AddWithValue("?", labid.Text)
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                ElseIf chksound.Checked = True And chkenable.Checked = False Then
                    soundflag = "true"
                    enabledflag = "false"
                    cmd = New OleDbCommand("update remindertable set retitle = ?, recontent=?,reinterval=?, soundfiles=?,reenabled=?,resound=? where reno=? ", conn)
                    AddReminderParameters()
                    cmd.Parameters.AddWithValue("?", labid.Text)
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                ElseIf chksound.Checked = False And chkenable.Checked = True Then
                    soundflag = "false"
                    enabledflag = "true"
                    cmd = New OleDbCommand("update remindertable set retitle = ?, recontent=?,reinterval=?, soundfiles=?,reenabled=?,resound=? where reno=? ", conn)
                    AddReminderParameters()
                    cmd.Parameters.AddWithValue("?", labid.Text)
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                Else
                    soundflag = "false"
                    enabledflag = "false"
                    cmd = New OleDbCommand("update remindertable set retitle = ?, recontent=?,reinterval=?, soundfiles=?,reenabled=?,resound=? where reno=? ", conn)
                    AddReminderParameters()
                    cmd.Parameters.AddWithValue("?", labid.Text)
                    conn.Open()
                    cmd.ExecuteNonQuery()
                    conn.Close()
                End If
                Me.Hide()
                main_form.remindset()
            End If
            ' This runs on both paths. flagvar2 is set only when no exception was thrown before
            ' it.
            main_form.getreminderdata()
            flagvar2 = 1
        Catch ex As Exception
            ' On error the message is shown and the form stays visible. Neither getreminderdata
            ' nor the flagvar2 update runs.
            MsgBox(ex.Message)
        Finally
            ' This closes the connection if a failure happens between Open and Close. Calling
            ' Close on a connection that is already closed does not raise an error.
            conn.Close()
        End Try
    End Sub
End Class
