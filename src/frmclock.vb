Public Class frmclock

    ''' <summary>
    ''' The debugger treats this constructor as non-user code and steps over it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
    End Sub

End Class
