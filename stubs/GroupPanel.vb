' Stand-in for the Morell.GroupPanel control (an outside stacked tab panel that is not here): a
' panel of tab pages whose headers stack top to bottom; a click on a header selects that page and
' shows its controls below it. Only the members that the program uses are here.
Imports System.Collections.ObjectModel

Namespace Global.Morell.GroupPanel

    Public Class TabPage
        Friend ReadOnly Header As New Label
        Friend ReadOnly Body As New Panel

        Public Sub New(ByVal text As String)
            Header.Text = text
            Header.BorderStyle = BorderStyle.FixedSingle
            Header.TextAlign = ContentAlignment.MiddleLeft
        End Sub

        Public Sub AddControl(ByVal control As Control)
            control.Location = New Point(0, 0)
            Body.Controls.Add(control)
        End Sub
    End Class

    Public Class TabPageCollection
        Inherits Collection(Of TabPage)

        Friend Owner As GroupPanel

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabPage)
            MyBase.InsertItem(index, item)
            If Owner IsNot Nothing Then Owner.Attach(item)
        End Sub
    End Class

    Public Class GroupPanel
        Inherits Panel

        Private pages As New TabPageCollection With {.Owner = Me}
        Private selected As Integer = -1
        Private headerHeight As Integer = 16

        Public Property ColorLeft As Color
        Public Property ColorRight As Color
        Public Property DownImage As Image
        Public Property UpImage As Image
        Public Property HotTrack As Boolean
        Public Property HotTrackColor As Color
        Public Property ImageList As ImageList
        Public Property LabelMaxLenght As Integer
        Public Property TransparentColor As Color

        Public Property TabPages As TabPageCollection
            Get
                Return pages
            End Get
            Set(ByVal value As TabPageCollection)
                pages = value
                pages.Owner = Me
                For Each page As TabPage In pages
                    Attach(page)
                Next
            End Set
        End Property

        Public Property TabHeight As Integer
            Get
                Return headerHeight
            End Get
            Set(ByVal value As Integer)
                headerHeight = value
                LayoutPages()
            End Set
        End Property

        ''' <summary>The page whose controls show; -1 until a header is clicked or the index is set.</summary>
        Public Property SelectedIndex As Integer
            Get
                Return selected
            End Get
            Set(ByVal value As Integer)
                selected = value
                LayoutPages()
            End Set
        End Property

        Friend Sub Attach(ByVal page As TabPage)
            Controls.Add(page.Header)
            Controls.Add(page.Body)
            AddHandler page.Header.Click, Sub() SelectedIndex = pages.IndexOf(page)
            LayoutPages()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            LayoutPages()
        End Sub

        ''' <summary>Headers up to the selected one at the top, its page below them, the other headers at the bottom.</summary>
        Private Sub LayoutPages()
            Dim top As Integer = 0
            Dim bodyHeight As Integer = Math.Max(0, ClientSize.Height - pages.Count * headerHeight)
            For i As Integer = 0 To pages.Count - 1
                Dim page As TabPage = pages(i)
                page.Header.SetBounds(0, top, ClientSize.Width, headerHeight)
                page.Header.BackColor = If(ColorLeft.IsEmpty, SystemColors.Control, ColorLeft)
                top += headerHeight
                page.Body.Visible = (i = selected)
                If i = selected Then
                    page.Body.SetBounds(0, top, ClientSize.Width, bodyHeight)
                    top += bodyHeight
                End If
            Next
        End Sub
    End Class
End Namespace
