Imports System.Data.OleDb
Imports System.IO

Module Connection

    ''' <summary>
    ''' The Jet connection string of desktoprose.mdb in the current directory. When the file is
    ''' missing it is created first from the schema script shipped in the program.
    ''' </summary>
    Public ReadOnly Property ASConnection() As String
        Get
            Dim file As String = Directory.GetCurrentDirectory & "\desktoprose.mdb"
            Dim constr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file
            If Not System.IO.File.Exists(file.Replace("\"c, IO.Path.DirectorySeparatorChar)) Then
                Dim db As New OleDbConnection(constr)
                Using sr As New StreamReader(GetType(Connection).Assembly.GetManifestResourceStream("Miterel.schema.sql"))
                    db.Open()
                    For Each sql As String In sr.ReadToEnd.Split(";"c)
                        If sql.Trim <> "" Then
                            Dim com As New OleDbCommand(sql, db)
                            com.ExecuteNonQuery()
                        End If
                    Next
                    db.Close()
                End Using
            End If
            Return constr
        End Get
    End Property

End Module
