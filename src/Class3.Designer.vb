Partial Class Class3

    Friend WithEvents lbl_eveltime As System.Windows.Forms.Label
    Friend WithEvents lbl_license As System.Windows.Forms.Label
    Friend WithEvents lbl_elapsed As System.Windows.Forms.Label

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Class3
        '
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Name = "Class3"
        Me.ResumeLayout(False)

    End Sub

End Class
