' Lists plan rows from an OleDb table in a grid, shades them in alternating colour bands by date,
' and lets the user add, edit, delete, export and restyle them. getplandata fills the dataset
' behind the grid, getcolor loads the two band colours into ds2, and color repaints the rows from
' ds2. Load must run getcolor before it sets the combo boxes, because their change handlers write
' the colour back and repaint. The database methods share one connection and command field,
' opening and closing the connection around each statement.
Option Explicit On
Imports System.Data.OleDb
Imports System.IO
Public Class plnfrm

    ''' <summary>
    ''' Shared by every query method; each one replaces cmd and opens and closes this connection
    ''' itself, so no call may run while another holds it open.
    ''' </summary>
    Dim conn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim ds1 As New DataSet
    Dim ds2 As New DataSet
    ''' <summary>
    ''' Loop counters kept as fields and used only by the grid's mouse-enter handler.
    ''' </summary>
    Dim r, c As Integer
    Dim count As Integer
    Dim xlApp As New Excel.Application
    Dim xlBook As Excel.Workbook
    ''' <summary>
    ''' Row count from the last ordered load, set by getplandata.
    ''' </summary>
    Dim rowCount As Integer

    Public Sub plnfrm_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        color()
    End Sub


    Private Sub plnfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Button4.Visible = False
        Button3.Visible = True
        Label3.Visible = False
        ComboBox2.Visible = False
        conn.ConnectionString = Connection.ASConnection
        getplandata()
        getdate()
        getcolor()
        ' Setting these texts raises the TextChanged handlers, which write the same values back to
        ' plancolor and repaint, so ds2 must already be filled here.
        ComboBox1.Text = ds2.Tables(0).Rows(0)(0).ToString()
        ComboBox2.Text = ds2.Tables(0).Rows(0)(1).ToString()
    End Sub

    ''' <summary>
    ''' Rows are ordered by date, then start time, so rows with the same date sit next to each
    ''' other, which the band colouring in color relies on.
    ''' </summary>
    Function getplandata()
        ds.Clear()
        conn.ConnectionString = Connection.ASConnection
        cmd = New OleDbCommand("select * from plantable order by plandate,planstime", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        ' The adapter opens the closed connection itself for Fill and closes it afterwards.
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        DataGridView1.DataSource = ds.Tables(0)
        rowCount = ds.Tables(0).Rows.Count()
        ' Column 0 is the clickable edit column, column 1 the plan key and column 5 a text shown
        ' only as a tooltip and in the editor, so columns 1 and 5 are hidden.
        DataGridView1.Columns(0).Width = 45
        DataGridView1.Columns(2).Width = 77
        DataGridView1.Columns(3).Width = 77
        DataGridView1.Columns(4).Width = 615
        DataGridView1.Columns(1).Visible = False
        DataGridView1.Columns(5).Visible = False
        Return 0
    End Function
    ''' <summary>
    ''' Clears and refills the dataset the grid is bound to, so afterwards the grid holds rows in
    ''' table order rather than date order; returns how many rows were read.
    ''' </summary>
    Function getdatacount() As Integer
        ds.Clear()
        conn.ConnectionString = Connection.ASConnection
        cmd = New OleDbCommand("select * from plantable", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds)
        Return ds.Tables(0).Rows.Count()
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' The editor opens only when flagvar1 is 1. A blank labid goes to the editor here, whereas
        ' the edit path passes the row's key.
        If (flagvar1 = 1) Then
            main_form.hideforplans()
            Dim editor As New plans
            editor.labid.Text = ""
            editor.MdiParent = parent_form
            editor.BringToFront()
            editor.ShowInTaskbar = False
            editor.TopMost = True
            editor.Show()
            flagvar1 = 1
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim count As Integer = DataGridView1.Rows.Count()
        If count > 0 Then
            Dim no As Integer
            ' Column 1 holds the numeric plan key, which is joined into the delete statement; a
            ' non-numeric value makes Parse throw before any SQL runs.
            no = Integer.Parse(DataGridView1.CurrentRow.Cells(1).Value.ToString())
            cmd = New OleDbCommand("delete * from plantable where planno=" & no, conn)
            conn.Open()
            cmd.ExecuteNonQuery()
            conn.Close()
            ds.Clear()
            getplandata()
        Else
            MessageBox.Show("No Notes to delete")
        End If
        ' Repaints the bands, since deleting a row can merge or shift date groups.
        plnfrm_Activated(sender, e)

    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Only clicks in column 0 open the editor, with the key, text, both dates and the hidden
        ' text copied from the current row.
        If DataGridView1.CurrentCell.ColumnIndex = 0 Then

            main_form.hideforplans()
            Dim editor As New plans
            editor.labid.Text = DataGridView1.CurrentRow.Cells(1).Value.ToString()
            editor.TextBox1.Text = DataGridView1.CurrentRow.Cells(4).Value.ToString()
            editor.DateTimePicker3.Text = DataGridView1.CurrentRow.Cells(2).Value.ToString()
            editor.DateTimePicker1.Text = DataGridView1.CurrentRow.Cells(3).Value.ToString()
            editor.TextBox2.Text = DataGridView1.CurrentRow.Cells(5).Value.ToString()
            editor.MdiParent = parent_form
            editor.BringToFront()
            editor.Show()
            editor.ShowInTaskbar = False
            editor.TopMost = True

        End If
    End Sub
    ''' <summary>
    ''' Fills ds1 with each distinct plan date, using whatever connection string conn already has.
    ''' </summary>
    Public Sub getdate()
        ds1.Clear()
        cmd = New OleDbCommand("select distinct plandate from plantable", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds1)
    End Sub

    ''' <summary>
    ''' Paints the first row in the colour from ds2's column 0, then walks down the grid. A row with
    ''' the same date as the row above copies its colour; otherwise it takes whichever of the two
    ''' colours the row above does not have. With colours A and B and dates D1, D1, D2, D3 the rows
    ''' become A, A, B, A. An empty grid or empty colour table throws, and the empty Catch leaves
    ''' the rows as they are.
    ''' </summary>
    Public Sub color()
        Try
            getcolor()
            DataGridView1.Rows(0).DefaultCellStyle.BackColor = System.Drawing.Color.FromName(ds2.Tables(0).Rows(0)(0).ToString())

            For i As Integer = 1 To DataGridView1.RowCount - 1

                If (DataGridView1.Rows(i - 1).Cells(2).Value = DataGridView1.Rows(i).Cells(2).Value) Then
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = DataGridView1.Rows(i - 1).DefaultCellStyle.BackColor

                ElseIf (DataGridView1.Rows(i - 1).DefaultCellStyle.BackColor = System.Drawing.Color.FromName(ds2.Tables(0).Rows(0)(1).ToString())) Then
                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.FromName(ds2.Tables(0).Rows(0)(0).ToString())

                Else

                    DataGridView1.Rows(i).DefaultCellStyle.BackColor = System.Drawing.Color.FromName(ds2.Tables(0).Rows(0)(1).ToString())
                End If

            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the colour table into ds2; color and the load handler read only its first row, column
    ''' 0 and column 1.
    ''' </summary>
    Public Sub getcolor()

        ds2.Clear()
        conn.ConnectionString = Connection.ASConnection
        cmd = New OleDbCommand("select * from plancolor", conn)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        da = New OleDbDataAdapter(cmd)
        da.Fill(ds2)
    End Sub

    Private Sub ComboBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.TextChanged
        ' The update has no filter, so every row of plancolor gets the new colour; the grid is
        ' then repainted from the database.
        cmd = New OleDbCommand("update plancolor set decolor=?", conn)
        cmd.Parameters.AddWithValue("@decolor", ComboBox1.Text)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        color()
    End Sub

    Private Sub ComboBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.TextChanged
        ' Same as the first combo box, for the alternate colour; this box is hidden at load but
        ' still receives its stored value.
        cmd = New OleDbCommand("update plancolor set alcolor=?", conn)
        cmd.Parameters.AddWithValue("@alcolor", ComboBox2.Text)
        conn.Open()
        cmd.ExecuteNonQuery()
        conn.Close()
        color()
    End Sub

    Private Sub Button1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        ' The image list holds pairs per button: 0 and 1 for Button1, 2 and 3 for Button2, normal
        ' then hover.
        Button1.BackgroundImage = ImageList1.Images(1)
    End Sub


    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackgroundImage = ImageList1.Images(0)
    End Sub

    Private Sub Button2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseEnter
        Button2.BackgroundImage = ImageList1.Images(3)
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        Button2.BackgroundImage = ImageList1.Images(2)
    End Sub
    ''' <summary>
    ''' Collapses Panel4 to 35 pixels and moves Panel1 up to y=45 and the grid to y=124, then shows
    ''' Button4 so the user can restore the layout.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click


        Panel5.BringToFront()
        Panel5.Show()
        Panel4.Height = 35
        Panel4.Width = 737
        Panel1.Location = New Point(0, 45)
        DataGridView1.Size = New Size(815, 500)
        DataGridView1.Location = New Point(0, 124)

        Label4.Visible = True
        Button4.Visible = True
        Button4.BringToFront()

    End Sub

    ''' <summary>
    ''' Restores the tall layout: Panel4 back to 182, Panel1 down 146 pixels to y=191 and the grid
    ''' to y=275.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel4.Height = 182
        Panel4.Width = 737

        Panel1.Location = New Point(0, 191)
        DataGridView1.Size = New Size(816, 500)
        DataGridView1.Location = New Point(0, 275)
        Label4.Visible = True
        Button4.Visible = False

        Button3.BringToFront()
        Button3.Visible = True
        Panel5.Visible = True

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Minimises the main form and hides the parent before handing the link to the shell, which
        ' opens it in the default browser.
        main_form.WindowState = FormWindowState.Minimized
        parent_form.Visible = False
        Process.Start("http://www.northwind.example/forum")
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If (mainform.WindowState = FormWindowState.Minimized) Then
            parent_form.Visible = False
        ElseIf (mainform.WindowState = FormWindowState.Normal) Then
            parent_form.Visible = True
        End If

        ' Starts a new Excel instance and workbook on each click and stores them in the form's
        ' fields.
        xlApp = New Excel.Application
        xlBook = xlApp.Workbooks.Add()


        xlApp.WindowState = Excel.XlWindowState.xlMaximized
        mainform.WindowState = FormWindowState.Minimized
        xlBook.Application.Visible = True
        xlBook.Windows(1).Visible = True
        xlBook.Windows(1).WindowState = Excel.XlWindowState.xlMaximized
        ' The report title goes in cell B2, above the header row written in the loop.
        xlBook.Worksheets("Sheet1").Cells(2, 2).Value = ".....PLAN LIST...."
        Dim ds As DataSet = New DataSet
        Dim conn As New OleDbConnection(Connection.ASConnection)
        Dim da As New OleDbDataAdapter("select * from plantable  ", conn)

        da.Fill(ds, "plantable")


        ' Sheet rows start at 5, so row i shows table row i-5; on the first pass the column names
        ' go into row 4. Three plan rows fill sheet rows 5 to 7, and an empty table writes no
        ' header.
        For i As Integer = 5 To ds.Tables(0).Rows.Count + 4
            For j As Integer = 1 To ds.Tables(0).Columns.Count

                If (i = 5) Then
                    xlBook.Worksheets("Sheet1").Cells((i - 1), j).Value = ds.Tables(0).Columns(j - 1).ToString()
                End If
                xlBook.Worksheets("Sheet1").Cells(i, j).Value = ds.Tables(0).Rows(i - 5).Item(j - 1).ToString()

            Next
            conn.Close()
        Next


        ' CreateDirectory does nothing if the folder exists, so these calls can run on every
        ' export.
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports")
        Directory.CreateDirectory(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition")
        ' The file name carries only the hour, minute and second of the save.
        xlBook.SaveAs(Directory.GetCurrentDirectory() + "\Excel_Reports\disposition\disposition@" & Now.Hour & "_" & Now.Minute & "_" & Now.Second & ".xls")
    End Sub

    Private Sub DataGridView1_CellMouseEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellMouseEnter
        ' On every mouse entry into any cell, sets the tooltip of columns 0 to 4 in all rows to
        ' that row's hidden column-5 text.
        For r = 0 To DataGridView1.RowCount - 1
            For c = 0 To 4
                DataGridView1.Rows(r).Cells(c).ToolTipText = DataGridView1.Rows(r).Cells(5).Value.ToString()

            Next

        Next
    End Sub

    Private Sub DataGridView1_CellMouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseMove
    End Sub
End Class
