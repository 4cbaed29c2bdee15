<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class remind
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.chkenable = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txttitle = New System.Windows.Forms.TextBox
        Me.txtcontent = New System.Windows.Forms.TextBox
        Me.txtfile = New System.Windows.Forms.TextBox
        Me.chksound = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmdbrowse = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.OK = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.intervalbox = New System.Windows.Forms.NumericUpDown
        Me.labcount = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.labid = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        CType(Me.intervalbox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkenable
        '
        Me.chkenable.AutoSize = True
        Me.chkenable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.chkenable.Location = New System.Drawing.Point(55, 9)
        Me.chkenable.Name = "chkenable"
        Me.chkenable.Size = New System.Drawing.Size(15, 14)
        Me.chkenable.TabIndex = 0
        Me.chkenable.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Title :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Interval :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Content :"
        '
        'txttitle
        '
        Me.txttitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txttitle.Location = New System.Drawing.Point(53, 29)
        Me.txttitle.Name = "txttitle"
        Me.txttitle.Size = New System.Drawing.Size(238, 20)
        Me.txttitle.TabIndex = 5
        '
        'txtcontent
        '
        Me.txtcontent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcontent.Location = New System.Drawing.Point(53, 88)
        Me.txtcontent.Multiline = True
        Me.txtcontent.Name = "txtcontent"
        Me.txtcontent.Size = New System.Drawing.Size(241, 70)
        Me.txtcontent.TabIndex = 6
        '
        'txtfile
        '
        Me.txtfile.Location = New System.Drawing.Point(5, 23)
        Me.txtfile.Name = "txtfile"
        Me.txtfile.Size = New System.Drawing.Size(241, 20)
        Me.txtfile.TabIndex = 7
        Me.txtfile.Visible = False
        '
        'chksound
        '
        Me.chksound.AutoSize = True
        Me.chksound.Location = New System.Drawing.Point(5, 3)
        Me.chksound.Name = "chksound"
        Me.chksound.Size = New System.Drawing.Size(80, 17)
        Me.chksound.TabIndex = 8
        Me.chksound.Text = "Play Sound"
        Me.chksound.UseVisualStyleBackColor = True
        Me.chksound.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cmdbrowse)
        Me.Panel1.Controls.Add(Me.txtfile)
        Me.Panel1.Controls.Add(Me.chksound)
        Me.Panel1.Location = New System.Drawing.Point(10, 216)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(286, 56)
        Me.Panel1.TabIndex = 9
        Me.Panel1.Visible = False
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdbrowse.Location = New System.Drawing.Point(249, 19)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(27, 27)
        Me.cmdbrowse.TabIndex = 8
        Me.cmdbrowse.Text = "...."
        Me.cmdbrowse.UseVisualStyleBackColor = True
        Me.cmdbrowse.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'OK
        '
        Me.OK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OK.Location = New System.Drawing.Point(53, 165)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(63, 23)
        Me.OK.TabIndex = 10
        Me.OK.Text = "OK"
        Me.OK.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Cancel.Location = New System.Drawing.Point(161, 165)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(63, 23)
        Me.Cancel.TabIndex = 11
        Me.Cancel.Text = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'intervalbox
        '
        Me.intervalbox.Location = New System.Drawing.Point(53, 58)
        Me.intervalbox.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.intervalbox.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.intervalbox.Name = "intervalbox"
        Me.intervalbox.Size = New System.Drawing.Size(120, 20)
        Me.intervalbox.TabIndex = 13
        Me.intervalbox.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'labcount
        '
        Me.labcount.AutoSize = True
        Me.labcount.Location = New System.Drawing.Point(178, 7)
        Me.labcount.Name = "labcount"
        Me.labcount.Size = New System.Drawing.Size(0, 13)
        Me.labcount.TabIndex = 14
        Me.labcount.Visible = False
        '
        'labid
        '
        Me.labid.AutoSize = True
        Me.labid.Location = New System.Drawing.Point(239, 10)
        Me.labid.Name = "labid"
        Me.labid.Size = New System.Drawing.Size(0, 13)
        Me.labid.TabIndex = 15
        Me.labid.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(9, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Enable :"
        '
        'remind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(303, 285)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.labid)
        Me.Controls.Add(Me.labcount)
        Me.Controls.Add(Me.intervalbox)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtcontent)
        Me.Controls.Add(Me.txttitle)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chkenable)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "remind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Interval Reminder"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.intervalbox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkenable As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txttitle As System.Windows.Forms.TextBox
    Friend WithEvents txtcontent As System.Windows.Forms.TextBox
    Friend WithEvents txtfile As System.Windows.Forms.TextBox
    Friend WithEvents chksound As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents intervalbox As System.Windows.Forms.NumericUpDown
    Friend WithEvents labcount As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents labid As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
