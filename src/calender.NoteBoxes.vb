' Places small read-only note boxes onto a month grid shown in DataGridView2. create_controlss
' reads several labels on the form as its inputs. Label31 decides whether to build a box at all or
' to call create_link instead, Label16 and Label29 supply the box's text and tag, and Label15 with
' Label4 pick the grid cell. The pixel position comes from fixed row and column offsets and is
' stored in the boxleft and boxtop fields, which keep their values between calls. Callers must
' fill those labels before each call, because nothing here checks them.
Imports System.Data.SqlClient
Partial Public Class calender
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Vertical shift added to every row's base top. Each placement branch reads it but none
    ''' assigns it, so it stays 0 unless other code sets it, and a nonzero value moves all boxes
    ''' down by the same amount.
    ''' </summary>
    Private noteoffset As Integer
    ''' <summary>
    ''' Last computed left edge of a note box in pixels. Once any branch has run it is one of 5,
    ''' 120, 238, 360, 469, 580 or 695.
    ''' </summary>
    Private boxleft As Integer
    ''' <summary>
    ''' Last computed top edge in pixels: a row base of 20, 100, 180, 260, 340 or 420, plus
    ''' noteoffset.
    ''' </summary>
    Private boxtop As Integer

    ''' <summary>
    ''' Its Text is copied into each new box's Tag, so whatever a caller writes here before the call
    ''' travels with the box and can be read back later from the control itself.
    ''' </summary>
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' Acts as a one-shot switch: the text "k" makes the next call go to create_link(0) instead of
    ''' building a box, and that call then clears it.
    ''' </summary>
    Friend WithEvents Label31 As System.Windows.Forms.Label

    ''' <summary>
    ''' Builds and places one note box per call, or takes the link path once when Label31 is set. No
    ''' return value is assigned, so callers receive Nothing.
    ''' </summary>
    Public Function create_controlss(ByVal i1 As Integer) As Object
        If Label31.Text = "k" Then
            ' The comparison is exact and case-sensitive, so only a lone lowercase "k" takes this
            ' path, and this branch adds no box.
            Call create_link(0)
            ' Clearing the label resets the switch, so a following call with the same inputs
            ' builds a box normally.
            Label31.Text = ""
        Else
            ' A new control is made on each call and earlier boxes stay in DataGridView2, so
            ' repeated calls for the same cell stack boxes at the same spot.
            Dim rtx As New RichTextBox
            Static Counter As Integer = 1

            ' Every box shares textboxmonth_click, so that handler can only tell boxes apart
            ' through the sender, for example its Name or Tag.
            AddHandler rtx.Click, AddressOf textboxmonth_click

            ' The name is "noteno2" followed by the decimal digits of i1; for example, 14 gives
            ' "noteno214". Nothing here checks for an existing control with that name, so equal
            ' values give equal names.
            rtx.Name = "noteno2" & i1.ToString
            ' Copies the label's text at this moment, so later changes to Label16 do not update
            ' the box.
            rtx.Text = Label16.Text
            rtx.Font = New System.Drawing.Font("Verdana", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, 0)
            rtx.Tag = Label29.Text
            rtx.Width = 90
            ' The box is read-only and sized at a fixed 90 by 18 pixels, so it works as a small
            ' tag on the cell that the user cannot edit.
            rtx.ReadOnly = True
            rtx.Multiline = True
            rtx.BackColor = Color.Violet
            rtx.BorderStyle = BorderStyle.Fixed3D
            rtx.Height = 18
            ' Label15 selects the week row (0 to 5) and Label4 the weekday column (0 to 6). Rows
            ' are 80 pixels apart from a base of 20, shifted by noteoffset. For example, row 2
            ' with noteoffset 10 gives boxtop = 180 + 10 = 190. Column offsets are uneven (5, 120,
            ' 238, 360, 469, 580, 695), so they are listed per case rather than computed.
            If Label15.Text = "0" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 20
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "0" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 20
                boxtop = boxtop + Me.noteoffset

            ElseIf Label15.Text = "1" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 100
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "1" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 100
                boxtop = boxtop + Me.noteoffset

            ElseIf Label15.Text = "2" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 180
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "2" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 180
                boxtop = boxtop + Me.noteoffset

            ElseIf Label15.Text = "3" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 260
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "3" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 260
                boxtop = boxtop + Me.noteoffset

            ElseIf Label15.Text = "4" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 340
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "4" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 340
                boxtop = boxtop + Me.noteoffset


            ElseIf Label15.Text = "5" And Label4.Text = "0" Then
                boxleft = 5
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "1" Then
                boxleft = 120
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "2" Then
                boxleft = 238
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "3" Then
                boxleft = 360
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "4" Then
                boxleft = 469
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "5" Then
                boxleft = 580
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            ElseIf Label15.Text = "5" And Label4.Text = "6" Then
                boxleft = 695
                boxtop = 420
                boxtop = boxtop + Me.noteoffset
            End If

            ' If either label holds a value outside those ranges, no branch runs. The box then
            ' reuses boxleft and boxtop from the previous call, because they are form fields, or
            ' (0, 0) if nothing has set them yet. It lands on top of an earlier box instead of
            ' failing.
            rtx.Location = New System.Drawing.Point(boxleft, boxtop)

            ' Because the box is added to DataGridView2's Controls, its Location is measured from
            ' the grid's top-left corner rather than the form's, so the offsets above are grid
            ' coordinates.
            DataGridView2.Controls.Add(rtx)
        End If

    End Function
End Class
