<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mainform
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim GroupPanel1_Tabs As Morell.GroupPanel.TabPageCollection = New Morell.GroupPanel.TabPageCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mainform))
        Me.Timer_btn = New System.Timers.Timer
        Me.GroupPanel1 = New Morell.GroupPanel.GroupPanel
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.reg = New System.Windows.Forms.Panel
        Me.txteid = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtuid = New System.Windows.Forms.TextBox
        Me.txtpwd = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.txtfname = New System.Windows.Forms.TextBox
        Me.txtlname = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.forpnl = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.pwdtxt = New System.Windows.Forms.TextBox
        Me.uidtxt = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.uidlbl = New System.Windows.Forms.LinkLabel
        Me.loginpnl = New System.Windows.Forms.Panel
        Me.NewuserLinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.lbl = New System.Windows.Forms.Label
        Me.notespnl = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.planpnl = New System.Windows.Forms.Panel
        Me.reminderpnl = New System.Windows.Forms.Panel
        Me.imppnl = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel_home = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.pnl_hm = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.flip = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btn_min = New System.Windows.Forms.Button
        Me.btn_close = New System.Windows.Forms.Button
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.homepnl = New System.Windows.Forms.Panel
        Me.Plnbuton = New System.Windows.Forms.Button
        Me.reminderbutton = New System.Windows.Forms.Button
        Me.notes = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.arrow1 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.PopupNotifier1 = New PopupNotifier
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.panel_login = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer12 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer13 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer14 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer15 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer16 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer17 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer18 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer19 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer20 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowClockToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlflower = New System.Windows.Forms.Panel
        Me.Panel_image = New System.Windows.Forms.Panel
        Me.Button7 = New System.Windows.Forms.Button
        CType(Me.Timer_btn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.reg.SuspendLayout()
        Me.forpnl.SuspendLayout()
        Me.loginpnl.SuspendLayout()
        Me.notespnl.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.imppnl.SuspendLayout()
        Me.Panel_home.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.homepnl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer_btn
        '
        Me.Timer_btn.Enabled = True
        Me.Timer_btn.Interval = 1000
        Me.Timer_btn.SynchronizingObject = Me
        '
        'GroupPanel1
        '
        Me.GroupPanel1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorLeft = System.Drawing.Color.Empty
        Me.GroupPanel1.ColorRight = System.Drawing.Color.Empty
        Me.GroupPanel1.DownImage = Nothing
        Me.GroupPanel1.HotTrack = True
        Me.GroupPanel1.HotTrackColor = System.Drawing.SystemColors.HotTrack
        Me.GroupPanel1.ImageList = Nothing
        Me.GroupPanel1.LabelMaxLenght = 32767
        resources.ApplyResources(Me.GroupPanel1, "GroupPanel1")
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.SelectedIndex = -1
        Me.GroupPanel1.TabHeight = 16
        Me.GroupPanel1.TabPages = GroupPanel1_Tabs
        Me.GroupPanel1.TransparentColor = System.Drawing.Color.Empty
        Me.GroupPanel1.UpImage = Nothing
        '
        'reg
        '
        Me.reg.Controls.Add(Me.txteid)
        Me.reg.Controls.Add(Me.Label11)
        Me.reg.Controls.Add(Me.txtuid)
        Me.reg.Controls.Add(Me.txtpwd)
        Me.reg.Controls.Add(Me.Label9)
        Me.reg.Controls.Add(Me.Label10)
        Me.reg.Controls.Add(Me.Button13)
        Me.reg.Controls.Add(Me.txtfname)
        Me.reg.Controls.Add(Me.txtlname)
        Me.reg.Controls.Add(Me.Label7)
        Me.reg.Controls.Add(Me.Label8)
        resources.ApplyResources(Me.reg, "reg")
        Me.reg.Name = "reg"
        '
        'txteid
        '
        Me.txteid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txteid, "txteid")
        Me.txteid.Name = "txteid"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'txtuid
        '
        Me.txtuid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtuid, "txtuid")
        Me.txtuid.Name = "txtuid"
        '
        'txtpwd
        '
        Me.txtpwd.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtpwd, "txtpwd")
        Me.txtpwd.Name = "txtpwd"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Button13, "Button13")
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Name = "Button13"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'txtfname
        '
        Me.txtfname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtfname, "txtfname")
        Me.txtfname.Name = "txtfname"
        '
        'txtlname
        '
        Me.txtlname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.txtlname, "txtlname")
        Me.txtlname.Name = "txtlname"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'forpnl
        '
        Me.forpnl.Controls.Add(Me.Label15)
        Me.forpnl.Controls.Add(Me.TextBox5)
        Me.forpnl.Controls.Add(Me.Label6)
        Me.forpnl.Controls.Add(Me.Button14)
        resources.ApplyResources(Me.forpnl, "forpnl")
        Me.forpnl.Name = "forpnl"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Name = "Label15"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.TextBox5.Name = "TextBox5"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.LightGray
        resources.ApplyResources(Me.Button14, "Button14")
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Name = "Button14"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'pwdtxt
        '
        Me.pwdtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.pwdtxt, "pwdtxt")
        Me.pwdtxt.Name = "pwdtxt"
        '
        'uidtxt
        '
        Me.uidtxt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.uidtxt, "uidtxt")
        Me.uidtxt.Name = "uidtxt"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.ForeColor = System.Drawing.Color.Transparent
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'uidlbl
        '
        resources.ApplyResources(Me.uidlbl, "uidlbl")
        Me.uidlbl.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.uidlbl.LinkColor = System.Drawing.Color.DodgerBlue
        Me.uidlbl.Name = "uidlbl"
        Me.uidlbl.TabStop = True
        '
        'loginpnl
        '
        Me.loginpnl.Controls.Add(Me.NewuserLinkLabel1)
        Me.loginpnl.Controls.Add(Me.uidlbl)
        Me.loginpnl.Controls.Add(Me.CheckBox1)
        Me.loginpnl.Controls.Add(Me.lbl)
        Me.loginpnl.Controls.Add(Me.Button1)
        Me.loginpnl.Controls.Add(Me.uidtxt)
        Me.loginpnl.Controls.Add(Me.pwdtxt)
        Me.loginpnl.Controls.Add(Me.Label2)
        Me.loginpnl.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.loginpnl, "loginpnl")
        Me.loginpnl.Name = "loginpnl"
        '
        'NewuserLinkLabel1
        '
        resources.ApplyResources(Me.NewuserLinkLabel1, "NewuserLinkLabel1")
        Me.NewuserLinkLabel1.Name = "NewuserLinkLabel1"
        '
        'lbl
        '
        resources.ApplyResources(Me.lbl, "lbl")
        Me.lbl.ForeColor = System.Drawing.Color.Red
        Me.lbl.Name = "lbl"
        '
        'notespnl
        '
        Me.notespnl.BackColor = System.Drawing.Color.White
        Me.notespnl.Controls.Add(Me.Label4)
        Me.notespnl.Controls.Add(Me.Label3)
        Me.notespnl.Controls.Add(Me.Panel4)
        Me.notespnl.Controls.Add(Me.DataGridView2)
        Me.notespnl.Controls.Add(Me.Panel3)
        Me.notespnl.Controls.Add(Me.DataGridView1)
        resources.ApplyResources(Me.notespnl, "notespnl")
        Me.notespnl.Name = "notespnl"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Button4)
        Me.Panel4.Controls.Add(Me.Button6)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.PowderBlue
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button4.Name = "Button4"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.PowderBlue
        resources.ApplyResources(Me.Button6, "Button6")
        Me.Button6.Name = "Button6"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "ixmeren", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataGridView2.Font = My.MySettings.Default.ixmeren
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Controls.Add(Me.Button2)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.PowderBlue
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.PowderBlue
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "ixmeren", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DataGridView1.Font = My.MySettings.Default.ixmeren
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        '
        'planpnl
        '
        Me.planpnl.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.planpnl, "planpnl")
        Me.planpnl.Name = "planpnl"
        '
        'reminderpnl
        '
        Me.reminderpnl.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.reminderpnl, "reminderpnl")
        Me.reminderpnl.Name = "reminderpnl"
        '
        'imppnl
        '
        Me.imppnl.BackColor = System.Drawing.Color.White
        Me.imppnl.Controls.Add(Me.Label16)
        Me.imppnl.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.imppnl, "imppnl")
        Me.imppnl.Name = "imppnl"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "up.bmp")
        Me.ImageList1.Images.SetKeyName(1, "down.bmp")
        '
        'Panel_home
        '
        Me.Panel_home.BackColor = System.Drawing.Color.Transparent
        Me.Panel_home.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_home.Controls.Add(Me.Label25)
        Me.Panel_home.Controls.Add(Me.pnl_hm)
        resources.ApplyResources(Me.Panel_home, "Panel_home")
        Me.Panel_home.Name = "Panel_home"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Name = "Label25"
        '
        'pnl_hm
        '
        Me.pnl_hm.BackColor = System.Drawing.Color.Navy
        Me.pnl_hm.ForeColor = System.Drawing.Color.White
        resources.ApplyResources(Me.pnl_hm, "pnl_hm")
        Me.pnl_hm.Name = "pnl_hm"
        Me.pnl_hm.UseVisualStyleBackColor = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'flip
        '
        resources.ApplyResources(Me.flip, "flip")
        Me.flip.Name = "flip"
        Me.flip.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'btn_min
        '
        resources.ApplyResources(Me.btn_min, "btn_min")
        Me.btn_min.Name = "btn_min"
        Me.btn_min.UseVisualStyleBackColor = True
        '
        'btn_close
        '
        resources.ApplyResources(Me.btn_close, "btn_close")
        Me.btn_close.Name = "btn_close"
        Me.btn_close.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        resources.ApplyResources(Me.MenuStrip1, "MenuStrip1")
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'homepnl
        '
        Me.homepnl.BackColor = System.Drawing.Color.White
        Me.homepnl.Controls.Add(Me.Plnbuton)
        Me.homepnl.Controls.Add(Me.reminderbutton)
        Me.homepnl.Controls.Add(Me.notes)
        resources.ApplyResources(Me.homepnl, "homepnl")
        Me.homepnl.Name = "homepnl"
        '
        'Plnbuton
        '
        Me.Plnbuton.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.Plnbuton, "Plnbuton")
        Me.Plnbuton.ForeColor = System.Drawing.Color.Black
        Me.Plnbuton.Name = "Plnbuton"
        Me.Plnbuton.UseVisualStyleBackColor = False
        '
        'reminderbutton
        '
        Me.reminderbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.reminderbutton, "reminderbutton")
        Me.reminderbutton.ForeColor = System.Drawing.Color.Black
        Me.reminderbutton.Name = "reminderbutton"
        Me.reminderbutton.UseVisualStyleBackColor = False
        '
        'notes
        '
        Me.notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(203, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(255, Byte), Integer))
        resources.ApplyResources(Me.notes, "notes")
        Me.notes.ForeColor = System.Drawing.Color.Black
        Me.notes.Name = "notes"
        Me.notes.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.arrow1)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Name = "Panel2"
        '
        'arrow1
        '
        resources.ApplyResources(Me.arrow1, "arrow1")
        Me.arrow1.ForeColor = System.Drawing.Color.White
        Me.arrow1.Name = "arrow1"
        Me.arrow1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        resources.ApplyResources(Me.Button5, "Button5")
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Name = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 1000
        '
        'PopupNotifier1
        '
        Me.PopupNotifier1.BodyColor = System.Drawing.Color.SteelBlue
        Me.PopupNotifier1.BorderColor = System.Drawing.Color.Navy
        Me.PopupNotifier1.ButtonHoverColor = System.Drawing.Color.Orange
        Me.PopupNotifier1.ContentColor = System.Drawing.Color.White
        Me.PopupNotifier1.ContentFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopupNotifier1.ContentText = "You've got mail... (I always wanted to say that !)"
        Me.PopupNotifier1.HeaderColor = System.Drawing.Color.Navy
        Me.PopupNotifier1.Image = Nothing
        Me.PopupNotifier1.ImagePosition = New System.Drawing.Point(0, 0)
        Me.PopupNotifier1.ImageSize = New System.Drawing.Size(48, 48)
        Me.PopupNotifier1.LinkHoverColor = System.Drawing.Color.Black
        Me.PopupNotifier1.OptionsMenu = Nothing
        Me.PopupNotifier1.Size = New System.Drawing.Size(400, 100)
        Me.PopupNotifier1.TextPadding = New System.Windows.Forms.Padding(5)
        Me.PopupNotifier1.TitleColor = System.Drawing.Color.White
        Me.PopupNotifier1.TitleFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PopupNotifier1.TitleText = "hello how are u"
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 999999999
        '
        'panel_login
        '
        resources.ApplyResources(Me.panel_login, "panel_login")
        Me.panel_login.BackColor = System.Drawing.Color.White
        Me.panel_login.Name = "panel_login"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        '
        'Timer7
        '
        Me.Timer7.Interval = 999999999
        '
        'Timer8
        '
        Me.Timer8.Interval = 999999999
        '
        'Timer9
        '
        Me.Timer9.Interval = 999999999
        '
        'Timer10
        '
        Me.Timer10.Interval = 999999999
        '
        'Timer11
        '
        Me.Timer11.Interval = 999999999
        '
        'Timer12
        '
        Me.Timer12.Interval = 999999999
        '
        'Timer13
        '
        Me.Timer13.Interval = 999999999
        '
        'Timer14
        '
        Me.Timer14.Interval = 999999999
        '
        'Timer15
        '
        Me.Timer15.Interval = 999999999
        '
        'Timer16
        '
        Me.Timer16.Interval = 999999999
        '
        'Timer17
        '
        Me.Timer17.Interval = 999999999
        '
        'Timer18
        '
        Me.Timer18.Interval = 999999999
        '
        'Timer19
        '
        Me.Timer19.Interval = 999999999
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Timer20
        '
        Me.Timer20.Enabled = True
        Me.Timer20.Interval = 1000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowClockToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ShowClockToolStripMenuItem
        '
        Me.ShowClockToolStripMenuItem.Name = "ShowClockToolStripMenuItem"
        resources.ApplyResources(Me.ShowClockToolStripMenuItem, "ShowClockToolStripMenuItem")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "signin.jpg")
        Me.ImageList2.Images.SetKeyName(1, "signin1.jpg")
        Me.ImageList2.Images.SetKeyName(2, "new.jpg")
        Me.ImageList2.Images.SetKeyName(3, "new1.jpg")
        Me.ImageList2.Images.SetKeyName(4, "delete.jpg")
        Me.ImageList2.Images.SetKeyName(5, "delete1.jpg")
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "arrow.jpg")
        Me.ImageList3.Images.SetKeyName(1, "arrow1.jpg")
        '
        'pnlflower
        '
        resources.ApplyResources(Me.pnlflower, "pnlflower")
        Me.pnlflower.Name = "pnlflower"
        '
        'Panel_image
        '
        Me.Panel_image.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Panel_image, "Panel_image")
        Me.Panel_image.Name = "Panel_image"
        '
        'Button7
        '
        resources.ApplyResources(Me.Button7, "Button7")
        Me.Button7.Name = "Button7"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'mainform
        '
        resources.ApplyResources(Me, "$this")
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.planpnl)
        Me.Controls.Add(Me.notespnl)
        Me.Controls.Add(Me.homepnl)
        Me.Controls.Add(Me.panel_login)
        Me.Controls.Add(Me.reminderpnl)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.btn_close)
        Me.Controls.Add(Me.btn_min)
        Me.Controls.Add(Me.Panel_home)
        Me.Controls.Add(Me.flip)
        Me.Controls.Add(Me.reg)
        Me.Controls.Add(Me.forpnl)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.loginpnl)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlflower)
        Me.Controls.Add(Me.Panel_image)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.imppnl)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "mainform"
        CType(Me.Timer_btn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.reg.ResumeLayout(False)
        Me.reg.PerformLayout()
        Me.forpnl.ResumeLayout(False)
        Me.forpnl.PerformLayout()
        Me.loginpnl.ResumeLayout(False)
        Me.loginpnl.PerformLayout()
        Me.notespnl.ResumeLayout(False)
        Me.notespnl.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.imppnl.ResumeLayout(False)
        Me.imppnl.PerformLayout()
        Me.Panel_home.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.homepnl.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents flip As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btn_close As System.Windows.Forms.Button
    Friend WithEvents btn_min As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents homepnl As System.Windows.Forms.Panel
    Friend WithEvents reminderbutton As System.Windows.Forms.Button
    Friend WithEvents notes As System.Windows.Forms.Button
    Friend WithEvents arrow1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Plnbuton As System.Windows.Forms.Button
    Friend WithEvents planpnl As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents PopupNotifier1 As PopupNotifier
    Friend WithEvents panel_login As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents Timer12 As System.Windows.Forms.Timer
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Timer14 As System.Windows.Forms.Timer
    Friend WithEvents Timer15 As System.Windows.Forms.Timer
    Friend WithEvents Timer16 As System.Windows.Forms.Timer
    Friend WithEvents Timer17 As System.Windows.Forms.Timer
    Friend WithEvents Timer18 As System.Windows.Forms.Timer
    Friend WithEvents Timer19 As System.Windows.Forms.Timer
    Friend WithEvents Timer20 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowClockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents pnlflower As System.Windows.Forms.Panel
    Friend WithEvents Panel_image As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NewuserLinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Timer_btn As System.Timers.Timer
    Friend WithEvents GroupPanel1 As Morell.GroupPanel.GroupPanel
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents reg As System.Windows.Forms.Panel
    Friend WithEvents txtuid As System.Windows.Forms.TextBox
    Friend WithEvents txtpwd As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents txtfname As System.Windows.Forms.TextBox
    Friend WithEvents txtlname As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txteid As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents forpnl As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents loginpnl As System.Windows.Forms.Panel
    Friend WithEvents uidlbl As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents uidtxt As System.Windows.Forms.TextBox
    Friend WithEvents pwdtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents notespnl As System.Windows.Forms.Panel
    Friend WithEvents imppnl As System.Windows.Forms.Panel
    Friend WithEvents reminderpnl As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel_home As System.Windows.Forms.Panel
    Friend WithEvents pnl_hm As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
