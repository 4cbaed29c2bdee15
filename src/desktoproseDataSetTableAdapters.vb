Namespace desktoproseDataSetTableAdapters

    ''' <summary>The licence window's adapter for the register table; the window fills nothing through it.</summary>
    Public Class registerTableAdapter
        Inherits System.ComponentModel.Component

        Public Property ClearBeforeFill As Boolean

    End Class
End Namespace
