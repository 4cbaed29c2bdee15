' Holds application-wide state: one shared instance of each form, the shared connection and
' data-access objects, and integer flags that forms read and set to signal one another. Code that
' uses these fields works with the same instances, so hiding and showing a form keeps its state
' instead of building a new window. showsignin hides the parent window and switches main_form back
' into its narrow sign-in layout.
Imports System

Module mainModule

    Public license_user, validity As String
    Public timer_en, login_flag As Boolean
    Public imagepath As String
    Public form_code1 As String
    Public parent_form As New parent
    Public main_form As New mainform
    Public login_name As String = ""
    Public home_form As New home
    Public about As New About1
    Public buy As New buynow
    ''' <summary>
    ''' hom is a second, separate home instance from home_form, so a change made through one is not
    ''' seen on the other.
    ''' </summary>
    Public hom As New home
    Public notefrmobj As New notefrm
    Public plansobj As New plans
    Public plnfrmobj As New plnfrm
    Public remindobj As New remind
    
    Public timeobj As New Time
    Public clockobj As New clock
    Public stopwatchobj As New stopwatch
    Public countdownobj As New countdown
    Public splash As New SplashScreen1
    Public frmlogin As New Frm_Login
    Public info As New account_information
    Public month1 As New Form2
    Public cal As New calender

    Private dbserver As New SqlClient.SqlConnection

    'For connection Settings
    Public connstr As String = ""
    ''' <summary>
    ''' con and com are single shared objects, so an open connection or a set command text left by
    ''' one caller is what the next caller finds.
    ''' </summary>
    Public con As New System.Data.SqlClient.SqlConnection
    Public com As New SqlClient.SqlCommand
    Public acno As Integer = 0
    Public acdgv As New DataGridView
    Public acglobal As Integer = 0
    Public acnoglobal As Integer = 0
    Public suppress As Integer = 0
    Public del As Integer = 0
    ''' <summary>
    ''' flagvar starts at 1, and notefrm sets it to 0 once it has saved a note on dispose.
    ''' </summary>
    Public flagvar As Integer = 1
    Public flagvar1 As Integer = 1
    Public flagvar2 As Integer = 1

    'To pass values between forms in edit mode
    Public tmpstrtxt As New TextBox
  
    Public adp As New SqlClient.SqlDataAdapter
    Public dst As New DataSet
    Public reg As New Register

    ''' <summary>Hides the main window and turns the sidebar back to its sign-in panel, as a logout does.</summary>
    Public Sub showsignin()
        parent_form.ShowInTaskbar = False
        parent_form.Hide()
        main_form.Show()
        ' The 195 by 740 size gives the tall, narrow shape, and the visibility toggles that follow
        ' leave only the image and login panels showing.
        main_form.Size = New Size(195, 740)
        main_form.TextBox1.Visible = False
        main_form.panel_login.Visible = False
        main_form.Panel2.Visible = False
        main_form.Panel_image.Visible = True
        main_form.loginpnl.Visible = True
        main_form.GroupPanel1.Visible = False
        main_form.ShowInTaskbar = False
        main_form.BringToFront()
        main_form.tabs.Hide()
    End Sub

End Module
