''' <summary>
''' Note window backed by the notestable OLE DB table, where a note number in Label1 means edit mode
''' and an empty Label1 means a new note. On load it fills Label2 with today's date if it is empty,
''' then either defaults the colour to cyan or reads that note's saved colr, and tints the form and
''' text box by colour name. Text edits are copied into str, and a colour choice repaints at once.
''' On dispose it inserts or updates the row, refreshes main_form.getdata, and sets
''' mainModule.flagvar to 0. Dragging with the left button moves the window to the cursor.
''' </summary>
Public Class notefrm

   
    Dim conn As New OleDb.OleDbConnection
    Dim da As New OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim cmd As New OleDb.OleDbCommand
    Dim str As String

    Private Sub notefrm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed

       
        If Label1.Text = "" Then
            cmd = New OleDb.OleDbCommand("insert into notestable(notedat,notes,colr) values(?,?,?)", conn)
            cmd.Parameters.AddWithValue("@notedat", Today.Date.ToShortDateString)
            cmd.Parameters.AddWithValue("@notes", If(str, ""))
            cmd.Parameters.AddWithValue("@colr", ComboBox1.SelectedItem.ToString)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            main_form.getdata()
        Else
            cmd = New OleDb.OleDbCommand("update notestable set notedat= ?, notes= ?, colr= ? where noteno= ?", conn)
            cmd.Parameters.AddWithValue("@notedat", Today.Date.ToShortDateString)
            cmd.Parameters.AddWithValue("@notes", If(str, ""))
            cmd.Parameters.AddWithValue("@colr", ComboBox1.SelectedItem.ToString)
            cmd.Parameters.AddWithValue("@noteno", Integer.Parse(Label1.Text))
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            main_form.getdata()
        End If
        mainModule.flagvar = 0

    End Sub

    Private Sub notefrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
   
        conn.ConnectionString = Connection.ASConnection
        cmd.Connection = conn
        cmd.CommandType = CommandType.Text

        If Label2.Text = "" Then
            Label2.Text = Today.Date.ToShortDateString
        End If
        If Label1.Text = "" Then
            ComboBox1.Text = "cyan"
        Else
          
            Dim bgcolor As String
            cmd = New OleDb.OleDbCommand("select colr from notestable where noteno= ?", conn)
            cmd.Parameters.AddWithValue("@noteno", Integer.Parse(Label1.Text))
            conn.Open()
            bgcolor = cmd.ExecuteScalar
            ComboBox1.Text = bgcolor
            conn.Close()
        End If
        TextBox1.BackColor = Drawing.Color.FromName(ComboBox1.Text)
        Me.BackColor = Drawing.Color.FromName(ComboBox1.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        str = TextBox1.Text
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        TextBox1.BackColor = Drawing.Color.FromName(ComboBox1.SelectedItem.ToString)
        Me.BackColor = Drawing.Color.FromName(ComboBox1.Text)
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Dispose()
    End Sub

    Private Sub notefrm_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Location = Control.MousePosition
        End If
    End Sub

End Class
