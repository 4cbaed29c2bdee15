Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Shared set-up for the tests: a fresh local database, rows written to it, and message boxes answered.</summary>
Public Module TestSupport

    Public ReadOnly Property DbFile As String
        Get
            Return IO.Path.Combine(Directory.GetCurrentDirectory(), "desktoprose.mdb")
        End Get
    End Property

    ''' <summary>Removes the local database so that the program creates it anew from its schema.</summary>
    Public Sub ResetDatabase()
        If File.Exists(DbFile) Then File.Delete(DbFile)
        Dim created As String = Connection.ASConnection
    End Sub

    ''' <summary>Runs one statement on the local database with its values bound in order to @p0, @p1, ...</summary>
    Public Function Query(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
        Using cn As New SqliteConnection("Data Source=" & DbFile)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Dim table As New DataTable
                table.Load(cmd.ExecuteReader())
                Return table
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs an action while a timer closes each message box it opens with the given answer; returns the texts shown, in order.
    ''' </summary>
    Public Function Messages(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.Yes) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                                            Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            shown.Add(CStr(text.GetValue(f)))
                                            f.DialogResult = answer
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Stop()
        End Try
        Return shown
    End Function

    ''' <summary>Raises a control's Click as a user's click does, also where the program keeps the control hidden or disabled.</summary>
    Public Sub Press(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the forms' timers and pending events run for a while.</summary>
    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
